Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Each fact opens the BS 7430 tool and works its controls and buttons as a user would. It then
''' checks the form's results, the project tools table, the main form's flyout and the Excel files
''' written. Each fact clears TextExtra before Close, so closing goes through without a question.
''' </summary>
Public Class eDPECS_BS74301991FTests
    ''' <summary>
    ''' Every fact starts from a tool that has already calculated once. The inputs are 10 kA with
    ''' the first clearing-time entry, a 10 % allowance, 40 to 500 °C and a 100 mm² phase conductor,
    ''' the numbers the worked comments below are traced from.
    ''' </summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDPECS_BS74301991F
        Dim f = CType(eDOpenTool("Protective Earthing Conductor Sizing BS:7430"), dradaRio.eDPECS_BS74301991F)
        f.ShortCircuitCurrentT.Value = 10 : f.ShortCircuitClearingTimeT.SelectedIndex = 0 : f.CorrosionAllowanceT.Value = 10
        f.InitialTemperatureT.Value = 40 : f.FinalTemperatureT.Value = 500 : f.PhaseConductorCossSectionT.Value = 100
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesTheBareSteelConductorAndItsCount()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Bare steel 40 -> 500 °C: k = 78 × √ln((500 + 202) / (40 + 202)) = 80.50;
                         ' S = 10000 A × √1 s / k × 1.10 = 136.6 mm² (above the 100 mm² phase conductor);
                         ' Auto, as the tool opens: the first strip above it is one 25 x 6 (150 mm²).
                         Dim eDK As Double = 78 * Math.Sqrt(Math.Log(702 / 242))
                         Assert.Equal("STEEL", f.PECMaterialT.Text)
                         Assert.Equal(eDK, f.KFactorTT.Value, 6)
                         ' The 100 mm² phase conductor sets no floor here: half of it is 50 mm²,
                         ' below the 136.6 mm² from k, so the k result stands as the required
                         ' area.
                         Assert.Equal(10000 / eDK * 1.1, f.PECAreaReqdTT.Value, 6)
                         ' A strip's area is width × thickness: 25 × 6 = 150 mm², the area checked
                         ' two lines down.
                         Assert.Equal("25x6MM", f.PECSizeTT.Text)
                         Assert.Equal(1.0, f.PECQtyTT.Value, 6)
                         Assert.Equal(150.0, f.PECAreaTT.Value, 6)
                         ' A phase conductor above 35 mm² sets the least protective conductor area at half its
                         ' section, 150 mm², which one 25 x 6 strip meets exactly.
                         f.PhaseConductorCossSectionT.Value = 300
                         f.ResultB.PerformClick()
                         ' The 150 mm² floor is now above the 136.6 mm² from k, so it becomes the
                         ' required area, and one strip still covers it.
                         Assert.Equal(150.0, f.PECAreaReqdTT.Value, 6)
                         Assert.Equal("25x6MM", f.PECSizeTT.Text)
                         Assert.Equal(1.0, f.PECQtyTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub LeavingTheHazardousAreaRestoresTheLimitsAndAFallingTemperatureStops()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Picking Hazardous lowers the final temperature to 200 °C, so the 500 °C
                         ' limit checked below must come from leaving that area again.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingAreaT, "Hazardous")
                         Assert.Equal(200.0, f.FinalTemperatureT.Value, 6)
                         ' Back in a non-hazardous area, bare steel again allows 40 -> 500 °C.
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.OperatingAreaT, "Non - Hazardous")
                         Assert.Equal(500.0, f.FinalTemperatureT.MaxValue, 6)
                         ' Recalculating gives the 40 -> 500 °C k again, so the final temperature
                         ' is back at 500 and not at the 200 left by the hazardous pick.
                         f.ResultB.PerformClick()
                         Assert.Equal(78 * Math.Sqrt(Math.Log(702 / 242)), f.KFactorTT.Value, 6)
                         ' A final temperature below the initial gives no k; Auto stops with a message.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         f.InitialTemperatureT.Value = 300 : f.FinalTemperatureT.Value = 100
                         f.ResultB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Final Temperature Must Be More Than Initial Temperature"))
                         Assert.False(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReopensAStoredDesignWithoutRemarksAndScratchWorkAlone()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Stored designs sit in the project tools data set under the tool's own
                         ' name, so rows can be edited here directly.
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "bs2" : f.EquipmentIDT.Text = "LV-SWB" : f.RemarksT.Text = "Checked"
                         f.SaveB.PerformClick()
                         ' A stored design whose remarks are empty (null) in the project data.
                         f.DesignIDT.Text = "bs3" : f.SaveB.PerformClick()
                         eDTable.Select("[Design ID]='BS3'")(0)("Remarks") = DBNull.Value
                         ' OpenB loads the grid's current row, so BS3 is made current first. The
                         ' typed bs3 is found as BS3.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BS3").Cells(0)
                         f.OpenB.PerformClick()
                         Assert.Equal("BS3", f.DesignIDT.Text)
                         ' A null Remarks comes back as an empty text box.
                         Assert.Equal("", f.RemarksT.Text)
                         ' Scratch work while the table holds stored designs: the file holds this design
                         ' alone, the table is left as it was, and opening the file brings it back.
                         f.ShortCircuitCurrentT.Value = 12
                         Dim eDScratch As String = Nothing
                         eDSaveScratchWork(f.eDSaveProject, "Protective Earthing Conductor Sizing BS:7430", eDScratch)
                         ' The current is changed between the save and the open, so a 12 read back
                         ' can only come from the scratch file.
                         f.ShortCircuitCurrentT.Value = 20
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(12.0, f.ShortCircuitCurrentT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub GroundingResistanceOfParallelRodsFromTheSheet()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' ρ 100 Ω·m, 3 rods of 3 m, 16 mm, 6 m apart: α = 2 × (1/2 + 1/3);
                         ' R = (1/3) × 100 / (2π × 3) × (ln(8 × 3 / 0.016) − 1 + α × 3 / 6).
                         Dim eDSheet = f.eDSpreadSheet.CurrentWorksheet
                         ' These cells are the sheet's inputs in the order the comment above gives
                         ' them: resistivity, the two 3s, the 0.016 m diameter and the 6 m
                         ' spacing.
                         eDSheet.Cells("C9").Data = 100 : eDSheet.Cells("C10").Data = 3 : eDSheet.Cells("C11").Data = 3
                         eDSheet.Cells("C12").Data = 0.016 : eDSheet.Cells("C13").Data = 6
                         f.CalculateB.PerformClick()
                         ' For three rods, α = 2 × (0.5 + 0.333) = 1.667.
                         Dim eDAlpha As Double = 2 * (1 / 2 + 1 / 3)
                         Assert.Equal(eDAlpha, CDbl(eDSheet.Cells("C15").Data), 6)
                         ' Worked through: ln 1500 = 7.313, minus 1, plus 1.667 × 3 / 6 = 0.833,
                         ' gives 7.147, and 7.147 × 100 / (18π) ≈ 12.64 Ω.
                         Assert.Equal(100 / (3 * 2 * Math.PI * 3) * (Math.Log(24 / 0.016) - 1 + eDAlpha * 3 / 6), CDbl(eDSheet.Cells("C16").Data), 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' An empty text leaves the current with no value, and the refusal shows
                         ' in the main form's flyout rather than a dialog.
                         f.ShortCircuitCurrentT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         ' The current is restored and recalculated, so the design saved below
                         ' carries a valid result.
                         f.ShortCircuitCurrentT.Value = 10
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing BS:7430")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "bs1" : f.EquipmentIDT.Text = "LV-SWB"
                         f.SaveB.PerformClick()
                         Assert.Equal(150.0, CDbl(eDTable.Select("[Design ID]='BS1'")(0)("Resulting Cross Section Area")), 6)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BS1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy keeps the BS1 prefix, so LIKE 'BS1%' counts both the original
                         ' and the copy.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'BS1%'").Length)
                         ' The tick count gives each run a fresh temp file name.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPECSBS" & Date.Now.Ticks & ".xls")
                         ' BS1 is made current again after the copy, so the report and the delete
                         ' act on the original whatever row the copy left current.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BS1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("EarthSizingBS7430")
                             ' NPOI counts rows and cells from zero, so this is the fifth row,
                             ' column A.
                             Assert.Equal("Design ID : BS1", eDSheet.GetRow(4).GetCell(0).StringCellValue)
                         End Using
                         f.DeleteB.PerformClick()
                         ' The exact-ID match leaves the copy out of this count.
                         Assert.Equal(0, eDTable.Select("[Design ID]='BS1'").Length)
                         ' The special calculation exports to its own template, sheet BS7430.
                         Dim eDSpecial As String = Path.Combine(Path.GetTempPath(), "eDBS7430Special" & Date.Now.Ticks & ".xls")
                         eDAnswerFileDialog(eDSpecial)
                         f.ExportExcelB.PerformClick()
                         Using eDStream As New FileStream(eDSpecial, FileMode.Open, FileAccess.Read)
                             ' GetSheet gives Nothing for an absent sheet name, which NotNull
                             ' catches.
                             Assert.NotNull(New HSSFWorkbook(eDStream).GetSheet("BS7430"))
                         End Using
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
