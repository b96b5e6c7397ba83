Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Checks the battery back-up sizing form against a hand calculation, with each test starting from
''' the form eDOpenCalculated returns. That form has one load row of 4 × 500 W added through the
''' load fly-out, the inverter and battery inputs filled, and Result clicked. The first test traces
''' the chain from demand to battery count, then the temperature lookup. The second reopens the load
''' row, and the third carries the result through refused input, save, copy, report and delete
''' against the project table and the written workbook.
''' </summary>
Public Class eDBatterySizingBackUpFTests
    ''' <summary>Opens the tool, adds 4 x 500 W of load through the load fly-out, enters the battery data and calculates.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDBatterySizingBackUpF
        Dim f = CType(eDOpenTool("Battery Sizing-BackUp"), dradaRio.eDBatterySizingBackUpF)
        f.AddDataBS.PerformClick()
        ' With DeviceUnitT at index 0, the 500 comes back as 500 W a unit in the fly-out test.
        f.DeviceNameT.Text = "Workstation" : f.DeviceUnitT.SelectedIndex = 0 : f.DeviceLoadT.Value = 500 : f.DeviceQtyT.Value = 4
        f.AddLoadB.PerformClick()
        f.InverterefficiencyT.Value = 80 : f.OperatingPowerFactorT.Value = 0.8 : f.InverterDCVoltageT.Value = 48
        f.BackupTimeRequiredT.Value = 2 : f.AmbPerOperTempT.Value = 25 : f.VoltageRatingT.Value = 12 : f.AHRatingT.Value = 100
        f.BatteryCapacityRatingFactorT.Value = 1 : f.BatteryDepthofDischargeT.Value = 80 : f.BatteryAgeingFactorT.Value = 1.25
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesTheBatteryBankForTheBackUpTime()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 2000 W / 0.80 = 2500 W, / PF 0.8 = 3125 VA; 3125 / 48 V = 65.1 A; × 2 h = 6250 VAh;
                         ' CF at 25 °C = 1.00: 6250 × 1.25 × 1 × 1 / (48 × 0.8) = 203.45 Ah -> 3 strings of 100 Ah in parallel,
                         ' 48/12 = 4 in series, 12 in all.
                         Assert.Equal(2000.0, f.MaximumDemandTT.Value, 6)
                         Assert.Equal(3125.0, f.MinInverterCapacityVATT.Value, 6)
                         Assert.Equal(3125 / 48, f.CurrentDrainTT.Value, 6)
                         Assert.Equal(1.0, f.TempCorrectionFactorTT.Value, 6)
                         ' 6250 × 1.25 / 38.4 = 203.45 Ah; divided by the 100 Ah rating that is
                         ' 2.03, which becomes 3 parallel strings below.
                         Assert.Equal(6250 * 1.25 / (48 * 0.8), f.BatteryAHTT.Value, 6)
                         ' The 48 V inverter DC over 12 V batteries gives 4 in series, and 4 × 3 =
                         ' 12 in all.
                         Assert.Equal(4.0, f.BatterySeriesTT.Value, 6)
                         Assert.Equal(3.0, f.BatteryParallelTT.Value, 6)
                         Assert.Equal(12.0, f.TotalBatteriesTT.Value, 6)
                         ' No exact row for 30 °C: the nearest lower one, 29.4 °C (0.97).
                         f.AmbPerOperTempT.Value = 30
                         ' Only the temperature changes; Result recalculates from the other inputs
                         ' as they stand.
                         f.ResultB.PerformClick()
                         Assert.Equal(0.97, f.TempCorrectionFactorTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ChangingALoadShowsItsWattsPerUnit()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' The row holds 4 x 500 W: the fly-out shows 500 W a unit and 2000 W in all.
                         f.BatteryDataGridT.CurrentCell = f.BatteryDataGridT.Rows(0).Cells("DeviceNameGT")
                         ' The current cell picks the row that ChangeDataBS loads into the
                         ' fly-out.
                         f.ChangeDataBS.PerformClick()
                         Assert.Equal(500.0, f.DeviceLoadWattT.Value, 6)
                         Assert.Equal(2000.0, f.DeviceTotalLoadWattT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Text is blanked, not Value changed, to give the empty input that Result
                         ' refuses.
                         f.AHRatingT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' A refused calculation leaves SavedTabT disabled.
                         Assert.False(f.SavedTabT.Enabled)
                         ' The rating is restored and Result run again, so the save below has
                         ' results to store.
                         f.AHRatingT.Value = 100
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Battery Sizing-BackUp")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' Typed as "ups1" and found as "UPS1": the ID is stored in upper case.
                         f.DesignIDT.Text = "ups1" : f.BatteryIDT.Text = "UPS-1"
                         f.SaveB.PerformClick()
                         ' Total Batteries holds the 12 worked out in the first test.
                         Assert.Equal(12.0, CDbl(eDTable.Select("[Design ID]='UPS1'")(0)("Total Batteries")), 6)
                         ' The saved row is found by its DesignID cell; its first cell becomes
                         ' current so the copy acts on UPS1.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "UPS1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' UPS1% matches the original and its copy: two rows.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'UPS1%'").Length)
                         ' Ticks in the name keep each run's report file apart.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDBatteryBackUp" & Date.Now.Ticks & ".xls")
                         ' UPS1 is picked again rather than relying on the selection the copy
                         ' left.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "UPS1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDBook = New HSSFWorkbook(eDStream)
                             ' Rows and cells count from zero: row 30, cell 1 is B31 of
                             ' Calculation, holding the total "12"; row 8, cell 1 is B9 of Load
                             ' Data.
                             Assert.Equal("12", eDBook.GetSheet("Calculation").GetRow(30).GetCell(1).ToString)
                             Assert.Equal("Workstation", eDBook.GetSheet("Load Data").GetRow(8).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' The equality filter matches only UPS1 itself, so the copy does not
                         ' count here.
                         Assert.Equal(0, eDTable.Select("[Design ID]='UPS1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
