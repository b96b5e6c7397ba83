Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Exercises the Harmonics K Factor form through its sample spectrum, covering the K-factor and
''' Factor-K methods and the save, copy, open, report and delete commands. eDOpenCalculated loads
''' the sample rows and calculates by K-factor, and the other tests start from that state or rebuild
''' it. Each saved design becomes one project-table row per harmonic, so row counts in these tests
''' are multiples of six. Each test clears TextExtra before Close.
''' </summary>
Public Class eDHarmonicsKFactorFTests
    ''' <summary>Opens the tool, loads its sample harmonic spectrum (orders 1 to 11) and calculates by the K-factor method.</summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDHarmonicsKFactorF
        ' The form is opened by its tool title through the shared helper.
        Dim f = CType(eDOpenTool("Harmonics K Factor Calculations"), dradaRio.eDHarmonicsKFactorF)
        ' The sample data fills the input grid with six harmonic rows.
        f.SampleDataB.PerformClick()
        ' Selects the K-factor method before calculating. FactorKGivesEachRowItsOwnInByISquared
        ' picks the Factor-K method instead.
        f.KFactorRB.Checked = True
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateRatesTheTransformerKFactor()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Σ In² = 1 + 0.82² + 0.58² + 0.38² + 0.18² + 0.045² = 2.187625 (RMS 1.479 pu);
                         ' K = Σ In² n² / Σ In² = 25.406625 / 2.187625 = 11.61 -> K-13.
                         Assert.Equal(Math.Sqrt(2.187625), f.RMSCurrentT.Value, 6)
                         ' K = 25.406625 / 2.187625 = 11.614, which lies between the standard
                         ' ratings K-9 and K-13, so K-13 is selected.
                         Assert.Equal(25.406625 / 2.187625, f.KT.Value, 6)
                         Assert.Equal("K-13", f.SelectedKRatingT.Text)
                         ' A grid holding only its new-entry row has nothing to calculate: Result says so.
                         f.IThDDataGridInput.Rows.Clear()
                         ' Queues OK for the message box that Result shows for an empty grid.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         f.ResultB.PerformClick()
                         ' The dialog texts are joined, so the message is found whichever dialog
                         ' carried it.
                         Assert.Contains("No Data To Calculate", String.Join("", eDDialogTexts))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub FactorKGivesEachRowItsOwnInByISquared()
        eDOnUIThread(Sub()
                         ' Opens without calculating so that the sample rows can be rewritten
                         ' first.
                         Dim f = CType(eDOpenTool("Harmonics K Factor Calculations"), dradaRio.eDHarmonicsKFactorF)
                         f.SampleDataB.PerformClick()
                         ' The orders and magnitudes form an odd-harmonic spectrum with the
                         ' fundamental at 1.0 per unit.
                         Dim eDOrders = {1, 5, 7, 11, 13, 17}, eDIn = {1.0, 0.35, 0.2, 0.09, 0.06, 0.03}
                         For i = 5 To 0 Step -1
                             ' Overwrites order and magnitude in the six sample rows.
                             f.IThDDataGridInput.Rows(i).Cells("HOrderGD").Value = eDOrders(i) : f.IThDDataGridInput.Rows(i).Cells("HMagnitudeGD").Value = eDIn(i)
                         Next
                         ' The Factor-K method adds the (In/I)² column that is checked below.
                         f.FactorKRB.Checked = True
                         f.ResultB.PerformClick()
                         ' Σ (In/I1)² = 1 + 0.1225 + 0.04 + 0.0081 + 0.0036 + 0.0009 = 1.1751 (RMS 1.08402); (In/I)² = (In/I1)² / 1.1751.
                         Dim eDExpected = {0.85099, 0.10425, 0.03404, 0.00689, 0.00306, 0.000766}
                         For i = 0 To 5
                             ' Row 0 gives 1 / 1.1751 = 0.85099, and row 1 gives 0.1225 / 1.1751 =
                             ' 0.10425.
                             Assert.Equal(eDExpected(i), CDbl(f.IThDDataGridOutput.Rows(i).Cells("InByISquare").Value), 5)
                         Next
                         ' Saved, then a K-factor Result, then opened again: the Factor-K design shows its own labels and derated value.
                         Dim eDDerated As Double = f.DeratedToT.Value
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "kf2" : f.EquipmentIDT.Text = "TR-2"
                         f.SaveB.PerformClick()
                         ' A K-factor Result switches the form to K-factor labels, so the open
                         ' below has to restore Factor-K ones.
                         f.KFactorRB.Checked = True
                         f.ResultB.PerformClick()
                         eDSelectSaved(f.SavedDataGridT, "KF2")
                         f.OpenB.PerformClick()
                         ' Index 1 is the tab that holds the labels and output grid checked here.
                         f.eDTabControl.SelectedIndex = 1
                         Assert.Equal("Factor K", f.L2.Text)
                         Assert.Equal("Derated To (%)", f.L3.Text)
                         Assert.True(f.DeratedToT.Visible)
                         Assert.False(f.SelectedKRatingT.Visible)
                         ' The seventh output column is headed n^q only in Factor-K mode.
                         Assert.Equal("n^q", f.IThDDataGridOutput.Columns(6).HeaderText)
                         Assert.Equal(eDDerated, f.DeratedToT.Value, 6)
                         ' Removes KF2 so that later tests start from a project table without it.
                         f.DeleteB.PerformClick()
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub SavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Harmonics K Factor Calculations")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "kf1" : f.EquipmentIDT.Text = "TR-1"
                         f.SaveB.PerformClick()
                         ' Select returns every harmonic row saved under KF1.
                         Dim eDSaved = eDTable.Select("[Design ID]='KF1'")
                         ' One row per harmonic, in the project table as in a scratch file; the design opens again.
                         Assert.Equal(6, eDSaved.Length)
                         ' The scratch file also writes one row per harmonic.
                         Assert.Equal(6, eDSaveScratchWork(f.eDSaveProject).Tables(0).Rows.Count)
                         ' Every row of a design carries the K rating, so the first row is enough
                         ' to check it.
                         Assert.Equal("K-13", eDSaved(0)("Selected K Rated"))
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "KF1").Cells(0)
                         f.OpenB.PerformClick()
                         ' The copy repeats all six rows, giving 12 rows that match KF1%.
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2 * eDSaved.Length, eDTable.Select("[Design ID] LIKE 'KF1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDKFactor" & Date.Now.Ticks & ".xls")
                         ' Reselects KF1 so that the report uses the original design and not the
                         ' copy.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "KF1").Cells(0)
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("K-Factor")
                             ' The selected rating sits in row 14, column 1 of the K-Factor sheet.
                             Assert.Equal("K-13", eDSheet.GetRow(14).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Delete removes all six rows of KF1.
                         Assert.Equal(0, eDTable.Select("[Design ID]='KF1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
