Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Each fact opens the IEE tool, fills it, clicks its buttons and checks the form, the project
''' tools table and the report. Here the clearing time is typed as a number, and the margin is a
''' factor of safety.
''' </summary>
Public Class eDPECS_IEE1991FTests


    ''' <summary>
    ''' Most facts start here: 10 kA, 1 s and a factor of 1.5, calculated once with the selections
    ''' the tool opens with, which give a k of 228.
    ''' </summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDPECS_IEE1991F
        Dim f = CType(eDOpenTool("Protective Earthing Conductor Sizing IEE"), dradaRio.eDPECS_IEE1991F)
        f.ShortCircuitCurrentT.Value = 10 : f.ShortCircuitClearingTimeT.Value = 1 : f.FactorOfSafetyT.Value = 1.5
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculatePicksTheSmallestStripAboveTheAdiabaticArea()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Bare copper, visible and restricted: k = 228 (30 -> 500 °C); S = 10000 A × √1 s / 228 × 1.5 = 65.79 mm².
                         Assert.Equal("STRIP", f.PECShapeT.Text)
                         Assert.Equal(228.0, f.KFactorTT.Value, 6)
                         Assert.Equal(10000 / 228 * 1.5, f.PECAreaReqdTT.Value, 6)
                         ' A strip's area is width × thickness: 25 × 3 = 75 mm² is the first above
                         ' 65.79, so one strip covers it.
                         Assert.Equal("25x3MM", f.PECSizeTT.Text)
                         Assert.Equal(75.0, f.PECAreaTT.Value, 6)
                         Assert.Equal(1.0, f.PECQtyTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub CalculatesAfterAVisitToTheStoredCalculations()
        eDOnUIThread(Sub()
                         ' The tool is opened uncalculated, so the only calculation is the one
                         ' clicked after the tab visits.
                         Dim f = CType(eDOpenTool("Protective Earthing Conductor Sizing IEE"), dradaRio.eDPECS_IEE1991F)
                         ' The user looks at the stored calculations, goes back to the input and clicks Calculate.
                         eDClickOnScreen(eDShownButton(f.eDTabControl, f.RetrieveTabT.ImageSmall))
                         eDClickOnScreen(eDShownButton(f.eDTabControl, f.InputTabT.ImageSmall))
                         f.ShortCircuitCurrentT.Value = 10 : f.ShortCircuitClearingTimeT.Value = 1 : f.FactorOfSafetyT.Value = 1.5
                         ' Calculate is reached through its image on the tab control, the way a
                         ' user clicks it, not through PerformClick.
                         eDClickOnScreen(eDShownButton(f.eDTabControl, f.ResultB.Image))
                         ' The size shows that the visit to the stored calculations did not keep
                         ' Calculate from producing the usual result.
                         Assert.Equal("25x3MM", f.PECSizeTT.Text)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' An empty text leaves the current with no value, and the refusal shows
                         ' in the main form's flyout.
                         f.ShortCircuitCurrentT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         ' The current is restored and recalculated, so the design saved below
                         ' carries a valid result.
                         f.ShortCircuitCurrentT.Value = 10
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "iee1" : f.EquipmentIDT.Text = "PCC"
                         f.SaveB.PerformClick()
                         ' The stored row holds the 75 mm² of the chosen strip, not the 65.79 mm²
                         ' required.
                         Assert.Equal(75.0, CDbl(eDTable.Select("[Design ID]='IEE1'")(0)("Cross Section of Selection Size")), 6)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEE1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy keeps the IEE1 prefix, so LIKE 'IEE1%' counts both rows.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'IEE1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPECSIEE" & Date.Now.Ticks & ".xls")
                         ' IEE1 is made current again after the copy, so the report and the delete
                         ' act on the original.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEE1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("EarthSizingIEE1991")
                             ' Rows count from zero: row 25, column B holds the size, and row 21
                             ' holds the required area written to two decimals, 65.789… as 65.79.
                             Assert.Equal("25x3MM", eDSheet.GetRow(24).GetCell(1).ToString)
                             Assert.Equal("65.79", eDSheet.GetRow(20).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' The exact-ID match leaves the copy out of this count.
                         Assert.Equal(0, eDTable.Select("[Design ID]='IEE1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReopensAStoredDesignWithItsAreaAndScratchWorkAlone()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "iee2" : f.EquipmentIDT.Text = "PCC" : f.RemarksT.Text = "Checked"
                         f.SaveB.PerformClick()
                         ' Stored with empty (null) remarks, as a project's data may hold them.
                         eDTable.Select("[Design ID]='IEE2'")(0)("Remarks") = DBNull.Value
                         ' Another calculation (20 kA: 131.6 mm², one 25 x 6 of 150 mm²), then the stored one reopened.
                         f.ShortCircuitCurrentT.Value = 20 : f.ResultB.PerformClick()
                         Assert.Equal(150.0, f.PECAreaTT.Value, 6)
                         ' IEE2 is made current, so OpenB loads it over the 20 kA result still on
                         ' the form.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IEE2").Cells(0)
                         f.OpenB.PerformClick()
                         Assert.Equal("25x3MM", f.PECSizeTT.Text)
                         ' The area is the stored 75 mm², not the 150 mm² left by the 20 kA run.
                         Assert.Equal(75.0, f.PECAreaTT.Value, 6)
                         Assert.Equal("", f.RemarksT.Text)
                         ' Opened and not edited: closing has nothing to ask.
                         Assert.Equal("", f.TextExtra)
                         ' Scratch work while the table holds stored designs: the file holds this design
                         ' alone, the table is left as it was, and opening the file brings it back.
                         f.ShortCircuitCurrentT.Value = 12
                         Dim eDScratch As String = Nothing
                         eDSaveScratchWork(f.eDSaveProject, "Protective Earthing Conductor Sizing IEE", eDScratch)
                         ' The current is changed between the save and the open, so a 12 read back
                         ' can only come from the scratch file.
                         f.ShortCircuitCurrentT.Value = 20
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(12.0, f.ShortCircuitCurrentT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AFaultCurrentInHundredthsOfAKiloAmpereIsNotRounded()
        eDOnUIThread(Sub()
                         ' The tool is opened without the shared setup, so these three picks are
                         ' the only selections made before the calculation.
                         Dim f = CType(eDOpenTool("Protective Earthing Conductor Sizing IEE"), dradaRio.eDPECS_IEE1991F)
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.MethodOfInstallationT, "Separate Insulated Conductor")
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingCondT, "XLPE Insulation")
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.PECMaterialT, "Copper")
                         ' 6.4 kA has a fractional part, which is the case this fact checks.
                         f.ShortCircuitCurrentT.Value = 6.4 : f.ShortCircuitClearingTimeT.Value = 0.4 : f.FactorOfSafetyT.Value = 1.2
                         f.ResultB.PerformClick()
                         ' XLPE copper, k = 176: 6400 A x sqrt(0.4 s) / 176 x 1.2 = 27.598 mm2
                         Assert.Equal(176.0, f.KFactorTT.Value, 6)
                         ' Rounding the current to 6 kA would give 6000 × 0.6325 / 176 × 1.2 ≈
                         ' 25.87 mm², so three decimals tell the two results apart.
                         Assert.Equal(27.598, f.PECAreaReqdTT.Value, 3)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
