Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>Cable Selection - MV System, as a user works it from the tools list.</summary>
Public Class eDCableSelectionMVFTests
    ''' <summary>Opens the tool as the tools list does and enters a 1000 kW, 11 kV, 0.8 PF feeder of 500 m on 3C Al XLPE armoured cable in ground, 5 kA cleared in 0.25 s.</summary>
    Private Shared Function eDOpenWithOrdinaryInput() As dradaRio.eDCableSelectionMVF
        eDStartBehindLicence()
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Dim f = CType(eDOpenTool("Cable Selection - MV System"), dradaRio.eDCableSelectionMVF)
        f.OperatingVoltageT.Text = "11000" : f.PhaseT.Text = "3" : f.CoreT.Text = "3C" : f.UnitT.Text = "KW" : f.SystemT.Text = "Earthed"
        f.OperatingLoadT.Value = 1000 : f.OperatingPFT.Value = 0.8 : f.CableLengthT.Value = 500
        f.SCCurrentT.Value = 5 : f.TripTimeT.Value = 0.25
        Return f
    End Function

    <Fact>
    Public Sub CalculatesTheCableAndTheFaultCurrentDecidesItsSize()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput()
        f.ResultB.PerformClick()
        Assert.Empty(eDDialogTexts)
        ' I = 1000 kW / (√3 × 11 kV × 0.8) = 65.61 A (the motor option is off, as the tool opens); the cable must withstand 5 kA × √0.25 = 2.5 kA: 35 mm² Al
        ' (94 × 35 = 3.29 kA, 118 A in ground). Its drop: √3 (V + a - √(V² - b²)) per metre, a = I (R cosφ + X sinφ),
        ' b = I (X cosφ - R sinφ), with 1.113 + j0.122 ohm/km, times 500 m, as a percent of 11 kV.
        Dim eDCurrent As Double = 1000000 / (Math.Sqrt(3) * 11000 * 0.8)
        Dim eDA As Double = eDCurrent * (1.113 * 0.8 + 0.122 * 0.6) / 1000, eDB As Double = eDCurrent * (0.122 * 0.8 - 1.113 * 0.6) / 1000
        Assert.Equal(65.61, f.FullLoadCurrentTT.Value, 2)
        Assert.Equal(2.5, f.ActualSCCurrentTT.Value, 9)
        Assert.Equal("1 No. X 35 mm²", f.NoOfCablesSelectedTT.WatermarkText)
        Assert.Equal(Math.Sqrt(3) * (11000 + eDA - Math.Sqrt(11000 ^ 2 - eDB ^ 2)) * 500 / 11000 * 100, f.NominalVoltageDropTT.Value, 9)
        ' Cleared in 1 s the fault needs 5 kA: 50 mm² (4.7 kA) falls short, 70 mm² (6.58 kA) is taken.
        f.TripTimeT.Value = 1
        f.ResultB.PerformClick()
        Assert.Equal("1 No. X 70 mm²", f.NoOfCablesSelectedTT.WatermarkText)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheCopperLossIsI2RWithTheCableResistance()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput()
        f.UnitT.Text = "KVA" : f.OperatingLoadT.Value = 5000 : f.PhaseConductorT.Text = "CU" : f.CableLengthT.Value = 3000
        f.SCCurrentT.Value = 25 : f.TripTimeT.Value = 1
        f.ResultB.PerformClick()
        ' I = 5000 kVA / (√3 × 11 kV) = 262.43 A; 25 kA for 1 s needs 185 mm² Cu (26.45 kA; R 0.128, Z 0.159 ohm/km):
        ' 3 I² R L = 3 × 262.43² × 0.128 × 3 / 1000 = 79.34 kW (the impedance gave 98.55 kW).
        Dim eDLoss = CType(f.Controls.Find("I2RLOSS", True)(0), DevComponents.Editors.DoubleInput)
        Assert.Equal("1 No. X 185 mm²", f.NoOfCablesSelectedTT.WatermarkText)
        Assert.Equal(79.34, eDLoss.Value, 2)
        ' 240 mm² picked in the result grid: 3 × 262.43² × 0.0981 × 3 / 1000 = 60.81 kW.
        f.SelectCableDataGridTT.CurrentCell = f.SelectCableDataGridTT.Rows.Cast(Of DataGridViewRow)().First(Function(r) CDbl(r.Cells("Phase Conductor Size (sq mm)").Value) = 240).Cells(5)
        Assert.Equal(60.81, eDLoss.Value, 2)
        f.PhaseConductorT.Text = "AL"
                     End Sub)
    End Sub

    <Fact>
    Public Sub AnUnearthedVoltageWithNoCableAThreeCoreCableOnSinglePhaseAndAnEmptyLoadAreRefused()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput()
        ' The library holds no 33 kV cable for an unearthed system.
        f.OperatingVoltageT.Text = "33000" : f.SystemT.Text = "UnEarthed"
        f.ResultB.PerformClick()
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Selected Cable Voltage Rating (kV) Is Not Available In Library"))
        f.OperatingVoltageT.Text = "11000" : f.SystemT.Text = "Earthed" : f.PhaseT.Text = "1"
        f.ResultB.PerformClick()
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Not Suitable For Single Phase System"))
        f.PhaseT.Text = "3" : f.OperatingLoadT.Text = ""
        f.ResultB.PerformClick()
        Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
        Assert.False(f.ResultsTabT.Enabled)
                     End Sub)
    End Sub

    <Fact>
    Public Sub AGroupFactorPickedFromThePopUpDeratesTheLoad()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput()
        ' The user opens the group-factor window, picks three cables in tier formation (T2DF2: 0.7) and clicks Select.
        Dim eDPick As New Timer With {.Interval = 50}
        AddHandler eDPick.Tick, Sub()
                                    Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                    If eDPopUp Is Nothing Then Return
                                    eDPick.Dispose()
                                    f.eDSelectDataGrid.CurrentCell = f.eDSelectDataGrid.Rows(2).Cells("T2DF2")
                                    eDPopUp.eDSelectB.PerformClick()
                                End Sub
        eDPick.Start()
        f.eDTabControl.SelectedIndex = 0
        f.GroupFactorDFT.Controls.OfType(Of Button)().First().PerformClick()
        Assert.Equal(0.7, f.GroupFactorDFT.Value, 9)
        Assert.Equal(0.7, f.SelectedDFT.Value, 9)
        f.ResultB.PerformClick()
        Assert.Equal(1000000 / (Math.Sqrt(3) * 11000 * 0.8) / 0.7, f.OverAllDeratedCurrentTT.Value, 6)
        f.GroupFactorDFT.Value = 1
                     End Sub)
    End Sub

    <Fact>
    Public Sub AMotorStartsAtItsInrushOnceCorrectedAndItsStartingDropCountSetsTheLoss()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput()
        f.MotorisedCB.PerformClick()
        f.MotorEfficiencyT.Value = 95 : f.LoadFactorT.Value = 1 : f.InrushAmpT.Value = 6 : f.StartingPFT.Value = 0.2 : f.StartingVoltageDropLimitT.Value = 1
        Try
            f.ResultB.PerformClick()
            ' I = 65.61 A / 0.95 = 69.06 A; the motor starts at 6 × 69.06 = 414.4 A: the efficiency counts once.
            Dim eDCurrent As Double = 1000000 / (Math.Sqrt(3) * 11000 * 0.8) / 0.95
            Assert.Equal(eDCurrent, f.FullLoadCurrentTT.Value, 6)
            Assert.Equal(6 * eDCurrent, f.StartingCurrentTT.Value, 6)
            ' 35 mm² Al (1.113 ohm/km) picked in the result grid: one run carries the load within 5 %, but the start
            ' drops about 1.1 %, over the 1 % limit: two runs, and the loss is that of two runs, 3 I² R L / 2.
            f.SelectCableDataGridTT.CurrentCell = f.SelectCableDataGridTT.Rows.Cast(Of DataGridViewRow)().First(Function(r) CDbl(r.Cells("Phase Conductor Size (sq mm)").Value) = 35).Cells(5)
            Assert.Equal("1 No. X 35 mm²", f.NoOfCablesLoadTT.WatermarkText)
            Assert.Equal("2 No. X 35 mm²", f.NoOfCablesSelectedTT.WatermarkText)
            Assert.Equal(3 * eDCurrent ^ 2 * 1.113 * 0.5 / 2 / 1000, CType(f.Controls.Find("I2RLOSS", True)(0), DevComponents.Editors.DoubleInput).Value, 6)
        Finally
            f.MotorisedCB.PerformClick()
            f.MotorEfficiencyT.Value = 90 : f.LoadFactorT.Value = 0.9 : f.StartingVoltageDropLimitT.Value = 15
        End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub AboveAThirdOfThirdHarmonicTheNeutralCurrentSizesASingleCoreCable()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput()
        f.CoreT.Text = "1C"
        f.HarmonicsCB.PerformClick()
        eDFind(f, "ThirdHarmonicPT").Value = 40
        Try
            f.ResultB.PerformClick()
            ' The neutral carries 3 × 40 % of 65.61 A = 78.73 A, more than a phase: the cable is sized for 78.73 / 0.86 = 91.55 A.
            Dim eDCurrent As Double = 1000000 / (Math.Sqrt(3) * 11000 * 0.8)
            Assert.Equal(eDCurrent * 1.2, f.HarmonicsCurrentTT.Value, 6)
            Assert.Equal(eDCurrent * 1.2 / 0.86, f.FullLoadCurrentTT.Value, 6)
        Finally
            f.HarmonicsCB.PerformClick()
            eDFind(f, "ThirdHarmonicPT").Value = 1 : f.CoreT.Text = "3C"
        End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub AScratchFileHoldsTheCalculationAloneAndOpensItAgain()
        eDOnUIThread(Sub()
        ' the tool's window opened anew, inputs entered and saved before Result (no cable chosen yet): the scratch file opens back too
        Dim eDOld = CType(eDOpenTool("Cable Selection - MV System"), dradaRio.eDCableSelectionMVF)
        eDOld.TextExtra = "" : eDOld.Close()
        Dim f = eDOpenWithOrdinaryInput()
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Dim eDScratch As String = ""
        eDSaveScratchWork(f.eDSaveProject, "Cable Selection - MV System", eDScratch)
        eDOpenScratchWork(f.eDOpenProject, eDScratch)
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
        f.ResultB.PerformClick()
        eDCableSelectionLVFTests.eDSaveDesign(f, f.SaveB, "mv-scratch")
        Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System")
        ' Saved twice, the second time with 1200 kW: that file holds the 1200 kW calculation alone, and the project keeps its designs.
        Dim eDSaved As DataSet = Nothing
        For Each eDLoad In {1000.0, 1200.0}
            f.OperatingLoadT.Value = eDLoad
            eDSaved = eDSaveScratchWork(f.eDSaveProject, "Cable Selection - MV System", eDScratch)
        Next
        Assert.Equal(1200.0, CDbl(eDSaved.Tables(0).Rows.Cast(Of DataRow)().Single()("Operating  Load")))
        ' The screened choice (the library's cables are all SCREENED) is what the file keeps, not the conductor's AL.
        Assert.Equal("SCREENED", eDSaved.Tables(0).Rows(0)("Screneed"))
        Assert.Equal(1000.0, CDbl(eDTable.Select("[Design ID]='MV-SCRATCH'").Single()("Operating  Load")))
        f.OperatingLoadT.Value = 500
        eDOpenScratchWork(f.eDOpenProject, eDScratch)
        Assert.Equal(1200.0, f.OperatingLoadT.Value, 6)
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub SaveCopyDeleteAndReportsReachTheProjectTableAndTheTemplates()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput()
        f.ResultB.PerformClick()
        eDCableSelectionLVFTests.eDSaveDesign(f, f.SaveB, "mv-save")
        Dim eDRow As DataRow = dradaRio.dradaRioGlobals.dradaRioDataTableRead("Cable Selection - MV System", dradaRio.dradaRioGlobals.dradaRioProjectMDBConnection).Select("[Design ID]='MV-SAVE'").Single()
        Assert.Equal(35.0, CDbl(eDRow("Resulting Cable Size (Selection)")))
        Assert.Equal(Date.Today.ToShortDateString(), eDRow("Revision Date"))
        ' The screened choice is saved as chosen, and opened, shown and reported again (B13), not the conductor's AL.
        Assert.Equal("SCREENED", eDRow("Screneed"))
        ' The switchgear and motor options are off as the tool opens (unchecked buttons, inputs locked): so saved, and so opened again.
        Assert.False(CBool(eDRow("Switchgear")) Or CBool(eDRow("Motorised")))
        f.SwitchgearCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        f.SavedDataGridT.CurrentCell = eDCableSelectionLVFTests.eDGridRow(f.SavedDataGridT, "MV-SAVE").Cells("DesignID")
        f.OpenB.PerformClick()
        Assert.Equal(ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked, f.SwitchgearCB.Checked)
        Assert.Equal("SCREENED", f.ScreneedT.Text)
        Assert.Equal("SCREENED", CType(f.Controls.Find("ScreenedUnscreenedTT", True)(0), DevComponents.Editors.DoubleInput).WatermarkText)
        Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDCableMV" & Guid.NewGuid().ToString("N") & ".xls")
        Dim eDReports As New List(Of Tuple(Of Action, String, String, String)) From {
            Tuple.Create(Of Action, String, String, String)(Sub() f.eDKReportPresentation.PerformClick(), "CableSizingMV", "B30", "Not Applicable"),
            Tuple.Create(Of Action, String, String, String)(Sub() f.eDKReportPresentation.PerformClick(), "CableSizingMV", "B13", "SCREENED"),
            Tuple.Create(Of Action, String, String, String)(Sub() f.eDKReportSummary.PerformClick(), "CableSummary-Technical", "Z9", "35 mm²"),
            Tuple.Create(Of Action, String, String, String)(Sub() f.ExportToDataSheetB.PerformClick(), "MVDataSheet", "A5", "Designed By")}
        For Each eDReport In eDReports
            File.Delete(eDFile)
            eDAnswerDialogs(eTaskDialogResult.Ok)
            eDCableSelectionLVFTests.eDSaveAs(eDFile)
            eDReport.Item1.Invoke()
            Assert.Contains(eDDialogTexts, Function(t) t.Contains("Sucessfully"))
            Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                Dim eDCell = New NPOI.SS.Util.CellReference(eDReport.Item3)
                Assert.Contains(eDReport.Item4, New HSSFWorkbook(eDStream).GetSheet(eDReport.Item2).GetRow(eDCell.Row).GetCell(eDCell.Col).ToString())
            End Using
        Next
        File.Delete(eDFile)
        Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Cable Selection - MV System")
        Dim eDCount As Integer = eDTable.Select().Length
        eDAnswerDialogs(eTaskDialogResult.Yes)
        f.CreateCopyB.PerformClick()
        Assert.Single(eDTable.Select("[Design ID] LIKE 'MV-SAVE*' AND [Design ID] <> 'MV-SAVE' AND [From Location]='PCC-1'"))
        f.SavedDataGridT.CurrentCell = eDCableSelectionLVFTests.eDGridRow(f.SavedDataGridT, "MV-SAVE").Cells("DesignID")
        f.DeleteB.PerformClick()
        Assert.Equal(eDCount, eDTable.Select().Length)
        Assert.Empty(eDTable.Select("[Design ID]='MV-SAVE'"))
                     End Sub)
    End Sub
End Class
