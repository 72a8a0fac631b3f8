''' <summary>
''' Lets members' billing details be edited in a grid bound to a typed dataset. Loading fills the
''' payment-method and payer lists, adds a blank payer and loads members for today; closing saves
''' member edits.
''' </summary>
Public Class MedlemOpkrevningOversigt

    Private Sub MedlemOpkrevningOversigt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Me.Validate()
        Me.MedlemmerBindingSource.EndEdit()

        ' Validate and EndEdit first push the current cell and row edits into the dataset, or
        ' Update would miss them.
        Me.MedlemmerTableAdapter.Update(Me.DsMedlemOpkrevningOversigt)
    End Sub

    Private Sub MedlemOpkrevningOversigt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Each adapter gets the settings connection string before any Fill runs.
        Me.OpkrevningsMetodeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.BetalereTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Me.OpkrevningsMetodeTableAdapter.Fill(Me.DsMedlemOpkrevningOversigt.OpkrevningsMetode)
        Me.BetalereTableAdapter.Fill(Me.DsMedlemOpkrevningOversigt.Betalere)

        'Create new empty rows
        Dim ibetaler As dsMedlemOpkrevningOversigt.BetalereRow = Me.DsMedlemOpkrevningOversigt.Betalere.NewBetalereRow
        ' Key 0 with empty text gives a payer value of 0 a blank matching entry.
        ibetaler(0) = 0
        ibetaler(1) = ""
        Me.DsMedlemOpkrevningOversigt.Betalere.AddBetalereRow(ibetaler)

        Me.MedlemmerTableAdapter.Fill(Me.DsMedlemOpkrevningOversigt.Medlemmer, Today)
        GridKombo.Tilmeld(Me.MedlemmerDataGridView)

    End Sub
End Class
