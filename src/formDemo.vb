''' <summary>
''' Gathers three text entries: OK is enabled once all three boxes hold text, and clicking it saves
''' them to user settings and closes the form with an OK result.
''' </summary>
Public Class formDemo
    Private Sub DemoInfo(sender As Object, e As EventArgs) Handles TextBoxForening.TextChanged, _
        TextBoxNavn.TextChanged, TextBoxMail.TextChanged
        If Len(TextBoxForening.Text) > 0 And Len(TextBoxNavn.Text) > 0 And Len(TextBoxMail.Text) > 0 Then ButtonOK.Enabled = True
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        My.Settings.demoForening = TextBoxForening.Text
        My.Settings.demoNavn = TextBoxNavn.Text
        My.Settings.demoMail = TextBoxMail.Text

        ' Lets a caller using ShowDialog see that the entries were saved.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
