''' <summary>
''' The About box: the program's name and version.
''' </summary>
Public Class About_ixdeRix

    Private Sub About_ixdeRix_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelProgram.Text = My.Settings.ProgramNavn
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString(3)
    End Sub

End Class
