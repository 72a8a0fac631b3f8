Namespace My

    Partial Friend Class MyApplication

        ' Under Mono, Application.Run shows the main window once more after its Load has closed it
        ' (the login was cancelled or refused); that ends the program, as the closed window means.
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            If TypeOf e.Exception Is ObjectDisposedException AndAlso Me.MainForm IsNot Nothing AndAlso Me.MainForm.IsDisposed Then
                e.ExitApplication = True
            End If
        End Sub

    End Class

End Namespace
