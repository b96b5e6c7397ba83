Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Exercises the capacitor sizing tool through its form controls. A shared helper corrects a 100 kW
''' load from PF 0.8 to 0.95 at 415 V, 50 Hz, with a 7 % detuned bank rated 480 V, and calculates.
''' The tests then check the bank, voltage, harmonic order, current, switchgear and inrush results;
''' a capacitor voltage rating below the required one is refused. They also cover save, copy, report
''' and delete, and bank stages that are stored as extra table rows per design, opened again with it
''' and deleted with it. A scratch file must hold one design's stages alone. All saves share the
''' project table "Capacitor Sizing".
''' </summary>
Public Class eDCapacitorSizingFTests
    ''' <summary>Opens the tool, corrects 100 kW from PF 0.8 to 0.95 at 415 V with a 7 % detuned bank (clicked on), and calculates.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDCapacitorSizingF
        Dim f = CType(eDOpenTool("Capacitor Sizing"), dradaRio.eDCapacitorSizingF)
        ' The first scheme and MCCB protection are used; the MCCB choice decides the 160 A rating
        ' that later tests assert.
        f.SchemeT.SelectedIndex = 0 : f.ProtectiveDeviceT.Text = "MCCB"
        f.AvgDemandForLoadT.Value = 100 : f.LoadOperatingPFT.Value = 0.8 : f.DesiredPFT.Value = 0.95 : f.RoundedToT.Value = 5
        f.OperatingVoltageT.Value = 415 : f.OperatingFrequencyT.Value = 50 : f.ShortCircuitRatingT.Value = 15 : f.CapacitorInputChargingCurrentT.Value = 1.5
        ' The detuned option is clicked on, so the tolerance, detuning factor and capacitor
        ' voltage set next take part in the calculation.
        f.DetunedSeriesFactorCB.PerformClick()
        f.OperatingVoltageToleranceT.Value = 5 : f.DetuningFactorT.Value = 7 : f.CapacitorVoltageRatingT.Value = 480
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateRatesTheDetunedBankAndItsSwitchgear()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 100 × (0.75 − 0.3287) = 42.13 kVAR -> 43, to the next step of 5: 45 kVAR.
                         ' Detuned: 415 × 1.05 / 0.93 = 468.5 V < 480 V; 45 × (480/415)² = 60.20 kVAR;
                         ' 60.20 kVAR × 1.5 / (√3 × 415 V) = 125.6 A -> MCCB 160 A; resonance 50 × √(100/7) = 189 Hz, order 4.
                         Dim eDBank As Double = 45 * (480 / 415) ^ 2
                         ' The bank rating is multiplied by 1000 to turn kVAR into VAR. The 1.5 is
                         ' the charging-current factor entered in the helper.
                         Dim eDCurrent As Double = eDBank * 1000 * 1.5 / (Math.Sqrt(3) * 415)
                         Assert.Equal(45.0, f.CapacitorBankRatingBankTT.Value, 6)
                         Assert.Equal(415 * 1.05 / 0.93, f.CapacitorVoltageRatingRequiredTT.Value, 6)
                         Assert.Equal(eDBank, f.CapacitorBankRatingFinalTT.Value, 6)
                         Assert.Equal(4.0, f.HarmonicsOrderTT.Value, 6)
                         Assert.Equal(eDCurrent, f.CapacitorBankInputCurrentTT.Value, 6)
                         Assert.Equal(160.0, f.SwitchgearRatingTT.Value, 6)
                         ' The 15 kA short-circuit rating enters as 15000 A: √2 × √(15000 × 125.6)
                         ' ≈ 1941 A.
                         Assert.Equal(Math.Sqrt(2) * Math.Sqrt(15000 * eDCurrent), f.InrushCurrentTT.Value, 6)
                         ' 43 kVAR is already a step of 1 and stays 43; at 60 Hz the resonance 60 × √(100/7) = 227 Hz is order 4 of 60 Hz.
                         f.RoundedToT.Value = 1 : f.OperatingFrequencyT.Value = 60
                         f.ResultB.PerformClick()
                         Assert.Equal(43.0, f.CapacitorBankRatingBankTT.Value, 6)
                         ' The order √(100/7) ≈ 3.78 does not depend on frequency, so 50 Hz and 60
                         ' Hz both give 4.
                         Assert.Equal(4.0, f.HarmonicsOrderTT.Value, 6)
                         ' 2000 kW: 843 kVAR, detuned 843 × (480/415)² = 1127.8 kVAR, 1127.8 × 1.5 / (√3 × 0.415) = 2353 A, above the largest MCCB (1600 A): no rating, not the 125 A of the run before.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         f.AvgDemandForLoadT.Value = 2000
                         f.ResultB.PerformClick()
                         Assert.Contains("Data Is Not Available In Library", String.Join("", eDDialogTexts))
                         ' When no switchgear fits, the rating is cleared to 0 rather than left at
                         ' the earlier run's value.
                         Assert.Equal(0.0, f.SwitchgearRatingTT.Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesLowCapacitorVoltageAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         f.CapacitorVoltageRatingT.Value = 460
                         f.ResultB.PerformClick()
                         ' The required rating of 468.5 V appears in the message as 469. A 460 V
                         ' bank is below it and is refused, and the saved tab stays disabled.
                         Assert.Equal("Enter Capacitor Voltage Rating More Than :469 Volts", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.SavedTabT.Enabled)
                         f.CapacitorVoltageRatingT.Value = 480
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Capacitor Sizing")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "apfc1" : f.EquipmentIDT.Text = "PCC-1"
                         f.SaveB.PerformClick()
                         Assert.Equal(160.0, CDbl(eDTable.Select("[Design ID]='APFC1'")(0)("Switchgear Rating Required")), 6)
                         ' The helper never turns harmonics on, so the saved check box is false.
                         Assert.False(CBool(eDTable.Select("[Design ID]='APFC1'")(0)("Harmonics CheckBox")))
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "APFC1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'APFC1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDCapacitor" & Date.Now.Ticks & ".xls")
                         ' APFC1 is selected again after the copy, so the report is built from the
                         ' original design.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "APFC1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Capacitor-Load")
                             Assert.Equal("Demand Load", eDSheet.GetRow(9).GetCell(1).ToString)
                             ' Zero-based row 36, cell 1 is B37, which holds the 160 A switchgear
                             ' rating.
                             Assert.Equal("160", eDSheet.GetRow(36).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Only APFC1 goes; its copy remains.
                         Assert.Equal(0, eDTable.Select("[Design ID]='APFC1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub BankStagesComeBackOnOpenAndGoWithTheirDesign()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Capacitor Sizing")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "apfc2" : f.EquipmentIDT.Text = "PCC-2"
                         ' APFC2 is saved before any stage exists, so it opens later with an empty
                         ' stage grid.
                         f.SaveB.PerformClick()
                         ' one stage of 25 kVAR at 480 V: 25 × (415/480)² = 18.69 kVAR at 415 V
                         f.BankRatingRVTT.Value = 25 : f.BankRatedVTT.Value = 480 : f.BankQuantityTT.Value = 1
                         ' The grid's first stage is saved with APFC3. A second stage is added
                         ' before APFC4 is saved, and each stage becomes its own row under the
                         ' design ID, hence two rows for APFC4.
                         f.AddDataBS.PerformClick()
                         f.DesignIDT.Text = "apfc3"
                         f.SaveB.PerformClick()
                         f.AddDataBS.PerformClick()
                         f.DesignIDT.Text = "apfc4"
                         f.SaveB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID]='APFC4'").Length)
                         ' removing every stage leaves an overall reduction of 0, not 0/0
                         f.BankkVARGTTT.Rows(0).Selected = True : f.DeleteBS.PerformClick()
                         f.BankkVARGTTT.Rows(0).Selected = True : f.DeleteBS.PerformClick()
                         Assert.Equal(0.0, f.OverallBankPReducedTT.Value)
                         eDSelectSaved(f.SavedDataGridT, "APFC3")
                         f.OpenB.PerformClick()
                         ' Opening APFC3 replaces the grid with its one 25 kVAR stage, although
                         ' two stages had been shown before.
                         Assert.Equal(25.0, CDbl(f.BankkVARGTTT.Rows.Cast(Of DataGridViewRow).Single().Cells("BankRatingRVGT").Value))
                         eDSelectSaved(f.SavedDataGridT, "APFC2")
                         f.OpenB.PerformClick()
                         Assert.Equal(0, f.BankkVARGTTT.Rows.Count)
                         eDSelectSaved(f.SavedDataGridT, "APFC4")
                         ' Deleting APFC4 removes both of its stage rows.
                         f.DeleteB.PerformClick()
                         Assert.Empty(eDTable.Select("[Design ID]='APFC4'"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchFileHoldsThisDesignsStagesAloneAndOpensBack()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "apfc5" : f.EquipmentIDT.Text = "PCC-5"
                         f.SaveB.PerformClick()
                         f.BankRatingRVTT.Value = 25 : f.BankRatedVTT.Value = 480 : f.BankQuantityTT.Value = 1
                         f.AddDataBS.PerformClick() : f.AddDataBS.PerformClick()
                         ' the project's table is left as it was; the file holds this design's two stages alone
                         Dim eDScratch As String = Nothing
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Capacitor Sizing", eDScratch)
                         ' The scratch set has one row per stage of this design, two here, and no
                         ' other designs.
                         Assert.Equal(2, eDSaved.Tables(0).Rows.Count)
                         ' The grid is cleared so that the two rows present after reopening can
                         ' only come from the file.
                         f.BankkVARGTTT.Rows.Clear()
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(2, f.BankkVARGTTT.Rows.Count)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
