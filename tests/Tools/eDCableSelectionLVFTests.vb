Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>Cable Selection - LV System, as a user works it from the tools list.</summary>
Public Class eDCableSelectionLVFTests
    ''' <summary>Opens the tool as the tools list does and enters a 100 kW, 415 V, 0.8 PF three-phase feeder on 3C Cu XLPE unarmoured cable laid in ground.</summary>
    Friend Shared Function eDOpenWithOrdinaryInput(ByVal eDLength As Double) As dradaRio.eDCableSelectionLVF
        eDStartBehindLicence()
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Dim f = CType(eDOpenTool("Cable Selection - LV System"), dradaRio.eDCableSelectionLVF)
        f.OperatingVoltageT.Text = "415" : f.PhaseT.Text = "3" : f.CoreT.Text = "3C" : f.UnitT.Text = "KW"
        f.OperatingLoadT.Value = 100 : f.OperatingPFT.Value = 0.8 : f.CableLengthT.Value = eDLength
        f.AmbientTempDFT.Value = 1
        Return f
    End Function

    <Fact>
    Public Sub CalculatesTheSmallestCableWithinRatingAndVoltageDrop()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(200)
        f.ResultB.PerformClick()
        Assert.Empty(eDDialogTexts)
        ' I = P / (√3 V pf) = 100000 / (√3 × 415 × 0.8) = 173.90 A: 50 mm² (185 A in ground) carries it, but its
        ' drop (about √3 I (R cosφ + X sinφ) L / V = 6.40 %) is over 5 %, so 70 mm² (0.342 + j0.075 ohm/km) is
        ' selected. The tool's drop per metre is √3 (V + a - √(V² - b²)) with a = I (R cosφ + X sinφ) and
        ' b = I (X cosφ - R sinφ), times 200 m, as a percent of 415 V: 4.62 %.
        Dim eDCurrent As Double = 100000 / (Math.Sqrt(3) * 415 * 0.8)
        Dim eDA As Double = eDCurrent * (0.342 * 0.8 + 0.075 * 0.6) / 1000, eDB As Double = eDCurrent * (0.075 * 0.8 - 0.342 * 0.6) / 1000
        Assert.Equal(173.9, f.FullLoadCurrentTT.Value, 2)
        Assert.Equal("1 No. X 70 mm²", f.NoOfCablesSelectedTT.WatermarkText)
        Assert.Equal(Math.Sqrt(3) * (415 + eDA - Math.Sqrt(415 ^ 2 - eDB ^ 2)) * 200 / 415 * 100, f.NominalVoltageDropTT.Value, 6)
        Assert.Equal(4.62, f.NominalVoltageDropTT.Value, 2)
        ' Loss 3 I² R L = 3 × 173.9² × 0.342 × 0.2 / 1000 kW.
        Assert.Equal(3 * eDCurrent ^ 2 * 0.342 * 0.2 / 1000, CType(f.Controls.Find("I2RLOSS", True)(0), DevComponents.Editors.DoubleInput).Value, 6)
        ' Harmonics are off as the tool opens (THD input locked): one click turns them on and opens the input.
        f.HarmonicsCB.PerformClick()
        Assert.True(eDFind(f, "ThirdHarmonicPT").Enabled)
        ' The 3C cable on three phase has no neutral core for the third harmonic current: refused, even at 10 %.
        eDFind(f, "ThirdHarmonicPT").Value = 10
        f.ResultB.PerformClick()
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Three Core Cables Are Not Suitable To Harmonics Loads"))
        Assert.False(f.ResultsTabT.Enabled)
        f.HarmonicsCB.PerformClick()
        eDFind(f, "ThirdHarmonicPT").Value = 1
                     End Sub)
    End Sub

    <Fact>
    Public Sub UnderACommaDecimalCultureTheLibraryFiltersStillSelectTheCable()
        eDOnUIThread(Sub() eDUnderCommaDecimalCulture(Sub()
        Dim f = eDOpenWithOrdinaryInput(200)
        f.ResultB.PerformClick()
        ' 0.415 kV and the withstand current go into the filters with a point, not "0,415".
        Assert.Empty(eDDialogTexts)
        Assert.Equal("1 No. X 70 mm²", f.NoOfCablesSelectedTT.WatermarkText)
                                                      End Sub))
    End Sub

    <Fact>
    Public Sub TheCopperLossIsI2RWithTheCableResistance()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(120)
        f.OperatingLoadT.Value = 75 : f.OperatingPFT.Value = 0.85 : f.NominalVoltageDropLimitT.Value = 3
        f.ResultB.PerformClick()
        ' I = 75000 / (√3 × 415 × 0.85) = 122.75 A; 35 mm² drops 3.74 % over 120 m, so 50 mm² (R 0.493, Z 0.499 ohm/km):
        ' 3 I² R L = 3 × 122.75² × 0.493 × 0.12 / 1000 = 2.6743 kW (the impedance gave 2.7069 kW).
        Dim eDLoss = CType(f.Controls.Find("I2RLOSS", True)(0), DevComponents.Editors.DoubleInput)
        Assert.Equal("1 No. X 50 mm²", f.NoOfCablesSelectedTT.WatermarkText)
        Assert.Equal(2.6743, eDLoss.Value, 4)
        ' 70 mm² picked in the result grid: 3 × 122.75² × 0.342 × 0.12 / 1000 = 1.8552 kW.
        f.SelectCableDataGridTT.CurrentCell = f.SelectCableDataGridTT.Rows.Cast(Of DataGridViewRow)().First(Function(r) CDbl(r.Cells("Phase Conductor Size (sq mm)").Value) = 70).Cells(5)
        Assert.Equal(1.8552, eDLoss.Value, 4)
        f.NominalVoltageDropLimitT.Value = 5
                     End Sub)
    End Sub

    <Fact>
    Public Sub DeratingRaisesTheCurrentAndWrongOrEmptyInputIsRefused()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(10)
        ' A factor typed in recomputes the overall factor, and the cable must carry I / 0.8 = 217.4 A: 70 mm².
        f.AmbientTempDFT.Value = 0.8
        Assert.Equal(0.8, f.SelectedDFT.Value, 6)
        f.ResultB.PerformClick()
        Assert.Equal(173.9 / 0.8, f.OverAllDeratedCurrentTT.Value, 1)
        Assert.Equal("1 No. X 70 mm²", f.NoOfCablesSelectedTT.WatermarkText)
        f.CoreT.Text = "2C"
        f.ResultB.PerformClick()
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Not Suitable For Three Phase System"))
        f.CoreT.Text = "3C"
        f.OperatingLoadT.Text = ""
        f.ResultB.PerformClick()
        Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
        Assert.False(f.ResultsTabT.Enabled)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheSwitchgearIsRatedAboveTheLoadAndCheckedAgainstTheCableAsIS732Says()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(200)
        f.SwitchgearCB.PerformClick()
        f.SwitchGearT.Text = "MCCB" : f.SwitchGearDFT.Value = 1
        f.ResultB.PerformClick()
        ' The smallest MCCB above 173.9 A / 1 is 200 A; the 70 mm² cable carries 230 A in ground:
        ' Ib 173.9 < In 200 < Iz 230, and 1.0 × 200 < 1.45 × 230.
        Assert.Equal(200, CType(f.Controls.Find("ProtectiveSwitchgearRatingTT", True)(0), DevComponents.Editors.DoubleInput).Value)
        f.IS732ComplianceB.PerformClick()
        Assert.Empty(eDDialogTexts)
        Assert.Equal("Complied", f.ComplianceIS1.WatermarkText)
        Assert.Equal("Complied", f.ComplianceIS2.WatermarkText)
        f.SwitchgearCB.PerformClick()
        f.CalculateB.PerformClick()
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Select Switchgear"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub AMotorCablePickedInTheResultGridIsCheckedForTheStartingDropToo()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(200)
        f.MotorisedCB.PerformClick()
        f.ResultB.PerformClick()
        f.SelectCableDataGridTT.CurrentCell = f.SelectCableDataGridTT.Rows.Cast(Of DataGridViewRow)().First(Function(r) CDbl(r.Cells("Phase Conductor Size (sq mm)").Value) = 95).Cells(5)
        f.MotorisedCB.PerformClick()
        Assert.Equal("1 No. X 95 mm²", f.NoOfCablesSVDTT.WatermarkText)
        Assert.True(f.StartingVoltageDropTT.Value > 0)
                     End Sub)
    End Sub

    <Fact>
    Public Sub AMotorStartsAtItsInrushOnceCorrectedAndItsStartingDropCountSetsTheLoss()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(200)
        f.MotorisedCB.PerformClick()
        f.MotorEfficiencyT.Value = 90 : f.LoadFactorT.Value = 1 : f.InrushAmpT.Value = 6 : f.StartingPFT.Value = 0.2 : f.StartingVoltageDropLimitT.Value = 10
        Try
            f.ResultB.PerformClick()
            ' I = 173.9 A / 0.9 = 193.2 A (direct on line); the motor starts at 6 × 193.2 = 1159.4 A: the efficiency counts once.
            Dim eDCurrent As Double = 100000 / (Math.Sqrt(3) * 415 * 0.8) / 0.9
            Assert.Equal(eDCurrent, f.FullLoadCurrentTT.Value, 6)
            Assert.Equal(6 * eDCurrent, f.StartingCurrentTT.Value, 6)
            ' 95 mm² (0.246 ohm/km) picked in the result grid: one run carries the load within 5 %, but the start
            ' drops about 11.7 %, over the 10 % limit: two runs, and the loss is that of two runs, 3 I² R L / 2.
            f.SelectCableDataGridTT.CurrentCell = f.SelectCableDataGridTT.Rows.Cast(Of DataGridViewRow)().First(Function(r) CDbl(r.Cells("Phase Conductor Size (sq mm)").Value) = 95).Cells(5)
            Assert.Equal("1 No. X 95 mm²", f.NoOfCablesLoadTT.WatermarkText)
            Assert.Equal("2 No. X 95 mm²", f.NoOfCablesSelectedTT.WatermarkText)
            Assert.Equal(3 * eDCurrent ^ 2 * 0.246 * 0.2 / 2 / 1000, CType(f.Controls.Find("I2RLOSS", True)(0), DevComponents.Editors.DoubleInput).Value, 6)
        Finally
            f.MotorisedCB.PerformClick()
            f.MotorEfficiencyT.Value = 90 : f.LoadFactorT.Value = 0.9 : f.StartingVoltageDropLimitT.Value = 15
        End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub AboveAThirdOfThirdHarmonicTheNeutralCurrentSizesTheCable()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(200)
        f.CoreT.Text = "4C"
        f.HarmonicsCB.PerformClick()
        eDFind(f, "ThirdHarmonicPT").Value = 40
        Try
            f.ResultB.PerformClick()
            ' The neutral carries 3 × 40 % of 173.9 A = 208.7 A, more than a phase: the cable is sized for 208.7 / 0.86 = 242.6 A.
            Dim eDCurrent As Double = 100000 / (Math.Sqrt(3) * 415 * 0.8)
            Assert.Equal(eDCurrent * 1.2, f.NeutralCurrentTT.Value, 6)
            Assert.Equal(eDCurrent * 1.2 / 0.86, f.FullLoadCurrentTT.Value, 6)
            ' Above 45 % the neutral's 3 × 50 % = 150 % of the phase current sizes the cable as it is.
            eDFind(f, "ThirdHarmonicPT").Value = 50
            f.ResultB.PerformClick()
            Assert.Equal(eDCurrent * 1.5, f.FullLoadCurrentTT.Value, 6)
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
        Dim eDOld = CType(eDOpenTool("Cable Selection - LV System"), dradaRio.eDCableSelectionLVF)
        eDOld.TextExtra = "" : eDOld.Close()
        Dim f = eDOpenWithOrdinaryInput(200)
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Dim eDScratch As String = ""
        eDSaveScratchWork(f.eDSaveProject, "Cable Selection - LV System", eDScratch)
        eDOpenScratchWork(f.eDOpenProject, eDScratch)
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
        f.ResultB.PerformClick()
        eDSaveDesign(f, f.SaveB, "lv-scratch")
        Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System")
        ' Saved twice, the second time with 120 kW: that file holds the 120 kW calculation alone, and the project keeps its designs.
        Dim eDSaved As DataSet = Nothing
        For Each eDLoad In {100.0, 120.0}
            f.OperatingLoadT.Value = eDLoad
            eDSaved = eDSaveScratchWork(f.eDSaveProject, "Cable Selection - LV System", eDScratch)
        Next
        Assert.Equal(120.0, CDbl(eDSaved.Tables(0).Rows.Cast(Of DataRow)().Single()("Operating  Load")))
        Assert.Equal(100.0, CDbl(eDTable.Select("[Design ID]='LV-SCRATCH'").Single()("Operating  Load")))
        f.OperatingLoadT.Value = 50
        eDOpenScratchWork(f.eDOpenProject, eDScratch)
        Assert.Equal(120.0, f.OperatingLoadT.Value, 6)
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub SaveCopyAndDeleteReachTheProjectTable()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(200)
        f.ResultB.PerformClick()
        eDSaveDesign(f, f.SaveB, "lv-save")
        Dim eDStored As DataTable = dradaRio.dradaRioGlobals.dradaRioDataTableRead("Cable Selection - LV System", dradaRio.dradaRioGlobals.dradaRioProjectMDBConnection)
        Dim eDRow As DataRow = eDStored.Select("[Design ID]='LV-SAVE'").Single()
        Assert.Equal(70.0, CDbl(eDRow("Resulting Cable Size (Selection)")))
        Assert.Equal("PCC-1", eDRow("From Location"))
        ' Switchgear and motor options are off (unchecked buttons are the options taken): saved as False.
        Assert.False(CBool(eDRow("Switchgear")) Or CBool(eDRow("Motorised")))
        Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System")
        Dim eDCount As Integer = eDTable.Select().Length
        eDAnswerDialogs(eTaskDialogResult.Yes)
        f.SavedDataGridT.CurrentCell = eDGridRow(f.SavedDataGridT, "LV-SAVE").Cells("DesignID")
        f.CreateCopyB.PerformClick()
        Assert.Equal(eDCount + 1, eDTable.Select().Length)
        Assert.Single(eDTable.Select("[Design ID] LIKE 'LV-SAVE*' AND [Design ID] <> 'LV-SAVE' AND [From Location]='PCC-1'"))
        f.SavedDataGridT.CurrentCell = eDGridRow(f.SavedDataGridT, "LV-SAVE").Cells("DesignID")
        f.DeleteB.PerformClick()
        Assert.Equal(eDCount, eDTable.Select().Length)
        Assert.Empty(eDTable.Select("[Design ID]='LV-SAVE'"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReportsFillTheSheetsOfTheirTemplates()
        eDOnUIThread(Sub()
        Dim f = eDOpenWithOrdinaryInput(200)
        f.ResultB.PerformClick()
        eDSaveDesign(f, f.SaveB, "lv-report")
        f.SavedDataGridT.CurrentCell = eDGridRow(f.SavedDataGridT, "LV-REPORT").Cells("DesignID")
        f.eDSpreadSheet.CurrentWorksheet.Item("D9") = 2.5
        Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDCableLV" & Guid.NewGuid().ToString("N") & ".xls")
        Dim eDReports As New List(Of Tuple(Of Action, String, String, String)) From {
            Tuple.Create(Of Action, String, String, String)(Sub() f.eDKReportPresentation.PerformClick(), "CableSizing", "B55", "173.9"),
            Tuple.Create(Of Action, String, String, String)(Sub() f.eDKReportSummary.PerformClick(), "CableSummary-Technical", "AC9", "mm²"),
            Tuple.Create(Of Action, String, String, String)(Sub() f.ExportToExcelB.PerformClick(), "LVDataSheet", "A5", "Designed By"),
            Tuple.Create(Of Action, String, String, String)(Sub() f.ExportExcelB.PerformClick(), "CableCompare", "D9", "2.5")}
        For Each eDReport In eDReports
            File.Delete(eDFile)
            eDAnswerDialogs(eTaskDialogResult.Ok)
            eDSaveAs(eDFile)
            eDReport.Item1.Invoke()
            Assert.Contains(eDDialogTexts, Function(t) t.Contains("Sucessfully"))
            Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet(eDReport.Item2)
                Dim eDCell = New NPOI.SS.Util.CellReference(eDReport.Item3)
                Assert.Contains(eDReport.Item4, eDSheet.GetRow(eDCell.Row).GetCell(eDCell.Col).ToString())
            End Using
        Next
        File.Delete(eDFile)
                     End Sub)
    End Sub

    Friend Shared Sub eDSaveDesign(ByVal eDForm As Form, ByVal eDSave As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup, ByVal eDDesignID As String)
        eDForm.Controls.Find("DesignIDT", True)(0).Text = eDDesignID
        eDForm.Controls.Find("FromLocationT", True)(0).Text = "PCC-1"
        eDForm.Controls.Find("ToLocationT", True)(0).Text = "MCC-2"
        eDAnswerDialogs(eTaskDialogResult.Yes)
        eDSave.PerformClick()
        Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Saved Successfully"))
    End Sub

    Friend Shared Function eDGridRow(ByVal eDGrid As DataGridView, ByVal eDDesignID As String) As DataGridViewRow
        Return eDGrid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("DesignID").Value) = eDDesignID)
    End Function

    ''' <summary>Answers the next save-file dialog as a user does: types the path into "File name:" and clicks Save.</summary>
    Friend Shared Sub eDSaveAs(ByVal eDPath As String)
        Dim eDTimer As New Timer With {.Interval = 50}
        AddHandler eDTimer.Tick, Sub()
                                     For Each eDForm As Form In Application.OpenForms
                                         If eDForm.Visible AndAlso eDForm.GetType().Name = "DialogForm" Then
                                             eDTimer.Dispose()
                                             Dim eDLabel = eDForm.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                                             eDForm.Controls.OfType(Of ComboBox)().OrderBy(Function(c) Math.Abs(c.Top - eDLabel.Top)).First().Text = eDPath
                                             eDForm.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                                             Exit For
                                         End If
                                     Next
                                 End Sub
        eDTimer.Start()
    End Sub
End Class
