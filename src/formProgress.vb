''' <summary>
''' Progress of a mail run (Opkrevning.OpkrevMail), shown modeless. The caller steps ProgressBar1,
''' writes the totals into Label2 and Label3 and enables ButtonOK when the run is done.
''' </summary>
Public Class formProgress

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub
End Class
