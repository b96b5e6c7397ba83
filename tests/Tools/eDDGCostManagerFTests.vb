Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Exercises the DG set operating cost form. It covers per-hour, per-year and per-unit costs under
''' prime and continuous duty, refused input, and the save, copy, report, open and delete path
''' through the project table.
''' </summary>
Public Class eDDGCostManagerFTests
    Private Shared Function eDOpenCalculated() As dradaRio.eDDGCostManagerF
        Dim f = CType(eDOpenTool("DG Set Operating Cost Calculation"), dradaRio.eDDGCostManagerF)
        ' Duty index 0 is the prime duty that the worked figures assume; one test later switches
        ' to index 1.
        f.DGSetCapacitykVAT.Value = 500 : f.DGSetCapacitykWeT.Value = 400 : f.DGsetDutyT.SelectedIndex = 0
        f.SpFuelConsumptionT.Value = 150 : f.AverageOperatingLoadT.Value = 70 : f.AlternatorEfficiencyT.Value = 95
        f.DieselCostT.Value = 90 : f.AvgOpHoursperyearT.Value = 2000 : f.FanHpT.Value = 10
        f.ServiceperiodT.Value = 500 : f.LubOilCostT.Value = 200 : f.SumpcapacityT.Value = 40
        ' The worked per-hour cost spreads the man-day and consumable costs over the 500 h service
        ' period.
        f.ManDayCostT.Value = 1500 : f.AvgConsumrableCostT.Value = 5000
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateCostsDieselLubOilAndServicePerUnit()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Prime: 400 kWe x 70 % = 280 kWh/h; diesel (280/0.95/0.746 + 10 HP) x 150 g/BHP/h / 840 g/l = 72.337 l/h;
                         ' per hour 72.337 x 90 + 40 l x 200/500 h + (5000 + 1500)/500 h = 6510.37 + 16 + 13 = 6539.37 Rs = 23.355 Rs/kWh.
                         Assert.Equal(72.3374287, f.PerHourDieselCosnumptionTT.Value, 6)
                         Assert.Equal(6539.3685823, f.PerHourTotalAverageOpCostTT.Value, 6)
                         ' Per year is the per-hour cost times the 2000 operating hours, about
                         ' 1.3078e7, so the check uses four decimals.
                         Assert.Equal(6539.3685823 * 2000, f.PerYearTotalAverageOpCostTT.Value, 4)
                         ' 6539.3686 Rs / 280 kWh = 23.3549 Rs per unit.
                         Assert.Equal(23.3548878, f.OperatingCostPerUnitTT.Value, 6)
                         ' Units per litre: 280 kWh / 72.3374 l = 3.8707.
                         Assert.Equal(3.8707486, f.UnitGeneratedPerLtrDieselTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ContinuousDutyAndRefusedInputThenSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         f.DGsetDutyT.SelectedIndex = 1
                         f.ResultB.PerformClick()
                         ' Continuous duty takes 88 % of the 280 kWh per hour that prime duty
                         ' gives, which is 246.4.
                         Assert.Equal(280 * 0.88, f.UnitGeneratedPerHourTT.Value, 6)
                         ' Emptying the diesel cost makes Calculate refuse with the fly-text
                         ' message and disables the Saved tab.
                         f.DieselCostT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.DieselCostT.Value = 90
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "oc1" : f.EquipmentIDT.Text = "DG-1"
                         f.SaveB.PerformClick()
                         Dim eDSaved As DataRow = eDTable.Select("[Design ID]='OC1'")(0)
                         ' The column name has two spaces before the slash, and the lookup by name
                         ' needs that exact text.
                         Assert.Equal(f.OperatingCostPerUnitTT.Value, CDbl(eDSaved("Operating Cost  / Unit")), 6)
                         Assert.Equal({500.0, 400.0}, {CDbl(eDSaved("DG Set Capacity (kVA)")), CDbl(eDSaved("DG Set Capacity (kWe)"))})
                         Dim eDPick = Sub() f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "OC1").Cells(0)
                         eDPick()
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'OC1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDDGCost" & Date.Now.Ticks & ".xls")
                         eDPick()
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("DG COST MANAGER")
                             Assert.Equal("Design ID : OC1", eDSheet.GetRow(4).GetCell(0).ToString)
                             ' Row 14 shows Continuous, so the report reflects the duty chosen
                             ' before the save.
                             Assert.Equal("Continuous", eDSheet.GetRow(14).GetCell(1).ToString)
                             Assert.Equal({"500", "400"}, {eDSheet.GetRow(10).GetCell(1).ToString, eDSheet.GetRow(11).GetCell(1).ToString})
                             ' Row 39, column 3 holds the cost per unit, parsed back from its
                             ' text.
                             Assert.Equal(f.OperatingCostPerUnitTT.Value, CDbl(eDSheet.GetRow(39).GetCell(3).ToString), 6)
                         End Using
                         ' The capacities are overwritten first, so reading 500 and 400 after Open
                         ' shows they came from the stored row.
                         f.DGSetCapacitykVAT.Value = 1 : f.DGSetCapacitykWeT.Value = 1
                         eDPick()
                         f.OpenB.PerformClick()
                         Assert.Equal({500.0, 400.0}, {f.DGSetCapacitykVAT.Value, f.DGSetCapacitykWeT.Value})
                         eDPick()
                         f.DeleteB.PerformClick()
                         ' Only the original OC1 is checked as gone; the copy is not asserted on.
                         Assert.Equal(0, eDTable.Select("[Design ID]='OC1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
