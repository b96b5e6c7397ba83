Imports DevComponents.DotNetBar
Imports Xunit

''' <summary>The setup program, as a new user works it.</summary>
Public Class cytaVikSetupTests
    <Fact>
    Public Sub NextWithTheLicenceKeyLeftBlankAsksForTheKeyAndNoWebService()
        eDOnUIThread(Sub()
        Dim eDSetup As New cytaVik.dradaRioMainSetup()
        Try
            eDAnswerDialogs(eTaskDialogResult.Ok)
            eDSetup.Show()
            eDWait(300)
            cytaVik.cytaVikGlobal.dradaRioResultFromWeb = "no request"
            eDSetup.NextB.PerformClick()
            eDWait(300)
            Assert.Contains(eDDialogTexts, Function(t) t.Contains("Enter License Key"))
            Assert.Equal("no request", cytaVik.cytaVikGlobal.dradaRioResultFromWeb)
        Finally
            eDSetup.Dispose()
        End Try
                     End Sub)
    End Sub
End Class
