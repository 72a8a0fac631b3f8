Public Class formSetupPostBy


    Private Sub PostbyBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
       

    End Sub

    Private Sub formSetupPostBy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must precede Fill so the data comes from the configured database.
        PostbyTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.PostbyTableAdapter.Fill(DsSetupPostBy.Postby)

    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' Commits pending grid edits so Update writes them.
        Me.Validate()
        Me.PostbyBindingSource.EndEdit()
        Me.PostbyTableAdapter.Update(Me.DsSetupPostBy.Postby)

    End Sub
End Class
