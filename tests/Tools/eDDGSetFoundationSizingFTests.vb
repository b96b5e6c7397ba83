Imports System.IO
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>
''' Checks the DG set foundation form: a block sized to carry three times the set's weight, the YES
''' verdict and dimension text, and refusal of empty input and of soil too weak for the load. It
''' also covers the project table and report path and a scratch-file round trip.
''' </summary>
Public Class eDDGSetFoundationSizingFTests
    Private Shared Function eDOpenCalculated() As dradaRio.eDDGSetFoundationSizingF
        Dim f = CType(eDOpenTool("DG Set Foundation Sizing"), dradaRio.eDDGSetFoundationSizingF)
        ' The unit indexes 0 are the ones the worked figures read as kilograms for the weight and
        ' metres for the length and width.
        f.EquipmentWeightT.Value = 50000 : f.EquipmenWeightUnitT.SelectedIndex = 0 : f.SoilBearingCapaT.Value = 3000
        f.FoundationLengthT.Value = 4 : f.FoundationWidthT.Value = 4.2 : f.FoundationUnitT.SelectedIndex = 0
        f.MinFNDDepthT.Value = 3 : f.MinFoudationDepthUnitT.SelectedIndex = 0 : f.FoundationWeightT.Value = 145
        f.ResultB.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub CalculateSizesTheBlockToThriceTheSetWeight()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' 50000 kG = 110230 lb on 13.1232 x 13.7794 ft (180.83 ft2): depth 3 x 110230/(145 x 180.83) = 12.612 ft = 3.844 m;
                         ' soil load (330690 + 110230)/180.83 = 2438.3 lb/ft2 < 3000 and depth > 3 inch: permitted.
                         Dim eDArea As Double = 4 * 3.2808 * 4.2 * 3.2808
                         ' The expected value uses the form's own factors, 2.2046 lb/kg and 3.2808
                         ' ft/m, not exact ones, so that it matches to six decimals.
                         Assert.Equal(50000 * 2.2046 * 3 / (145 * eDArea) * 0.3048, f.FoundationDepthTT.Value, 6)
                         ' The load counts the set plus the block, 1 + 3 = 4 times the set weight,
                         ' spread over the area.
                         Assert.Equal(50000 * 2.2046 * 4 / eDArea, f.LoadTT.Value, 6)
                         Assert.Equal("YES", f.DesignPermittedTT.WatermarkText)
                         ' The text cuts each figure after one decimal instead of rounding it. 4 m
                         ' becomes 13.1232 ft and converts back to 3.99995 m, shown as 3.9; 4.2 m
                         ' gives 4.19995, shown as 4.1; the 3.844 m depth shows as 3.8.
                         Assert.Equal("3.9 x 4.1 x 3.8 Mtr.", f.FoundationDimentionTT.WatermarkText)
                         Assert.True(f.SavedTabT.Enabled)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyInputAndWeakSoilThenSavesCopiesReportsDeletes()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         f.FoundationWeightT.Text = ""
                         f.ResultB.PerformClick()
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         ' A soil bearing of 2000 is below the 2438.3 lb/ft2 load, so this design
                         ' is refused.
                         f.FoundationWeightT.Value = 145 : f.SoilBearingCapaT.Value = 2000
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.ResultB.PerformClick()
                         ' The first recorded dialog text asks for a larger foundation, and the
                         ' Saved tab stays disabled.
                         Assert.Contains("Increase Foundation Dimension", eDDialogTexts(0))
                         Assert.False(f.SavedTabT.Enabled)
                         f.SoilBearingCapaT.Value = 3000
                         ' At 3000 the design passes again and can be saved.
                         f.ResultB.PerformClick()
                         Dim eDTable As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing")
                         f.DesignIDT.Text = "fd1" : f.EquipmentIDT.Text = "DG-1"
                         f.SaveB.PerformClick()
                         ' The stored Load must equal the load on screen.
                         Assert.Equal(f.LoadTT.Value, CDbl(eDTable.Select("[Design ID]='FD1'")(0)("Load")), 6)
                         Dim eDPick = Sub() f.SavedDataGridT.CurrentCell = f.SavedDataGridT.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("DesignID").Value = "FD1").Cells(0)
                         eDPick()
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'FD1%'").Length)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDDGFoundation" & Date.Now.Ticks & ".xls")
                         eDPick()
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("foundation")
                             Assert.Equal("Design ID : FD1", eDSheet.GetRow(4).GetCell(0).ToString)
                             ' Row 22, column 1 of the report repeats the dimension text.
                             Assert.Equal("3.9 x 4.1 x 3.8 Mtr.", eDSheet.GetRow(22).GetCell(1).ToString)
                         End Using
                         eDPick()
                         f.DeleteB.PerformClick()
                         Assert.Equal(0, eDTable.Select("[Design ID]='FD1'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ABlockOfTenMetresOrMoreShowsItsDimensionToOneDecimal()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         ' Unit index 1 takes the length and width as feet.
                         f.FoundationUnitT.SelectedIndex = 1 : f.FoundationLengthT.Value = 40 : f.FoundationWidthT.Value = 40
                         f.ResultB.PerformClick()
                         ' 40 ft = 12.192 m; depth 3 x 110230 lb/(145 x 1600 ft2) = 1.4254 ft = 0.434 m.
                         Assert.Equal("YES", f.DesignPermittedTT.WatermarkText)
                         ' 12.192 m shows as 12.1 and 0.434 m as 0.4, cut after one decimal like
                         ' the smaller block.
                         Assert.Equal("12.1 x 12.1 x 0.4 Mtr.", f.FoundationDimentionTT.WatermarkText)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AScratchFileOpensTheCalculationSavedIntoIt()
        eDOnUIThread(Sub()
                         Dim f = eDOpenCalculated()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "fd2" : f.EquipmentIDT.Text = "DG-2"
                         f.SaveB.PerformClick()
                         ' The width changes after FD2 is saved and is recalculated, so the
                         ' scratch file holds 4.5, not FD2's 4.2.
                         f.FoundationWidthT.Value = 4.5
                         f.ResultB.PerformClick()
                         Dim eDScratch As String = Nothing
                         ' The middle argument is left out, so the helper's default for it
                         ' applies.
                         eDSaveScratchWork(f.eDSaveProject, , eDScratch)
                         ' Width 5 is set so that reading 4.5 after the open shows the value came
                         ' from the file.
                         f.FoundationWidthT.Value = 5
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(4.5, f.FoundationWidthT.Value)
                         ' The scratch save and open leave exactly one FD2 row in the project
                         ' table.
                         Assert.Single(dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Select("[Design ID]='FD2'"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class
