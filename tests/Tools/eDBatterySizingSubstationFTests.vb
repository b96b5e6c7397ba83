Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Checks the substation battery sizing form. Loads enter BatteryDataGrid through the base-load and
''' new-load buttons, and Result builds the duty cycle in DutyDataGrid and the cell size in
''' BatterySizeT. Most tests start from eDOpenCalculated, which returns a form already calculated
''' that way. Two tests check the size against IEEE 485 section sums worked by hand, one checks the
''' graph scales, one edits a load from the grid menu and reopens it from a scratch file, and two
''' carry a design through save, open, copy, report and delete. One save of the calculated design
''' writes three rows to the project table, so a copy brings the count to six.
''' </summary>
Public Class eDBatterySizingSubstationFTests
    ''' <summary>Opens the tool, enters a 100 A base load for 60 min, a 400 A load in its second minute and a 100 A random load for 10 min (ticked on), and calculates.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDBatterySizingSubstationF
        Dim f = CType(eDOpenTool("Battery Sizing-Substation"), dradaRio.eDBatterySizingSubstationF)
        ' The base load's 0 to 60 spans the duty cycle: the duty rows below add to 1 + 1 + 58 = 60
        ' minutes.
        f.BLCapacityT.Value = 100 : f.BLFromT.Value = 0 : f.BLToT.Value = 60
        f.eDBaseLoadAddB.PerformClick()
        ' The 400 A load from minute 1 to 2 stacks on the base load, giving the 500 A second duty
        ' row.
        f.NLLoadIDT.Text = "Breaker trip" : f.NLCurrentT.Value = 400 : f.NLFromT.Value = 1 : f.NLToT.Value = 2
        f.eDNewLoadAddB.PerformClick()
        ' This click ticks the random-load box; without it, RandomCapacityT stays disabled and the
        ' random load is not counted, as RandomLoadLeftOffIsNotCounted shows.
        f.RandomLoadCB.PerformClick()
        ' EndofCellVoltT index 1 is the 1.75 V per cell at which the tests' kT factors are read.
        f.RandomCapacityT.Value = 100 : f.RandomDurationT.Value = 10 : f.EndofCellVoltT.SelectedIndex = 1 : f.DesignFactorT.Value = 1.1 : f.AgingFactorT.Value = 1.25 : f.RoomTempT.Value = 25
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesTheCellByTheLargestDutySection()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Duty cycle: 100 A 1 min, 500 A 1 min, 100 A 58 min. To 1.75 V per cell, IEEE 485 sections:
                         ' S1 = 100 × kT(1) 0.60 = 60; S2 = 100 × kT(2 -> 5) 0.72 + 400 × kT(1) 0.60 = 312;
                         ' S3 = 100 × 1.85 + 400 × 1.85 − 400 × kT(58 -> 60) 1.85 = 185.
                         ' Largest 312 Ah + random 100 A × kT(10) 0.85 = 397 Ah, × design 1.1 × ageing 1.25 × temperature 1.00 (25 °C) = 545.875 Ah.
                         Assert.Equal(3, f.DutyDataGrid.Rows.Count)
                         ' Three duty rows: 100 A for minute 0 to 1, 500 A for 1 to 2, and 100 A
                         ' for the remaining 58.
                         Assert.Equal(500.0, CDbl(f.DutyDataGrid.Rows(1).Cells("AMP").Value), 6)
                         Assert.Equal(58.0, CDbl(f.DutyDataGrid.Rows(2).Cells("DURATION").Value), 6)
                         ' RandomCapacityT stays enabled because eDOpenCalculated ticked the box.
                         Assert.True(f.RandomCapacityT.Enabled)
                         Assert.Equal(545.875, f.BatterySizeT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheGraphScaleHoldsTheStackedLoads()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' In its second minute the 400 A load stands on the 100 A base load: 500 A, so the amps scale runs to 600.
                         Assert.Equal(600.0, f.YMaxScaleT.Value, 6)
                         ' The time scale reads 70 for the 60-minute cycle, lying above its end as
                         ' 600 A lies above the 500 A peak.
                         Assert.Equal(70.0, f.XMaxScaleT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheGridMenuChangesTheSelectedLoadAndLeavesAnEmptyGridAlone()
        eDOnUIThread(Sub()
                         ' Opened directly, not through eDOpenCalculated, so the load grid starts
                         ' empty.
                         Dim f = CType(eDOpenTool("Battery Sizing-Substation"), dradaRio.eDBatterySizingSubstationF)
                         ' No load yet: Change and Insert find no row to work on.
                         f.ChangeLoadTM.PerformClick()
                         ' Neither menu item may throw on the empty grid; the test goes on only if
                         ' both return.
                         f.InsertLoadTM.PerformClick()
                         f.BLCapacityT.Value = 100 : f.BLFromT.Value = 0 : f.BLToT.Value = 60
                         ' The base load takes row 0 of BatteryDataGrid, so the two loads that
                         ' follow are rows 1 and 2.
                         f.eDBaseLoadAddB.PerformClick()
                         f.NLLoadIDT.Text = "Pump" : f.NLCurrentT.Value = 60 : f.NLFromT.Value = 1 : f.NLToT.Value = 30
                         f.eDNewLoadAddB.PerformClick()
                         f.NLLoadIDT.Text = "Breaker trip" : f.NLCurrentT.Value = 400 : f.NLFromT.Value = 1 : f.NLToT.Value = 2
                         f.eDNewLoadAddB.PerformClick()
                         ' The middle load, picked and changed from the grid's menu.
                         f.BatteryDataGrid.CurrentCell = f.BatteryDataGrid.Rows(1).Cells("LoadID")
                         ' Row 1, the pump, is current, so Change loads its ID and current into
                         ' the new-load fields.
                         f.ChangeLoadTM.PerformClick()
                         Assert.Equal("Pump", f.NLLoadIDT.Text)
                         Assert.Equal(60.0, f.NLCurrentT.Value, 6)
                         f.NLCurrentT.Value = 80
                         ' Update writes the edited 80 A back into row 1, and the row after it
                         ' keeps its 400 A.
                         f.eDNewLoadUpdateB.PerformClick()
                         Assert.Equal(80.0, CDbl(f.BatteryDataGrid.Rows(1).Cells("CurrentAmp").Value), 6)
                         Assert.Equal("Breaker trip", f.BatteryDataGrid.Rows(2).Cells("LoadID").Value)
                         Assert.Equal(400.0, CDbl(f.BatteryDataGrid.Rows(2).Cells("CurrentAmp").Value), 6)
                         ' saved as scratch work before Result (no duty cycle yet), the loads open back
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' Ok is set first; the scratch save happens with no duty cycle calculated
                         ' yet.
                         Dim eDScratch As String = Nothing
                         eDSaveScratchWork(f.eDSaveProject, "Battery Sizing-Substation", eDScratch)
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' Three rows come back: the base load and both loads.
                         Assert.Equal(3, f.BatteryDataGrid.Rows.Count)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ADesignIDWithAnApostropheIsSavedOpenedCopiedAndDeleted()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' In a DataTable filter a quote inside a string is written twice, so
                         ' 'O''HARA-1' matches O'HARA-1, the upper-cased form of the typed ID.
                         f.DesignIDT.Text = "o'hara-1" : f.BatteryIDT.Text = "110V DC"
                         f.SaveB.PerformClick()
                         ' One save of this design gives three rows.
                         Assert.Equal(3, eDTable.Select("[Design ID]='O''HARA-1'").Length)
                         ' eDPick finds the saved row by its DesignID value each time, so each
                         ' action starts from that row, whatever the last one left current.
                         Dim eDPick = Sub() f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "O'HARA-1").Cells(0)
                         eDPick()
                         f.OpenB.PerformClick()
                         ' Opening restores two load rows: the base load and the breaker trip.
                         Assert.Equal(2, f.BatteryDataGrid.Rows.Count)
                         eDPick()
                         f.CreateCopyB.PerformClick()
                         ' Six rows: the save's three and the copy's three.
                         Assert.Equal(6, eDTable.Select("[Design ID] LIKE 'O''HARA-1*'").Length)
                         eDPick()
                         f.DeleteB.PerformClick()
                         ' The equality filter leaves the copy's rows out, so zero means the
                         ' original's three rows are gone.
                         Assert.Equal(0, eDTable.Select("[Design ID]='O''HARA-1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RandomLoadLeftOffIsNotCounted()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("Battery Sizing-Substation"), dradaRio.eDBatterySizingSubstationF)
                         ' A base load from 0 to 120 gives a 120-minute cycle; the random-load box
                         ' is never ticked in this test.
                         f.BLCapacityT.Value = 100 : f.BLFromT.Value = 0 : f.BLToT.Value = 120
                         f.eDBaseLoadAddB.PerformClick()
                         ' The 60.5 A pump for minute 1 to 60 makes the second duty row 100 + 60.5
                         ' = 160.5 A, 59 minutes long.
                         f.NLLoadIDT.Text = "Pump" : f.NLCurrentT.Value = 60.5 : f.NLFromT.Value = 1 : f.NLToT.Value = 60
                         f.eDNewLoadAddB.PerformClick()
                         f.EndofCellVoltT.SelectedIndex = 1 : f.DesignFactorT.Value = 1.1 : f.AgingFactorT.Value = 1.25 : f.RoomTempT.Value = 15.6
                         f.ResultB.PerformClick()
                         ' Duty 100 A 1 min, 160.5 A 59 min, 100 A 60 min; to 1.75 V: S1 = 100 × 0.60 = 60; S2 = 100 × kT(60) 1.85 + 60.5 × 1.85 = 296.925;
                         ' S3 = 100 × kT(120) 2.90 + 60.5 × 2.90 − 60.5 × 1.85 = 353.525. No random load: 353.525 × 1.1 × 1.25 × CF(15.6 °C) 1.11 = 539.57 Ah.
                         Assert.Equal(160.5, CDbl(f.DutyDataGrid.Rows(1).Cells("AMP").Value), 6)
                         ' Without the tick, the random capacity field stays disabled and adds
                         ' nothing to the size.
                         Assert.False(f.RandomCapacityT.Enabled)
                         ' The exact product: 353.525 × 1.1 = 388.8775, × 1.25 = 486.096875, ×
                         ' 1.11 = 539.56753125.
                         Assert.Equal(539.56753125, f.BatterySizeT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesMissingLoadsAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Ok is set before the add, whose duplicate warning comes as a dialog.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' "Breaker trip" is already in the grid from eDOpenCalculated, so adding
                         ' it again raises "Duplicate Load ID".
                         f.NLLoadIDT.Text = "Breaker trip"
                         f.eDNewLoadAddB.PerformClick()
                         ' The dialog texts are read only after eDWait(300).
                         eDWait(300)
                         Assert.Contains("Duplicate Load ID", String.Join("", eDDialogTexts))
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Battery Sizing-Substation")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "dc1" : f.BatteryIDT.Text = "220V DC"
                         f.SaveB.PerformClick()
                         ' The first DC1 row carries the 545.875 Ah worked out in the sizing test.
                         Assert.Equal(545.875, CDbl(eDTable.Select("[Design ID]='DC1'")(0)("Battery Size")), 6)
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "DC1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' Three rows for the save, doubled by the copy.
                         Assert.Equal(6, eDTable.Select("[Design ID] LIKE 'DC1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDBatterySubstation" & Date.Now.Ticks & ".xls")
                         ' DC1 is picked again before the report, not left to the selection after
                         ' the copy.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "DC1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Battery")
                             ' Rows and cells count from zero: row 97, cell 1 is B98 of Battery,
                             ' with the size; row 38, cell 0 below is A39, with the breaker trip's
                             ' ID.
                             Assert.Equal("545.875", eDSheet.GetRow(97).GetCell(1).ToString)
                             Assert.Equal("Breaker trip", eDSheet.GetRow(38).GetCell(0).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='DC1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
