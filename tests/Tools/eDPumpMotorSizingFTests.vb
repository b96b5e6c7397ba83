Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDPumpMotorSizingFTests
    ''' <summary>
    ''' Opens the tool and calculates a pump moving 60 m³ in 60 minutes against 3 m suction and 30 m
    ''' discharge head, with 10 % friction loss and 75 % efficiency.
    ''' </summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDPumpMotorSizingF
        Dim f = CType(eDOpenTool("Pump Motor Sizing"), dradaRio.eDPumpMotorSizingF)
        ' Index 1 of InletOutletDiaT is the choice the first test traces with no velocity head.
        ' The other test switches to index 0 with two diameters.
        f.SuctionHeadT.Value = 3 : f.DischargeHeadT.Value = 30 : f.InletOutletDiaT.SelectedIndex = 1
        f.FluidDensityT.Value = 998 : f.FluidFlowReqdT.Value = 60 : f.FluidRequiredUnitT.SelectedIndex = 1
        ' Flow unit index 1 with 60 and time unit index 1 with 60 give 60 / 3600 m³/s.
        f.FluidFlowTimeReqdT.Value = 60 : f.FluidRequiredTimeUnitT.SelectedIndex = 1
        f.FrictionLossT.Value = 10 : f.PumpEfficiencyT.Value = 75
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateRatesTheMotorForHeadFlowAndEfficiency()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 60 m3 in 60 min = 0.016667 m3/s; equal diameters: no velocity head; head (3 + 30) x 1.10 = 36.3 m;
                         ' hydraulic 0.016667 x 36.3 x 998 x 9.81/1000 = 5.9236 kW; shaft 5.9236/0.75 = 7.8981 kW;
                         ' motor at 90 % efficiency and 10 % margin 7.8981/0.90 x 1.10 = 9.6532 kW.
                         Assert.Equal(60 / 3600, f.FlowRateTT.Value, 9)
                         Assert.Equal(36.3, f.ActualTotalHeadTT.Value, 9)
                         Assert.Equal(60 / 3600 * 36.3 * 998 * 9.81 / 1000, f.PumpPowerTT.Value, 9)
                         Assert.Equal(60 / 3600 * 36.3 * 998 * 9.81 / 1000 / 0.75, f.ShaftPowerTT.Value, 9)
                         Assert.Equal(60 / 3600 * 36.3 * 998 * 9.81 / 1000 / 0.75 / 0.9 * 1.1, f.MotorRatingSelectedTT.Value, 9)
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub UnequalDiametersAddVelocityHeadRefusesEmptyInputSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 0.016667 m3/s through 0.1 m in, 0.08 m out: 2.1221 and 3.3157 m/s, heads v²/19.62 = 0.22953 and 0.56034 m.
                         f.InletOutletDiaT.SelectedIndex = 0 : f.PumpInletDiaT.Value = 0.1 : f.PumpOutletDiaT.Value = 0.08
                         f.ResultB.PerformClick()
                         ' Velocity is flow over the bore area π(d/2)², with radii of 0.05 and
                         ' 0.04 m.
                         Dim eDIn As Double = 60 / 3600 / (Math.PI * 0.05 ^ 2), eDOut As Double = 60 / 3600 / (Math.PI * 0.04 ^ 2)
                         Assert.Equal(eDOut, f.OutletVelocityTT.Value, 9)
                         ' (3.3157² − 2.1221²) / 19.62 ≈ 0.3308 m, where 19.62 is 2 × 9.81.
                         Assert.Equal((eDOut ^ 2 - eDIn ^ 2) / 19.62, f.VelocityDifferenceTT.Value, 9)
                         ' Suction plus discharge, 33 m, plus that 0.3308 m, times 1.1 for
                         ' friction, is about 36.66 m.
                         Assert.Equal((33 + (eDOut ^ 2 - eDIn ^ 2) / 19.62) * 1.1, f.ActualTotalHeadTT.Value, 9)
                         f.FluidDensityT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         ' The density is restored while the unequal diameters are kept, so the
                         ' saved motor rating is compared with the form's own value, not a
                         ' constant.
                         f.FluidDensityT.Value = 998
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "pm1" : f.EquipmentIDT.Text = "P-101"
                         f.SaveB.PerformClick()
                         Assert.Equal(f.MotorRatingSelectedTT.Value, CDbl(eDTable.Select("[Design ID]='PM1'")(0)("Motor Rating Selected")), 9)
                         ' A lambda reselects PM1 before the copy, the report and the delete, so
                         ' each acts on the original whatever row the previous step left current.
                         Dim eDPick = Sub() f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "PM1").Cells(0)
                         eDPick()
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'PM1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDPumpMotor" & Date.Now.Ticks & ".xls")
                         eDPick()
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("PumpMotorSizingCalculation")
                             ' Row 4 holds the labelled Design ID and designer, and row 5 the
                             ' Equipment ID.
                             Assert.Equal("Design ID : PM1", eDSheet.GetRow(4).GetCell(0).ToString)
                             Assert.StartsWith("Designed By : ", eDSheet.GetRow(4).GetCell(1).ToString)
                             Assert.Equal("Equipment ID : P-101", eDSheet.GetRow(5).GetCell(0).ToString)
                             ' Row 33, cell 1 holds the shaft power, and row 34, cell 3 holds a kW
                             ' unit.
                             Assert.Equal(f.ShaftPowerTT.Value, CDbl(eDSheet.GetRow(33).GetCell(1).ToString), 9)
                             Assert.Equal("kW", eDSheet.GetRow(34).GetCell(3).ToString)
                         End Using
                         eDPick()
                         f.DeleteB.PerformClick()
                         ' Only the original PM1 row is gone; its copy is not checked.
                         Assert.Equal(0, eDTable.Select("[Design ID]='PM1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
