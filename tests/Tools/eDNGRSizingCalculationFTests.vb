Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' UI tests for the NGR sizing tool, each starting from a calculated 2000 kVA, 11 / 0.433 kV unit.
''' They check the resistor values and the generator case. They also check the refusal of an LV
''' rating above the HV rating, and the save, copy, report, delete and scratch-file paths.
''' </summary>
Public Class eDNGRSizingCalculationFTests
    ''' <summary>
    ''' 100 % of HV full-load current and 50 % of LV full-load current are the allowed earth-fault
    ''' shares. The device list keeps its default entry, which the report shows as Transformer.
    ''' </summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDNGRSizingCalculationF
        Dim f = CType(eDOpenTool("NGR Sizing"), dradaRio.eDNGRSizingCalculationF)
        f.RatingT.Value = 2000 : f.VoltageHVT.Value = 11 : f.VoltageLVT.Value = 0.433
        f.AllowedFaultCurrentHVT.Value = 100 : f.AllowedFaultCurrentLVT.Value = 50
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateLimitsTheEarthFaultToTheAllowedShareOfFullLoad()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 2000 kVA: I(HV) = 2000 / (√3 × 11) = 104.97 A, R = 11000 V / (√3 × 104.97 A × 100 %) = 60.5 Ω;
                         ' I(LV) = 2000 / (√3 × 0.433) = 2666.8 A, R = 433 V / (√3 × 2666.8 A × 50 %) = 0.1875 Ω.
                         Dim eDHV As Double = 2000 / (Math.Sqrt(3) * 11), eDLV As Double = 2000 / (Math.Sqrt(3) * 0.433)
                         Assert.Equal(eDHV, f.FullLoadCurrentHVTT.Value, 6)
                         ' Worked: 11000 / (√3 × 104.97) ≈ 60.5 Ω; at 100 % the allowed fault
                         ' current equals the full-load current.
                         Assert.Equal(11000 / (Math.Sqrt(3) * eDHV), f.NGRHVTT.Value, 6)
                         ' Worked: 2666.8 A × 0.5 ≈ 1333.4 A.
                         Assert.Equal(eDLV * 0.5, f.AllowedFaultCurrentALVTT.Value, 6)
                         Assert.Equal(433 / (Math.Sqrt(3) * eDLV * 0.5), f.NGRLVTT.Value, 6)
                         ' Worked: 100 / √3 ≈ 57.74.
                         Assert.Equal(100 / Math.Sqrt(3), f.PWndUnProtectHVTT.Value, 6)
                         Assert.True(f.ResultsTabT.Enabled)
                         ' A generator has no LV side: only the HV resistor is sized.
                         f.DeviceT.SelectedIndex = 1
                         f.ResultB.PerformClick()
                         ' The LV resistor drops to 0 while the HV value stays at 60.5 Ω.
                         Assert.Equal(0.0, f.NGRLVTT.Value, 6)
                         Assert.Equal(11000 / (Math.Sqrt(3) * eDHV), f.NGRHVTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesLVAboveHVAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Ok is arranged before the click that raises the refusal.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' 33 kV on the LV side exceeds the 11 kV HV rating.
                         f.VoltageLVT.Value = 33
                         f.ResultB.PerformClick()
                         ' The collected dialog texts are read only after a 300 ms eDWait that
                         ' follows the click.
                         eDWait(300)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("HV Rating Should Be More Than LV Rating"))
                         Assert.False(f.SavedTabT.Enabled)
                         f.VoltageLVT.Value = 0.433
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("NGR Sizing")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ngr1" : f.EquipmentIDT.Text = "TR-1"
                         f.SaveB.PerformClick()
                         ' Column "NGR Value(Ohm)1" holds the HV resistor. The expression reduces
                         ' to 11000 × 11 / 2000 = 60.5 Ω.
                         Assert.Equal(11000 / (Math.Sqrt(3) * 2000 / (Math.Sqrt(3) * 11)), CDbl(eDTable.Select("[Design ID]='NGR1'")(0)("NGR Value(Ohm)1")), 6)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "NGR1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'NGR1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDNGR" & Date.Now.Ticks & ".xls")
                         ' NGR1 is made current again after the copy so that the report and the
                         ' delete use the original.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "NGR1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("NGR")
                             ' Row 10, column 1 holds the device; row 12, column 1 holds the LV
                             ' voltage as the text 0.433.
                             Assert.Equal("Transformer", eDSheet.GetRow(10).GetCell(1).ToString)
                             Assert.Equal("0.433", eDSheet.GetRow(12).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='NGR1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AGeneratorIsSizedWithItsHiddenLVSideEmptyAndKeepsNoLVFaultCurrent()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' The LV fault current is positive at the start, so the later 0 shows
                         ' that it was cleared.
                         Assert.True(f.AllowedFaultCurrentALVTT.Value > 0)
                         f.DeviceT.SelectedIndex = 1
                         ' With a generator, both LV inputs may be left empty and the calculation
                         ' still runs.
                         f.VoltageLVT.Text = "" : f.AllowedFaultCurrentLVT.Text = ""
                         f.ResultB.PerformClick()
                         Dim eDHV As Double = 2000 / (Math.Sqrt(3) * 11)
                         Assert.True(f.ResultsTabT.Enabled)
                         Assert.Equal(11000 / (Math.Sqrt(3) * eDHV), f.NGRHVTT.Value, 6)
                         ' The LV fault current goes to 0 instead of keeping the transformer's
                         ' 1333.4 A.
                         Assert.Equal(0.0, f.AllowedFaultCurrentALVTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchWorkHoldsTheCalculationAloneAndOpensAgain()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ngr2" : f.EquipmentIDT.Text = "TR-2"
                         f.SaveB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("NGR Sizing")
                         ' The ID is changed to NGR3 without saving, so only the scratch file can
                         ' carry it.
                         f.DesignIDT.Text = "NGR3"
                         ' the file holds this calculation alone, and the project's table is left as it was
                         Dim eDScratch As String = Nothing
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, , eDScratch)
                         Assert.Equal("NGR3", eDSaved.Tables(0).Rows.Cast(Of DataRow)().Single()("Design ID"))
                         Assert.Single(eDTable.Select("[Design ID]='NGR2'"))
                         Assert.Empty(eDTable.Select("[Design ID]='NGR3'"))
                         ' Rating 1000 is entered so that reading 2000 after the reopen can only
                         ' come from the file.
                         f.RatingT.Value = 1000
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal("NGR3", f.DesignIDT.Text)
                         Assert.Equal(2000, f.RatingT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
