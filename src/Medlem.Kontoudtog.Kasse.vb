Imports Microsoft.Reporting.WinForms

''' <summary>
''' The Medlem window's jobs that book through the cash journal: the reminder with its fee, the
''' fee's reversal, an invoice draft for the chosen member and a credit note for the chosen invoice.
''' </summary>
Partial Class Medlem
    Inherits System.Windows.Forms.Form

    Private Sub ButtonUdskrivRykker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUdskrivRykker.Click
        Try
            If MedlemGridView.SelectedRows.Count > 0 Then
                Dim MedlemIdent As Integer = CInt(MedlemGridView.SelectedRows(0).Cells("MedlemIdent").Value)
                If cbOpkrevRykkerGebyr.Checked Then
                    ' The fee is booked before the reminder is made, so the reminder shows it. Outside
                    ' the fiscal year the fee box is cleared and no reminder is made.
                    If gebyrIRegnskab() Then
                        funcKasseKladde.OpkrevRykkerGebyr(MedlemIdent)
                    Else
                        cbOpkrevRykkerGebyr.Checked = False
                        Exit Sub
                    End If
                End If

                Dim lr As New LocalReport
                lr.ReportEmbeddedResource = "IxdeRix.Rykker.rdlc"
                funcRykker.createRykker(MedlemIdent, lr)
                sendBilag("Rykker", lr)
                cbOpkrevRykkerGebyr.Checked = False
            End If
        Catch ex As Exception
            MessageBox.Show("Medlem:ButtonUdskrivRykker_Click: " & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A reminder fee is booked with today's date, so today must fall inside the current fiscal year;
    ''' otherwise the user is told which year to switch to.
    ''' </summary>
    Private Function gebyrIRegnskab() As Boolean
        If Dato.DatoIRegnskab(Today, My.Settings.currRegnskab) Then Return True
        MsgBox("Dags dato ligger uden for det aktuelle regnskabs periode." & vbCrLf &
               "Skift regnskab til " & funcArsRegnskab.getRegnskabNavn(funcArsRegnskab.getRegnskabTilhoerendeDato(Today, My.Settings.currAfdeling)) & " for at bogføre rykkergebyr.",
               MsgBoxStyle.Information, My.Settings.ProgramNavn)
        Return False
    End Function

    ''' <summary>
    ''' Books the reverse of the member's last reminder fee: the lines of the voucher that
    ''' OpkrevRykkerGebyr booked (marked G), with debit and credit swapped, on a new voucher dated
    ''' today. A reversal is marked G too, so when the member's last G line is a reversal (the member
    ''' is credited) or there is none, there is no fee to reverse.
    ''' </summary>
    Private Sub ButtonTilbageGebyr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTilbageGebyr.Click
        Try
            If MedlemGridView.SelectedRows.Count = 0 OrElse Not gebyrIRegnskab() Then Exit Sub
            Dim Sidste As New DataTable
            Dim da As New SqlClient.SqlDataAdapter("SELECT TOP 1 ArsRegnskab, BilagNummer, Debet FROM Posteringer WHERE (BetalerMedlemIdent = @MedlemIdent) AND (swSpecial = 'G') ORDER BY PosteringIdent DESC", evtaNor.Settings.rdConnStr)
            da.SelectCommand.Parameters.AddWithValue("@MedlemIdent", CInt(MedlemGridView.SelectedRows(0).Cells("MedlemIdent").Value))
            da.Fill(Sidste)
            If Sidste.Rows.Count = 0 OrElse CDec(Sidste.Rows(0)("Debet")) <= 0 Then
                MsgBox("Der er intet rykkergebyr at tilbageføre.", MsgBoxStyle.Information, My.Settings.ProgramNavn)
                Exit Sub
            End If

            Dim Linier As New DataTable
            da = New SqlClient.SqlDataAdapter("SELECT Konto, MedlemIdent, BetalerMedlemIdent, KortPosteringText, LangPosteringText, Kredit, Debet FROM Posteringer WHERE (ArsRegnskab = @ArsRegnskab) AND (BilagNummer = @BilagNummer) AND (swSpecial = 'G')", evtaNor.Settings.rdConnStr)
            da.SelectCommand.Parameters.AddWithValue("@ArsRegnskab", Sidste.Rows(0)("ArsRegnskab"))
            da.SelectCommand.Parameters.AddWithValue("@BilagNummer", Sidste.Rows(0)("BilagNummer"))
            da.Fill(Linier)

            Dim BilagNummer As Integer = funcKasseKladde.getBilagNummer()
            For Each Linie As DataRow In Linier.Rows
                Dim P As New typePostering
                P.ArsRegnskab = My.Settings.currRegnskab
                P.Konto = CInt(Linie("Konto"))
                P.MedlemIdent = CInt(Linie("MedlemIdent"))
                P.BetalerMedlemIdent = CInt(Linie("BetalerMedlemIdent"))
                P.PosteringType = "P"
                P.BilagNummer = BilagNummer
                P.Bogførdato = Today
                P.PeriodeFra = Today
                P.PeriodeTil = DBNull.Value
                P.KortPosteringText = Linie("KortPosteringText").ToString
                P.LangPosteringText = Linie("LangPosteringText").ToString
                P.Kredit = CDbl(Linie("Debet"))
                P.Debet = CDbl(Linie("Kredit"))
                P.MomsAfregningsDato = DBNull.Value
                P.swSpecial = "G"
                funcKasseKladde.insertPostering(P)
            Next
        Catch ex As Exception
            MessageBox.Show("Medlem:ButtonTilbageGebyr_Click: " & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnFakturakladde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFakturakladde.Click
        If MedlemGridView.SelectedRows.Count > 0 Then
            Dim frm As New FakturaKladdeEdit
            frm.parmMedlemIdent = CInt(MedlemGridView.SelectedRows(0).Cells("MedlemIdent").Value)
            frm.ShowDialog()
        End If
    End Sub

    Private Sub btnKreditNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKreditNota.Click
        ' Only an invoice head (F) is credited: KreditNota finds the invoice by its number, and other
        ' postings' voucher numbers are another series.
        If DataGridView1.SelectedRows.Count > 0 AndAlso DataGridView1.SelectedRows(0).Cells("PosteringType").Value.ToString = "F" Then
            Dim frm As New KreditNota
            frm.FakturaNummer = CInt(DataGridView1.SelectedRows(0).Cells("BilagNummer").Value)
            frm.ShowDialog()
        End If
    End Sub

End Class
