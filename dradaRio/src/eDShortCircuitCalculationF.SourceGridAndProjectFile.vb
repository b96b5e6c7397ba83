' Maintains the list of fault sources in SourceDG and works out their combined short-circuit
' level. The insert, change and delete buttons edit grid rows from the input controls.
' CalculateSourceB then turns each row into a per-unit impedance on the BaseMVAT/BasekVT base and
' combines all rows in parallel into the total MVA and kA boxes. SelectSourceB carries a total
' back to the first tab, and ReportSourceB writes the rows and totals into an Excel template. The
' project buttons save and reload the diagram eDSLDDrg and tree eDSLDTree as an XML DataTable, one
' row per tree node.
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports eDTreeColumnView.Controls.Tree
Imports System
Imports System.Environment
Imports System.IO
Imports System.Data
Imports System.Xml
Imports System.Windows
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D


Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Inserts a new source row just above the selected row and fills it from the input controls.
    ''' </summary>
    Private Sub InsertSourceB_Click(sender As Object, e As EventArgs) Handles InsertSourceB.Click
        ' The grid must already hold more than one row before an insert is allowed.
        If SourceDG.RowCount <= 1 Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", SourceNameTT, SourceTypeTT, BaseMVAT, BasekVT, NoOfSourceTT) = False Then Exit Sub
        ' The insert pushes the selected row down one place, so SelectedRows(0).Index - 1 below
        ' points at the new row and not at the one the user picked.
        SourceDG.Rows.Insert(SourceDG.SelectedRows(0).Index, 1)
        SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceGT").Value = SourceNameTT.Text
        SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceTypeGT").Value = SourceTypeTT.Text
        SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceVoltageGT").Value = OpVoltageTT.Value
        ' A grid source keeps its short-circuit level in the SCL column and starts with MVAsc
        ' equal to it. Every other type stores its rating there and its transformer reactance in
        ' percent in the impedance column. All result columns are zeroed until CalculateSourceB
        ' runs.
        If SourceTypeTT.SelectedItem.ToString = "Grid" Then
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceSCLGT").Value = SCLevelTT.Value
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceImpedanceGT").Value = 0
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceQtyGT").Value = NoOfSourceTT.Value
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCReactorGT").Value = 0
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCImpedancePUGT").Value = 0
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCkAscGT").Value = 0
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCMVAscGT").Value = SCLevelTT.Value
        Else
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceSCLGT").Value = RatingTT.Value
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceImpedanceGT").Value = SubTrReactanceTT.Value
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCSourceQtyGT").Value = NoOfSourceTT.Value
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCReactorGT").Value = 0
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCImpedancePUGT").Value = 0
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCkAscGT").Value = 0
            SourceDG.Rows(SourceDG.SelectedRows(0).Index - 1).Cells("SSCMVAscGT").Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Overwrites the selected row in place with the same per-type column layout that
    ''' InsertSourceB_Click uses, so recalculation reads both kinds of row the same way.
    ''' </summary>
    Private Sub ChangeSourceB_Click(sender As Object, e As EventArgs) Handles ChangeSourceB.Click
        If SourceDG.RowCount <= 1 Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", SourceNameTT, SourceTypeTT, BaseMVAT, BasekVT, NoOfSourceTT) = False Then Exit Sub
        SourceDG.SelectedRows(0).Cells("SSCSourceGT").Value = SourceNameTT.Text
        SourceDG.SelectedRows(0).Cells("SSCSourceTypeGT").Value = SourceTypeTT.Text
        SourceDG.SelectedRows(0).Cells("SSCSourceVoltageGT").Value = OpVoltageTT.Value
        If SourceTypeTT.SelectedItem.ToString = "Grid" Then
            SourceDG.SelectedRows(0).Cells("SSCSourceSCLGT").Value = SCLevelTT.Value
            SourceDG.SelectedRows(0).Cells("SSCSourceImpedanceGT").Value = 0
            SourceDG.SelectedRows(0).Cells("SSCSourceQtyGT").Value = NoOfSourceTT.Value
            SourceDG.SelectedRows(0).Cells("SSCReactorGT").Value = 0
            SourceDG.SelectedRows(0).Cells("SSCImpedancePUGT").Value = 0
            SourceDG.SelectedRows(0).Cells("SSCkAscGT").Value = 0
            SourceDG.SelectedRows(0).Cells("SSCMVAscGT").Value = SCLevelTT.Value
        Else
            SourceDG.SelectedRows(0).Cells("SSCSourceSCLGT").Value = RatingTT.Value
            SourceDG.SelectedRows(0).Cells("SSCSourceImpedanceGT").Value = SubTrReactanceTT.Value
            SourceDG.SelectedRows(0).Cells("SSCSourceQtyGT").Value = NoOfSourceTT.Value
            SourceDG.SelectedRows(0).Cells("SSCReactorGT").Value = 0
            SourceDG.SelectedRows(0).Cells("SSCImpedancePUGT").Value = 0
            SourceDG.SelectedRows(0).Cells("SSCkAscGT").Value = 0
            SourceDG.SelectedRows(0).Cells("SSCMVAscGT").Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Removes the selected row only after the user answers Yes to the confirmation dialog.
    ''' </summary>
    Private Sub DeleteSourceB_Click(sender As Object, e As EventArgs) Handles DeleteSourceB.Click
        If SourceDG.RowCount <= 0 Then Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Data?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel") = Windows.Forms.DialogResult.Yes Then
            If SourceDG.Rows.Count > 0 Then
                SourceDG.Rows.Remove(SourceDG.SelectedRows(0))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts each row to per-unit impedance on the BaseMVAT base and writes that row's MVAsc and
    ''' kAsc. It then folds all rows together as parallel impedances. For example, with base 100
    ''' MVA, a 500 MVA grid gives 0.2 pu, and two 20 MVA units at 10% give 0.5/2 = 0.25 pu. The
    ''' parallel result is 0.2*0.25/0.45 = 0.111 pu, which is 900 MVA and about 47.24 kA at 11 kV.
    ''' </summary>
    Private Sub CalculateSourceB_Click(sender As Object, e As EventArgs) Handles CalculateSourceB.Click
        Dim eDX As Double = 0, eDZTPU As Double = 0, eDZPU As Double = 0, eDZPrev As Double = 0
        eDX = CType(BasekVT.Text, Double) * CType(BasekVT.Text, Double) / BaseMVAT.Value
        If SourceDG.RowCount <= 0 Then Exit Sub
        eDX = 0
        eDZPU = 0
        eDZPrev = 0
        For eDCount = 0 To SourceDG.RowCount - 1
            If SourceDG.Rows(eDCount).Cells("SSCSourceTypeGT").Value = "Grid" Then
                ' A grid's per-unit impedance is the base MVA divided by its fault level. Its
                ' quantity column is not applied here.
                eDZTPU = BaseMVAT.Value / SourceDG.Rows(eDCount).Cells("SSCSourceSCLGT").Value
                ' When SeriesReactorTT is checked, the reactor percentage is added as per-unit
                ' series impedance, so 5 becomes 0.05 pu.
                If SeriesReactorTT.LockUpdateChecked Then eDZTPU += SourceDG.Rows(eDCount).Cells("SSCReactorGT").Value / 100
            Else
                ' Rating divided by the per-unit reactance gives the unit's fault MVA, so this
                ' reduces to BaseMVA * Z% / 100 / Rating. Any reactor is added before the division
                ' by quantity, which treats the units as identical ones in parallel.
                eDZTPU = BaseMVAT.Value / (SourceDG.Rows(eDCount).Cells("SSCSourceSCLGT").Value / (SourceDG.Rows(eDCount).Cells("SSCSourceImpedanceGT").Value / 100))
                If SeriesReactorTT.LockUpdateChecked Then eDZTPU += SourceDG.Rows(eDCount).Cells("SSCReactorGT").Value / 100
                eDZTPU = eDZTPU / SourceDG.Rows(eDCount).Cells("SSCSourceQtyGT").Value
            End If

            SourceDG.Rows(eDCount).Cells("SSCImpedancePUGT").Value = eDZTPU
            SourceDG.Rows(eDCount).Cells("SSCMVAscGT").Value = BaseMVAT.Value / eDZTPU
            ' Fault current in kA is MVA / (sqrt(3) * kV), using the BasekVT text parsed as a
            ' Double.
            SourceDG.Rows(eDCount).Cells("SSCkAscGT").Value = BaseMVAT.Value / eDZTPU / (Math.Sqrt(3) * CType(BasekVT.Text, Double))
            ' Keeps a running parallel combination Z*Zprev/(Z+Zprev), seeded by the first row. The
            ' totals therefore reflect every row, and a zero impedance in any row would drive the
            ' total to zero.
            If eDCount > 0 Then
                eDZPU = eDZTPU * eDZPrev / (eDZTPU + eDZPrev)
                eDZPrev = eDZPU
            Else
                eDZPU = eDZTPU
                eDZPrev = eDZTPU
            End If
        Next
        TotalSourceSCMVATT.Value = BaseMVAT.Value / eDZPU
        TotalSourceSCkATT.Value = BaseMVAT.Value / eDZPU / (Math.Sqrt(3) * CType(BasekVT.Text, Double))
    End Sub
    ''' <summary>
    ''' Copies the combined result into SourceSCLevelT only when both totals are positive, that is
    ''' after a successful calculation. UnitT decides which one: "MVA" picks the MVA total, and any
    ''' other text picks kA. The form then returns to the first tab.
    ''' </summary>
    Private Sub SelectSourceB_Click(sender As Object, e As EventArgs) Handles SelectSourceB.Click
        If TotalSourceSCMVATT.Value > 0 And TotalSourceSCkATT.Value > 0 Then
            If UnitT.Text = "MVA" Then
                SourceSCLevelT.Value = TotalSourceSCMVATT.Value
            Else
                SourceSCLevelT.Value = TotalSourceSCkATT.Value
            End If
            eDTabControl.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Builds an Excel report from the embedded template at the path the save dialog leaves in
    ''' eDMainF.eDOpenDlg.Tag. Any existing file is deleted first, and the code waits half a second
    ''' before the template is written over it.
    ''' </summary>
    Private Sub ReportSourceB_Click(sender As Object, e As EventArgs) Handles ReportSourceB.Click
        If SourceDG.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Data To Initiate Report Creating Process", MessageBoxIcon.Information)
            Exit Sub
        End If

        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            System.Threading.Thread.Sleep(500)

            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Short Circuit Calculation-Source.xls", CStr(eDMainF.eDOpenDlg.Tag)) = False Then
                Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Short Circuit Calculation-Source.xls", CStr(eDMainF.eDOpenDlg.Tag)) = False Then
                Exit Sub

            End If
        End If
        ' Jet OLE DB with HDR=NO treats the first sheet row as data, which lets the writes below
        ' address fixed cells such as A1.
        dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The connection is opened before the Try, so a failed open leaves the method without
        ' reaching Finally. After a successful open, Finally closes it even if a cell write
        ' throws.
        Try
        dradaRioReportExcelCellWrite("Source", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("Source", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("Source", "F2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("Source", "A3", "Project : " & dradaRioProjectName)
        dradaRioReportExcelCellWrite("Source", "A5", "Design ID : " & DesignIDT.Text)
        dradaRioReportExcelCellWrite("Source", "F5", "Designed By : " & DesignByT.Text)
        dradaRioReportExcelCellWrite("Source", "A6", "Network ID : " & NetworkIDT.Text)
        dradaRioReportExcelCellWrite("Source", "A7", "Revision No : " & RevisionNoT.Text)
        dradaRioReportExcelCellWrite("Source", "F7", "Revision Date : " & RevisionDateT.Text)
        ' F9 holds the total MVA as calculated, and F10 holds the total kA rounded to two
        ' decimals.
        dradaRioReportExcelCellWrite("Source", "F9", TotalSourceSCMVATT.Value)
        dradaRioReportExcelCellWrite("Source", "F10", Math.Round(TotalSourceSCkATT.Value, 2))
        ' Grid rows start at sheet row 13, one sheet row per grid row. Column J is skipped, so
        ' kAsc goes to K and MVAsc to L.
        eDCellNo = 13
        For i = 0 To SourceDG.Rows.Count - 1
            dradaRioReportExcelCellWrite("Source", "B" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCSourceGT").Value)
            dradaRioReportExcelCellWrite("Source", "C" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCSourceTypeGT").Value)
            dradaRioReportExcelCellWrite("Source", "D" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCSourceVoltageGT").Value)
            dradaRioReportExcelCellWrite("Source", "E" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCSourceSCLGT").Value)
            dradaRioReportExcelCellWrite("Source", "F" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCSourceImpedanceGT").Value)
            dradaRioReportExcelCellWrite("Source", "G" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCSourceQtyGT").Value)
            dradaRioReportExcelCellWrite("Source", "H" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCReactorGT").Value)
            dradaRioReportExcelCellWrite("Source", "I" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCImpedancePUGT").Value)
            dradaRioReportExcelCellWrite("Source", "K" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCkAscGT").Value)
            dradaRioReportExcelCellWrite("Source", "L" & eDCellNo.ToString, SourceDG.Rows(i).Cells("SSCMVAscGT").Value)
            eDCellNo += 1
        Next
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Loads a saved project file. The file is accepted only if its first table carries the same
    ''' name that eDSaveProject_Click writes. The diagram, its model and the tree are then emptied
    ''' before each row is replayed through eDOpenProjectParameters.
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDDataSet As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDXMLReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' With no resolver, the reader does not fetch external entities or DTDs named in
                ' the file.
                eDXMLReader.XmlResolver = Nothing
                eDDataSet.ReadXml(eDXMLReader)
            End Using
            If eDDataSet.Tables(0).TableName = "Distribution Network Short Circuit Calculations" Then
                eDSLDDrg.Clear()
                eDModel = New Model()
                eDModel = eDSLDDrg.Model
                eDSLDDrg.Model.Elements.SetModifiable(True)
                eDSLDDrg.Model.Elements.Clear()
                eDSLDDrg.Refresh()
                eDTreeModel.Nodes.Clear()

                ' All element counters restart at 1, so loading begins from the same counter state
                ' each time rather than from values left by the previous drawing.
                eDCableMVCount = 1
                eDCableLVCount = 1
                eDOHCCount = 1
                eDBusbarCount = 1
                eDTRCount = 1
                eDCableEHVCount = 1

                For i = 0 To eDDataSet.Tables(0).Rows().Count - 1
                    eDOpenProjectParameters(eDDataSet.Tables(0).Rows(i))
                Next
                eDSLDDrg.Refresh()
                eDSLDTree.Refresh()
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information)
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub
    ''' <summary>
    ''' Writes one row per tree node into a fresh file at the chosen path. An existing file is
    ''' deleted and recreated empty first.
    ''' </summary>
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The rows go into an empty clone of the shared table, so the file holds only this
        ' calculation and nothing is added to the project data.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Distribution Network Short Circuit Calculations").Clone()
        For eDCount = 0 To eDSLDTree.AllNodes.Count - 1 Step 1
            ' Each node's Tag is cast to eDElements and placed in the shared eDCurrentElement
            ' before its new row is handed to eDSaveProjectParameters. That assignment and the
            ' call have to stay in this order.
            eDCurrentElement = CType(eDSLDTree.AllNodes(eDCount).Tag, eDElements)
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0))
        Next
        ' The clone keeps the shared table's name, which is the name eDOpenProject_Click checks
        ' when the file is loaded again.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information)
    End Sub

End Class
