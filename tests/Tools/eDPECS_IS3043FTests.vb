Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDPECS_IS3043FTests
    Private Shared Function eDOpenCalculated() As dradaRio.eDPECS_IS3043F
        Dim f = CType(eDOpenTool("Protective Earthing Conductor Sizing IS:3043"), dradaRio.eDPECS_IS3043F)
        f.ShortCircuitCurrentT.Value = 10 : f.ShortCircuitClearingTimeT.Value = 1 : f.CorrosionAllowanceT.Value = 10
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesTheBareAluminiumStripWithCorrosionAllowance()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Bare aluminium, no fire risk: 40 -> 325 °C, k = 148.1 × √ln((325 + 228) / (40 + 228)) = 126.05;
                         ' S = 10000 A × √1 s / k × 1.10 = 87.27 mm²: the first strip above is 25 x 6 (150 mm²).
                         Dim eDK As Double = 148.1 * Math.Sqrt(Math.Log(553 / 268))
                         ' AL is the material the form shows when the test has not picked one, and
                         ' the k value checked below holds only for it.
                         Assert.Equal("AL", f.PECMaterialT.Text)
                         ' The expected k is built from the formula in the test rather than typed
                         ' as 126.05, so the six-decimal comparison does not fail on rounding.
                         Assert.Equal(eDK, f.KFactorTT.Value, 6)
                         Assert.Equal(10000 / eDK * 1.1, f.PECAreaReqdTT.Value, 6)
                         ' Current density divides the current by the required area, not by the
                         ' 150 mm² strip: 10000 / 87.27 = 114.6 A/mm².
                         Assert.Equal(10000 / f.PECAreaReqdTT.Value, f.CurrentDensityTT.Value, 6)
                         Assert.Equal("25x6MM", f.PECSizeTT.Text)
                         ' The area box holds the chosen strip's own section, 25 × 6 = 150 mm²,
                         ' not the 87.27 mm² required.
                         Assert.Equal(150.0, f.PECAreaTT.Value, 6)
                         ' Not protected against corrosion with no allowance: refused, no result to save.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' The warning's answer is set before the click that shows it. With the
                         ' allowance at zero, the same inputs that just passed are refused.
                         f.CorrosionAllowanceT.Value = 0
                         f.ResultB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Enter Corrosion Allowance"))
                         ' A refused run leaves SavedTabT disabled, so nothing from the refused
                         ' inputs can be saved.
                         Assert.False(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheLeastAreaAndAFallingTemperature()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Same material as the phase conductor, above 35 mm²: half its section, 150 mm²,
                         ' which one 25 x 6 strip meets exactly.
                         f.eDPhaseConductorB.PerformClick()
                         ' The heading check confirms that the condition group switched before the
                         ' phase section is entered.
                         Assert.Equal("PEC Material = Phase Material", f.PhaseConductorConditionG.ValuesPrimary.Heading)
                         f.PhaseConductorCossSectionT.Value = 300
                         f.ResultB.PerformClick()
                         ' The required area now follows the half-section rule, 300 / 2 = 150 mm².
                         ' It no longer follows the k formula, which gave 87.27 mm² for the same
                         ' current.
                         Assert.Equal(150.0, f.PECAreaReqdTT.Value, 6)
                         Assert.Equal("25x6MM", f.PECSizeTT.Text)
                         ' A single strip that matches the need exactly counts as enough, so the
                         ' quantity stays at 1.
                         Assert.Equal(1.0, f.PECQtyTT.Value, 6)
                         ' A final temperature below the initial gives no k; Auto stops with a message.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' With 200 → 100 °C the log term would be ln((100 + 228) / (200 + 228)),
                         ' which is negative and has no real square root. That is why Auto stops
                         ' instead of computing k.
                         f.InitialTemperatureT.Value = 200 : f.FinalTemperatureT.Value = 100
                         f.ResultB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Final Temperature Must Be More Than Initial Temperature"))
                         Assert.False(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheOperatingAreaSetsTheLimitsAndTheInsulation()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Steel touching PVC-insulated cables (40 -> 160 °C): another non-hazardous area keeps
                         ' the insulation to choose.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.MethodOfInstallationT, "Bare Conductor Touching other Insulated Cables")
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingAreaT, "Non - Hazardous (Non Burial)")
                         Assert.True(f.InsulatingMaterialT.Enabled)
                         ' 160 °C is the limit shown for steel touching PVC-insulated cables.
                         ' InsulatingMaterialT stays enabled, so the limit can follow the
                         ' insulation that is chosen.
                         Assert.Equal(160.0, f.FinalTemperatureT.Value, 6)
                         ' A hazardous area allows at most 200 °C: a higher final temperature is refused.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingAreaT, "Hazardous (Burial)")
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' The box takes 250 even in a hazardous area. The 200 °C limit is
                         ' enforced only when ResultB is clicked.
                         f.FinalTemperatureT.Value = 250
                         f.ResultB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Final Temperature Must Be Less Than 200 Deg Cen"))
                         Assert.False(f.SavedTabT.Enabled)
                         ' Back in a non-hazardous area, bare steel again allows 40 -> 500 °C.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingAreaT, "Non - Hazardous (Burial)")
                         ' MaxValue, not Value, is checked: leaving the hazardous area raises the
                         ' box's upper bound back to 500 °C for bare steel.
                         Assert.Equal(500.0, f.FinalTemperatureT.MaxValue, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AnInsulatedConductorNotInACableIsSizedFromTheCableSizes()
        eDOnUIThread(Sub()
                         ' This test opens the form itself instead of calling eDOpenCalculated.
                         ' That way the installation method is set before any calculation runs.
                         Dim f = CType(eDOpenTool("Protective Earthing Conductor Sizing IS:3043"), dradaRio.eDPECS_IS3043F)
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.MethodOfInstallationT, "Insulated Protective Conductor not Incorporated in Cables")
                         ' A value of 3 means 3000 A. eDAutoB computes the 36.63 mm² need before a
                         ' cable size is picked against it.
                         f.ShortCircuitCurrentT.Value = 3 : f.eDAutoB.PerformClick()
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.PECSizeTT, "25 sq mm")
                         ' AL in PVC, 40 -> 160 °C: k = 148.1 x sqrt(ln(388 / 268)) = 90.088; 3000 A x sqrt(1 s) / k x 1.10 = 36.63 mm2: 2 x 25 sq mm
                         Assert.Equal(50.0, f.PECAreaTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Emptying the text, rather than setting Value to zero, is what the null
                         ' check refuses. The message is read from the main form's fly text.
                         f.ShortCircuitCurrentT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.ShortCircuitCurrentT.Value = 10
                         ' A valid run is needed again after the refusal, since the refused run
                         ' left SavedTabT disabled.
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IS:3043")
                         ' The Yes answer is set before the save. The ID is typed as "is1", and
                         ' the select on 'IS1' finds it, so the saved ID is upper-cased.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "is1" : f.EquipmentIDT.Text = "MCC"
                         f.SaveB.PerformClick()
                         ' The saved row holds the resulting 150 mm² of the strip, not the 87.27
                         ' mm² required.
                         Assert.Equal(150.0, CDbl(eDTable.Select("[Design ID]='IS1'")(0)("Resulting Cross Section Area")), 6)
                         ' Answering No to "Overwrite Design?" leaves the saved design as it was.
                         eDAnswerDialogs(eTaskDialogResult.No)
                         f.EquipmentIDT.Text = "MCC-2" : f.SaveB.PerformClick()
                         ' "MCC", not "MCC-2", shows that the No answer left the saved row
                         ' untouched.
                         Assert.Equal("MCC", eDTable.Select("[Design ID]='IS1'")(0)("Equipment ID"))
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The IS1 row is found by its DesignID cell and made the grid's current
                         ' cell; CreateCopyB copies from it.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IS1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The LIKE 'IS1%' select matches the original and the copy whose ID
                         ' starts with IS1. A count of two means exactly one copy was added.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'IS1%'").Length)
                         ' Ticks in the name give each run a new temp file, so a report from an
                         ' earlier run is never opened by mistake.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPECSIS" & Date.Now.Ticks & ".xls")
                         ' The current cell is set back to IS1 after the copy, so the report is
                         ' made from the original; the sheet's "Design ID : IS1" confirms it.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "IS1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             ' NPOI rows and cells are zero-based, so GetRow(4).GetCell(0) is the
                             ' sheet's fifth row, first column.
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("EarthSizingIS3043")
                             Assert.Equal("Design ID : IS1", eDSheet.GetRow(4).GetCell(0).StringCellValue)
                             Assert.Equal("25x6MM", eDSheet.GetRow(29).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Only the exact IS1 row is gone; the copy keeps its own ID and is not
                         ' matched by this select.
                         Assert.Equal(0, eDTable.Select("[Design ID]='IS1'").Length)
                         ' Scratch work: the calculation saved to a file of its own and opened from it again.
                         f.ShortCircuitCurrentT.Value = 12
                         ' the file holds the saved design alone; the project's table is left as it was
                         Dim eDScratch As String = Nothing
                         ' eDScratch starts as Nothing and comes back holding the file that
                         ' eDOpenScratchWork reads below. The saved short-circuit current is 12,
                         ' set without a new calculation.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Protective Earthing Conductor Sizing IS:3043", eDScratch)
                         Assert.Single(eDSaved.Tables(0).Rows)
                         f.ShortCircuitCurrentT.Value = 20
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' 12, not the 20 set after saving, shows the value was restored from the
                         ' scratch file.
                         Assert.Equal(12.0, f.ShortCircuitCurrentT.Value, 6)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
