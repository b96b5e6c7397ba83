''' <summary>
''' The window shown while the program starts. The start-up checks show their desktop alerts on
''' it, and the sign-in hides it once the main window is ready.
''' </summary>
Public Class eDWelcomeF

    Private Sub eDWelcomeF_Load(sender As Object, e As EventArgs) Handles Me.Load
        eDLogoPB.Image = My.Resources.dradaRio
        eDVersionL.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

End Class
