Public Class formSetupPostBy


    Private Sub PostbyBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
       

    End Sub

    Private Sub formSetupPostBy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must precede Fill so the data comes from the configured database.
        PostbyTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Mono's grid answers the Fill's reset while it holds only its new row and adds a pending row
        ' to the list, which then hides the rows: fill with the grid unbound and bind it anew.
        PostbyDataGridView.DataSource = Nothing
        Me.PostbyTableAdapter.Fill(DsSetupPostBy.Postby)
        PostbyDataGridView.DataSource = PostbyBindingSource
        GridNyRaekke.Tilmeld(PostbyDataGridView, PostbyBindingSource)

    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' Commits pending grid edits so Update writes them.
        Me.Validate()
        Me.PostbyBindingSource.EndEdit()
        Me.PostbyTableAdapter.Update(Me.DsSetupPostBy.Postby)

    End Sub
End Class
