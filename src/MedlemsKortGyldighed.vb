Public Class MedlemsKortGyldighed
    ''' <summary>
    ''' The caller sets this before showing the dialog, and the OK handler forwards it to the card
    ''' form.
    ''' </summary>
    Public MedlemIdent As Integer
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Dim frmMedlemskort As New frmMedlemskort
        frmMedlemskort.MedlemIdent = MedlemIdent
        ' The validity text is passed on exactly as typed.
        frmMedlemskort.Gyldighed = TextBoxGyldighed.Text
        frmMedlemskort.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        frmMedlemskort.Dispose()
        ' The caller sees OK only after the card form has been closed.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
