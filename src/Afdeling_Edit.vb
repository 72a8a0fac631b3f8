Public Class Afdeling_Edit
    ''' <summary>
    ''' Zero makes the form create a new row; any other value loads the row with that ID.
    ''' </summary>
    Public parmAfdelingID As Integer
    Private erIndlaest As Boolean

    Private Sub Afdeling_Edit_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus, so setup runs only once.
        If erIndlaest Then Return
        erIndlaest = True
        If parmAfdelingID = 0 Then
            Text = "Opret afdeling"
            Dim nyAfdeling As IxdeRix.dsAfdeling_Edit.AfdelingRow = DsAfdeling_Edit.Afdeling.NewAfdelingRow
            nyAfdeling.MomsProcent = 25D
            DsAfdeling_Edit.Afdeling.AddAfdelingRow(nyAfdeling)
        Else
            AfdelingTableAdapter.Fill(DsAfdeling_Edit.Afdeling, parmAfdelingID)
            Text = "Omdøb afdeling"

        End If
    End Sub

    Private Sub Afdeling_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load runs before the first Activated, so the connection is set before Fill uses it.
        AfdelingTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
    End Sub

    Private Sub btnGem_Click(sender As Object, e As EventArgs) Handles btnGem.Click
        ' Commits pending control edits to the row so Update writes them.
        AfdelingBindingSource.EndEdit()
        AfdelingTableAdapter.Update(DsAfdeling_Edit.Afdeling)
    End Sub
End Class
