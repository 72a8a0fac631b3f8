Namespace My

    Partial Friend Class MyApplication

        ' Under Mono, Application.Run shows the main window once more after its Load has closed it
        ' (the login was cancelled or refused); that ends the program, as the closed window means.
        ' Any other error that no window catches is shown, as the program's own Catch blocks show
        ' theirs, and the program goes on, as it did with the framework's exception dialog.
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            If TypeOf e.Exception Is ObjectDisposedException AndAlso Me.MainForm IsNot Nothing AndAlso Me.MainForm.IsDisposed Then
                e.ExitApplication = True
            Else
                e.ExitApplication = False
                MessageBox.Show(e.Exception.Message, My.Settings.ProgramNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

    End Class

End Namespace
