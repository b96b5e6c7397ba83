Imports System.IO
Imports DevComponents.DotNetBar
Imports Xunit

''' <summary>Earth Resistivity Measurement Method (Wenner, eight directions), as a user works it.</summary>
Public Class eDEarthResistivityCalculationFTests
    ''' <summary>
    ''' Ok is set as the answer to task dialogs before opening; the first test checks that opening
    ''' itself shows no dialog text.
    ''' </summary>
    Private Shared Function eDOpen() As dradaRio.eDEarthResistivityCalculationF
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Return CType(eDOpenInWindow("Earth Resistivity Measurement Method"), dradaRio.eDEarthResistivityCalculationF)
    End Function

    ''' <summary>Fills the direction fly-out with one spacing and its eight readings and adds them.</summary>
    Private Shared Sub eDAddSpacing(ByVal f As dradaRio.eDEarthResistivityCalculationF, ByVal eDSpacing As Double, ByVal ParamArray eDReadings As Double())
        ' DirectionADDB commits the fly-out; eDReadings must hold at least eight values, one per
        ' control in eDNames, or the loop runs past the array's end.
        f.AddDataBS.PerformClick()
        eDFind(f, "DistanceT").Value = eDSpacing
        ' The names run clockwise from North, so each reading sits beside its neighbouring
        ' directions, the pairs the averaging multiplies.
        Dim eDNames = {"NorthT", "NorthEastT", "EastT", "SouthEastT", "SouthT", "SouthWestT", "WestT", "NorthWestT"}
        For eDIndex As Integer = 0 To 7
            eDFind(f, eDNames(eDIndex)).Value = eDReadings(eDIndex)
        Next
        f.DirectionADDB.PerformClick()
    End Sub

    <Fact>
    Public Sub EightDirectionsAtTwoSpacingsFollowTheHandCalculation()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         Assert.Equal("", String.Join("|", eDDialogTexts))
                         ' Result with no spacing yet is refused through a task dialog, not
                         ' through the fly-out message used for empty inputs.
                         f.ResultB.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Add Direction for Calculation."))
                         eDAddSpacing(f, 2, 10, 12, 11, 9, 10, 12, 11, 9)
                         ' rho = 6.28 x 2 m x R: 125.6, 150.72, 138.16, 113.04, ...; sqrt(sum(rho_i rho_i+1 / (2 sqrt 2)) / pi) = 125.1343
                         Assert.Equal(150.72, CDbl(f.DirectionDataGridIP.Rows(0).Cells("NorthEastGT").Value), 9)
                         Assert.Equal(125.134338, CDbl(f.DirectionDataGridIP.Rows(0).Cells("AvrgResistanceGT").Value), 5)
                         ' Eight equal readings make every pair product the same, so this
                         ' spacing's average has the closed form given below.
                         eDAddSpacing(f, 4, 20, 20, 20, 20, 20, 20, 20, 20)
                         f.ResultB.PerformClick()
                         ' uniform 502.4 ohm-m: sqrt(8 x 502.4^2 / (2 sqrt 2) / pi) = 476.7022; the average of both spacings
                         Assert.Equal(2, f.DirectionDataGridOP.Rows.Count)
                         Assert.Equal((125.134338 + 476.702239) / 2, eDFind(f, "AveragrResistanceTT").Value, 4)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub SaveReportCopyAndDeleteReachTheProjectTableAndAnEmptySpacingIsRefused()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         ' Adding from an empty fly-out is refused: the message goes to the main
                         ' window's fly-out text and no row is added.
                         f.AddDataBS.PerformClick()
                         f.DirectionADDB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         Assert.Equal(0, f.DirectionDataGridIP.Rows.Count)
                         eDAddSpacing(f, 2, 10, 12, 11, 9, 10, 12, 11, 9)
                         eDAddSpacing(f, 4, 20, 20, 20, 20, 20, 20, 20, 20)
                         f.ResultB.PerformClick()
                         f.DesignIDT.Text = "er1" : f.EquipmentIDT.Text = "YARD-1"
                         f.SaveB.PerformClick()
                         Dim eDTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method")
                         Dim eDRows = eDTable.Select("[Design ID]='ER1'")
                         ' one row a spacing, each with the average of all spacings
                         Assert.Equal(2, eDRows.Length)
                         ' Row 0 is the 2 m spacing, whose own average is stored in Resistance.
                         Assert.Equal(125.134338, CDbl(eDRows(0)("Resistance")), 5)
                         Assert.Equal((125.134338 + 476.702239) / 2, CDbl(eDRows(1)("Average Value of Resistance")), 4)
                         ' The ID box and input grid are cleared first, so Open must bring the ID
                         ' and both spacings back from the project table.
                         eDSelectSaved(f.SavedDataGridT, "ER1")
                         f.DesignIDT.Text = ""
                         f.DirectionDataGridIP.Rows.Clear()
                         f.OpenB.PerformClick()
                         Assert.Equal("ER1", f.DesignIDT.Text)
                         Assert.Equal(2, f.DirectionDataGridIP.Rows.Count)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDSoil" & Guid.NewGuid().ToString("N") & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Dim eDSheet = eDReportSheet(eDFile, "SOIL RESISTIVITY")
                         ' NPOI indices are zero-based: row 11, cell 2 is sheet row 12, column C,
                         ' holding a 12 ohm reading of the 2 m spacing; row 31, cell 1 holds the 4
                         ' m spacing's 502.4 ohm-m, 6.28 x 4 x 20.
                         Assert.Equal(12, CDbl(eDSheet.GetRow(11).GetCell(2).ToString()))
                         Assert.Equal(502.4, CDbl(eDSheet.GetRow(31).GetCell(1).ToString()), 9)
                         ' The overall mean sits in sheet row 92, column D.
                         Assert.Equal((125.134338 + 476.702239) / 2, CDbl(eDSheet.GetRow(91).GetCell(3).ToString()), 4)
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.CreateCopyB.PerformClick()
                         ' both spacings are copied
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'ER1*' AND [Design ID] <> 'ER1'").Length)
                         eDSelectSaved(f.SavedDataGridT, "ER1")
                         ' A No answer cancels the delete, so both ER1 rows remain; the Yes answer
                         ' then lets the second click remove them.
                         eDAnswerDialogs(eTaskDialogResult.No)
                         f.DeleteB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID]='ER1'").Length)
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DeleteB.PerformClick()
                         Assert.Empty(eDTable.Select("[Design ID]='ER1'"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub InsertWithNoSpacingSelectedLeavesTheGridAsItIs()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         eDAddSpacing(f, 2, 10, 12, 11, 9, 10, 12, 11, 9)
                         ' With nothing selected in the input grid, the insert fly-out's button
                         ' has no row to insert before and adds nothing.
                         f.DirectionDataGridIP.ClearSelection()
                         f.InsertDataBS.PerformClick()
                         f.DirectionInsertB.PerformClick()
                         Assert.Equal(1, f.DirectionDataGridIP.Rows.Count)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ADesignWithoutRemarksOpensAndScratchWorkHoldsTheCalculationAlone()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         eDAddSpacing(f, 2, 10, 12, 11, 9, 10, 12, 11, 9)
                         eDAddSpacing(f, 4, 20, 20, 20, 20, 20, 20, 20, 20)
                         f.ResultB.PerformClick()
                         f.DesignIDT.Text = "er2" : f.EquipmentIDT.Text = "YARD-2"
                         f.SaveB.PerformClick()
                         Dim eDTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Earth Resistivity Measurement Method")
                         ' a stored design with no remarks opens with an empty Remarks box
                         For Each eDRow In eDTable.Select("[Design ID]='ER2'")
                             ' Remarks is cleared to DBNull directly in the project table, on both
                             ' ER2 rows.
                             eDRow("Remarks") = DBNull.Value
                         Next
                         ' Text left in RemarksT shows that Open empties the box rather than
                         ' keeping what was there.
                         f.RemarksT.Text = "another design's remarks"
                         eDSelectSaved(f.SavedDataGridT, "ER2")
                         f.OpenB.PerformClick()
                         Assert.Equal("", f.RemarksT.Text)
                         Assert.Equal(2, f.DirectionDataGridIP.Rows.Count)
                         ' scratch work: the file holds this calculation's two spacings alone, and the project's table is left as it was
                         f.DesignIDT.Text = "ER3"
                         Dim eDScratch As String = Nothing
                         ' The table-name argument is left out, so its default applies; the file's
                         ' first table holds one row per spacing.
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, , eDScratch)
                         Assert.Equal(2, eDSaved.Tables(0).Rows.Count)
                         Assert.Equal(2, eDTable.Select("[Design ID]='ER2'").Length)
                         Assert.Empty(eDTable.Select("[Design ID]='ER3'"))
                         ' Clearing the grid makes the reopen restore both spacings from the
                         ' scratch file, with the 2 m average intact.
                         f.DirectionDataGridIP.Rows.Clear()
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal("ER3", f.DesignIDT.Text)
                         Assert.Equal(2, f.DirectionDataGridIP.Rows.Count)
                         Assert.Equal(125.134338, CDbl(f.DirectionDataGridIP.Rows(0).Cells("AvrgResistanceGT").Value), 5)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
