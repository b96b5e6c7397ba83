' Handles the saved calculations of the transformer sizing form, which sit in two tables of the
' shared project dataset: "Transformer Sizing" holds panel rows and "Transformer Sizing - Feeder
' Data" holds feeder rows, and the two are linked by the Design ID column. Report, copy and delete
' all find rows by the Design ID in the grid and act on both tables. Open and save move the form's
' panel and feeder tables to and from an XML file. Each file-based handler calls
' dradaRioOpenSaveDLG first and then reads the chosen path from eDMainF.eDOpenDlg.Tag, so the
' dialog must run before that path is used.
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar
Imports System.IO
Imports System.Xml
Imports System.Security.Permissions
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports eDControlTreeView
Imports eDTreeColumnView
Imports Microsoft.Office.Interop
Imports DevComponents.DotNetBar.Controls
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Elements
Imports dradaRio.dradaRioGlobals
Imports dradaRio.eDControlsAnimation
Imports dradaRio.eDCalculations
Imports System.Drawing.Printing.PrinterSettings
Imports dradaRio.eDGridFilter

Partial Public Class eDTransformerSizingF
    Inherits KryptonForm

    ''' <summary>
    ''' Builds an Excel report for the design in the grid's current row by writing into a fresh copy
    ''' of the template embedded in the assembly, one cell at a time.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Else
            ' An empty return means the dialog was cancelled; otherwise the chosen path is read
            ' back from the open dialog's Tag.
            If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
            ' An existing report at the path is deleted before the template is recreated there,
            ' and the handler stops if the delete fails.
            If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Threading.Thread.Sleep(500)
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Transformer Sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If
            Else
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Transformer Sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If
            End If
            ' Jet 4.0 with "Excel 8.0" opens the .xls template, and HDR=NO keeps row 1 as data, so
            ' addresses such as A1 refer to literal sheet cells.
            dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            dradaRioReportXLSConnection.Open()
            ' The connection is opened before this Try, so the Finally block closes it only once
            ' the open has succeeded.
            Try

            ' Single quotes in the Design ID are doubled so the value stays one string literal
            ' inside the DataTable.Select filter.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            If dradaRioRecordRow.Count > 0 Then
                ' Header cells sit at fixed addresses on the TRSizing sheet, and project and
                ' revision fields come from the first matching panel row.
                dradaRioReportExcelCellWrite("TRSizing", "A1", "Licensee : " & dradaRioLicenseeName)
                dradaRioReportExcelCellWrite("TRSizing", "A2", "Phone : " & dradaRioContactNo)
                dradaRioReportExcelCellWrite("TRSizing", "F2", "email : " & dradaRioEmailID)
                dradaRioReportExcelCellWrite("TRSizing", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))

                dradaRioReportExcelCellWrite("TRSizing", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
                dradaRioReportExcelCellWrite("TRSizing", "F5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
                dradaRioReportExcelCellWrite("TRSizing", "A6", "Equipment ID : " & dradaRioRecordRow(0)("Equipment ID"))
                dradaRioReportExcelCellWrite("TRSizing", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
                dradaRioReportExcelCellWrite("TRSizing", "F7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

                ' Panel rows start at sheet row 10, one row each in columns B to I; three matching
                ' panels fill rows 10, 11 and 12.
                eDCellNo = 10

                For c = 0 To dradaRioRecordRow.Count - 1
                    dradaRioReportExcelCellWrite("TRSizing", "B" & eDCellNo.ToString, dradaRioRecordRow(c)("Panel Name"))
                    dradaRioReportExcelCellWrite("TRSizing", "C" & eDCellNo.ToString, dradaRioRecordRow(c)("Panel Parent Name"))
                    dradaRioReportExcelCellWrite("TRSizing", "D" & eDCellNo.ToString, dradaRioRecordRow(c)("Connected Load (kW)"))
                    dradaRioReportExcelCellWrite("TRSizing", "E" & eDCellNo.ToString, dradaRioRecordRow(c)("Demand Load (kW)"))
                    dradaRioReportExcelCellWrite("TRSizing", "F" & eDCellNo.ToString, dradaRioRecordRow(c)("Demand Load (kVA)"))
                    dradaRioReportExcelCellWrite("TRSizing", "G" & eDCellNo.ToString, dradaRioRecordRow(c)("Demand Load (Amp)"))
                    dradaRioReportExcelCellWrite("TRSizing", "H" & eDCellNo.ToString, dradaRioRecordRow(c)("PF"))
                    dradaRioReportExcelCellWrite("TRSizing", "I" & eDCellNo.ToString, dradaRioRecordRow(c)("DF"))

                    eDCellNo += 1
                Next

            End If

            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            If dradaRioRecordRow.Count > 0 Then
                ' Feeder rows restart at row 10 but use columns K to S, so the feeder list sits
                ' beside the panel list instead of overwriting it.
                eDCellNo = 10

                For c = 0 To dradaRioRecordRow.Count - 1
                    dradaRioReportExcelCellWrite("TRSizing", "K" & eDCellNo.ToString, dradaRioRecordRow(c)("Panel Name"))
                    dradaRioReportExcelCellWrite("TRSizing", "L" & eDCellNo.ToString, dradaRioRecordRow(c)("Feeder Name"))
                    dradaRioReportExcelCellWrite("TRSizing", "M" & eDCellNo.ToString, dradaRioRecordRow(c)("Load"))
                    dradaRioReportExcelCellWrite("TRSizing", "N" & eDCellNo.ToString, dradaRioRecordRow(c)("Unit"))
                    dradaRioReportExcelCellWrite("TRSizing", "O" & eDCellNo.ToString, dradaRioRecordRow(c)("Load Type"))
                    dradaRioReportExcelCellWrite("TRSizing", "P" & eDCellNo.ToString, dradaRioRecordRow(c)("Power Factor"))
                    dradaRioReportExcelCellWrite("TRSizing", "Q" & eDCellNo.ToString, dradaRioRecordRow(c)("Starter Type"))
                    dradaRioReportExcelCellWrite("TRSizing", "R" & eDCellNo.ToString, dradaRioRecordRow(c)("Load Factor"))
                    dradaRioReportExcelCellWrite("TRSizing", "S" & eDCellNo.ToString, dradaRioRecordRow(c)("Quantity"))

                    eDCellNo += 1
                Next

            End If
            Finally
                dradaRioReportXLSConnection.Close()
            End Try
            ' Reached only if no write threw, because an exception passes through Finally and
            ' leaves the handler.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Copies every panel and feeder row of the selected design under a new Design ID after the
    ''' user confirms.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Dim eDSelectedRows() As DataRow = dradaRioProjectToolsDataSet.Tables("Transformer Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

                Randomize()
                ' Rnd returns a value in [0,1), so 900*Rnd()+100 truncated gives 100 to 999; for
                ' example 0.5 gives 550, and Design ID "T1" becomes "T1550".
                Dim eDNewDesignID As Integer = Int((999 - 100 + 1) * Rnd() + 100)
                ' A new suffix is drawn again while any panel row already has the combined ID, so
                ' the copy never reuses an existing design.
                Do While dradaRioProjectToolsDataSet.Tables("Transformer Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDNewDesignID).Replace("'", "''") & "'").Length > 0
                    eDNewDesignID = Int((999 - 100 + 1) * Rnd() + 100)
                Loop
                ' A one-slot array is reused to hold each newly added row while its values are
                ' filled in.
                ReDim dradaRioRecordRow(0)
                For Each r As DataRow In eDSelectedRows
                    ' Rows.Add() with no arguments appends an empty row, whose ItemArray is then
                    ' overwritten with the source values before Design ID is replaced.
                    dradaRioRecordRow(0) = dradaRioProjectToolsDataSet.Tables("Transformer Sizing").Rows.Add()
                    dradaRioRecordRow(0).ItemArray = r.ItemArray.ToArray()
                    dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDNewDesignID
                Next

                ' Feeder rows get the same new ID so that they stay linked to the copied panel
                ' rows.
                eDSelectedRows = dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

                For Each r As DataRow In eDSelectedRows
                    dradaRioRecordRow(0) = dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data").Rows.Add()
                    dradaRioRecordRow(0).ItemArray = r.ItemArray.ToArray()
                    dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDNewDesignID
                Next

                eDProjectCalculationRetrieve()
                ' Marks the form as changed for code that checks Me.Tag.
                Me.Tag = "Data Modified"

            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes every panel and feeder row of the selected design, and only acts when exactly one
    ''' grid row is selected.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' This looks up SelectedRows(0), while report and copy use CurrentRow.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Sizing").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
                For x = 0 To dradaRioRecordRow.Length - 1
                    ' DataRow.Delete marks the row deleted, and a row added since the last
                    ' AcceptChanges is removed at once.
                    dradaRioRecordRow(x).Delete()
                Next

                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Sizing - Feeder Data").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
                For x = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(x).Delete()
                Next
                ' The grid row is removed directly after its data rows have been deleted.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Loads a scratch-work XML file into eDPanelDataTable and eDFeederDataTable and then rebuilds
    ''' the panel tree on a fresh diagram.
    ''' </summary>
    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDTable As DataTable

        eDDataset = New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then
            Exit Sub
        End If
        Try
            Using eDScratchReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' DTD processing is prohibited, so a file that declares a DTD throws and is
                ' reported as not a calculation file.
                eDScratchReader.DtdProcessing = DtdProcessing.Prohibit

                eDDataset.ReadXml(eDScratchReader)
            End Using
            ' A file without a "Transformer Sizing" table is rejected before the diagram is
            ' cleared.
            If Not eDDataset.Tables.Contains("Transformer Sizing") Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
            eDCreateNewDiagram()
            For Each eDTable In eDDataset.Tables
                If eDTable.TableName = "Transformer Sizing" Then
                    eDPanelDataTable = New DataTable
                    ' Copy gives the form tables that belong to no DataSet, so eDDataset can be
                    ' replaced later without affecting them.
                    eDPanelDataTable = eDTable.Copy
                End If
                If eDTable.TableName = "Transformer Sizing - Feeder Data" Then
                    eDFeederDataTable = New DataTable
                    eDFeederDataTable = eDTable.Copy
                End If
            Next

            ' With fewer than two panel rows, the handler exits without building nodes and without
            ' showing the success message.
            If eDPanelDataTable.Rows.Count < 2 Then
                Exit Sub
            End If

            eDCTV.Nodes(0).IsSelected = True

            ' Row 0 is not turned into a node, and building starts under the root eDCTV.Nodes(0).
            ' Rows are handled in order, so a panel is added only if its parent's node already
            ' exists.
            For eDRow = 1 To eDPanelDataTable.Rows.Count - 1
                eDNode = eDCTV.Nodes.Find(eDPanelDataTable.Rows(eDRow)("Panel Parent Name"), True)

                If eDNode.Count > 0 Then
                    eDPanelT = New eDDevicePanel(eDPanelDataTable.Rows(eDRow)("Panel Name"))
                    eDNode(0).Nodes.Add(New CTreeNode(eDPanelDataTable.Rows(eDRow)("Panel Name"), eDPanelT))

                    eDLabelCreate(eDPanelDataTable.Rows(eDRow)("Panel Name"), eDPanelT.Left, eDPanelT.Top)

                    eDGetChildren(eDCTV)
                    ' The left padding shrinks by eDMaxNodes/2*100 for each added panel; with
                    ' eDMaxNodes at 4 it drops by 200.
                    eDCTV.Padding = New System.Windows.Forms.Padding(eDCTV.Padding.Left - ((eDMaxNodes / 2) * 100), 0, 50, 50)
                End If
            Next
        Catch ex As Exception
            ' Any failure while reading or building is reported as a wrong file type, whatever its
            ' cause.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Runs only after every row has been processed, and then shows the first tab and enables
        ' the results tab.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the form's panel and feeder tables to the chosen .eDx file as XML.
    ''' </summary>
    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        eDDataset = New DataSet

        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' An existing file is deleted and recreated empty, and WriteXml then overwrites it with
        ' the full content.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' Copies are added because a DataTable can belong to only one DataSet.
        eDDataset.Tables.Add(eDPanelDataTable.Copy)
        eDDataset.Tables.Add(eDFeederDataTable.Copy)

        ' WriteSchema embeds the table schema, so ReadXml in the open handler restores table names
        ' and column types.
        eDDataset.WriteXml(eDMainF.eDOpenDlg.Tag, XmlWriteMode.WriteSchema)

        ' Clears the extra title text and flags the form as modified.
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

End Class
