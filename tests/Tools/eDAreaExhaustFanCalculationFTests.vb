Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Tests the Area Exhaust Fan Calculation tool by driving its form's controls on the UI thread.
''' eDOpenCalculated opens the tool and fills one fixed room (30 x 20 x 6 m, 10 air changes, 50 kW,
''' room 40 and outdoor 35) and clicks Result, so every test begins from a finished calculation.
''' Each test then changes inputs and clicks buttons, asserting on the result fields, the fan grid,
''' the shared project tools dataset table or a written report. Dialog answers are queued with
''' eDAnswerDialogs or eDAnswerFileDialog before the click that raises them, and each test clears
''' TextExtra before closing the form.
''' </summary>
Public Class eDAreaExhaustFanCalculationFTests
    Private Shared Function eDOpenCalculated() As dradaRio.eDAreaExhaustFanCalculationF
        Dim f = CType(eDOpenTool("Area Exhaust Fan Calculation"), dradaRio.eDAreaExhaustFanCalculationF)
        f.RoomLengthT.Value = 30 : f.RoomWidthT.Value = 20 : f.RoomHeightT.Value = 6 : f.NoOfAirChangeRequiredT.Value = 10
        f.HeatLoadT.Value = 50 : f.RoomTemperatureT.Value = 40 : f.OutdoorTemperatureT.Value = 35
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesTheFansByAirChangesAndByHeatLoad()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 30 x 20 x 6 = 3600 m3 x 10 changes = 36000 m3/h: no library fan gives it alone, two 900 mm fans
                         ' (20000 m3/h each) do. 50 kW = 170607 BTU/h over 9 F (5 C): 170607/(1.08 x 9) = 17552 CFM = 29821 m3/h: 2 fans.
                         Assert.Equal(36000, f.AirFlowRequiredM3HRACTT.Value, 6)
                         ' The expected value restates the formula: kW times 3412.142 gives BTU/h,
                         ' divided by 1.08 times the 9 F difference.
                         Assert.Equal(50 * 3412.142 / (1.08 * 9), f.AirFlowRequiredCFMHLTT.Value, 6)
                         ' 1.69901082 turns the CFM figure into m3/h.
                         Assert.Equal(50 * 3412.142 / (1.08 * 9) * 1.69901082, f.AirFlowRequiredM3HLTT.Value, 6)
                         ' Room minus outdoor temperature: 40 - 35 = 5.
                         Assert.Equal(5, f.DeltaTDegreeHLCTT.Value, 6)
                         ' The chosen fan is read by its column header from the grid's selected
                         ' row.
                         Assert.Equal("900", f.ExhaustFanDataGridTT.SelectedRows(0).Cells("Fan Size LxH(mmxmm) OR Dia (mm)").Value)
                         Assert.Equal(2, f.NosFanRequiredRACTT.Value)
                         Assert.Equal(2, f.NosFanRequiredHLTT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub CalculatingAgainWithTheSameFanRecountsTheFansForTheHeatLoad()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Twice the heat load, 59643 m3/h: the 900 mm fan (20000 m3/h) stays picked for the air changes,
                         ' and 3 of it carry the heat load.
                         f.HeatLoadT.Value = 100
                         ' Outputs only change on a new Result click, so it is clicked again after
                         ' the heat load changes.
                         f.ResultB.PerformClick()
                         Assert.Equal("900", f.ExhaustFanDataGridTT.SelectedRows(0).Cells("Fan Size LxH(mmxmm) OR Dia (mm)").Value)
                         Assert.Equal(2, f.NosFanRequiredRACTT.Value)
                         ' 59643 / 20000 = 2.98, so 3 fans; the air changes still need 36000 /
                         ' 20000 = 1.8, so 2.
                         Assert.Equal(3, f.NosFanRequiredHLTT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheScratchFileHoldsTheCalculationAloneAndOpensItAgain()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' One calculation stored in the project, then another saved as scratch work.
                         f.DesignIDT.Text = "ex2" : f.EquipmentIDT.Text = "Hall-2"
                         f.SaveB.PerformClick()
                         f.HeatLoadT.Value = 60 : f.ResultB.PerformClick()
                         Dim eDScratch As String = Nothing
                         ' The scratch file holds only the current calculation, not the ex2 row
                         ' already stored in the project, hence a single row.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Area Exhaust Fan Calculation", eDScratch)
                         Assert.Single(eDSaved.Tables(0).Rows)
                         ' The heat load is changed after saving, so reading 60 back proves the
                         ' open restored the scratch values.
                         f.HeatLoadT.Value = 70
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(60.0, f.HeatLoadT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub PicksAirChangesRefusesInputsThenSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Selecting the Battery Room row's Min cell and clicking SelectTM copies
                         ' that minimum (10) and the area name into the inputs.
                         f.AirChangeDataGridT.CurrentCell = f.AirChangeDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("Application Area").Value = "Battery Room").Cells("Min")
                         f.SelectTM.PerformClick()
                         Assert.Equal(10, f.NoOfAirChangeRequiredT.Value)
                         Assert.Equal("Battery Room", f.AirChangeAreaT.Text)
                         f.RoomHeightT.Text = ""
                         f.ResultB.PerformClick()
                         ' The message is matched exactly as the form writes it, spelling
                         ' included.
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' An outdoor temperature above the room's is refused, and the saved tab
                         ' stays disabled.
                         f.RoomHeightT.Value = 6 : f.OutdoorTemperatureT.Value = 45
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.ResultB.PerformClick()
                         Assert.Contains("Outdoor Temperature Value Shall Be Less Than Room Temperature", eDDialogTexts(0))
                         Assert.False(f.SavedTabT.Enabled)
                         f.OutdoorTemperatureT.Value = 35
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Area Exhaust Fan Calculation")
                         f.DesignIDT.Text = "ex1" : f.EquipmentIDT.Text = "Hall-1"
                         f.SaveB.PerformClick()
                         ' The Design ID entered as "ex1" is looked up as "EX1", since the test
                         ' expects it stored in upper case.
                         Assert.Equal(2, CDbl(eDTable.Select("[Design ID]='EX1'")(0)("Fan Required in Room Heat Load")))
                         ' The saved row is picked again before the copy, the report and the
                         ' delete, so each one acts on EX1.
                         Dim eDPick = Sub() f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "EX1").Cells(0)
                         eDPick()
                         f.CreateCopyB.PerformClick()
                         ' The copy adds a second row whose Design ID begins with EX1.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'EX1%'").Length)
                         ' Ticks in the name keep each run's report file apart.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDExhaustFan" & Date.Now.Ticks & ".xls")
                         eDPick()
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Exhaust Fan Calculation")
                             Assert.Equal("Design ID : EX1", eDSheet.GetRow(4).GetCell(0).ToString)
                             ' Row 21, column 1 of the sheet holds the air flow by air changes,
                             ' 36000 m3/h.
                             Assert.Equal(36000, CDbl(eDSheet.GetRow(21).GetCell(1).ToString), 6)
                         End Using
                         eDPick()
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='EX1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
