Imports Microsoft.Reporting.WinForms

''' <summary>
''' The Medlem window's account statement, reminder view and vouchers, for the member chosen in the
''' member list and the posting chosen in the account, as the Regnskab window does for a debtor.
''' </summary>
Partial Class Medlem
    Inherits System.Windows.Forms.Form

    Private Sub ButtonVisKontoudtog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisKontoudtog.Click
        If MedlemGridView.SelectedRows.Count > 0 Then
            Dim rapport As New KontoUdtogRapport
            rapport.Medlem = CInt(MedlemGridView.SelectedRows(0).Cells("MedlemIdent").Value)
            rapport.ShowDialog()
        End If
    End Sub

    Private Sub btnVisUdskriftRykker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisUdskriftRykker.Click
        ' Only shows the reminder: no fee is booked here.
        If MedlemGridView.SelectedRows.Count > 0 Then
            Dim rapport As New KontoUdtogRapport
            rapport.Medlem = CInt(MedlemGridView.SelectedRows(0).Cells("MedlemIdent").Value)
            rapport.Rykker = True
            rapport.ShowDialog()
        End If
    End Sub

    Private Sub btnUdskrivKontoUdtog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdskrivKontoUdtog.Click
        Try
            If MedlemGridView.SelectedRows.Count > 0 Then
                Dim lr As New LocalReport
                lr.ReportEmbeddedResource = "IxdeRix.KontoUdtog.rdlc"
                funcKontoUdtog.createKontoUdtog(CInt(MedlemGridView.SelectedRows(0).Cells("MedlemIdent").Value), lr)
                sendBilag("KontoUdtog", lr)
            End If
        Catch ex As Exception
            MessageBox.Show("Medlem:btnUdskrivKontoUdtog_Click: " & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonMailKontoudtog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMailKontoudtog.Click
        ' Mails the statement to the member's address whatever the collection method (the designer keeps the button hidden).
        Try
            If MedlemGridView.SelectedRows.Count > 0 Then
                Dim valgt As DataGridViewRow = MedlemGridView.SelectedRows(0)
                Dim lr As New LocalReport
                lr.ReportEmbeddedResource = "IxdeRix.KontoUdtog.rdlc"
                funcKontoUdtog.createKontoUdtog(CInt(valgt.Cells("MedlemIdent").Value), lr)
                Opkrevning.mailBilag("KontoUdtog", lr, valgt.Cells("MedlemNavn").Value.ToString, valgt.Cells("Email").Value.ToString)
                MsgBox("Der er sendt Kontoudtog til " & valgt.Cells("MedlemNavn").Value.ToString, MsgBoxStyle.Information, My.Settings.ProgramNavn)
            End If
        Catch ex As Exception
            MessageBox.Show("Medlem:ButtonMailKontoudtog_Click: " & ex.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Collection method 2 mails the statement or reminder (BilagType "KontoUdtog" or "Rykker") to the
    ''' chosen member's address and confirms it; any other method prints it.
    ''' </summary>
    Private Sub sendBilag(ByVal BilagType As String, ByVal lr As LocalReport)
        Dim valgt As DataGridViewRow = MedlemGridView.SelectedRows(0)
        If CInt(valgt.Cells("OpkrevningsMetode").Value) = 2 Then
            Opkrevning.mailBilag(BilagType, lr, valgt.Cells("MedlemNavn").Value.ToString, valgt.Cells("Email").Value.ToString)
            MsgBox("Der er sendt " & If(BilagType = "Rykker", "Rykker", "Kontoudtog") & " til " & valgt.Cells("MedlemNavn").Value.ToString, MsgBoxStyle.Information, My.Settings.ProgramNavn)
        Else
            Report.UdskrivRapport(lr)
        End If
    End Sub

    Private Sub btnVisBilag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisBilag.Click
        If DataGridView1.SelectedRows.Count > 0 Then
            Dim frm As New Faktura
            frm.parmFakturaNr = CInt(DataGridView1.SelectedRows(0).Cells("BilagNummer").Value)
            frm.parmFakturaDato = CDate(DataGridView1.SelectedRows(0).Cells("BogførDatoDataGridViewTextBoxColumn").Value)
            frm.ShowDialog()
        End If
    End Sub

    Private Sub ButtonUdskrivBilag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUdskrivBilag.Click
        ' The voucher the Faktura window shows, printed without a preview.
        If DataGridView1.SelectedRows.Count > 0 Then
            Dim lr As New LocalReport
            lr.ReportEmbeddedResource = "IxdeRix.StdFaktura.rdlc"
            funcFaktura.CreateFaktura(CInt(DataGridView1.SelectedRows(0).Cells("BilagNummer").Value), CDate(DataGridView1.SelectedRows(0).Cells("BogførDatoDataGridViewTextBoxColumn").Value), lr)
            Report.UdskrivRapport(lr)
        End If
    End Sub

End Class
