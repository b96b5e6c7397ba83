''' <summary>
''' The About box: the program's name, version and copyright, taken from the assembly.
''' </summary>
Public Class eDAboutF

    Private Sub eDAboutF_Load(sender As Object, e As EventArgs) Handles Me.Load
        eDLogoPB.Image = My.Resources.dradaRio
        eDProductL.Text = My.Application.Info.ProductName
        eDVersionL.Text = "Version " & My.Application.Info.Version.ToString()
        eDCopyrightL.Text = My.Application.Info.Copyright
    End Sub

End Class
