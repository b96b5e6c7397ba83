Imports DevComponents.DotNetBar
Imports Xunit

''' <summary>The setup program, as a new user works it.</summary>
Public Class cytaVikSetupTests
    <Fact>
    Public Sub TheOnScreenNextAsksForABlankKeyRefusesATypedOneAndStaysOnTheFirstPage()
        eDOnUIThread(Sub()
        Dim eDSetup As New cytaVik.dradaRioMainSetup()
        Try
            eDAnswerDialogs(eTaskDialogResult.Ok)
            eDSetup.Show()
            eDWait(300)
            ' The Next button a user sees on the setup window, clicked with the mouse.
            Dim eDNext = Function() eDShownButton(eDSetup, eDSetup.NextB.Image)
            cytaVik.cytaVikGlobal.dradaRioResultFromWeb = "no request"
            eDClickOnScreen(eDNext())
            Assert.Contains(eDDialogTexts, Function(t) t.Contains("Enter License Key"))
            Assert.Equal("no request", cytaVik.cytaVikGlobal.dradaRioResultFromWeb)
            eDSetup.LicenseKeyT.Text = "1234-5678-9012-3456-7890"
            eDClickOnScreen(eDNext())
            Assert.Contains(eDDialogTexts, Function(t) t.Contains("License Information Retrieval Error"))
            Assert.True(CType(eDSetup.LoginPT, Control).Visible)
        Finally
            eDSetup.Dispose()
        End Try
                     End Sub)
    End Sub
End Class
