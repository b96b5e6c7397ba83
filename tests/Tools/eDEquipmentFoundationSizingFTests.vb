Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Drives the Equipment Foundation Sizing form as a user would and checks its results, messages,
''' saved rows and spreadsheet report. Every test starts from eDOpenCalculated, which fills in one
''' fixed 20000 kG transformer case and clicks Result. The tests then change single inputs or press
''' Save, Create Copy, Report, Delete or the scratch-file save and open on that same form. All of
''' this runs through eDOnUIThread. Before closing, each test clears TextExtra so that closing has
''' nothing to ask.
''' </summary>
Public Class eDEquipmentFoundationSizingFTests
    ''' <summary>
    ''' Fills every input of the sample case. Every index 0 unit is metric, and the equipment weight
    ''' is in kG. The form is returned already calculated.
    ''' </summary>
    Private Shared Function eDOpenCalculated() As dradaRio.eDEquipmentFoundationSizingF
        Dim f = CType(eDOpenTool("Equipment Foundation Sizing"), dradaRio.eDEquipmentFoundationSizingF)
        f.EquipmentNameT.Text = "Transformer" : f.EquipmentWeightT.Value = 20000 : f.EquipmenWeightUnitT.SelectedIndex = 0
        f.BaseRailLengthT.Value = 2.5 : f.BaseRailWidthT.Value = 1.8 : f.BaseRailUnitT.SelectedIndex = 0 : f.SoilBearingCapaT.Value = 3000
        f.FoundationLengthT.Value = 3 : f.FoundationWidthT.Value = 2.5 : f.FoundationUnitT.SelectedIndex = 0
        f.MinFNDDepthT.Value = 3 : f.MinFoudationDepthUnitT.SelectedIndex = 0 : f.FoundationWeightT.Value = 145
        ' Result computes the outputs that the tests read from the TT fields.
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesTheBlockUnderTheEquipment()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 20000 kG = 44092 lb on 9.8424 x 8.202 ft (80.727 ft2): depth 3 x 44092/(145 x 80.727) = 11.300 ft = 3.444 m;
                         ' soil load 4 x 44092/80.727 = 2184.7 lb/ft2 < 3000; base rail 2.5 m = 8.202 ft.
                         Assert.Equal(3.4443497, f.FoundationDepthTT.Value, 6)
                         ' Soil load 2184.7 lb/ft2 is under the 3000 bearing capacity, which is
                         ' why the design reads YES.
                         Assert.Equal(2184.73625, f.LoadTT.Value, 4)
                         Assert.Equal(8.202, f.BaseRailLengthFtTT.Value, 6)
                         Assert.Equal("YES", f.DesignPermittedTT.WatermarkText)
                         ' The text matches the metric sizes cut, not rounded, to one decimal
                         ' after the round trip through feet. For example, 9.8424 ft x 0.3048 =
                         ' 2.99996 m shows as 2.9, and 3.444 m shows as 3.4.
                         Assert.Equal("2.9 x 2.4 x 3.4 Mtr.", f.FoundationDimentionTT.WatermarkText)
                         ' Clearing TextExtra before Close keeps the form from asking about
                         ' unsaved work.
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndShallowBlockThenSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' An emptied numeric box counts as missing input. The refusal appears in
                         ' the main form's fly-out text, not in a dialog.
                         f.BaseRailWidthT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' 400 cm = 13.12 ft asked against the 11.30 ft block.
                         f.BaseRailWidthT.Value = 1.8 : f.MinFoudationDepthUnitT.SelectedIndex = 1 : f.MinFNDDepthT.Value = 400
                         ' Answers Yes ahead of time to the depth dialog that the next Result
                         ' raises.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.ResultB.PerformClick()
                         Assert.Contains("Minimum Foundation Depth Is Sufficient", eDDialogTexts(0))
                         ' After this answer the Saved tab stays disabled.
                         Assert.False(f.SavedTabT.Enabled)
                         ' Going back to 3 m brings the design back to the passing case before
                         ' saving.
                         f.MinFoudationDepthUnitT.SelectedIndex = 0 : f.MinFNDDepthT.Value = 3
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing")
                         ' The lowercase ID is stored upper-cased as EF1, and every later lookup
                         ' uses that form.
                         f.DesignIDT.Text = "ef1" : f.EquipmentIDT.Text = "TR-1"
                         f.SaveB.PerformClick()
                         Assert.Equal(f.LoadTT.Value, CDbl(eDTable.Select("[Design ID]='EF1'")(0)("Load")), 6)
                         ' Makes EF1 the grid's current row. This is repeated before the copy, the
                         ' report and the delete so that each one acts on EF1, whatever row the
                         ' previous action left current.
                         Dim eDPick = Sub() f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "EF1").Cells(0)
                         eDPick()
                         f.CreateCopyB.PerformClick()
                         ' The LIKE pattern counts the original row plus the copy, whose ID starts
                         ' with EF1.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'EF1%'").Length)
                         ' The tick count gives each run a file name of its own in the temp
                         ' folder.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDEquipmentFoundation" & Date.Now.Ticks & ".xls")
                         eDPick()
                         ' Supplies the path that the report's save-file dialog returns.
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("foundation")
                             ' Rows are zero-based: the design ID header is row 4, base rail
                             ' length in feet is row 21 and the dimension text is row 26.
                             Assert.Equal("Design ID : EF1", eDSheet.GetRow(4).GetCell(0).ToString)
                             Assert.Equal(8.202, CDbl(eDSheet.GetRow(21).GetCell(1).ToString), 6)
                             Assert.Equal("2.9 x 2.4 x 3.4 Mtr.", eDSheet.GetRow(26).GetCell(1).ToString)
                         End Using
                         eDPick()
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='EF1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ABlockOfTenMetresOrMoreShowsItsDimensionToOneDecimal()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Index 1 is feet. A 40 x 40 ft block spreads the load so widely that the
                         ' depth falls under a metre.
                         f.FoundationUnitT.SelectedIndex = 1 : f.FoundationLengthT.Value = 40 : f.FoundationWidthT.Value = 40
                         f.ResultB.PerformClick()
                         ' 40 ft = 12.192 m; depth 3 x 44092 lb/(145 x 1600 ft2) = 0.5702 ft = 0.174 m.
                         Assert.Equal("YES", f.DesignPermittedTT.WatermarkText)
                         ' 12.192 m shows as 12.1 and 0.174 m as 0.1. Sizes of ten metres or more
                         ' are also cut to one decimal.
                         Assert.Equal("12.1 x 12.1 x 0.1 Mtr.", f.FoundationDimentionTT.WatermarkText)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AScratchFileOpensTheCalculationSavedIntoIt()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Yes is queued for the dialogs raised by Save.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ef2" : f.EquipmentIDT.Text = "TR-2"
                         f.SaveB.PerformClick()
                         ' Changes the width after saving, so the scratch file differs from the
                         ' stored EF2 row.
                         f.FoundationWidthT.Value = 2.8
                         f.ResultB.PerformClick()
                         Dim eDScratch As String = Nothing
                         ' eDScratch comes back holding the scratch file's path, which the open
                         ' below reads.
                         eDSaveScratchWork(f.eDSaveProject, , eDScratch)
                         f.FoundationWidthT.Value = 3.1
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         ' The open restores the 2.8 held in the file over the 3.1 just typed.
                         Assert.Equal(2.8, f.FoundationWidthT.Value)
                         ' Opening the scratch file adds no second EF2 row to the project table.
                         Assert.Single(dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Equipment Foundation Sizing").Select("[Design ID]='EF2'"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
