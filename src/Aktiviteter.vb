Public Class Aktiviteter
    Private Sub Aktiviteter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before Fill so loading uses the configured database.
        Me.AktiviteterTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' Mono's grid answers the Fill's reset while it holds only its new row and adds a pending row
        ' to the list, which then hides the rows: fill with the grid unbound and bind it anew.
        DataGridView1.DataSource = Nothing
        Me.AktiviteterTableAdapter.Fill(Me.DsAktiviteter.Aktiviteter)
        DataGridView1.DataSource = AktiviteterBindingSource
        GridNyRaekke.Tilmeld(DataGridView1, AktiviteterBindingSource)

    End Sub

    Private Sub btnFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFortryd.Click
        Me.Close()
    End Sub

    Private Sub btnGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGem.Click
        Try
            ' Validate and EndEdit commit the cell being edited; otherwise Update misses it.
            Me.Validate()
            Me.AktiviteterBindingSource.EndEdit()
            Me.AktiviteterTableAdapter.Update(Me.DsAktiviteter)

            ' Reached only if Update succeeds; a failed save keeps the edits open.
            Me.Close()
        Catch sqlx As System.Data.SqlClient.SqlException
            MessageBox.Show("Der er medlemmer tilknyttet aktiviteten, den kan ikke slettes", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
