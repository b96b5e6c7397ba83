Imports System.IO
Imports System.Reflection
Imports DevComponents.DotNetBar
Imports NPOI.HSSF.UserModel
Imports Xunit

''' <summary>Earthing Conductor Costing, as a user works it.</summary>
Public Class eDCostCalculationFTests
    Private Shared Function eDOpen() As dradaRio.eDCostCalculationF
        eDStartBehindLicence()
        eDAnswerDialogs(eTaskDialogResult.Ok)
        Return CType(eDOpenInWindow("Earthing Conductor Costing"), dradaRio.eDCostCalculationF)
    End Function

    Private Shared Sub eDMember(ByVal f As dradaRio.eDCostCalculationF, ByVal eDShape As String, ByVal eDSize As String, ByVal eDMaterial As String)
        eDPick(f.ShapeT, eDShape) : eDPick(f.DesignationT, eDSize) : eDPick(f.MaterialT, eDMaterial)
        f.LengthT.Value = 10 : f.QtyT.Value = 2
        f.SGAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub SteelStripAndAluminiumAngleWeighAsTheLibrarySays()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         Assert.Equal("", String.Join("|", eDDialogTexts))
                         eDMember(f, "STRIP", "20x3MM", "STEEL")
                         ' 60 sq mm x 1e-6 x 7850 kg/m3 = 0.471 kg/m; x 10 m x 2 = 9.42 kg
                         Assert.Equal("", String.Join("|", eDDialogTexts))
                         Assert.Equal(0.471, f.WeightT.Value, 6)
                         Assert.Equal(9.42, f.GrossWeightT.Value, 6)
                         eDMember(f, "ANGLE", "ISA 25x25x3", "AL")
                         ' 1.1 kg/m of steel x 2710 / 7850 = 0.37975 kg/m; x 20 = 7.5949 kg
                         Assert.Equal(1.1 * 2710 / 7850, f.WeightT.Value, 6)
                         f.ResultB.PerformClick()
                         Assert.Equal(9.42 + 22 * 2710 / 7850, f.TotalWeightT.Value, 6)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub SaveReportCopyAndDeleteReachTheProjectTableAndEmptyInputsAreRefused()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         f.LengthT.Value = 0
                         f.SGAdd.PerformClick()
                         Assert.Equal(0, f.eMemberDataGrid.Rows.Count)
                         Assert.Equal("Null Paramter Is Not Allowed", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         eDMember(f, "STRIP", "20x3MM", "STEEL")
                         f.ResultB.PerformClick()
                         f.SaveB.PerformClick()
                         Assert.Equal("Enter Valid Project Details", dradaRio.My.MyProject.Forms.eDMainF.eDFlyTextBody.Text)
                         f.DesignIDT.Text = "ec1" : f.EquipmentIDT.Text = "EQ-1"
                         f.SaveB.PerformClick()
                         Dim eDTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing")
                         Assert.Equal(9.42, CDbl(eDTable.Select("[Design ID]='EC1'").Single()("Total Cost")), 6)
                         eDSelectSaved(f.SavedDataGridT, "EC1")
                         f.DesignIDT.Text = "" : f.eMemberDataGrid.Rows.Clear()
                         f.OpenB.PerformClick()
                         Assert.Equal("EC1", f.DesignIDT.Text)
                         Assert.Equal("20x3MM", f.eMemberDataGrid.Rows.Cast(Of DataGridViewRow)().Single().Cells("SDesignationGT").Value)
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDCost" & Guid.NewGuid().ToString("N") & ".xls")
                         eDAnswerFileDialog(eDFile)
                         f.ReportB.PerformClick()
                         Dim eDSheet = eDReportSheet(eDFile, "Calculation")
                         Assert.Equal("STEEL", eDSheet.GetRow(11).GetCell(0).ToString())
                         Assert.Equal(9.42, CDbl(eDSheet.GetRow(11).GetCell(7).ToString()), 6)
                         Assert.Equal("Design ID : EC1", eDSheet.GetRow(4).GetCell(0).ToString())
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.CreateCopyB.PerformClick()
                         Assert.Equal(2, eDTable.Select("[Design ID] LIKE 'EC1*'").Length)
                         eDSelectSaved(f.SavedDataGridT, "EC1")
                         f.DeleteB.PerformClick()
                         Assert.Empty(eDTable.Select("[Design ID]='EC1'"))
                         Assert.Single(eDTable.Select("[Design ID] LIKE 'EC1*'"))
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject)
                         Assert.Equal("STRIP", eDSaved.Tables("Earthing Conductor Costing").Select("[Design ID]='EC1'").Single()("PEC Shape"))
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub CreateCopyCopiesEveryMember()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         eDMember(f, "STRIP", "20x3MM", "STEEL") : eDMember(f, "ANGLE", "ISA 25x25x3", "AL")
                         f.ResultB.PerformClick()
                         f.DesignIDT.Text = "ec2" : f.EquipmentIDT.Text = "EQ-2"
                         f.SaveB.PerformClick()
                         eDSelectSaved(f.SavedDataGridT, "EC2")
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.CreateCopyB.PerformClick()
                         ' two members, two rows: the copy has both
                         Assert.Equal(2, dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Earthing Conductor Costing").Select("[Design ID] LIKE 'EC2*' AND [Design ID] <> 'EC2'").Length)
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ScratchFileHoldsThisCalculationAloneAndLeavesTheProjectTable()
        eDOnUIThread(Sub()
                         Dim f = eDOpen()
                         eDMember(f, "STRIP", "20x3MM", "STEEL") : eDMember(f, "ANGLE", "ISA 25x25x3", "AL")
                         f.ResultB.PerformClick()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         f.DesignIDT.Text = "ec3" : f.EquipmentIDT.Text = "EQ-3"
                         f.SaveB.PerformClick()
                         f.DesignIDT.Text = "EC4"
                         ' the project's table is left as it was; the file holds this calculation's two members alone
                         Dim eDScratch As String = Nothing
                         Dim eDSaved As DataSet = eDSaveScratchWork(f.eDSaveProject, "Earthing Conductor Costing", eDScratch)
                         Assert.Equal({"EC4", "EC4"}, eDSaved.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) r("Design ID").ToString()))
                         ' opened over the two members on screen, the file's two members take their place
                         eDOpenScratchWork(f.eDOpenProject, eDScratch)
                         Assert.Equal(2, f.eMemberDataGrid.Rows.Count)
                         ' the file is let go once read, so another program can open it to write
                         Using eDWriter As New FileStream(eDScratch, FileMode.Open, FileAccess.ReadWrite, FileShare.None) : End Using
                         f.TextExtra = "" : f.Close()
                     End Sub)
    End Sub
End Class

''' <summary>Answers the program's Save dialog with a file name, as a user types it and clicks Save.</summary>
Friend Module eDEarthingTestDialogs
    ''' <summary>Opens a tool with the user's option "Open Tools In New Window" (no project page is open to hold a tab).</summary>
    Friend Function eDOpenInWindow(ByVal eDTool As String) As Form
        eDStartBehindLicence()
        eDDialogTexts.Clear()
        ' Lists in library order, as after a fresh start (the IS 3043 conductor tools sort this view by shape and area).
        dradaRio.dradaRioGlobals.dradaRioLibraryDataSet.Tables("ES Earthing Data").DefaultView.Sort = ""
        dradaRio.My.MyProject.Forms.eDMainF.eDTabSelectionT.Text = "Open Tools In New Window"
        Return eDOpenTool(eDTool)
    End Function


    Friend Sub eDPick(ByVal eDCombo As ComboBox, ByVal eDText As String)
        For eDIndex As Integer = 0 To eDCombo.Items.Count - 1
            If eDCombo.Items(eDIndex).ToString() = eDText Then eDCombo.SelectedIndex = eDIndex : Return
        Next
        Throw New ArgumentException(eDText & " is not offered")
    End Sub

    ''' <summary>Selects the saved calculation of that Design ID in a Saved tab's grid, as a click on its row does.</summary>
    Friend Sub eDSelectSaved(ByVal eDGrid As DataGridView, ByVal eDDesignID As String)
        For Each eDRow As DataGridViewRow In eDGrid.Rows
            If Convert.ToString(eDRow.Cells("DesignID").Value) = eDDesignID Then
                eDGrid.ClearSelection()
                eDGrid.CurrentCell = eDRow.Cells("DesignID")
                eDRow.Selected = True
                Return
            End If
        Next
        Throw New ArgumentException(eDDesignID & " is not saved")
    End Sub

    ''' <summary>A control of a form by its name (for the controls a form keeps Private, wherever they are shown).</summary>
    Friend Function eDFind(ByVal eDForm As Form, ByVal eDName As String) As Object
        Return eDForm.GetType().GetProperty(eDName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(eDForm)
    End Function

    Friend Function eDReportSheet(ByVal eDFile As String, ByVal eDSheet As String) As NPOI.SS.UserModel.ISheet
        Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
            Return New HSSFWorkbook(eDStream).GetSheet(eDSheet)
        End Using
    End Function
End Module
