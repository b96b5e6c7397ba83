Imports System.IO
Imports DevComponents.DotNetBar
Imports Xunit

''' <summary>Assorted Earthing Calculations IS:3043, worked on its sheets as a user does.</summary>
Public Class eDAssortedEarthingCalculationFTests
    ''' <summary>
    ''' Drives the IS:3043 earthing form the way a user would. eDSheet selects a page tab, writes
    ''' address and value pairs into that page's worksheet, clicks Result and returns the worksheet,
    ''' so a test can read the calculated cells. The first test checks the step, touch and pages 1
    ''' and 2 results against hand figures. The second checks that a grid edit marks the form
    ''' unsaved. The third carries a result through save, scratch file, reopen, report, copy and
    ''' delete. Stored columns prefix the sheet address with the page index plus one: page 0's B21
    ''' is "1B21", and page 3's B10 is "4B10" and Worksheets(4).
    ''' </summary>
    Private Shared Function eDOpen() As dradaRio.eDAssortedEarthingCalculationF
        ' Ok goes to eDAnswerDialogs before the window opens; the first test then finds the joined
        ' dialog texts empty, so opening shows no dialog text.
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Return CType(eDOpenInWindow("Assorted Earthing Calculations IS:3043"), dradaRio.eDAssortedEarthingCalculationF)
    End Function

    ''' <summary>
    ''' eDInputs is read in pairs, address then value: ("B10", 100.0, "B11", "50") writes 100.0 to
    ''' B10 and the text "50" to B11. With an odd count the last eDIndex + 1 falls outside the array
    ''' and throws. With no inputs, only Result is clicked. Cells not named keep their values, which
    ''' lets a later call change one input and recalculate.
    ''' </summary>
    Private Shared Function eDSheet(ByVal f As dradaRio.eDAssortedEarthingCalculationF, ByVal eDPage As Integer, ByVal ParamArray eDInputs As Object()) As unvell.ReoGrid.Worksheet
        ' CurrentWorksheet is read only after the tab changes, so the sheet returned belongs to
        ' the page asked for.
        f.eDKInputTabs.SelectedIndex = eDPage
        Dim eDWork = f.eDSpreadSheet.CurrentWorksheet
        For eDIndex As Integer = 0 To eDInputs.Length - 1 Step 2
            eDWork.Cells(CStr(eDInputs(eDIndex))).Data = eDInputs(eDIndex + 1)
        Next
        ' Result comes after every write, so all inputs of one call count in a single calculation.
        f.ResultB.PerformClick()
        Return eDWork
    End Function

    <Fact>
    Public Sub StepTouchAndMeshFollowTheHandCalculation()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         Assert.Equal("", String.Join("|", eDDialogTexts))
                         ' B11 goes in as the text "50"; the comment below treats it as under 70,
                         ' which gives the 0.116 factor.
                         Dim eDWork = eDSheet(f, 0, "B10", 100.0, "B11", "50", "B12", 0.25, "B13", 1.0, "B14", 3000.0)
                         ' fault current below 70: 0.116 / sqrt(0.25) = 0.232; touch 0.232 x (1 + 1.5 x 100) = 35.032
                         Assert.Equal(0.232, CDbl(eDWork.Cells("B16").Data), 9)
                         ' xUnit rounds both sides to the given number of decimal places before
                         ' comparing, here 9.
                         Assert.Equal(35.032, CDbl(eDWork.Cells("B17").Data), 9)
                         ' B20 is 0.232 × (1 + 6 × 3000) = 0.232 × 18001 = 4176.232, using the
                         ' 3000 in B14.
                         Assert.Equal(0.232 * 18001, CDbl(eDWork.Cells("B20").Data), 9)
                         Assert.Equal("Touch Voltage Is Within Limits", eDWork.Cells("B21").Data)
                         Assert.Equal("Step Voltage Is Within Limits", eDWork.Cells("B22").Data)
                         ' a surface layer no more resistive than the soil: step 0.232 x (1 + 6 x 100) both ways
                         eDWork = eDSheet(f, 0, "B14", 100.0)
                         ' With B14 down to 100, the step figure falls to 0.232 × 601 = 139.432,
                         ' and both checks now report exceeding.
                         Assert.Equal("Touch Voltage Exceeds Limits", eDWork.Cells("B21").Data)
                         Assert.Equal("Step Voltage Exceeds Limits", eDWork.Cells("B22").Data)
                         eDWork = eDSheet(f, 1, "B10", 1000.0, "B11", 100.0, "B12", 100.0, "B13", 0.05, "B14", 0.5, "B17", 0.5, "B26", 50.0, "B27", 4.0)
                         ' (1/3)(2(ln(8x100/0.05) - 1) - 1) + 2 x 100 x 0.5; (1000 / 200 pi) ln(100 / (1.27 x 100 x 0.05)); Ks of Cs 4 is 5.46
                         Assert.Equal(105.453563, CDbl(eDWork.Cells("B18").Data), 5)
                         ' 1000 / (200π) = 1.59155, times ln(100 / 6.35) = 2.75670, gives 4.387449
                         ' to 5 places.
                         Assert.Equal(4.387449, CDbl(eDWork.Cells("B20").Data), 5)
                         Assert.Equal(5.46, CDbl(eDWork.Cells("B28").Data), 9)
                         Assert.Equal(446.99299, CDbl(eDWork.Cells("B29").Data), 4)
                         eDWork = eDSheet(f, 2, "B10", 0.1, "B11", 0.08, "B12", 3.0, "B13", 100.0, "B14", 100.0, "B15", 2.0, "B16", 4.0, "B20", 4.0)
                         ' Rc of 4 is 0.0241: (0.08 - 0.1) ln(1 + 100 / 0.0241) / (6 pi) + 0.1 ln(6 / 0.0241) = 0.542891; Ka of 4 is 5.46
                         Assert.Equal(0.0241, CDbl(eDWork.Cells("B17").Data), 9)
                         Assert.Equal(0.542891, CDbl(eDWork.Cells("B18").Data), 5)
                         Assert.Equal(0.1465850, CDbl(eDWork.Cells("B23").Data), 6)
                         ' TextExtra holds "*" once the form is unsaved, as the next test shows;
                         ' it is emptied before Close.
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AnEditOnTheMeshSheetMarksTheCalculationUnsaved()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         f.eDKInputTabs.SelectedIndex = 1
                         Assert.Equal("", f.TextExtra)
                         ' A cell of the mesh page's sheet, edited as the grid ends a user's edit.
                         Dim eDWork = f.eDSpreadSheet.CurrentWorksheet
                         ' B10 of the mesh page goes through the grid's EndEdit with 1000, which
                         ' must report the edit accepted.
                         Assert.True(eDWork.EndEdit(eDWork.Cells("B10"), 1000.0))
                         ' That one edit sets the unsaved mark and leaves SavedTabT disabled.
                         Assert.Equal("*", f.TextExtra)
                         Assert.False(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ConcreteIsSavedFromItsOwnSheetAndSaveReportCopyDeleteReachTheProjectTable()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         ' Page 0 is filled first, with B11 as "70", so the stored row and the
                         ' report also carry a step-touch result.
                         eDSheet(f, 0, "B10", 100.0, "B11", "70", "B12", 0.25, "B13", 1.0, "B14", 3000.0)
                         Dim eDWork = eDSheet(f, 3, "B10", 10.0, "B11", 2.0, "B12", 0.5, "B13", 0.1)
                         ' (1 / pi) x ((10 - 2) + 2) x (ln(8 x 0.5 / 0.1) - 1) = 8.558969
                         Assert.Equal(8.558969, CDbl(eDWork.Cells("B15").Data), 5)
                         ' mesh and structure footing are left out of this calculation
                         f.MeshElectrodesB.PerformClick() : f.StructureEarthingB.PerformClick()
                         ' Saving with empty design and equipment IDs is refused with the fly-out
                         ' message checked next.
                         f.SaveB.PerformClick()
                         Assert.Equal("Enter Valid Project Details", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' Typed as "ae1" but looked up as "AE1", so the ID is stored in upper
                         ' case.
                         f.DesignIDT.Text = "ae1" : f.EquipmentIDT.Text = "GRID-1"
                         f.SaveB.PerformClick()
                         Dim eDTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043")
                         ' Single throws unless exactly one row has this ID.
                         Dim eDRow = eDTable.Select("[Design ID]='AE1'").Single()
                         Assert.Equal(10.0, CDbl(eDRow("4B10")))
                         Assert.Equal(8.558969, CDbl(eDRow("4B15")), 5)
                         Assert.Equal("Touch Voltage Is Within Limits", eDRow("1B21"))
                         ' The MeshElectrodesB click above leaves MeshElectrodesSelect False in
                         ' the stored row.
                         Assert.False(CBool(eDRow("MeshElectrodesSelect")))
                         ' a scratch file of this calculation opens back into the form
                         Dim eDScratch As String = Nothing
                         ' The same eDScratch variable is passed to the save and then to the open.
                         eDSaveScratchWork(f.eDSaveProject, "Assorted Earthing Calculations IS:3043", eDScratch)
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(10.0, CDbl(f.eDSpreadSheet.Worksheets(4).Cells("B10").Data))
                         eDSelectSaved(f.SavedDataGridT, "AE1")
                         ' The form is put out of step with the stored row, with the ID emptied
                         ' and B10 set to 1, so Open is seen to restore both.
                         f.DesignIDT.Text = ""
                         f.eDSpreadSheet.Worksheets(4).Cells("B10").Data = 1.0
                         f.OpenB.PerformClick()
                         Assert.Equal("AE1", f.DesignIDT.Text)
                         Assert.Equal(10.0, CDbl(f.eDSpreadSheet.Worksheets(4).Cells("B10").Data))
                         ' A GUID in "N" format, 32 hex digits without hyphens, keeps each run's
                         ' report file apart.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDAssorted" & Guid.NewGuid().ToString("N") & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Report Generated"))
                         ' NPOI counts rows and cells from zero: row 20, cell 1 is B21 of
                         ' STEP-TOUCH, the same address as on the form; row 14, cell 1 below is
                         ' B15.
                         Assert.Equal("Touch Voltage Is Within Limits", eDReportSheet(eDFile, "STEP-TOUCH").GetRow(20).GetCell(1).ToString())
                         Assert.Equal(8.558969, CDbl(eDReportSheet(eDFile, "CONDUCTING-CONCRETE").GetRow(14).GetCell(1).ToString()), 5)
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.CreateCopyB.PerformClick()
                         ' In a DataTable filter, a trailing * in LIKE is a wildcard, so the two
                         ' rows are the original and a copy whose ID starts with AE1.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'AE1*'").Length)
                         eDSelectSaved(f.SavedDataGridT, "AE1")
                         f.DeleteB.PerformClick()
                         ' The equality filter matches AE1 alone, so the copy's row plays no part
                         ' in this check.
                         Assert.Empty(eDTable.Select("[Design ID]='AE1'"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
