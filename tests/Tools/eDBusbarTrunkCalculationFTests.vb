Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' xUnit tests that drive the busbar trunking tool only through its controls and buttons. Each test
''' opens a fresh form with eDOpenWithLoads, and each ends by clearing TextExtra before Close.
''' </summary>
Public Class eDBusbarTrunkCalculationFTests
    ''' <summary>
    ''' Opens the tool, picks the 630 A copper TP+N+E trunking in the library pop-up as a user does
    ''' (row, then Select), and adds tap-offs (100 kW at 20 m and 50 kW at 30 m unless given) on 415 V, 3 phase, PF 0.85.
    ''' </summary>
    Private Shared Function eDOpenWithLoads(Optional ByVal eDLoads As Double()() = Nothing) As dradaRio.eDBusbarTrunkCalculationF
        ' The cast throws InvalidCastException if the tools list opens a form of another type
        ' under this name.
        Dim f = CType(eDOpenTool("Busbar Trunking Calculations"), dradaRio.eDBusbarTrunkCalculationF)
        ' Index 1 is the three-phase choice named in the summary. The 100 m length leaves room for
        ' the default tap-offs at 20 m and 30 m.
        f.PhaseT.SelectedIndex = 1 : f.VoltageT.Value = 415 : f.PFT.Value = 0.85 : f.LengthT.Value = 100
        ' The timer starts before eDSelectBusbarB is clicked, so its ticks still run while the
        ' library pop-up is open and can make the choice there.
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     ' Polls every 100 ms for the first visible eDPopUpF and does
                                     ' nothing until one appears.
                                     Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                     If eDPopUp Is Nothing Then Return
                                     ' Stops first, so a later tick cannot pick the row again
                                     ' after the pop-up has closed.
                                     eDTimer.Stop()
                                     ' Goes to the row whose PID cell equals 14, the trunking
                                     ' named in the summary. First throws if the library grid has
                                     ' no such row.
                                     f.eDSelectBusbarDGT.CurrentCell = f.eDSelectBusbarDGT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("PID").Value = 14).Cells("Supplier")
                                     ' Select closes the pop-up, and control goes back to the
                                     ' click on eDSelectBusbarB.
                                     eDPopUp.eDSelectB.PerformClick()
                                 End Sub
        eDTimer.Start()
        f.eDSelectBusbarB.PerformClick()
        ' Each inner array is {load, distance}. Grid rows follow this order, so row 0 is the first
        ' tap-off.
        For Each eDLoad In If(eDLoads, {({100.0, 20.0}), ({50.0, 30.0})})
            f.LoadT.Value = eDLoad(0) : f.DistanceT.Value = eDLoad(1)
            f.AddLoadB.PerformClick()
        Next
        Return f
    End Function

    <Fact>
    Public Sub CalculateGivesEachSectionsCurrentAndDrop()
        ' Every test body runs through eDOnUIThread, because the form's controls are only touched
        ' on the UI thread.
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithLoads()
                         ' The 630 A rating comes from the trunking picked in the pop-up, not from
                         ' any typed input.
                         Assert.Equal(630.0, f.CurrentRatingTT.Value, 6)
                         f.ResultB.PerformClick()
                         ' I = P / (√3 V cosφ); drop ≈ √3 I (R cosφ + X sinφ) L with R 57.1, X 12 µΩ/m; the next section starts from the lower voltage.
                         Dim eDSin As Double = Math.Sqrt(1 - 0.85 ^ 2)
                         ' The first section carries both tap-offs: 150000 / (√3 × 415 × 0.85) ≈
                         ' 245.5 A.
                         Dim eDI1 As Double = 150000 / (Math.Sqrt(3) * 415 * 0.85)
                         ' (57.1 × 0.85 + 12 × 0.527) ≈ 54.86 µΩ/m, so the drop is √3 × 245.5 ×
                         ' 54.86e-6 × 20 ≈ 0.467 V.
                         Dim eDDrop1 As Double = Math.Sqrt(3) * eDI1 * (57.1 * 0.85 + 12 * eDSin) * 0.000001 * 20
                         ' Beyond the first tap-off only 50 kW remains, fed at about 414.53 V: ≈
                         ' 81.93 A.
                         Dim eDI2 As Double = 50000 / (Math.Sqrt(3) * (415 - eDDrop1) * 0.85)
                         ' √3 × 81.93 × 54.86e-6 × 30 ≈ 0.234 V, so each distance is that
                         ' section's own length.
                         Dim eDDrop2 As Double = Math.Sqrt(3) * eDI2 * (57.1 * 0.85 + 12 * eDSin) * 0.000001 * 30
                         Assert.Equal(150.0, f.TotalLoadTT.Value, 6)
                         Assert.Equal(eDI1, CDbl(f.LoadDataGridT.Rows(0).Cells("AmpGT").Value), 6)
                         Assert.Equal(eDDrop1, CDbl(f.LoadDataGridT.Rows(0).Cells("DropVGT").Value), 5)
                         Assert.Equal(eDI2, CDbl(f.LoadDataGridT.Rows(1).Cells("AmpGT").Value), 5)
                         Assert.Equal(eDDrop2, CDbl(f.LoadDataGridT.Rows(1).Cells("DropVGT").Value), 5)
                         ' The percentage is taken against the section's starting voltage, not 415
                         ' V: 0.234 / 414.53 × 100 ≈ 0.056 %.
                         Assert.Equal(eDDrop2 / (415 - eDDrop1) * 100, CDbl(f.LoadDataGridT.Rows(1).Cells("DropPerGT").Value), 5)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TapOffsInAmperesAddUpToTheTotalCurrent()
        eDOnUIThread(Sub()
                         ' The loads are typed before the unit is switched to AMP. The assertions
                         ' show that Result reads them as amperes.
                         Dim f = eDOpenWithLoads({({300.0, 40.0}), ({120.0, 35.0})})
                         eDPanelBusbarSizingCalculationCBIPFTests.eDPick(f.UnitT, "AMP")
                         f.VoltageT.Value = 400 : f.PFT.Value = 0.9
                         f.ResultB.PerformClick()
                         ' 300 A + 120 A = 420 A, within the 630 A rating (not 420 × 1000 / (√3 × 400 × 0.9) = 673.575 A).
                         Assert.Equal(420.0, f.TotalAmpTT.Value, 6)
                         ' The first section carries the sum of every tap-off beyond it.
                         Assert.Equal(420.0, CDbl(f.LoadDataGridT.Rows(0).Cells("AmpGT").Value), 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesTapOffsBeyondTheLengthOrTheRating()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithLoads()
                         ' Ok answers each message box raised below. Their texts are read back in
                         ' the order they appeared.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' The sections add up to 20 + 30 = 50 m, which is more than 40 m, so this
                         ' Result is refused.
                         f.LengthT.Value = 40
                         f.ResultB.PerformClick()
                         ' A third 300 kW tap-off makes 450 kW: 450000 / (√3 × 415 × 0.85) ≈ 736.5
                         ' A, above the 630 A rating.
                         f.LengthT.Value = 100 : f.LoadT.Value = 300 : f.DistanceT.Value = 10
                         f.AddLoadB.PerformClick()
                         f.ResultB.PerformClick()
                         ' Waits so the second dialog is shown and answered before the texts are
                         ' checked.
                         eDWait(300)
                         Assert.Contains("Busbar Segregated Length Is More Than Total Length", eDDialogTexts(0))
                         Assert.Contains("Busbar Ampere Rating is not Suitable", eDDialogTexts(1))
                         Assert.False(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub SavesCopiesReportsAndDeletesEachTapOff()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithLoads()
                         f.ResultB.PerformClick()
                         ' Assertions read this project table straight after each button, with no
                         ' reload.
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations")
                         ' Yes confirms the prompts raised by save, copy and delete.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The filter below uses 'BT1', so Save stores the ID upper-cased.
                         f.DesignIDT.Text = "bt1" : f.EquipmentIDT.Text = "BD-1"
                         f.SaveB.PerformClick()
                         ' Save writes one row per tap-off. Sorting by Grid Load No makes index 1
                         ' the 50 kW tap-off.
                         Dim eDSaved = eDTable.Select("[Design ID]='BT1'", "[Grid Load No]")
                         Assert.Equal(2, eDSaved.Length)
                         Assert.Equal(50.0, CDbl(eDSaved(1)("Grid kW")), 6)
                         Assert.Equal("TP+N+E", eDSaved(0)("Busbar Type"))
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BT1").Cells("DesignID")
                         f.CreateCopyB.PerformClick()
                         ' The copy adds another two rows whose ID starts with BT1, giving four in
                         ' all.
                         Assert.Equal(4, eDTable.Select("[Design ID] LIKE 'BT1*'").Length)
                         ' The tick count keeps report files from separate runs apart.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDBusbarTrunk" & Date.Now.Ticks & ".xls")
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "BT1").Cells("DesignID")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             ' NPOI rows and cells are zero-based: row 15, cell 1 is sheet cell
                             ' B16.
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Busbar Trunk")
                             Assert.Equal("630", eDSheet.GetRow(15).GetCell(1).ToString)
                             ' Row 9 (sheet row 10) holds values 2 and 30, which match the second
                             ' tap-off's number and distance.
                             Assert.Equal("2", eDSheet.GetRow(9).GetCell(3).ToString)
                             Assert.Equal("30", eDSheet.GetRow(9).GetCell(5).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Only the exact ID is checked. The rows under the copied ID are left in
                         ' the table.
                         Assert.Equal(0, eDTable.Select("[Design ID]='BT1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub CalculatingAgainKeepsTheSupplyVoltageAndEachSectionsShareOfIt()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithLoads()
                         f.ResultB.PerformClick()
                         ' Drops from the first run are kept to compare against a second Result on
                         ' the same grid.
                         Dim eDDrop1 As Double = CDbl(f.LoadDataGridT.Rows(0).Cells("DropVGT").Value)
                         Dim eDDrop2 As Double = CDbl(f.LoadDataGridT.Rows(1).Cells("DropVGT").Value)
                         f.ResultB.PerformClick()
                         ' The entered 415 V stays; the second section starts from what the first leaves, shown as a share of 415 V.
                         Assert.Equal(415.0, f.VoltageT.Value, 6)
                         ' The first section starts at the full supply, 100 %.
                         Assert.Equal(100.0, CDbl(f.LoadDataGridT.Rows(0).Cells("VoltagePerGT").Value), 6)
                         Assert.Equal(415 - eDDrop1, CDbl(f.LoadDataGridT.Rows(1).Cells("VoltageVGT").Value), 6)
                         Assert.Equal((415 - eDDrop1) / 415 * 100, CDbl(f.LoadDataGridT.Rows(1).Cells("VoltagePerGT").Value), 6)
                         ' The second run gives the same drop, so running Result again does not
                         ' compound on earlier results.
                         Assert.Equal(eDDrop2, CDbl(f.LoadDataGridT.Rows(1).Cells("DropVGT").Value), 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchWorkHoldsEveryTapOffAloneAndOpensThemIntoAnEmptiedGrid()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithLoads()
                         ' Ok answers the messages shown when the scratch file is saved or opened.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' tap-offs saved before Result (their amps and drops still empty) open back too
                         Dim eDScratch As String = Nothing
                         ' The same eDScratch variable links each save to the open that follows.
                         eDSaveScratchWork(f.eDSaveProject, "Busbar Trunking Calculations", eDScratch)
                         ' Emptying the grid shows that the two rows counted next come back from
                         ' the file.
                         f.LoadDataGridT.Rows.Clear()
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(2, f.LoadDataGridT.Rows.Count)
                         f.ResultB.PerformClick()
                         ' the file holds this calculation's two tap-offs alone; the project's table is left as it was
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Busbar Trunking Calculations", eDScratch)
                         Assert.Equal(2, eDSaved.Tables(0).Rows.Count)
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(2, f.LoadDataGridT.Rows.Count)
                         ' The reopened rows keep their order and typed values: 100 kW first, 30 m
                         ' second.
                         Assert.Equal(100.0, CDbl(f.LoadDataGridT.Rows(0).Cells("kWGT").Value), 6)
                         Assert.Equal(30.0, CDbl(f.LoadDataGridT.Rows(1).Cells("DistanceGT").Value), 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
