''' <summary>
''' Loads the collection-method lookup and the SkiftMedie rows for one posting, and on save writes
''' all dataset changes back and closes with OK.
''' </summary>
Public Class formSkiftMedie

    ''' <summary>
    ''' Must be set before the form is shown, because Load uses it to filter SkiftMedie.
    ''' </summary>
    Public PosteringIdent As Integer
    Private Sub formSkiftMedie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SystemOpkrevningsMetodeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.SystemOpkrevningsMetodeTableAdapter.Fill(Me.DslookupOpkrevningsmetode.SystemOpkrevningsMetode)

        Me.SkiftMedieTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.SkiftMedieTableAdapter.Fill(Me.DsOpkrevning.SkiftMedie, PosteringIdent)

    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click


        ' Commits the pending edit first so that UpdateAll sees the current row's changes.
        Me.SkiftMedieBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsOpkrevning)

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()


    End Sub
End Class
