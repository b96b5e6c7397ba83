Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Checks the busbar trunking selection form. eDOpenWithInput fills the inputs for a 500 kW, 415 V,
''' three-phase copper run, through eDPick from eDPanelBusbarSizingCalculationCBIPFTests and the
''' numeric fields, but does not click Result, so each test first changes what it needs. Result
''' derives the full-load current and divides it by the temperature factor taken from the library's
''' Busbar Temperature DF table. It then keeps the first rating above the derated current whose
''' voltage drop meets the limit. The tests also cover picks from the results grid and the library
''' pop-up, the motor and switchgear options, refusals, and saving to the project table, reports and
''' scratch files.
''' </summary>
Public Class eDBusbarSelectionFTests
    ''' <summary>Opens the tool for 500 kW, 3 phase, 415 V, PF 0.8, copper TP+N+E, 40 °C ambient, 65 °C busbar, 50 m, 2.5 % drop limit.</summary>
    Private Shared Function eDOpenWithInput() As dradaRio.eDBusbarSelectionF
        Dim f = CType(eDOpenTool("Busbar Selection"), dradaRio.eDBusbarSelectionF)
        ' Combo boxes are set through eDPick with the item's text; numeric fields get Value
        ' directly.
        eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.PhaseT, "3")
        eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingVoltageT, "415")
        eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.PhaseConductorMaterialT, "CU")
        eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.AmbientTempT, "40")
        eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.FinalTempT, "65")
        eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.THDT, "Up to 15%")
        f.OperatingLoadT.Value = 500 : f.OperatingPFT.Value = 0.8 : f.BusbarLengthT.Value = 50 : f.NominalVoltageDropLimitT.Value = 2.5
        f.StartingVoltageDropLimitT.Value = 10 : f.StartingPFT.Value = 0.3 : f.MotorEfficiencyT.Value = 95 : f.LoadFactorT.Value = 1
        f.InrushCurrentT.Value = 6 : f.SwitchGearDFT.Value = 0.8
        Return f
    End Function

    <Fact>
    Public Sub CalculatePicksTheFirstTrunkingAboveTheDeratedCurrent()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' With copper's factors apart from aluminium's in the library, copper picked with 35 → 85 °C shows copper's.
                         Dim eDTemperatureDF As DataTable = dradaRio.dradaRioGlobals.dradaRioLibraryDataSet.Tables("Busbar Temperature DF")
                         Dim eDCopper As DataRow = eDTemperatureDF.Select("[Conductor Material]='CU' And [Ambient Temperature (°C)]=35 And [Bubar Final Temperature (°C)]=85")(0)
                         ' 1.3 differs from the stored factor, so seeing it in DeratingFactorT
                         ' shows the copper 35 → 85 °C row was the one read.
                         eDCopper("Derating Factor") = 1.3
                         ' Both ambient and final temperature are picked, so the lookup runs with
                         ' the pair 35 and 85.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.AmbientTempT, "35")
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.FinalTempT, "85")
                         Assert.Equal(1.3, f.DeratingFactorT.Value, 6)
                         eDCopper.RejectChanges()
                         ' RejectChanges restored the stored factor above; picking 85 again makes
                         ' the form read that factor, 1.37, which the divisions below use.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.FinalTempT, "85")
                         f.OperatingLoadT.Value = 400 : f.OperatingPFT.Value = 0.85
                         f.ResultB.PerformClick()
                         ' I = 400 kW / (√3 × 415 V × 0.85) = 654.7 A; / 1.37 (35 → 85 °C) = 477.9 A: the first copper TP+N+E above is 630 A
                         ' (R 57.1, X 12 µΩ/m); drop ≈ √3 I (R cosφ + X sinφ) × 50 m = √3 × 654.7 × 54.86e-6 × 50 = 3.110 V, 0.7495 % of 415 V.
                         Dim eDI As Double = 400000 / (Math.Sqrt(3) * 415 * 0.85)
                         Assert.Equal(eDI, f.FullLoadCurrentTT.Value, 6)
                         Assert.Equal(eDI / 1.37, f.OverallDeratedCurrentTT.Value, 6)
                         Assert.Equal(630.0, f.CurrentRatingTT.Value, 6)
                         Assert.Equal(0.7495, f.NominalVoltageDropTT.Value, 4)
                         ' A copper trunking picked in the library pop-up sets copper's 30 → 65 °C factor.
                         eDCopper = eDTemperatureDF.Select("[Conductor Material]='CU' And [Ambient Temperature (°C)]=30 And [Bubar Final Temperature (°C)]=65")(0)
                         ' 1.12 also differs from the stored value and marks the copper 30 → 65 °C
                         ' row.
                         eDCopper("Derating Factor") = 1.12
                         ' A Windows Forms timer checks every 100 ms for the pop-up that the click
                         ' below opens.
                         Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
                         AddHandler eDTimer.Tick, Sub()
                                                      ' The first visible eDPopUpF among the open forms is
                                                      ' the one answered.
                                                      Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                                      ' Ticks before the pop-up is visible do nothing and
                                                      ' leave the timer running.
                                                      If eDPopUp Is Nothing Then Return
                                                      ' The timer stops before acting, so no later tick
                                                      ' clicks a second time.
                                                      eDTimer.Stop()
                                                      ' Row 0 of eDSelectBusbarDGT is made current, then
                                                      ' the pop-up's Select is clicked.
                                                      f.eDSelectBusbarDGT.CurrentCell = f.eDSelectBusbarDGT.Rows(0).Cells("Supplier")
                                                      eDPopUp.eDSelectB.PerformClick()
                                                  End Sub
                         ' Started before the click, so it is already checking when the pop-up
                         ' opens.
                         eDTimer.Start()
                         ' Control.OnClick is protected, so reflection calls it on
                         ' BusbarConfigurationsG to raise its Click as a mouse click would.
                         GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.BusbarConfigurationsG, {EventArgs.Empty})
                         ' The library row is restored at once; the checks below read only what
                         ' the pick already put on the form.
                         eDCopper.RejectChanges()
                         ' The picked trunking set the ambient to 30, replacing the 35 picked
                         ' earlier, and the shown factor is the edited 1.12 of copper 30 → 65 °C.
                         Assert.Equal("30", f.AmbientTempT.Text)
                         Assert.Equal(1.12, f.DeratingFactorT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheTrunkingPickedWithinTheDropStaysShownWhenTheResultsFirstShow()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.PhaseConductorMaterialT, "AL")
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.AmbientTempT, "35")
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.FinalTempT, "85")
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.UnitT, "KVA")
                         ' A 1 % limit over 150 m is tight enough that 630 A, the first rating
                         ' above the derated current, fails on drop.
                         f.OperatingLoadT.Value = 500 : f.OperatingPFT.Value = 0.9 : f.BusbarLengthT.Value = 150 : f.NominalVoltageDropLimitT.Value = 1
                         f.ResultB.PerformClick()
                         ' I = 500 kVA / (√3 × 415 V) = 695.6 A; / 1.37 (AL, 35 → 85 °C) = 507.7 A, so 630 A heads the list. One run,
                         ' √3 I (R × 0.9 + X × 0.436) × 150 m / 415 V: 2000 A (20.4, 12 µΩ/m) 1.027 %, 2500 A (16.5, 12) 0.8745 %.
                         Assert.Equal(2500.0, CDbl(f.eDSelectBusbarDGTT.SelectedRows(0).Cells("Current Rating (Amp)").Value), 6)
                         ' The 2500 A row, the first within 1 %, is selected and shown, not the
                         ' 630 A row at the head of the list.
                         Assert.Equal(2500.0, f.CurrentRatingTT.Value, 6)
                         Assert.Equal(0.8745, f.NominalVoltageDropTT.Value, 4)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ARowPickedInTheResultsGridIsTheOneShown()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' Result runs on the input exactly as eDOpenWithInput left it.
                         f.ResultB.PerformClick()
                         Dim eDGrid = f.eDSelectBusbarDGTT
                         ' More than one candidate row is needed for the last row to be a
                         ' different pick.
                         Assert.True(eDGrid.Rows.Count > 1)
                         ' Selecting the last row must move CurrentRatingTT to that row's rating.
                         eDGrid.Rows(eDGrid.Rows.Count - 1).Selected = True
                         ' One selected row means the grid replaced the selection rather than
                         ' adding to it.
                         Assert.Equal(1, eDGrid.SelectedRows.Count)
                         Assert.Equal(CDbl(eDGrid.Rows(eDGrid.Rows.Count - 1).Cells("Current Rating (Amp)").Value), f.CurrentRatingTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyOrUnservedLoadAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' Blank text, not a zero Value, is the input refused as null.
                         f.OperatingLoadT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' At 5000 kW no library trunking serves this configuration, so a dialog
                         ' stops the calculation and ResultsTabT stays disabled.
                         f.OperatingLoadT.Value = 5000
                         f.ResultB.PerformClick()
                         eDWait(300)
                         Assert.Contains("Selected Busbar Configuration Is Not Available In Library", eDDialogTexts(0))
                         Assert.False(f.ResultsTabT.Enabled)
                         ' With harmonics and the motor counted (÷ 0.95 efficiency: 1028 A), the report writes their inputs.
                         f.OperatingLoadT.Value = 500 : f.HarmonicsCB.PerformClick() : f.MotorisedCB.PerformClick()
                         ' Harmonics and motorised are ticked on; the report rows below hold the
                         ' THD choice and the inrush of 6.
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Busbar Selection")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "bs1" : f.FromLocationT.Text = "PCC" : f.ToLocationT.Text = "MCC"
                         f.SaveB.PerformClick()
                         ' 1250 A is the rating saved for the 1028 A case.
                         Assert.Equal(1250.0, CDbl(eDTable.Select("[Design ID]='BS1'")(0)("Current Rating (Amp)")), 6)
                         ' The BS1 row's DesignID cell becomes current, so the copy acts on that
                         ' row.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BS1").Cells("DesignID")
                         f.CreateCopyB.PerformClick()
                         ' BS1* matches the original and its copy.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'BS1*'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDBusbarSel" & Date.Now.Ticks & ".xls")
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BS1").Cells("DesignID")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("BusbarSizing")
                             ' Rows and cells count from zero: row 52, cell 1 is B53 with the
                             ' rating; row 34 is B35 with the THD choice; row 41 is B42 with the
                             ' inrush multiple.
                             Assert.Equal("1250", eDSheet.GetRow(52).GetCell(1).ToString)
                             Assert.Equal("Up to 15%", eDSheet.GetRow(34).GetCell(1).ToString)
                             Assert.Equal("6", eDSheet.GetRow(41).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='BS1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AMotorsStartingCurrentCountsItsEfficiencyOnce()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' With motorised on and efficiency at 90 %, the efficiency divides the
                         ' full-load current once, and the starting current is 6 times that.
                         f.MotorisedCB.PerformClick() : f.MotorEfficiencyT.Value = 90
                         f.ResultB.PerformClick()
                         ' Full load 500 kW / (√3 × 415 V × 0.8) / 90 % = 966.2 A; starting 6 × 966.2 = 5797 A (not a second ÷ 90 %: 6441 A).
                         Dim eDI As Double = 500000 / (Math.Sqrt(3) * 415 * 0.8) / 0.9
                         Assert.Equal(eDI, f.FullLoadCurrentTT.Value, 6)
                         Assert.Equal(eDI * 6, f.StartingCurrentTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ASwitchgearRatedBelowTheCurrentLeavesNoResults()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' Ticking the switchgear box and choosing MCCB makes the switchgear
                         ' rating part of the check.
                         f.SwitchgearCB.PerformClick()
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.SwitchGearT, "MCCB")
                         f.OperatingLoadT.Value = 1000
                         f.ResultB.PerformClick()
                         eDWait(300)
                         ' 1000 kW: 1739 A / 0.89 = 1954 A, above every MCCB of the library (up to 1250 A).
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Suitable Switchgear Rating Is Not Available In Library"))
                         ' With no suitable switchgear, the results tab stays disabled.
                         Assert.False(f.ResultsTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchWorkHoldsTheCalculationAloneAndOpensTheLatestSave()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' Result runs first, so the scratch files hold a calculated design.
                         f.ResultB.PerformClick()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' each file holds its own save alone; the project's table is left as it was
                         eDSaveScratchWork(f.eDSaveProject, "Busbar Selection")
                         ' The first save has no file-name variable and is never opened. The load
                         ' then changes so the second file differs: 400 instead of 500.
                         f.OperatingLoadT.Value = 400
                         Dim eDScratch As String = Nothing
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Busbar Selection", eDScratch)
                         ' The second file's table 0 holds one row, not one for each save made.
                         Assert.Single(eDSaved.Tables(0).Rows)
                         ' 300 is entered before opening, so reading 400 shows the form came back
                         ' from the second file.
                         f.OperatingLoadT.Value = 300
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(400.0, f.OperatingLoadT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
