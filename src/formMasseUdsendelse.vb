' Sends one HTML mail, with optional file attachments, to each address the user selects in a grid.
' SMTP settings come from the application settings and sender details from a per-department setup
' row. Loading the form fills both the address and setup tables, and disables sending when no
' sender address is stored. The send handler builds one message and reuses it for every selected
' recipient, counting failures instead of stopping. A separate button collects attachment paths
' into a dataset table, and the send handler reads them from the attachments grid.
Imports System.Net.Mail

Public Class formMasseUdsendelse

    Private Sub formMasseUdsendelse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is set from settings before each Fill, so both adapters read from
        ' the configured database.
        MailAdresserTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        MailAdresserTableAdapter.Fill(DsMasseudsendelse.MailAdresser)
        MailSetupTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Setup rows are filled for the current department only, and both this method and the send
        ' handler read just the first row.
        MailSetupTableAdapter.Fill(DsMasseudsendelse.MailSetup, My.Settings.currAfdeling)
        If DsMasseudsendelse.MailSetup.Rows(0).Item("eMail_From").ToString = "" Or _
            IsDBNull(DsMasseudsendelse.MailSetup.Rows(0).Item("eMail_From")) Then
            MessageBox.Show("Mail-Fra adresse skal udfyldes", _
                My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ButtonSendMail.Enabled = False
        End If
        ' With no initial selection, nothing is mailed until the user picks rows, because the send
        ' handler does nothing when no row is selected.
        MailAdresserDataGridView.ClearSelection()
    End Sub

    Private Sub ButtonSendMail_Click(sender As Object, e As EventArgs) Handles ButtonSendMail.Click
        If MailAdresserDataGridView.SelectedRows.Count > 0 Then
            Dim iSendFailed As Integer = 0
            Dim smtpMaster As New SmtpClient(My.Settings.smtpServer, My.Settings.smtpPort)
            smtpMaster.UseDefaultCredentials = My.Settings.smtpUseAuth
            smtpMaster.Credentials = New System.Net.NetworkCredential(My.Settings.smtpUser, My.Settings.smtpPwd)
            smtpMaster.EnableSsl = My.Settings.smtpSSL
            Dim eMailMaster As New MailMessage
            eMailMaster.BodyEncoding = System.Text.Encoding.UTF8
            eMailMaster.IsBodyHtml = True
            eMailMaster.From = New Net.Mail.MailAddress(DsMasseudsendelse.MailSetup.Rows(0).Item("eMail_From").ToString, _
                                                        DsMasseudsendelse.MailSetup.Rows(0).Item("eMail_FromName").ToString)
            If Not IsDBNull(DsMasseudsendelse.MailSetup.Rows(0).Item("eMail_ReplyTo")) And _
                DsMasseudsendelse.MailSetup.Rows(0).Item("eMail_ReplyTo").ToString > "" Then
                eMailMaster.ReplyToList.Add(New System.Net.Mail.MailAddress(DsMasseudsendelse.MailSetup.Rows(0).Item("eMail_ReplyTo").ToString, _
                                                                            DsMasseudsendelse.MailSetup.Rows(0).Item("eMail_ReplyToName").ToString))
            End If
            ' Each grid row yields one attachment, opened from the file path in its colFilNavn
            ' cell.
            For Each eRow As DataGridViewRow In AttatchmentsDataGridView.Rows
                eMailMaster.Attachments.Add(New System.Net.Mail.Attachment(eRow.Cells("colFilNavn").Value.ToString))
            Next
            eMailMaster.Subject = TextBoxEmne.Text
            ' The body is sent as HTML, so line feeds from the text box become <br> to keep the
            ' line breaks.
            eMailMaster.Body = TextBoxMailtekst.Text.Replace(vbLf, "<br>")

            pbSender.Minimum = 0
            ' The bar's maximum is the selection count, and it advances once per row whether or
            ' not that send succeeded.
            pbSender.Maximum = MailAdresserDataGridView.SelectedRows.Count

            pbSender.Value = 0
            pbSender.Visible = True
            LabelSender.Visible = True

            ' One message object serves all recipients: each pass adds a single To address and
            ' clears it after sending, so no recipient sees another's address.
            For Each tmpRow As DataGridViewRow In MailAdresserDataGridView.SelectedRows
                Try
                    eMailMaster.To.Add(New System.Net.Mail.MailAddress(tmpRow.Cells("EmailCol").Value.ToString))
                    ' Each send reads the attachments to their end: rewound, every recipient gets the whole file.
                    For Each vedhaeftet As Attachment In eMailMaster.Attachments
                        vedhaeftet.ContentStream.Position = 0
                    Next
                    Try
                        smtpMaster.Send(eMailMaster)
                    Catch ex As SmtpException
                        iSendFailed += 1
                    End Try
                    eMailMaster.To.Clear()
                Catch ex As FormatException
                    iSendFailed += 1
                End Try
                pbSender.Value += 1
            Next
            pbSender.Visible = False
            LabelSender.Visible = False

            If iSendFailed = 0 Then
                MessageBox.Show("Mailen blev sendt til " & MailAdresserDataGridView.SelectedRows.Count.ToString & " modtagere.", _
                                My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' For example, 10 selected rows with 3 failures reports 7 sent and 3 failed.
                MessageBox.Show("Mailen blev sendt til " & (MailAdresserDataGridView.SelectedRows.Count - iSendFailed).ToString & _
                                " modtagere." & vbLf & "Afsendelse til " & iSendFailed.ToString & " modtagere fejlede pga fejl i adresse.", _
                                My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Disposing the message also releases the attachment streams. After that, the
            ' attachment table and input fields are reset for the next mailing.
            eMailMaster.Dispose()
            smtpMaster.Dispose()
            DsMasseudsendelse.Attatchments.Clear()
            TextBoxEmne.Text = Nothing
            TextBoxMailtekst.Text = Nothing
            MailAdresserDataGridView.ClearSelection()
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen file's full path as a new attachment row; the file's contents are read
    ''' only when the mail is sent.
    ''' </summary>
    Private Sub ButtonVedhaeft_Click(sender As Object, e As EventArgs) Handles ButtonVedhaeft.Click
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = ""
        OpenFileDialog1.FilterIndex = 0
        OpenFileDialog1.RestoreDirectory = True
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.OpenFile() IsNot Nothing Then
                Dim xRow As dsMasseudsendelse.AttatchmentsRow = DsMasseudsendelse.Attatchments.NewAttatchmentsRow
                xRow.FilNavn = OpenFileDialog1.FileName
                DsMasseudsendelse.Attatchments.AddAttatchmentsRow(xRow)
            End If
        End If
    End Sub

    Private Sub TextBoxMailtekst_TextChanged(sender As Object, e As EventArgs) Handles TextBoxMailtekst.TextChanged
    End Sub

End Class
