Imports System.IO
Imports DevComponents.DotNetBar
Imports Xunit

''' <summary>Earthing Network Calculation (IS 3043), as a user works it.</summary>
Public Class eDEarthingNetworkCalculationFTests
    Private Shared Function eDOpen() As dradaRio.eDEarthingNetworkCalculationF
        ' Ok is set as the answer to task dialogs before the window opens.
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Return CType(eDOpenInWindow("Earthing Network Calculation"), dradaRio.eDEarthingNetworkCalculationF)
    End Function

    <Fact>
    Public Sub PipeStationsFollowTheHandCalculation()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         ' Opening shows no dialog, and Result runs on the window's default
                         ' inputs: two pipes in 25 ohm-m soil, as worked below.
                         Assert.Equal("", String.Join("|", eDDialogTexts))
                         f.ResultB.PerformClick()
                         ' one pipe (IS 3043 14.2.2): 100 x 25 / (2 pi x 300 cm) x ln(2 x 3000 / 40) = 6.64556 ohm; two in parallel 3.32278
                         Assert.Equal(3.322781, eDFind(f, "EarthingSystemResiTT").Value, 5)
                         ' 7570 / sqrt(25 x 1 s) = 1514 A/m2; 10 kA needs 6.605 m2; a pipe gives pi x 40 x 3000 x 0.95 mm2 = 0.358142 m2
                         Assert.Equal(10000 / 1514, eDFind(f, "ReqdHDATT").Value, 9)
                         ' Two pipes give 2 x 0.358142 = 0.716283 m2, below the 6.605 m2 required,
                         ' and 3.32 ohm is above the 1 ohm used in the pipe count, so the scheme
                         ' fails.
                         Assert.Equal(0.716283, eDFind(f, "EarthingSystemHDATT").Value, 5)
                         ' The verdict is shown as the watermark of EarthingSchemeTT, not as its
                         ' text.
                         Assert.Contains("NOT Acceptable", eDFind(f, "EarthingSchemeTT").WatermarkText)
                         ' the pipe fly-out offers max(ceil(6.64556 / 1 ohm), ceil(6.605 / 0.358142)) = 19 pipes
                         f.PipeSB.PerformClick()
                         f.ResultB.PerformClick()
                         Assert.Equal(19, eDFind(f, "PipeNoOfPitsT").Value)
                         ' With 19 pipes, 6.645561 / 19 = 0.34977 ohm, and 19 x 0.358142 = 6.805
                         ' m2 covers the 6.605 m2 required, so both checks pass.
                         Assert.Equal(6.645561 / 19, eDFind(f, "EarthingSystemResiTT").Value, 6)
                         Assert.Equal("Overall Earthing Scheme Is Acceptable", eDFind(f, "EarthingSchemeTT").WatermarkText)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub BuriedConductorsSaveReportCopyDeleteAndNothingToCalculateIsRefused()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         ' Excluding the pipe leaves no electrode at all, so Result is refused
                         ' through a task dialog.
                         f.PipeIncludeCB.PerformClick()
                         f.ResultB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("No Data To Calculate"))
                         ' PECBGAdd opens the buried-conductor fly-out and PECBGAddB adds a row
                         ' from its default entries, the 8 mm rod worked through below.
                         f.PECBGAdd.PerformClick()
                         f.PECBGAddB.PerformClick()
                         ' 8 mm rod (50.3 sq mm, d = 8.0027 mm), 100 m, two conductors:
                         ' 100 x 25 / (2 pi x 10000 cm) x ln(4 x 10000 / (2 x 0.80027)) / 2 = 0.201456 ohm
                         Assert.Equal(0.201456, CDbl(f.PECBGDataGrid.Rows(0).Cells("PECBGResistanceGT").Value), 6)
                         f.ResultB.PerformClick()
                         ' With the pipe out and only this conductor, the system resistance equals
                         ' the conductor's own.
                         Assert.Equal(0.201456, eDFind(f, "EarthingSystemResiTT").Value, 6)
                         eDFind(f, "PECNBResiAt20T").Value = 1.724
                         f.AddPECNB.PerformClick()
                         ' CalculatePECNB fills the above-ground total that Result then adds to
                         ' the buried side.
                         f.CalculatePECNB.PerformClick()
                         f.ResultB.PerformClick()
                         ' above ground: 1.724 x 100 / 1e6 x 100 m / 50.3 sq mm / 2 = 1.71372e-4 ohm, in series with the buried rod
                         Assert.Equal(0.000171372, eDFind(f, "PECNBOverAllResistanceTT").Value, 9)
                         ' Series sum: 0.201456 + 0.000171372 = 0.201627 ohm, checked to six
                         ' decimals.
                         Assert.Equal(0.201456 + 0.000171372, eDFind(f, "EarthingSystemResiTT").Value, 6)
                         f.DesignIDT.Text = "EN1" : f.EquipmentIDT.Text = "SS-1"
                         f.SaveB.PerformClick()
                         Dim eDTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation")
                         Dim eDRows = eDTable.Select("[Design ID]='EN1'")
                         ' one row a buried conductor, and one more with no conductor, as the save writes them
                         Assert.Equal(2, eDRows.Length)
                         Assert.Equal(0.201456, CDbl(eDRows(0)("Ground Resistance")), 6)
                         eDSelectSaved(f.SavedDataGridT, "EN1")
                         f.DesignIDT.Text = ""
                         ' 60 is typed after the save, so Open must bring back the stored 25.
                         eDFind(f, "SoilResistivityT").Value = 60
                         f.OpenB.PerformClick()
                         Assert.Equal("EN1", f.DesignIDT.Text)
                         Assert.Equal(25, eDFind(f, "SoilResistivityT").Value)
                         ' Opened and not edited: closing has nothing to ask.
                         Assert.Equal("", f.TextExtra)
                         ' The pipe was saved left out: one click includes it again and opens its inputs.
                         f.PipeIncludeCB.PerformClick()
                         ' Including the pipe again turns on PipeNoOfPitsT.
                         Assert.True(eDFind(f, "PipeNoOfPitsT").Enabled)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDNetwork" & Guid.NewGuid().ToString("N") & ".xls")
                         eDAnswerFileDialog(eDFile)
                         ' The report writes buried and above-ground conductors to separate
                         ' sheets; sheet row 12 lists the rod in column A, with its buried
                         ' resistance in column G.
                         f.ReportB.PerformClick()
                         Dim eDSheet = eDReportSheet(eDFile, "BURIED")
                         Assert.Equal("ROD", eDSheet.GetRow(11).GetCell(0).ToString())
                         Assert.Equal(0.201456, CDbl(eDSheet.GetRow(11).GetCell(6).ToString()), 6)
                         Assert.Equal("ROD", eDReportSheet(eDFile, "NON-BURIED").GetRow(11).GetCell(0).ToString())
                         ' Yes answers the copy prompt and stays set for the delete below, so both
                         ' EN1 rows are removed there.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.CreateCopyB.PerformClick()
                         ' Both EN1 rows are copied under a new ID that starts with EN1.
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'EN1*' AND [Design ID] <> 'EN1'").Length)
                         eDSelectSaved(f.SavedDataGridT, "EN1")
                         f.DeleteB.PerformClick()
                         Assert.Empty(eDTable.Select("[Design ID]='EN1'"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AMeshReportsTheWidthAndThicknessOfItsStrip()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         f.MeshIncludeCB.PerformClick()
                         ' Including the mesh and picking the 50x6MM strip by its list text gives
                         ' the report a strip size to split into width and thickness.
                         eDPick(eDFind(f, "MeshSizeT"), "50x6MM")
                         f.ResultB.PerformClick()
                         f.DesignIDT.Text = "EN2" : f.EquipmentIDT.Text = "SS-2"
                         f.SaveB.PerformClick()
                         ' The design is saved and selected, so the report is made from the stored
                         ' design.
                         eDSelectSaved(f.SavedDataGridT, "EN2")
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDNetwork" & Guid.NewGuid().ToString("N") & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         ' the 50x6MM strip: width 50 mm (C60), thickness 6 mm (C61)
                         Dim eDSheet = eDReportSheet(eDFile, "ES")
                         Assert.Equal("50", eDSheet.GetRow(59).GetCell(2).ToString())
                         Assert.Equal("6", eDSheet.GetRow(60).GetCell(2).ToString())
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheAboveGroundConductorCountIsTheOneEnteredForIt()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         eDFind(f, "PECNBResiAt20T").Value = 1.724
                         f.AddPECNB.PerformClick()
                         ' Only row 0 is selected, so Change and Insert act on it.
                         f.PECNBDataGrid.ClearSelection()
                         f.PECNBDataGrid.Rows(0).Selected = True
                         ' Change: four conductors, 1.724 x 100 / 1e6 x 100 m / 50.3 sq mm / 4 = 8.5686e-5 ohm
                         eDFind(f, "PECNBNoOfConductorT").Value = 4
                         ' Change rewrites the selected row from the current entries: four
                         ' conductors divide the one-conductor 3.42744e-4 ohm by 4.
                         f.ChangePECNB.PerformClick()
                         Assert.Equal(4, CDbl(f.PECNBDataGrid.Rows(0).Cells("PECNBNoofPECGT").Value))
                         Assert.Equal(0.0000856858, CDbl(f.PECNBDataGrid.Rows(0).Cells("PECNBResistanceGT").Value), 9)
                         ' Insert: one conductor, in a new row before the selected one
                         eDFind(f, "PECNBNoOfConductorT").Value = 1
                         ' Insert builds a new row from the entries, now one conductor, and puts
                         ' it above the selection, pushing the four-conductor row to index 1.
                         f.InsertPECNB.PerformClick()
                         Assert.Equal(2, f.PECNBDataGrid.Rows.Count)
                         Assert.Equal(1, CDbl(f.PECNBDataGrid.Rows(0).Cells("PECNBNoofPECGT").Value))
                         ' with no row selected, Insert and Change leave the grid as it is
                         f.PECNBDataGrid.ClearSelection()
                         f.InsertPECNB.PerformClick()
                         f.ChangePECNB.PerformClick()
                         Assert.Equal(2, f.PECNBDataGrid.Rows.Count)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchWorkHoldsTheCalculationAloneAndOpensAgain()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         ' Result runs on the default inputs, and the design is saved as EN3.
                         f.ResultB.PerformClick()
                         f.DesignIDT.Text = "EN3" : f.EquipmentIDT.Text = "SS-3"
                         f.SaveB.PerformClick()
                         Dim eDTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Earthing Network Calculation")
                         ' The EN3 row count is kept so the scratch save can be shown not to
                         ' change it.
                         Dim eDStored As Integer = eDTable.Select("[Design ID]='EN3'").Length
                         f.DesignIDT.Text = "EN4"
                         ' the file holds this calculation alone, and the project's table is left as it was
                         Dim eDScratch As String = Nothing
                         ' The table-name argument is left out, so eDSaveScratchWork's default
                         ' applies; eDScratch receives the file's path for the reopen below.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, , eDScratch)
                         ' Every row in the file carries EN4, the ID typed after saving EN3.
                         Assert.All(eDSaved.Tables(0).Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal("EN4", r("Design ID")))
                         Assert.Equal(eDStored, eDTable.Select("[Design ID]='EN3'").Length)
                         Assert.Empty(eDTable.Select("[Design ID]='EN4'"))
                         ' 60 is typed after the scratch save, so the reopen must bring back 25
                         ' from the file.
                         eDFind(f, "SoilResistivityT").Value = 60
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal("EN4", f.DesignIDT.Text)
                         Assert.Equal(25, eDFind(f, "SoilResistivityT").Value)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
