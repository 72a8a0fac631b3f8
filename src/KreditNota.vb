' Posts a credit note that reverses one invoice within the current fiscal year, using a posting
' date the user picks. The form is given the invoice number, checks that date against the fiscal
' year and takes a new voucher number. It then copies the invoice's 'F' header rows as 'K' rows
' and its 'L' line rows as new 'L' rows, swapping debit and credit. It advances the stored voucher
' number and sets the dialog result to OK when both passes finish, or to Cancel after either pass
' fails.
Imports System.Data.SqlClient

Public Class KreditNota

    ''' <summary>
    ''' Must be set by the caller before the form is shown; it is used only for the label, the
    ''' copied texts and the BilagNummer filter of both queries.
    ''' </summary>
    Public FakturaNummer As Integer

    Private Sub KreditNota_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Text = "Bogfør kreditnota vedr. fakturanr: " + FakturaNummer.ToString
    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' Kontroller Bogføringsdato i forhold til regnskabsperiode. 
        Dim wsDato As Date
        ' One record is reused for every inserted row, and each loop assigns every field it uses
        ' on each pass, so no value carries over from the previous row.
        Dim rsPost As New typePostering

        wsDato = DateTimePickerBogfoerDato.Value
        ' Taking the date part drops the picker's time of day. The check runs
        ' before anything is read or posted, so a rejected date writes nothing.
        If DatoIRegnskab(wsDato.Date, My.Settings.currRegnskab) = False Then
            MessageBox.Show("Bogføringsdato er ikke inden for den aktuelle " & _
                            "regnskabsperiode", evtaNor.Settings.constPROGRAMNAVN, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Hand)
            Exit Sub
        End If

        ' Hent nyt bilagsnr.
        Dim wsBilagsNr As Integer = getFakturaNummer()

        Dim wsStr As String
        Dim wsCnStr As String
        Dim wsDebitorMoms As Double

        wsCnStr = evtaNor.Settings.rdConnStr

        ' The header query is scoped to the current fiscal year, so an invoice number from another
        ' year yields no rows and nothing is inserted by this pass.
        wsStr = "SELECT * FROM Posteringer" & _
                   " WHERE BilagNummer = @BilagNummer" & _
                   " AND ArsRegnskab = @ArsRegnskab AND PosteringType = 'F'"

        Using wsCn As New SqlConnection(wsCnStr)
            Try
                Dim wsCmd As New SqlCommand(wsStr, wsCn)
                wsCmd.Parameters.AddWithValue("@BilagNummer", FakturaNummer)
                wsCmd.Parameters.AddWithValue("@ArsRegnskab", My.Settings.currRegnskab)
                Dim wsRdr As SqlDataReader
                wsCn.Open()
                wsRdr = wsCmd.ExecuteReader
                Do While wsRdr.Read = True

                    rsPost.PosteringType = "K"
                    rsPost.BilagNummer = wsBilagsNr
                    wsDato = DateTimePickerBogfoerDato.Value
                    rsPost.Bogførdato = wsDato.Date
                    rsPost.HestIdent = 0
                    rsPost.AftaleIdent = 0
                    rsPost.PeriodeFra = DBNull.Value
                    rsPost.PeriodeTil = Today
                    rsPost.KortPosteringText = "Kreditnota Fakt. " + FakturaNummer.ToString
                    rsPost.LangPosteringText = "Kreditnota vedr. Faktura " + FakturaNummer.ToString
                    rsPost.Konto = wsRdr("Konto")
                    rsPost.MedlemIdent = wsRdr("MedlemIdent")
                    rsPost.BetalerMedlemIdent = wsRdr("BetalerMedlemIdent")
                    ' The invoice header's debit becomes the credit note's credit, and its VAT
                    ' moves the same way: a header with Debet 1000 and DebetMoms 250 gives Kredit
                    ' 1000 and KreditMoms 250.
                    rsPost.Kredit = wsRdr("Debet")
                    rsPost.Debet = 0
                    rsPost.MomsKonto = 0
                    rsPost.KreditMoms = wsRdr("DebetMoms")
                    rsPost.DebetMoms = 0
                    rsPost.Flag = 0
                    rsPost.MomsAfregningsDato = DBNull.Value
                    rsPost.KreditorIdent = 0
                    rsPost.ArsRegnskab = wsRdr("ArsRegnskab")
                    rsPost.OpkrevMedie = 0
                    rsPost.swSpecial = DBNull.Value.ToString

                    Call insertPostering(rsPost)
                Loop
                wsRdr.Close()
                wsCn.Close()

            Catch ex As Exception
                MessageBox.Show("frmKreditNota.BogførKreditNota: " + ex.Message, _
                             evtaNor.Settings.constPROGRAMNAVN, _
                             MessageBoxButtons.OK, _
                             MessageBoxIcon.Hand)
                ' The next voucher number is stored even on failure, so the number taken above is
                ' not handed out again; any rows already inserted stay in the table.
                Call setFakturaNummer(wsBilagsNr + 1)
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Exit Sub
            End Try
        End Using

        ' Post på linierne
        wsDebitorMoms = 0
        wsStr = "SELECT * FROM Posteringer" & _
                   " WHERE BilagNummer = @BilagNummer" & _
                   " AND ArsRegnskab = @ArsRegnskab" & _
                   " AND PosteringType = 'L'"

        Using wsCn As New SqlConnection(wsCnStr)
            Try
                Dim wsCmd As New SqlCommand(wsStr, wsCn)
                wsCmd.Parameters.AddWithValue("@BilagNummer", FakturaNummer)
                wsCmd.Parameters.AddWithValue("@ArsRegnskab", My.Settings.currRegnskab)
                Dim wsRdr As SqlDataReader
                wsCn.Open()
                wsRdr = wsCmd.ExecuteReader
                Do While wsRdr.Read = True

                    rsPost.PosteringType = "L"
                    rsPost.BilagNummer = wsBilagsNr
                    wsDato = DateTimePickerBogfoerDato.Value
                    rsPost.Bogførdato = wsDato.Date
                    rsPost.HestIdent = 0
                    rsPost.AftaleIdent = 0
                    rsPost.PeriodeFra = DBNull.Value
                    rsPost.PeriodeTil = DBNull.Value
                    rsPost.KortPosteringText = wsRdr("KortPosteringText").ToString
                    rsPost.LangPosteringText = wsRdr("LangPosteringText").ToString
                    rsPost.Konto = wsRdr("Konto")
                    rsPost.MedlemIdent = wsRdr("MedlemIdent")
                    rsPost.BetalerMedlemIdent = wsRdr("BetalerMedlemIdent")
                    rsPost.Kredit = 0
                    ' Line rows are reversed the other way round: an invoice line with Kredit 800
                    ' and KreditMoms 200 becomes a row with Debet 800 and DebetMoms 200.
                    rsPost.Debet = wsRdr("Kredit")
                    rsPost.MomsKonto = 0
                    rsPost.KreditMoms = 0
                    rsPost.DebetMoms = wsRdr("KreditMoms")
                    rsPost.Flag = 0
                    rsPost.MomsAfregningsDato = DBNull.Value
                    rsPost.KreditorIdent = 0
                    rsPost.ArsRegnskab = wsRdr("ArsRegnskab")
                    rsPost.OpkrevMedie = 0
                    rsPost.swSpecial = DBNull.Value.ToString

                    wsDebitorMoms = wsDebitorMoms + CDbl(wsRdr("KreditMoms"))

                    Call insertPostering(rsPost)
                Loop
                wsRdr.Close()
                wsCn.Close()
                ' The counter is only advanced here after both passes succeed, or in either catch
                ' block, so every path that reaches a result moves it on exactly once.
                Call setFakturaNummer(wsBilagsNr + 1)

            Catch ex As Exception
                MessageBox.Show("frmKreditNota.BogførKreditNotaLinier: " + ex.Message, _
                             evtaNor.Settings.constPROGRAMNAVN, _
                             MessageBoxButtons.OK, _
                             MessageBoxIcon.Hand)
                Call setFakturaNummer(wsBilagsNr + 1)
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Exit Sub
            End Try
        End Using

        ' Reached only when neither pass threw, so the caller can treat OK as a fully posted
        ' credit note.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
