Public Class formSetupKommuner

    Private Sub formSetupKommuner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must precede Fill so the data comes from the configured database.
        KommunerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Mono's grid answers the Fill's reset while it holds only its new row and adds a pending row
        ' to the list, which then hides the rows: fill with the grid unbound and bind it anew.
        KommunerDataGridView.DataSource = Nothing
        KommunerTableAdapter.Fill(DslookupKommuner.Kommuner)
        KommunerDataGridView.DataSource = KommunerBindingSource
        GridNyRaekke.Tilmeld(KommunerDataGridView, KommunerBindingSource)
    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' Commits pending grid edits before Update.
        Me.Validate()
        KommunerBindingSource.EndEdit()
        KommunerTableAdapter.Update(DslookupKommuner.Kommuner)

    End Sub
End Class
