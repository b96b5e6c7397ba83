Imports Xunit

''' <summary>The power calculator panel of the main window, worked through its own controls.</summary>
Public Class eDACDCPowerCalculatorTests
    ''' <summary>
    ''' Starts the program once and returns the default instance of the power calculator form. Every
    ''' later call skips the start, because eDStartBehindLicence returns at once after its first
    ''' run, so all tests here work on the same panel.
    ''' </summary>
    Private Shared Function eDPanel() As dradaRio.eDACDCPowerCalculatorF
        eDStartBehindLicence()
        Return dradaRio.My.MyProject.Forms.eDACDCPowerCalculatorF
    End Function


    <Fact>
    Public Sub ThreePhaseCurrentAndDCPowerFollowTheHandCalculation()
        eDOnUIThread(Sub()
                         Dim eDCalc = eDPanel()
                         ' The navigator the user sees on the main window's power calculator page
                         ' is this form's navigator, so driving the form's controls drives what is
                         ' on screen.
                         Assert.Same(dradaRio.My.MyProject.Forms.eDMainF.eDKNPowerCalculator.SelectedPage, eDCalc.eDKNPowerCalculator.Parent)
                         ' Choosing the AC Power page and then its current sub-page decides which
                         ' inputs Calculate reads: here the ACI_ fields.
                         eDCalc.eDKNACDCPowerCalculator.SelectedPage = eDCalc.eDKPACPower
                         eDCalc.eDKNACPower.SelectedPage = eDCalc.eDKPACCurentT
                         eDCalc.ACI_V.Value = 415 : eDPick(eDCalc.ACI_V_Unit, "Volt")
                         eDCalc.ACI_P.Value = 10 : eDPick(eDCalc.ACI_P_Unit, "kW")
                         eDPick(eDCalc.ACI_PH, "3") : eDCalc.ACI_PF.Value = 0.8
                         eDCalc.eDCalculateB.PerformClick()
                         ' 10 kW / (sqrt(3) x 415 V x 0.8) = 17.390 A
                         Assert.Equal(17.39, CDbl(eDCalc.eDKP.Text), 3)
                         Assert.Equal("AC Current (Amp) = ", eDCalc.eDAnswerT.Text)

                         eDCalc.eDKNACDCPowerCalculator.SelectedPage = eDCalc.eDKPDCPower
                         eDCalc.eDKNDCPower.SelectedPage = eDCalc.eDKPDCVoltageTT
                         eDCalc.DCP_V.Value = 110 : eDPick(eDCalc.DCP_V_Unit, "Volt") : eDCalc.DCP_I.Value = 20
                         eDCalc.eDCalculateB.PerformClick()
                         ' 110 V x 20 A = 2200 W, compared to 3 decimal places.
                         Assert.Equal(2200, CDbl(eDCalc.eDKP.Text), 3)
                         Assert.Equal("DC Power (Watt) = ", eDCalc.eDAnswerT.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheOnScreenCalculateGivesThreePhaseKilowattsAndRefusesAZeroCurrent()
        eDOnUIThread(Sub()
                         Dim eDCalc = eDPanel()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         ' The main window has to show its calculator page, or the button is not
                         ' on screen for xdotool's real mouse click to reach.
                         eDMain.eDKToolsShortCut.SelectedPage = eDMain.eDKCalculator
                         eDCalc.eDKNACDCPowerCalculator.SelectedPage = eDCalc.eDKPACPower
                         eDCalc.eDKNACPower.SelectedPage = eDCalc.eDACPowerTT
                         ' 0.415 kV is 415 V, so this also checks the kV unit conversion against
                         ' the hand calculation below.
                         eDCalc.ACP_V.Value = 0.415 : eDPick(eDCalc.ACP_V_Unit, "kV")
                         eDCalc.ACP_I.Value = 100 : eDPick(eDCalc.ACP_PH, "3") : eDCalc.ACP_PF.Value = 0.8
                         ' The Calculate button a user sees beside the answer, clicked with the mouse.
                         Dim eDCalculate = Function() eDShownButton(eDCalc.eDKNPowerCalculator, eDCalc.eDCalculateB.Image)
                         ' eDCalculate is a function rather than a value, so the button is looked
                         ' up again at each click. eDShownButton uses Single, which throws unless
                         ' exactly one visible button shows that image.
                         eDClickOnScreen(eDCalculate())
                         ' sqrt(3) x 415 V x 100 A x 0.8 = 57 504.087 W
                         Assert.Equal("AC Power (KW) = ", eDCalc.eDAnswerT.Text)
                         ' The result is shown in kW and compared as text: 57 504.087 W / 1000 =
                         ' 57.504087.
                         Assert.Equal("57.504087", eDCalc.eDKP.Text)
                         ' A zero current is refused: the answer label turns to the error text and
                         ' the value shows 0.
                         eDCalc.ACP_I.Value = 0
                         eDClickOnScreen(eDCalculate())
                         Assert.Equal("#Input Error", eDCalc.eDAnswerT.Text)
                         Assert.Equal("0", eDCalc.eDKP.Text)
                     End Sub)
    End Sub
End Class
