Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDDGSizingFTests
    Private Shared Function eDOpenCalculated(Optional ByVal eDResult As Boolean = True) As dradaRio.eDDGSizingF
        Dim f = CType(eDOpenTool("DG Set Sizing"), dradaRio.eDDGSizingF)
        f.DutyT.SelectedIndex = 0 : f.OperatingVoltageT.SelectedIndex = 0 : f.TempratureT.SelectedIndex = 2 : f.AltitudeT.SelectedIndex = 0 : f.EncloserT.SelectedIndex = 0
        f.LoadNameExpT.Text = "Lighting" : f.LoadTypeExpT.SelectedIndex = 2 : f.RatingExpT.Value = 20 : f.UnitExpT.SelectedIndex = 0
        f.FullLoadPFExpT.Value = 0.9 : f.QuantityExpT.Value = 1 : f.LoadFactorExpT.Value = 100 : f.AllowedVoltageExpT.Value = 10
        f.AddLoadB.PerformClick()
        If eDResult Then f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculatePicksTheSetByLoadAndVoltageDropThenTheEngine()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 20 kW lighting at 0.9 PF = 22.22 kVA, 30.92 A at 415 V; 30 C, 0 m, IP21 derate nothing. First set above it:
                         ' 25 kVA, Xd'' 0.12 -> 415² x 0.12/25000 = 0.8267 ohm; drop √3 x (415 + 30.92 x 0.8267 x 0.9 - √(415² - (30.92 x 0.8267 x 0.436)²))
                         ' = 40.10 V = 9.66 % < 10 %. Engine: 25 x 0.8/0.98 = 20.41 kW / (0.746 x 0.98) + 10 HP fan = 37.92, standby / 0.9 = 42.13 BHP -> 48 BHP set.
                         Assert.Equal(20 / 0.9, CDbl(f.LoadDataGT.Rows(0).Cells("RatedInputkVAGT").Value), 9)
                         ' Checked to five decimals, 9.6624164 % is the 40.10 V drop over 415 V,
                         ' just under the 10 % allowed, so the 25 kVA set passes on voltage drop.
                         Assert.Equal(9.6624164, CDbl(f.LoadDataGT.Rows(0).Cells("FullLoadVDPercGT").Value), 5)
                         Assert.Equal(25, f.AlternatorRatingTT.Value)
                         Assert.Equal(48, f.EngineBHPTT.Value)
                         ' SavedTabT turns on only after a successful Result; the next test shows
                         ' it off again when a required input is blank.
                         Assert.True(f.SavedTabT.Enabled)
                         ' Emptying TextExtra before Close leaves nothing marked as unsaved, so
                         ' closing does not stop on a question; the earthing tests expect
                         ' TextExtra to be empty after a plain Open.
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesMissingInputsThenSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' A blank coupling efficiency makes Result stop with the message shown in
                         ' the main window's fly-out, and the saved tab is turned off so nothing
                         ' is saved from a failed run.
                         f.CouplingEffT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.CouplingEffT.Value = 98
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DG Set Sizing")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "dg1" : f.EquipmentIDT.Text = "DG-1"
                         f.SaveB.PerformClick()
                         ' The Design ID is typed as dg1 but looked up as DG1, because the save
                         ' stores it upper-cased.
                         Assert.Equal(25, CDbl(eDTable.Select("[Design ID]='DG1'")(0)("Alternator Rating")))
                         ' Copy, report and delete each act on the current row of SavedDataGridT,
                         ' so this lambda selects the DG1 row again before each of them.
                         Dim eDPick = Sub() f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "DG1").Cells(0)
                         eDPick()
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'DG1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDDGSizing" & Date.Now.Ticks & ".xls")
                         eDPick()
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDBook = New HSSFWorkbook(eDStream)
                             ' NPOI rows and cells are zero-based, so row 4, cell 0 is sheet row
                             ' 5, column A, and row 23, cell 1 below is sheet row 24, column B.
                             Assert.Equal("Design ID : DG1", eDBook.GetSheet("DGSetSizing").GetRow(4).GetCell(0).ToString)
                             Assert.Equal(25, CDbl(eDBook.GetSheet("DGSetSizing").GetRow(23).GetCell(1).ToString))
                             Dim eDLoads = eDBook.GetSheet("DGLoadSummary")
                             ' LastRowNum is the last zero-based row index, hence the + 1; the
                             ' null-conditional reads skip rows and cells NPOI returns as Nothing,
                             ' since the test only needs Lighting somewhere in column B.
                             Assert.Contains(Enumerable.Range(0, eDLoads.LastRowNum + 1), Function(r) eDLoads.GetRow(r)?.GetCell(1)?.ToString = "Lighting")
                         End Using
                         eDPick()
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='DG1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AMotorRatedInHPIsConvertedAndStartsOnItsInputKVA()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("DG Set Sizing"), dradaRio.eDDGSizingF)
                         f.DutyT.SelectedIndex = 0 : f.OperatingVoltageT.SelectedIndex = 0 : f.TempratureT.SelectedIndex = 2 : f.AltitudeT.SelectedIndex = 0 : f.EncloserT.SelectedIndex = 0
                         ' Going by the 0.746 factor checked below, unit index 1 enters the 10 as
                         ' horsepower; NxFLAmpExpT 6 sets the starting multiple the last assert
                         ' uses.
                         f.LoadNameExpT.Text = "Pump" : f.LoadTypeExpT.SelectedIndex = 1 : f.StarterExpT.SelectedIndex = 0 : f.RatingExpT.Value = 10 : f.UnitExpT.SelectedIndex = 1
                         f.FullLoadPFExpT.Value = 0.8 : f.QuantityExpT.Value = 1 : f.LoadFactorExpT.Value = 100 : f.AllowedVoltageExpT.Value = 20
                         f.NxFLAmpExpT.Value = 6 : f.EfficiencyExpT.Value = 90
                         f.AddLoadB.PerformClick()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         f.ResultB.PerformClick()
                         ' 10 HP x 0.746 = 7.46 kW at 0.8 PF = 9.325 kVA out, / 90 % = 10.361 kVA in; 6 x its full-load current to start.
                         Dim eDRow As DataGridViewRow = f.LoadDataGT.Rows(0)
                         Dim eDInput As Double = 10 * 0.746 / 0.8 / 0.9
                         Assert.Equal(10 * 0.746 / 0.8, CDbl(eDRow.Cells("RatedOutputkVAGT").Value), 9)
                         Assert.Equal(eDInput, CDbl(eDRow.Cells("RatedInputkVAGT").Value), 9)
                         ' The expected current reads phase count and voltage from the window, so
                         ' it follows whatever those fields hold; it is six times the input kVA
                         ' over √phase × volts.
                         Assert.Equal(6 * eDInput * 1000 / (Math.Sqrt(f.PhaseT.Value) * CDbl(f.OperatingVoltageT.Text)), CDbl(eDRow.Cells("StartingCurrentGT").Value), 9)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AScratchSaveHoldsOnlyTheCurrentLoadsAndKeepsTheStoredCalculations()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated(False)
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DG Set Sizing")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' a load saved before Result (its kVA, current and dips still empty) opens back too
                         Dim eDScratch As String = Nothing
                         ' eDScratch starts as Nothing and is filled by this first save, so the
                         ' open and the second save below use the same file.
                         eDSaveScratchWork(f.eDSaveProject, "DG Set Sizing", eDScratch)
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         f.ResultB.PerformClick()
                         f.DesignIDT.Text = "dg2" : f.EquipmentIDT.Text = "DG-2"
                         f.SaveB.PerformClick()
                         f.DesignIDT.Text = "dg3"
                         f.SaveB.PerformClick()
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "DG Set Sizing", eDScratch)
                         Assert.Single(eDTable.Select("[Design ID]='DG2'"))
                         ' The scratch table holds one row per load in the grid, not the DG2 and
                         ' DG3 rows now in the project table.
                         Assert.Equal(f.LoadDataGT.Rows.Count, eDSaved.Tables("DG Set Sizing").Rows.Count)
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(1, f.LoadDataGT.Rows.Count)
                         Assert.Equal("Lighting", f.LoadDataGT.Rows(0).Cells("LoadNameGT").Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
