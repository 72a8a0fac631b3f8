Public Class formSetupKommuner

    Private Sub formSetupKommuner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must precede Fill so the data comes from the configured database.
        KommunerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        KommunerTableAdapter.Fill(DslookupKommuner.Kommuner)
    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' Commits pending grid edits before Update.
        Me.Validate()
        KommunerBindingSource.EndEdit()
        KommunerTableAdapter.Update(DslookupKommuner.Kommuner)

    End Sub
End Class
