''' <summary>
''' Confirmation dialog for collecting marked invoices: on load it fills the three invoice-count
''' tables, for Pbs, Papir and Mail. Ja runs Opkrevning.OpkrevMarkeredeFakturaer and closes with OK,
''' while Nej calls resetOpkrevningMarkering for 1, 2 and 3 and closes with Cancel.
''' </summary>
Public Class formOpkrevFakturaer

    ''' <summary>
    ''' Each adapter's connection string is set just before its Fill, so every count is queried
    ''' through evtaNor.Settings.rdConnStr.
    ''' </summary>
    Private Sub formOpkrevFakturaer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        AntalFakturaTil_PbsTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        AntalFakturaTil_PbsTableAdapter.Fill(Me.DsAcceptOpkrevning.AntalFakturaTil_Pbs)
        AntalFakturaTil_PapirTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        AntalFakturaTil_PapirTableAdapter.Fill(Me.DsAcceptOpkrevning.AntalFakturaTil_Papir)
        AntalFakturaTil_MailTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        AntalFakturaTil_MailTableAdapter.Fill(Me.DsAcceptOpkrevning.AntalFakturaTil_Mail)
    End Sub


    Private Sub ButtonJa_Click(sender As Object, e As EventArgs) Handles ButtonJa.Click
        Call Opkrevning.OpkrevMarkeredeFakturaer()
        ' Setting DialogResult tells a caller that opened this form with ShowDialog whether the
        ' collection ran.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonNej_Click(sender As Object, e As EventArgs) Handles ButtonNej.Click
        Call Opkrevning.resetOpkrevningMarkering(1, False)
        Call Opkrevning.resetOpkrevningMarkering(2, False)
        Call Opkrevning.resetOpkrevningMarkering(3, False)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
