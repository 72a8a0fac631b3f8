''' <summary>
''' Lets the user pick a department and one of its annual accounts, whose grid follows the selected
''' department through the FK_ArsRegnskab_Afdeling relation. Loading fills both tables over the
''' shared connection string and moves to the department saved in My.Settings. Selecting stores both
''' chosen IDs in My.Settings, using 0 when a value can't be read, and closes with OK.
''' </summary>
Public Class Afdeling

    Private Sub btnSelect_Click(sender As Object, e As System.EventArgs) Handles btnSelect.Click
        Try
            ' SelectedRows(0) throws when no row is selected, and CInt throws on a null cell;
            ' either case lands in the Catch and stores 0.
            My.Settings.currAfdeling = CInt(AfdelingDataGridView.SelectedRows(0).Cells("colAfdelingID").Value)
        Catch ex As Exception
            My.Settings.currAfdeling = 0
        End Try
        Try
            My.Settings.currRegnskab = CInt(ArsRegnskabDataGridView.SelectedRows(0).Cells("ArsRegnskabIdentDataGridViewTextBoxColumn").Value)
        Catch ex As Exception
            My.Settings.currRegnskab = 0
        End Try
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub


    Private Sub Afdeling_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        AfdelingTableAdapter1.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ArsRegnskabTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.ArsRegnskabTableAdapter.Fill(Me.DsSelectAktive.ArsRegnskab)
        Me.AfdelingTableAdapter1.Fill(Me.DsSelectAktive.Afdeling)
        ' Find gives -1 when the saved ID, such as the 0 stored after an empty selection, matches
        ' no row.
        AfdelingBindingSource1.Position = AfdelingBindingSource1.Find("AfdelingID", My.Settings.currAfdeling)
        ' Mono's BindingSource drops a relation given as DataMember while the form is being built: set it
        ' again and bind the grid anew (on .NET this changes nothing).
        FKArsRegnskabAfdelingBindingSource1.DataMember = "FK_ArsRegnskab_Afdeling"
        ArsRegnskabDataGridView.DataSource = Nothing
        ArsRegnskabDataGridView.DataSource = FKArsRegnskabAfdelingBindingSource1
    End Sub
End Class
