Imports System.IO
Imports System.Reflection
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class eDPanelBusbarSizingCalculationCBIPFTests
    ''' <summary>Picks an item of a list as a user does: the selection, then the commit the list raises for a user's pick.</summary>
    Friend Shared Sub eDPick(ByVal eDCombo As ComboBox, ByVal eDText As String)
        ' FindStringExact matches the whole item text. When nothing matches it returns -1, and
        ' setting SelectedIndex to -1 clears the selection.
        eDCombo.SelectedIndex = eDCombo.FindStringExact(eDText)
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted. The protected
        ' OnSelectionChangeCommitted is therefore invoked through reflection so the form's commit
        ' handlers run as they would for a user's pick.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(eDCombo, {EventArgs.Empty})
    End Sub

    ''' <summary>Opens the tool for 300 A on aluminium at 40 °C ambient, 65 °C final, in a 400 × 300 mm chamber, poorly ventilated, PVC sleeves.</summary>
    Private Shared Function eDOpenWithInput() As dradaRio.eDPanelBusbarSizingCalculationCBIPF
        ' The title must open this form type, or the CType cast throws.
        Dim f = CType(eDOpenTool("Panel Busbar Sizing Calculations - CBIP"), dradaRio.eDPanelBusbarSizingCalculationCBIPF)
        eDPick(f.MaterialT, "AL") : eDPick(f.AmbientTempT, "40")
        ' UnitT is set through Text rather than eDPick, so no commit handler runs for it.
        f.UnitT.Text = "AMP" : f.LoadT.Value = 300 : f.VoltageT.Value = 415 : f.PFT.Value = 0.8
        ' The chamber section is 400 × 300 = 120000 mm². The bars' area is taken as a percentage
        ' of it for K2.
        f.BBCHeightT.Value = 400 : f.BBCDepthT.Value = 300
        Return f
    End Function

    <Fact>
    Public Sub AutoPicksTheFirstAluminiumBarAboveTheDeratedCurrent()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         f.ResultB.PerformClick()
                         ' K1 (AL, 40 → 65 °C) 0.89; busbar/chamber < 1 %: K2 0.85; PVC: K3 1. 300 A needs 300 / 0.7565 = 396.6 A of table
                         ' rating: the first AL bar above is 30 × 10 (441 A).
                         Assert.Equal(0.89, f.K1TT.Value, 6)
                         Assert.Equal(0.85, f.K2TT.Value, 6)
                         Assert.Equal("30 x 10", f.BusbarSizeT.Text)
                         Assert.Equal("1", f.NoofBBT.Text)
                         ' 441 A × 0.7565 = 333.6 A, which covers the 300 A load.
                         Assert.Equal(441 * 0.89 * 0.85, f.BBCurrentRatingActualTT.Value, 6)
                         ' The divisor is the single 30 × 10 bar's area, 300 mm²: 333.6 / 300 =
                         ' 1.112 A/mm².
                         Assert.Equal(441 * 0.89 * 0.85 / 300, f.CurrentDensityTT.Value, 6)
                         ' Interleaved, each half of 3400 A: no pair passes (2 × 200 × 10 painted, 3.33 %, K2 0.73: 2533 A × 0.89 × 0.73 =
                         ' 1645.7 A < 1700 A); 4 × 200 × 10, 8000 mm² (6.67 %), K2 0.66: 3319 A × 0.89 × 0.66 = 1949.58 A, four bars a phase.
                         eDPick(f.BusbarInterleavingT, "With Interleaving") : f.LoadT.Value = 3400
                         f.ResultB.PerformClick()
                         Assert.Equal("200 x 10", f.BusbarSizeT.Text)
                         Assert.Equal("4", f.NoofBBT.Text)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AutoTakesTheAreaOfEveryBarForTheEnclosureFactor()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' With copper's factors apart from aluminium's in the library, picking copper shows copper's (25 → 65 °C).
                         Dim eDCopper As DataRow = dradaRio.dradaRioGlobals.dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Conductor Material]='CU' And [Ambient Temperature (°C)]=25 And [Bubar Final Temperature (°C)]=65")(0)
                         ' The factor is changed to a marked value so the assert below shows it
                         ' came from copper's row.
                         eDCopper("Derating Factor") = 1.15
                         eDPick(f.MaterialT, "CU")
                         ' RejectChanges puts the row's factor back after the pick has read it, so
                         ' later tests see the library as loaded. The form still shows 1.15
                         ' because it read the value on commit.
                         eDCopper.RejectChanges()
                         Assert.Equal(1.15, f.AmbientTempDFT.Value, 6)
                         ' The final temperature, ambient and installation are each committed, so
                         ' K1 becomes 0.51 for 55 → 65 °C.
                         eDPick(f.FinalTempT, "65") : eDPick(f.AmbientTempT, "55") : eDPick(f.InstallationMethodT, "Indoor With Good Ventilated")
                         ' The chamber is now 600 × 450 = 270000 mm², against which the bars' area
                         ' gives the K2 percentage.
                         f.LoadT.Value = 1700 : f.BBCHeightT.Value = 600 : f.BBCDepthT.Value = 450
                         f.ResultB.PerformClick()
                         ' K1 (CU, 55 → 65 °C) 0.51; no single bar passes. 2 × 160 × 10: 3200 mm² of 600 × 450 mm = 1.19 %, K2 0.9:
                         ' 3590 A × 0.51 × 0.9 = 1647.8 A < 1700 A; 2 × 200 × 10: 4000 mm² (1.48 %), K2 0.9: 4310 × 0.51 × 0.9 = 1978.29 A.
                         Assert.Equal("200 x 10", f.BusbarSizeT.Text)
                         Assert.Equal("2", f.NoofBBT.Text)
                         ' BBAreaT holds both bars' area, 2 × 2000 = 4000 mm², the area K2 is
                         ' reckoned from.
                         Assert.Equal(4000.0, f.BBAreaT.Value, 6)
                         Assert.Equal(0.9, f.K2TT.Value, 6)
                         ' 4310 × 0.51 × 0.9 = 1978.29 exactly, so six decimals can be compared.
                         Assert.Equal(1978.29, f.BBCurrentRatingActualTT.Value, 6)
                         ' 2900 A is past every three-bar choice (3 × 200 × 10 painted: 6430 A × 0.51 × 0.87 = 2853 A). Four bars are tried,
                         ' past the bars with no four-bar rating: 4 × 160 × 10, 6400 mm² (2.37 %), K2 0.87: 6739 A × 0.51 × 0.87 = 2990.09 A.
                         f.LoadT.Value = 2900
                         f.ResultB.PerformClick()
                         ' 160 × 10 is chosen even though larger bars exist, because those have no
                         ' four-bar rating to try.
                         Assert.Equal("160 x 10", f.BusbarSizeT.Text)
                         Assert.Equal("4", f.NoofBBT.Text)
                         Assert.Equal(6739 * 0.51 * 0.87, f.BBCurrentRatingActualTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ManualChecksTheChosenBarsAgainstTheDeratedCurrent()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' The switch to manual raises a dialog, answered Ok on the next line.
                         f.AutoManualCBT.PerformClick()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' "12 x 2" is in the size list but has no rating in the library.
                         eDPick(f.BusbarSizeT, "12 x 2")
                         f.ResultB.PerformClick()
                         ' eDWait(300) gives the dialog time to show, so its text has been
                         ' recorded before it is read.
                         eDWait(300)
                         Assert.Contains("Busbar Data Not Found In Library !!!", eDDialogTexts(0))
                         ' One 20 × 10 aluminium bar: 329 A × 0.89 × 0.85 = 248.9 A, short of 300 A; 40 × 10: 551 A × 0.7565 = 416.8 A.
                         eDPick(f.BusbarSizeT, "20 x 10")
                         f.ResultB.PerformClick()
                         ' In manual mode the rating is shown even though 248.9 A falls short of
                         ' the 300 A load.
                         Assert.Equal(329 * 0.89 * 0.85, f.BBCurrentRatingActualTT.Value, 6)
                         eDPick(f.BusbarSizeT, "40 x 10")
                         f.ResultB.PerformClick()
                         ' 551 × 0.7565 = 416.8 A.
                         Assert.Equal(551 * 0.89 * 0.85, f.BBCurrentRatingActualTT.Value, 6)
                         ' Two 200 × 10 bars take 4000 mm² of the 400 × 300 mm chamber (3.33 %), K2 0.73, as automatic selection reckons them.
                         eDPick(f.BusbarSizeT, "200 x 10") : eDPick(f.NoofBBT, "2")
                         f.ResultB.PerformClick()
                         ' The current density is that rating over both bars' 4000 mm²: 2156.35 A / 4000 mm² = 0.539 A/mm².
                         Assert.Equal(3319 * 0.89 * 0.73 / 4000, f.CurrentDensityTT.Value, 6)
                         ' 3319 × 0.89 × 0.73 = 2156.35 A, the same figure the automatic selection
                         ' reaches for two 200 × 10 bars.
                         Assert.Equal(3319 * 0.89 * 0.73, f.BBCurrentRatingActualTT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         ' Emptying the depth box is what the null check refuses.
                         f.BBCDepthT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.False(f.ResultsTabT.Enabled)
                         ' The depth is set back to 300 so the run and the save below go through.
                         f.BBCDepthT.Value = 300
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' "cbip1" is stored as CBIP1.
                         f.DesignIDT.Text = "cbip1" : f.EquipmentIDT.Text = "PCC-1"
                         f.SaveB.PerformClick()
                         ' The saved size is the automatic pick for 300 A, 30 × 10.
                         Assert.Equal("30 x 10", eDTable.Select("[Design ID]='CBIP1'")(0)("Busbar Size"))
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "CBIP1").Cells("DesignID")
                         f.CreateCopyB.PerformClick()
                         ' The two matches are the original and its copy.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'CBIP1*'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDCBIP" & Date.Now.Ticks & ".xls")
                         ' The current cell is set back to CBIP1 so the report comes from the
                         ' original row.
                         f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "CBIP1").Cells("DesignID")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Panel Busbar-CBIP")
                             ' On the zero-based rows, rows 34 and 35 in column B hold the size
                             ' and the material.
                             Assert.Equal("30 x 10", eDSheet.GetRow(33).GetCell(1).ToString)
                             Assert.Equal("AL", eDSheet.GetRow(34).GetCell(1).ToString)
                         End Using
                         f.DeleteB.PerformClick()
                         ' Only the exact CBIP1 row is removed.
                         Assert.Equal(0, eDTable.Select("[Design ID]='CBIP1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchWorkHoldsTheCalculationAloneAndOpensIt()
        eDOnUIThread(Sub()
                         Dim f = eDOpenWithInput()
                         f.ResultB.PerformClick()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         Dim eDScratch As String = Nothing
                         ' The scratch file is written with LoadT at 300, and eDScratch names it
                         ' for the reopen.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Panel Busbar Sizing Calculations - CBIP", eDScratch)
                         Assert.Single(eDSaved.Tables(0).Rows)
                         f.LoadT.Value = 200
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' 300, not the 200 set after saving, shows the reopened file restored the
                         ' load.
                         Assert.Equal(300.0, f.LoadT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
