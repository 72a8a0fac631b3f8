Public Class MedlemAktiviteter
    Public parmMedlemID As Integer

    Private Sub btnFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFortryd.Click
        Me.Close()
    End Sub

    Private Sub btnGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGem.Click
        Try
            ' Commits the cell being edited and the pending row to the dataset; without it the
            ' last change would not be saved.
            Me.Validate()
            Me.FKMedlemAktiviteterMedlemmerBindingSource.EndEdit()
            ' Only the member-activity links are written back.
            Me.MedlemAktiviteterTableAdapter.Update(Me.DsMedlemAktiviteter)
            Me.Close()

        Catch ex As Exception
            MessageBox.Show("MedlemAktiviteter.btnGem_Click:" & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MedlemAktiviteter_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        '    Connectionstring styres fra settings.
        Me.AktiviteterTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.AktiviteterTableAdapter.Fill(Me.DsAktiviteter.Aktiviteter)
        Me.MedlemAktiviteterTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlemAktiviteterTableAdapter.Fill(Me.DsMedlemAktiviteter.MedlemAktiviteter)
        Me.MedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ' parmMedlemID must be set before the form loads; the grid shows only this member's links
        ' through the relation.
        Me.MedlemmerTableAdapter.Fill(Me.DsMedlemAktiviteter.Medlemmer, parmMedlemID)
        ' Mono's BindingSource drops a relation given as DataMember while the form is being built: set it
        ' again, with the grid unbound (a member without links left it on a row it no longer has), and bind
        ' the grid anew (on .NET this changes nothing).
        DataGridView1.DataSource = Nothing
        Me.FKMedlemAktiviteterMedlemmerBindingSource.DataMember = "FK_MedlemAktiviteter_Medlemmer"
        DataGridView1.DataSource = FKMedlemAktiviteterMedlemmerBindingSource
        GridNyRaekke.Tilmeld(DataGridView1, FKMedlemAktiviteterMedlemmerBindingSource)
        GridKombo.Tilmeld(DataGridView1, AddressOf DataGridView1_DataError)
    End Sub

    ''' <summary>
    ''' Every grid data error is reported as an existing link.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MessageBox.Show("Medlemmet er allerede knyttet til aktiviteten.", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
