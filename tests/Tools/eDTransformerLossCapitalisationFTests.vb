Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' xUnit facts that drive the Transformer Losses Capitalization form only through its controls, its
''' pop-up and the shared project tables, on the UI thread that eDOnUIThread provides.
''' </summary>
Public Class eDTransformerLossCapitalisationFTests
    ''' <summary>1000 kVA, 8760 h/year for 25 years at 5 per kWh, 10 % interest, 60 % load factor; one offer picked from the library in the pop-up.</summary>
    Private Shared Function eDOpenCalculated(Optional ByVal eDResult As Boolean = True) As dradaRio.eDTransformerLossCapitalisationF
        ' eDOpenTool returns the tool's form, and the cast gives access to its named input, grid
        ' and button controls.
        Dim f = CType(eDOpenTool("Transformer Losses Capitalization"), dradaRio.eDTransformerLossCapitalisationF)
        f.TransformerRatingT.Value = 1000 : f.OperatingHourPerYearT.Value = 8760 : f.ExpectedLifeT.Value = 25
        f.UnitRateT.Value = 5 : f.RateofinterestT.Value = 10 : f.LoadFactorT.Value = 60
        ' The timer is started before AddDataBS is clicked, so its ticks can act on the pop-up
        ' while that click is still running; the 100 ms interval only sets how often it checks.
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     ' Each tick returns until LoadDetailsG is visible and sits on
                                     ' a form other than f, which is the case only once the group
                                     ' is hosted in the pop-up.
                                     If Not f.LoadDetailsG.Visible OrElse f.LoadDetailsG.FindForm() Is f Then Return
                                     ' The timer stops before any work is done, so a later tick
                                     ' cannot pick a second offer.
                                     eDTimer.Stop()
                                     ' The user clicks the library's 1000 kVA transformer (1500 W no-load, 10500 W load loss).
                                     Dim eDRow = f.TRDataGrid.Rows.Cast(Of DataGridViewRow).First(Function(r) CDbl(r.Cells("Rated Output (kVA)").Value) = 1000)
                                     ' The row is selected before the click is raised, so anything
                                     ' that reads the grid's selection on CellClick finds this
                                     ' row.
                                     eDRow.Selected = True
                                     ' OnCellClick is protected, so reflection calls it to raise
                                     ' the grid's CellClick for column 0 of the chosen row, as a
                                     ' real mouse click would.
                                     GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TRDataGrid, {New DataGridViewCellEventArgs(0, eDRow.Index)})
                                     ' These fields complete the offer that the library row
                                     ' started: the ID, an auxiliary loss of 0.2 and a quoted
                                     ' price of 1,000,000.
                                     f.TransformerIDT.Text = "T1" : f.AUXLossT.Value = 0.2 : f.QuotedPriceT.Value = 1000000
                                     ' AddLoadB puts the offer into LoadDataGT; the tests then
                                     ' read it as the grid's last row, or as row 0 when it is the
                                     ' only offer.
                                     f.AddLoadB.PerformClick()
                                 End Sub
        eDTimer.Start()
        f.AddDataBS.PerformClick()
        ' Passing False skips Result, so the offer stays in the grid without a capitalised cost.
        If eDResult Then f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateCapitalisesTheOfferLosses()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Library losses in kW: 1.5 iron, 10.5 Cu. F1 = 1.1^25; F2 = (F1 − 1)/(0.1 F1); iron = 8760 × 5 × F2; Cu = iron × (0.2 × 0.6 + 0.8 × 0.36); aux = iron × 0.4.
                         Dim eDF1 As Double = 1.1 ^ 25, eDF2 As Double = (eDF1 - 1) / (0.1 * eDF1)
                         ' Worked numbers: F1 ≈ 10.835, F2 ≈ 9.835 / 1.0835 ≈ 9.077, so the iron
                         ' figure ≈ 43,800 × 9.077 ≈ 397,600.
                         Dim eDIron As Double = 8760 * 5 * eDF2
                         Assert.Equal(eDF2, f.Factor2T.Value, 9)
                         ' 0.408 = 0.12 + 0.288, the two load-factor terms of the Cu weighting.
                         Assert.Equal(0.408, f.AlfT.Value, 9)
                         Assert.Equal(eDIron, f.CapCostIronLossT.Value, 6)
                         ' The offer added in the pop-up is the grid's last row.
                         Dim eDOffer = f.LoadDataGT.Rows(f.LoadDataGT.Rows.Count - 1)
                         Assert.Equal("T1", eDOffer.Cells("TrIDGT").Value)
                         Assert.Equal(10.5, CDbl(eDOffer.Cells("CuLossGT").Value))
                         ' The sum is about 1,000,000 + 596,400 + 1,703,200 + 31,800 ≈ 3.33
                         ' million, which is compared to 4 decimals.
                         Assert.Equal(1000000 + 1.5 * eDIron + 10.5 * eDIron * 0.408 + 0.2 * eDIron * 0.4, CDbl(eDOffer.Cells("CapCostGT").Value), 4)
                         ' A successful Result enables the saved-calculations tab.
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' An empty unit rate is expected to make Result fail.
                         f.UnitRateT.Text = ""
                         f.ResultB.PerformClick()
                         ' The refusal appears as text in the main form's fly-out, not in a
                         ' dialog.
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' A failed Result disables the saved tab again, even though the earlier
                         ' Result had enabled it.
                         Assert.False(f.SavedTabT.Enabled)
                         f.UnitRateT.Value = 5
                         f.ResultB.PerformClick()
                         ' The table lives in the shared project dataset, so each test deletes the
                         ' designs it stores.
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization")
                         ' Yes is queued for the confirmation dialogs that the save, copy and
                         ' delete steps raise.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The ID is typed in lower case, but the Select calls below find it as
                         ' 'TLC1', so it is stored in upper case.
                         f.DesignIDT.Text = "tlc1" : f.EquipmentIDT.Text = "TR-1"
                         f.SaveB.PerformClick()
                         Dim eDCost As Double = CDbl(f.LoadDataGT.Rows(0).Cells("CapCostGT").Value)
                         ' The stored capitalised cost must match the grid cell to 4 decimals.
                         Assert.Equal(eDCost, CDbl(eDTable.Select("[Design ID]='TLC1'")(0)("Capitalised Cost (Rs)")), 4)
                         ' Save, copy, report and delete act on the saved grid's current row,
                         ' found here by its DesignID cell.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TLC1").Cells(0)
                         f.CreateCopyB.PerformClick()
                         ' The copy gets an ID that still starts with TLC1, so the LIKE pattern
                         ' now matches 2 rows.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'TLC1%'").Length)
                         ' Ticks in the name give each run its own temporary report file.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDTLC" & Date.Now.Ticks & ".xls")
                         ' The current cell is set to TLC1 again after the copy, so the report is
                         ' made for the original design.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TLC1").Cells(0)
                         ' The file dialog that Report opens is answered with this path.
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("TR")
                             ' Fixed report layout: row 4 holds the design heading, and row 8
                             ' holds the first offer, with its ID in column 3 and its cost in
                             ' column 8.
                             Assert.Equal("Design ID : TLC1", eDSheet.GetRow(4).GetCell(0).ToString)
                             Assert.Equal("T1", eDSheet.GetRow(8).GetCell(3).ToString)
                             Assert.Equal(eDCost, CDbl(eDSheet.GetRow(8).GetCell(8).ToString), 2)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Deleting removes TLC1 from the project table; the exact-match Select
                         ' does not count the copy.
                         Assert.Equal(0, eDTable.Select("[Design ID]='TLC1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AStoredCalculationWithoutRemarksOpensAndScratchWorkHoldsThisCalculationAlone()
        eDOnUIThread(Sub()
                         ' No Result is run, so the offer is saved to scratch work with an empty
                         ' capitalised cost.
                         Dim f = eDOpenCalculated(False)
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Transformer Losses Capitalization")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' an offer saved before Result (its capitalised cost still empty) opens back too
                         Dim eDScratch As String = Nothing
                         ' eDScratch starts as Nothing; the save helper fills it with the scratch
                         ' file path, which the open helper then reads.
                         eDSaveScratchWork(f.eDSaveProject, "Transformer Losses Capitalization", eDScratch)
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' eDDialogTexts collects the texts of the dialogs shown, so the open is
                         ' checked by its message.
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Calculation Opened Successfully"))
                         ' Result works on the offer that was read back from the file.
                         f.ResultB.PerformClick()
                         f.DesignIDT.Text = "tlc2" : f.EquipmentIDT.Text = "TR-2"
                         f.SaveB.PerformClick()
                         Dim eDCost As Double = CDbl(f.LoadDataGT.Rows(0).Cells("CapCostGT").Value)
                         ' A stored row with no remarks (a database null) opens, and the remarks typed before are not kept.
                         eDTable.Select("[Design ID]='TLC2'")(0)("Remarks") = DBNull.Value
                         ' Text typed beforehand shows whether Open overwrites the remarks box or
                         ' keeps it.
                         f.RemarksT.Text = "typed before"
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "TLC2").Cells(0)
                         f.OpenB.PerformClick()
                         Assert.Equal("", f.RemarksT.Text)
                         ' Scratch work: this calculation's offer saved to a file of its own, with the stored design still in the project.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Transformer Losses Capitalization", eDScratch)
                         ' One row: the file holds only this calculation, although TLC2 is also
                         ' stored in the project table.
                         Assert.Single(eDSaved.Tables(0).Rows)
                         ' The opened offer keeps its stored capitalised cost, so saving again without Result writes it.
                         Assert.Equal(eDCost, CDbl(eDSaved.Tables(0).Rows(0)("Capitalised Cost (Rs)")), 4)
                         ' The grid is emptied and the rating changed, so the open must restore
                         ' both 1000 kVA and the offer.
                         f.LoadDataGT.Rows.Clear() : f.TransformerRatingT.Value = 2000
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(1000.0, f.TransformerRatingT.Value)
                         Assert.Equal(1, f.LoadDataGT.Rows.Count)
                         ' Opened again over the offer on screen, the file's offer replaces it.
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' After a second open there is still one row, so the file's offer
                         ' replaces the offer on screen instead of being added to it.
                         Assert.Equal(1, f.LoadDataGT.Rows.Count)
                         ' The test removes the stored design it created.
                         eDTable.Select("[Design ID]='TLC2'")(0).Delete()
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
