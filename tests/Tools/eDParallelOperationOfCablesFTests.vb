Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDParallelOperationOfCablesFTests
    ''' <summary>
    ''' Opens the tool and runs one calculation with the fixed inputs of eDCalculate.
    ''' </summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDParallelOperationOfCablesF
        Return eDCalculate(CType(eDOpenTool("Parallel Operation Of Cables"), dradaRio.eDParallelOperationOfCablesF))
    End Function

    ''' <summary>
    ''' Fills every input and clicks Result, then returns the same form. That lets it both finish
    ''' eDOpenCalculated and recalculate a form already open.
    ''' </summary>
    Private Shared Function eDCalculate(ByVal f As dradaRio.eDParallelOperationOfCablesF) As dradaRio.eDParallelOperationOfCablesF
        ' 100 kW, three phase, 415 V and power factor 0.85 give a full-load current of 100000 /
        ' (√3 × 415 × 0.85) ≈ 163.67 A.
        f.OperatingLoadT.Value = 100 : f.UnitT.Text = "KW" : f.PhaseT.Text = "3" : f.OperatingVoltageT.Text = "415" : f.OperatingPFT.Value = 0.85
        f.CB1CableImpedanceT.Value = 0.2 : f.CB1RatedCurrentT.Value = 100
        ' Cable 1 is 0.2 Ω rated 100 A and cable 2 is 0.3 Ω rated 80 A; the share and loading
        ' asserts trace these figures.
        f.CB2CableImpedanceT.Value = 0.3 : f.CB2RatedCurrentT.Value = 80
        f.ResultB.PerformClick()
        Return f
    End Function



    <Fact>
    Public Sub CalculateSharesTheLoadByImpedance()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("Parallel Operation Of Cables"), dradaRio.eDParallelOperationOfCablesF)
                         ' Cable 1 picked from the library: the first 415 V cable of the filtered list.
                         Dim eDPicked As New List(Of Double)
                         ' The timer polls every 100 ms for the cable pop-up. It is started before
                         ' the click that opens the pop-up.
                         Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
                         AddHandler eDTimer.Tick, Sub()
                                                      ' Only a visible eDPopUpF counts, so each tick
                                                      ' returns early until the pop-up shows.
                                                      Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                                      If eDPopUp Is Nothing Then Return
                                                      ' The timer is stopped first so that no later tick
                                                      ' selects again.
                                                      eDTimer.Stop()
                                                      ' Row 0 of the form's eDSelectDataGrid is selected
                                                      ' and its three values recorded before the pop-up's
                                                      ' Select button is clicked.
                                                      f.eDSelectDataGrid.Rows(0).Selected = True
                                                      For Each eDName In {"Voltage Rating (kV)", "Phase Conductor Size (sq mm)", "Current Rating In Ground (Amp)"}
                                                          eDPicked.Add(CDbl(f.eDSelectDataGrid.Rows(0).Cells(eDName).Value))
                                                      Next
                                                      eDPopUp.eDSelectB.PerformClick()
                                                  End Sub
                         eDTimer.Start()
                         ' The asserts below read eDPicked right after this click, so they rely on
                         ' the tick having chosen the cable by the time it returns.
                         f.SelectCable1BS.PerformClick()
                         ' 0.415 kV is the 415 V operating voltage the list is filtered by.
                         Assert.True(eDPicked(0) >= 0.415)
                         Assert.Equal(eDPicked(1), f.CB1CablesizeT.Value)
                         Assert.Equal(eDPicked(2), f.CB1RatedCurrentT.Value)
                         ' Recalculating sets cable 1's rated current to 100 A, so the shares
                         ' below do not depend on the cable picked.
                         eDCalculate(f)
                         ' I = 100 kW / (√3 × 415 V × 0.85) = 163.67 A; Z = 0.2×0.3/0.5 = 0.12: 60 % and 40 %.
                         Dim eDCurrent As Double = 100000 / (Math.Sqrt(3) * 415 * 0.85)
                         Assert.Equal(eDCurrent, f.FullLoadCurrentTT.Value, 6)
                         ' Each cable takes the other's part of the total impedance: 0.3 / 0.5 =
                         ' 60 % for cable 1 and 0.2 / 0.5 = 40 % for cable 2.
                         Assert.Equal(60, f.CB1CurrentSharingPTT.Value, 6)
                         Assert.Equal(40, f.CB2CurrentSharingPTT.Value, 6)
                         Assert.Equal(eDCurrent * 0.6, f.CB1CurrentSharingAMPTT.Value, 6)
                         ' Loading is share current over rating: 163.67 × 0.4 ≈ 65.47 A of 80 A,
                         ' about 81.8 %.
                         Assert.Equal(eDCurrent * 0.4 / 80 * 100, f.CB2CableLoadingTT.Value, 6)
                         ' A successful calculation enables the Save page.
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub CablePickFiltersByVoltageUnderACommaDecimalCulture()
        eDOnUIThread(Sub()
                         Dim f = CType(eDOpenTool("Parallel Operation Of Cables"), dradaRio.eDParallelOperationOfCablesF)
                         Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
                         ' Starting at -1 makes the rating assert fail if no tick ever ran.
                         Dim eDRating As Double = -1
                         AddHandler eDTimer.Tick, Sub()
                                                      Dim eDPopUp = Application.OpenForms.OfType(Of dradaRio.eDPopUpF)().FirstOrDefault(Function(p) p.Visible)
                                                      If eDPopUp Is Nothing Then Return
                                                      eDTimer.Stop()
                                                      f.eDSelectDataGrid.Rows(0).Selected = True
                                                      eDRating = CDbl(f.eDSelectDataGrid.Rows(0).Cells("Voltage Rating (kV)").Value)
                                                      eDPopUp.eDSelectB.PerformClick()
                                                  End Sub
                         ' 415 V under a culture that writes 0.415 as "0,415": the pick still lists cables of 0.415 kV or more.
                         eDTimer.Start()
                         eDUnderCommaDecimalCulture(AddressOf f.SelectCable1BS.PerformClick)
                         ' The timer is stopped again in case the pop-up was never found and it is
                         ' still running.
                         eDTimer.Stop()
                         Assert.True(eDRating >= 0.415)
                         ' A positive size shows that a cable was taken into cable 1.
                         Assert.True(f.CB1CablesizeT.Value > 0)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         f.CB2CableImpedanceT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' The Save page stays disabled after the refused calculation.
                         Assert.False(f.SavedTabT.Enabled)
                         f.CB2CableImpedanceT.Value = 0.3
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables")
                         ' The Design ID box is found by name among nested controls. Left empty,
                         ' the save writes no POC row.
                         f.Controls.Find("DesignIDT", True)(0).Text = "" : f.SaveB.PerformClick()
                         ' '%' matches any tail, so no design starting with POC exists yet.
                         Assert.Equal(0, eDTable.Select("[Design ID] LIKE 'POC%'").Length)
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.Controls.Find("DesignIDT", True)(0).Text = "poc1" : f.Controls.Find("FromLocationT", True)(0).Text = "PCC" : f.Controls.Find("ToLocationT", True)(0).Text = "MCC"
                         f.SaveB.PerformClick()
                         Dim eDRow As DataRow = eDTable.Select("[Design ID]='POC1'")(0)
                         ' Cable 2's 40 % share is what is stored.
                         Assert.Equal(40.0, CDbl(eDRow("Cable 2 Current Sharing Per")), 6)
                         f.SavedDataGridT.Rows(f.SavedDataGridT.Rows.Count - 1).Selected = True
                         ' The last saved-grid row is selected and made current; the copy acts on
                         ' it, and the count below shows it is POC1.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows(f.SavedDataGridT.Rows.Count - 1).Cells(0)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'POC1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDParallel" & Date.Now.Ticks & ".xls")
                         ' POC1 is picked again after the copy so the report is written for the
                         ' original.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "POC1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("ParallelCable")
                             Assert.Equal("Design ID : POC1", eDSheet.GetRow(4).GetCell(0).StringCellValue)
                             ' Row 4, cell 0 holds the labelled Design ID; row 22, cell 2 holds
                             ' cable 2's 40 % share.
                             Assert.Equal("40", eDSheet.GetRow(22).GetCell(2).ToString)
                         End Using
                         eDTable.AcceptChanges() ' as the rows of a stored project are
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='POC1'").Length)
                         ' The saved list is rebuilt from the rows that remain after a delete.
                         f.SaveB.PerformClick()
                         ' The grid's row count is compared with every row of the table, including
                         ' rows of other designs.
                         Assert.Equal(eDTable.Select().Length, f.SavedDataGridT.Rows.Count)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AScratchFileHoldsTheCalculationAloneAndOpensItAgain()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Saved twice, the second time with 120 kW: that file holds the 120 kW calculation alone, and the project's table gets no row.
                         Dim eDScratch As String = ""
                         Dim eDSaved As DataSet = Nothing
                         For Each eDValue In {100.0, 120.0}
                             f.OperatingLoadT.Value = eDValue
                             eDSaved = eDSaveScratchWork(f.eDSaveProject, "Parallel Operation Of Cables", eDScratch)
                         Next
                         ' Single() fails if the first save's 100 kW row were still in the file.
                         ' The column name's double space is as the table has it.
                         Assert.Equal(120.0, CDbl(eDSaved.Tables(0).Rows.Cast(Of DataRow)().Single()("Operating  Load")))
                         ' The load is changed to 50 so the open must bring back 120.
                         f.OperatingLoadT.Value = 50.0
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(120.0, f.OperatingLoadT.Value, 6)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
