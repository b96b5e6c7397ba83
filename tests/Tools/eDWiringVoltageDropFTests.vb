Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDWiringVoltageDropFTests
    ''' <summary>1000 W at 230 V single phase, PF 0.85, 10 m of 2.5 mm² single-core copper wire picked from the library.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDWiringVoltageDropF
        ' The tool comes back as a general form and is cast to the wiring form; CType throws
        ' InvalidCastException if the named tool opens some other form.
        Dim f = CType(eDOpenTool("Circuit Wiring Loading And Voltage Drop"), dradaRio.eDWiringVoltageDropF)
        ' Inputs match the summary: 1000 W, 230 V, single phase, single core. Unit, phase and core
        ' are set through their Text, and the numbers through Value.
        f.CircuitLoadT.Value = 1000 : f.UnitT.Text = "WATT" : f.VoltageT.Value = 230 : f.PhaseT.Text = "1" : f.CoreT.Text = "1"
        f.PowerFactorT.Value = 0.85 : f.DeratedFactorT.Value = 1 : f.CircuitLengthT.Value = 10 : f.PermittedVoltDropT.Value = 3
        f.ConductorMaterialT.Text = "CU" : f.WireSizeT.SelectedItem = 2.5
        ' A Forms timer ticks on the UI thread's message loop, so it can act on the wire popup
        ' while the wire-select click is still showing it. It polls every 100 ms until the popup
        ' is visible.
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     ' This is Nothing until a visible popup exists, so the tick
                                     ' returns and tries again on the next one.
                                     Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                     If eDPopUp Is Nothing Then Return
                                     ' The timer is stopped before acting, so no later tick can
                                     ' pick the wire a second time.
                                     eDTimer.Stop()
                                     ' Row 0 of the form's own grid is selected before the popup's
                                     ' select button is clicked; the 24 A and 7.41 ohm/km the
                                     ' tests check come from this pick.
                                     f.eDWireDataGrid.Rows(0).Selected = True
                                     eDPopUp.eDSelectB.PerformClick()
                                 End Sub
        ' The timer starts before the click that raises the popup, and Result is clicked only
        ' after that click returns, so the calculation uses the picked wire.
        eDTimer.Start()
        f.eDSelectWireG.PerformClick()
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateGivesLoadingReserveAndVoltageDrop()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Library 2.5 mm² Cu: 24 A, 7.41 ohm/km. I = 1000 / (230 × 0.85) = 5.115 A.
                         Assert.Equal(24.0, f.CurrentRatingT.Value)
                         Assert.Equal(7.41, f.ResistanceT.Value)
                         ' Worked numbers: I = 1000 / 195.5 = 5.1151 A, R = 7.41 ohm/km = 0.00741
                         ' ohm/m, and sin φ = √(1 − 0.7225) = 0.5268.
                         Dim eDI As Double = 1000 / (230 * 0.85), eDR As Double = 0.00741, eDSin As Double = Math.Sqrt(1 - 0.85 * 0.85)
                         Assert.Equal(eDI, f.LoadCurrentTT.Value, 6)
                         ' 24 − 5.1151 = 18.8849 A of spare rating.
                         Assert.Equal(24 - eDI, f.ReserveCapaAmpTT.Value, 6)
                         ' 5.1151 / 24 = 21.31 % used, which leaves 78.69 % in reserve.
                         Assert.Equal(100 - eDI / 24 * 100, f.ReserveCapaPerTT.Value, 6)
                         ' Spare amps are turned back into watts at 230 V and PF 0.85: 18.8849 ×
                         ' 195.5 = 4692 − 1000 = 3692 W exactly.
                         Assert.Equal((24 - eDI) * 230 * 0.85, f.ReserveCapaWTT.Value, 6)
                         ' Single phase: 2 × (V + I R cos φ − √(V² − (I R sin φ)²)) per metre, times 10 m.
                         Dim eDDrop As Double = 2 * (230 + eDI * eDR * 0.85 - Math.Sqrt(230 ^ 2 - (eDI * eDR * eDSin) ^ 2)) * 10
                         ' For these inputs I R cos φ is 0.032217 V per metre and the square-root
                         ' term adds under 1e-6, giving about 0.6444 V over the whole 10 m. That
                         ' full-length drop is what this control holds, and 9 places make the
                         ' exact formula count.
                         Assert.Equal(eDDrop, f.VoltageDropPerMtrTT.Value, 9)
                         ' 0.6444 × 100 / 230 ≈ 0.280 %.
                         Assert.Equal(eDDrop * 100 / 230, f.PercentageVoltageDropTT.Value, 9)
                         ' The longest run for the 3 % limit is 6.9 V / (2 × 0.032217) ≈ 107.1 m,
                         ' taken from the cos φ term alone.
                         Assert.Equal(230 * 0.03 / (2 * eDI * eDR * 0.85), f.MaxCktLengthTT.Value, 6)
                         ' A passing calculation enables the saved-data tab.
                         Assert.True(f.SavedTabT.Enabled)
                         ' 4000 W: 20.46 A is under the 24 A rating, but derated by 0.8 it is 25.6 A, over it.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' Both inputs change before the single Result click, so the refusal comes
                         ' from the derated current and not from the load alone.
                         f.CircuitLoadT.Value = 4000 : f.DeratedFactorT.Value = 0.8
                         f.ResultB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Selected Wire Size Is Not Suitable For Load Current"))
                         ' The saved-data tab is disabled again after the refusal.
                         Assert.False(f.SavedTabT.Enabled)
                         ' TextExtra is cleared before Close, as every test here does on its way
                         ' out.
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Blanking the Text rather than setting a Value leaves the load empty,
                         ' and the refusal shows in the main window's fly text.
                         f.CircuitLoadT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' No result was produced, so the saved-data tab stays disabled.
                         Assert.False(f.SavedTabT.Enabled)
                         ' The load is restored and recalculated so that a valid result exists
                         ' before saving.
                         f.CircuitLoadT.Value = 1000
                         f.ResultB.PerformClick()
                         ' This is the shared project-tools table the save writes to, named after
                         ' the tool.
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop")
                         ' Yes is set before the save, copy, report and delete that follow.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The ID is entered in lower case; the row is then found as CKT1, so the
                         ' stored Design ID is upper-cased.
                         f.DesignIDT.Text = "ckt1" : f.EquipmentIDT.Text = "LDB-1 C3"
                         f.SaveB.PerformClick()
                         ' Select(...)(0) throws IndexOutOfRangeException if the save wrote no
                         ' row.
                         Dim eDRow As DataRow = eDTable.Select("[Design ID]='CKT1'")(0)
                         Assert.Equal(f.LoadCurrentTT.Value, CDbl(eDRow("Load Current")), 9)
                         Dim eDGrid As DataGridView = f.SavedDataGridT
                         ' CreateCopyB is pointed at CKT1 through the grid's current cell, found
                         ' by its DesignID cell.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "CKT1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The original plus one copy, both with IDs beginning with CKT1.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'CKT1%'").Length)
                         ' The current cell is put back on CKT1 after the copy, since the report
                         ' and delete below are checked against that design.
                         eDGrid.CurrentCell = eDGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "CKT1").Cells(0)
                         ' Ticks in the name keep each run's report file apart.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDWiring" & Date.Now.Ticks & ".xls")
                         ' The file dialog's answer is set before the report click that opens it.
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             ' NPOI's HSSFWorkbook reads the .xls report; its rows and cells are
                             ' zero-based.
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("ckt loading")
                             ' Row 5, cell 0 is cell A6.
                             Assert.Equal("Circuit ID : LDB-1 C3", eDSheet.GetRow(5).GetCell(0).StringCellValue)
                             ' Row 17, cell 1 is cell B18; its text is parsed back to Double and
                             ' compared to 9 places.
                             Assert.Equal(f.LoadCurrentTT.Value, CDbl(eDSheet.GetRow(17).GetCell(1).ToString), 9)
                         End Using
                         f.DeleteB.PerformClick()
                         ' The delete on the current row leaves no CKT1 row.
                         Assert.Equal(0, eDTable.Select("[Design ID]='CKT1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ACopyTakesAnIDNoStoredDesignHolds()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ckt2" : f.EquipmentIDT.Text = "LDB-1 C4"
                         f.SaveB.PerformClick()
                         ' Designs CKT2100 to CKT2999 are stored but for CKT2555, so that is the one ID a copy of CKT2 can take.
                         Dim eDStored As DataRow = eDTable.Select("[Design ID]='CKT2'")(0)
                         ' 900 suffixes less the skipped one give 899 rows. Each is a copy of
                         ' CKT2's values added through Rows.Add, and the row that call returns
                         ' then gets its new ID.
                         For eDSuffix = 100 To 999
                             If eDSuffix <> 555 Then eDTable.Rows.Add(eDStored.ItemArray)("Design ID") = "CKT2" & eDSuffix
                         Next
                         ' The copy is made from the stored CKT2 row.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "CKT2").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' Exactly one CKT2555 row: the copy landed on the single free ID and
                         ' nothing else holds it.
                         Assert.Equal(1, eDTable.Select("[Design ID]='CKT2555'").Length)
                         ' Select returns an array, so rows can be deleted inside the loop. Every
                         ' CKT2 row, copies included, goes so that later tests start without them.
                         For Each eDRow In eDTable.Select("[Design ID] LIKE 'CKT2%'")
                             eDRow.Delete()
                         Next
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AScratchFileHoldsTheCalculationAloneAndOpensItAgain()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Saved twice, the second time with 1200 W: that file holds the 1200 W calculation alone, and the project's table gets no row.
                         Dim eDScratch As String = ""
                         Dim eDSaved As DataSet = Nothing
                         ' Each pass sets the load and saves through the form's save handler;
                         ' eDSaved keeps only the second pass's data set.
                         For Each eDValue In {1000.0, 1200.0}
                             f.CircuitLoadT.Value = eDValue
                             eDSaved = eDSaveScratchWork(f.eDSaveProject, "Circuit Wiring Loading And Voltage Drop", eDScratch)
                         Next
                         ' Single throws unless the saved table has exactly one row, so the first
                         ' pass's 1000 W row is not kept beside the 1200 W one.
                         Assert.Equal(1200.0, CDbl(eDSaved.Tables(0).Rows.Cast(Of DataRow)().Single()("Circuit Load")))
                         ' The load is changed so that reopening the scratch file visibly brings
                         ' 1200 W back.
                         f.CircuitLoadT.Value = 500.0
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(1200.0, f.CircuitLoadT.Value, 6)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
