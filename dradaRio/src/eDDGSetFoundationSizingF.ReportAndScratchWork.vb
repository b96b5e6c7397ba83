' Handlers for the foundation sizing form's saved-calculations grid and its scratch-work files.
' Report copies an Excel template out of an embedded resource and writes the selected saved record
' into fixed cells through an OLE DB connection held in a shared field. Copy and Delete act on
' rows of the "DG Set Foundation Sizing" table in the shared project data set, found by the grid's
' DesignID cell, and set the form's Tag to "Data Modified". Save and Open carry one calculation
' through an XML file, and every handler reads the chosen path from eDMainF.eDOpenDlg.Tag after
' dradaRioOpenSaveDLG returns a non-empty value.
Imports Crainiate.Diagramming
Imports System.IO
Imports System.Data.OleDb


Partial Public Class eDDGSetFoundationSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return from the dialog is treated as cancel, and nothing is written.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        ' An existing report file is deleted and the template extracted again, so each report
        ' starts from a blank template; if the delete fails the handler stops before touching the
        ' file.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-DG foundation.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-DG foundation.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        End If
        ' HDR=NO makes Jet treat row 1 as data, not column names, so cells such as A1 can be
        ' written. The connection is opened before the Try, and Finally closes it even when a
        ' lookup or cell write throws.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try

        ' Single quotes are doubled so the ID stays one literal inside the Select filter;
        ' appending "" turns the cell value into a string. Only element 0 is used, so an ID with
        ' no match throws here, after which Finally closes the connection.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")

        dradaRioReportExcelCellWrite("foundation", "A1", "Licensee : " + dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("foundation", "A2", "Phone : " + dradaRioContactNo)
        dradaRioReportExcelCellWrite("foundation", "C2", "email : " + dradaRioEmailID)
        dradaRioReportExcelCellWrite("foundation", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("foundation", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("foundation", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("foundation", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("foundation", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("foundation", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))


        ' Values sit in column B, with a unit in column C beside its value where the record has
        ' one.
        dradaRioReportExcelCellWrite("foundation", "B9", dradaRioRecordRow(0)("Equipment Name"))
        dradaRioReportExcelCellWrite("foundation", "B10", dradaRioRecordRow(0)("Equipment Weight"))
        dradaRioReportExcelCellWrite("foundation", "C10", dradaRioRecordRow(0)("Equipment Weight Unit"))
        dradaRioReportExcelCellWrite("foundation", "B11", dradaRioRecordRow(0)("Nature of Soil"))
        dradaRioReportExcelCellWrite("foundation", "B12", dradaRioRecordRow(0)("Soil Bearing Capacity"))
        dradaRioReportExcelCellWrite("foundation", "B13", dradaRioRecordRow(0)("Foundation Type"))
        dradaRioReportExcelCellWrite("foundation", "B14", dradaRioRecordRow(0)("Foundation Length"))
        dradaRioReportExcelCellWrite("foundation", "C14", dradaRioRecordRow(0)("Foundation Unit"))
        dradaRioReportExcelCellWrite("foundation", "B15", dradaRioRecordRow(0)("Foundation Width"))
        dradaRioReportExcelCellWrite("foundation", "B16", dradaRioRecordRow(0)("Min Foundation Depth"))
        dradaRioReportExcelCellWrite("foundation", "C16", dradaRioRecordRow(0)("Min Foundation Depth Unit"))
        dradaRioReportExcelCellWrite("foundation", "B17", dradaRioRecordRow(0)("Foundation Weight"))

        ' Rows 19 to 24 receive the stored result columns as they are; no calculation is repeated
        ' here.
        dradaRioReportExcelCellWrite("foundation", "B19", dradaRioRecordRow(0)("Equipment Weight LBS"))
        dradaRioReportExcelCellWrite("foundation", "B20", dradaRioRecordRow(0)("Foundation Depth"))
        dradaRioReportExcelCellWrite("foundation", "B21", dradaRioRecordRow(0)("Minimum Foundation Depth Required"))
        dradaRioReportExcelCellWrite("foundation", "B22", dradaRioRecordRow(0)("Load"))
        dradaRioReportExcelCellWrite("foundation", "B23", dradaRioRecordRow(0)("Foundation Dimension"))
        dradaRioReportExcelCellWrite("foundation", "B24", dradaRioRecordRow(0)("Design Suggestion"))
        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        ' Reached only when every write succeeded; an exception leaves the handler after the
        ' connection is closed, so no success message appears.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        ' Rnd returns a value in [0, 1), so Int(900 * Rnd() + 100) ranges from 100 to 999; for
        ' example Rnd 0.5 gives 550.
        Randomize()
        Dim eDRandom As Integer = CInt(Int(900 * Rnd() + 100))
        ' New suffixes are drawn until the grid ID joined to the suffix matches no existing Design
        ' ID, e.g. "D1" and 550 give "D1550". The suffix is picked before the user confirms.
        Do While dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandom, "'", "''") & "'").Length > 0
            eDRandom = CInt(Int(900 * Rnd() + 100))
        Loop

        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
            ' Rows.Add() with no arguments appends an empty row to the shared table, which then
            ' receives the copied values.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Rows.Add()}
            ' The ItemArray copy brings over every column, the old Design ID included, which the
            ' next line replaces.
            dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0).ItemArray.ToArray()
            dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandom

            eDProjectCalculationRetrieve()
            ' Marks the form as holding unsaved data changes.
            Tag = "Data Modified"
        End If
    End Sub

    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        ' Delete needs exactly one selected grid row; the lookup below uses the current row.
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            ' Same escaped lookup as the report; the first matching row is deleted in the data set
            ' and the selected row is removed from the grid directly.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
            dradaRioRecordRow(0).Delete()
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
            Tag = "Data Modified"
        End If
    End Sub

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDProjectStreamXml As New DataSet

        ' The open dialog filters for .eDx scratch-work files; cancelling leaves the form
        ' unchanged.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try
            ' DTD processing is prohibited, so a file with a DTD throws while reading and ends in
            ' the catch below with the same message.
            Using objeDTextReader As New System.Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            objeDTextReader.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            eDProjectStreamXml.ReadXml(objeDTextReader)
            End Using
            ' Only the first table and its last row are used. A file with no tables or no rows
            ' throws and reaches the same message.
            If eDProjectStreamXml.Tables(0).TableName = "DG Set Foundation Sizing" Then
                ' The saved row's values are handed to eDOpenProjectParameters.
                eDOpenProjectParameters(eDProjectStreamXml.Tables(0).Rows(eDProjectStreamXml.Tables(0).Rows.Count - 1))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            ' Any read or parse failure, and any exception from eDOpenProjectParameters, shows the
            ' same not-a-calculation message.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' After a successful open, TextExtra is cleared, the first tab is shown and the results
        ' tab is enabled.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub


    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' The target file is deleted if present and recreated empty; Close releases the handle
        ' that File.Create returns before WriteXml opens the path again.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If


        ' The row is added to a copy of the table's structure, so WriteXml below writes only this
        ' calculation and the shared table is left as it was. The open handler checks this table
        ' name and reads back the last row.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("DG Set Foundation Sizing").Clone()
        ' The new row is filled by eDSaveProjectParameters, which is passed that row.
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' WriteXml writes the clone's single row under the table name that the open handler
        ' expects.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        ' Saving a scratch file also sets Tag to "Data Modified", as the copy and delete handlers
        ' do.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
