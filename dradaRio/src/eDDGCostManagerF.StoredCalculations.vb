' Manages the saved DG set operating-cost calculations held in the "DG Set Operating Cost
' Calculation" table of the shared project data set. It moves them between that table, the form,
' Excel reports and XML files. Handlers that work on a stored calculation find it with a
' DataTable.Select filter on Design ID, doubling single quotes so the ID fits inside the quoted
' filter literal. Saving, copying and deleting change the table, then either rebuild the grid
' through eDProjectCalculationRetrieve or edit it directly, and set the form's Tag to "Data
' Modified". eDSaveProjectParameters and eDOpenProjectParameters carry field values between a
' DataRow and the form, while the grid's current row supplies the Design ID for opening,
' reporting, copying and deleting.
Imports System.Threading
Imports System.Xml
Imports System.Data.OleDb
Partial Public Class eDDGCostManagerF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Rebuilds the saved-calculation grid from scratch, one grid row per distinct record, so it
    ''' can be called after any change to the table.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        eDDataTable = dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation")
        ' ToTable(True, ...) returns a new table holding only distinct combinations of the four
        ' listed columns, so rows equal in all four appear once; the default view also leaves out
        ' rows marked deleted.
        eDDataTable = eDDataTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For eDRecordNo = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers are 1-based: record index 0 is shown as "1", index 4 as "5".
            SavedDataGridT.Rows(eDRecordNo).HeaderCell.Value = Convert.ToString(eDRecordNo + 1)
            SavedDataGridT.Rows(eDRecordNo).Height = 20
            SavedDataGridT.Rows(eDRecordNo).Cells("ProjectName").Value = eDDataTable.Rows(eDRecordNo).Item("Project Name")
            SavedDataGridT.Rows(eDRecordNo).Cells("DesignID").Value = eDDataTable.Rows(eDRecordNo).Item("Design ID")
            SavedDataGridT.Rows(eDRecordNo).Cells("RevisionNo").Value = eDDataTable.Rows(eDRecordNo).Item("Revision No")
            SavedDataGridT.Rows(eDRecordNo).Cells("RevisionDate").Value = eDDataTable.Rows(eDRecordNo).Item("Revision Date")
        Next
        ' Drops the form-level reference to the temporary distinct table once the grid is filled.
        eDDataTable = Nothing
    End Sub

    ''' <summary>
    ''' Writes the form's current calculation into the table, either as a new record or over an
    ''' existing one with the same Design ID.
    ''' </summary>
    Private Sub SaveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveB.Click

        ' A False result means some project detail failed validation, and nothing is written.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub
        ' Upper-casing before the lookup means the duplicate check and the stored key use the same
        ' form, e.g. "dg-01" is checked and saved as "DG-01".
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' Quote doubling keeps the filter valid: an ID of A'1 becomes the filter [Design
        ' ID]='A''1'.
        If dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                ' On overwrite the matching rows are reused; only element 0 is written below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' The new row is wrapped in a one-element array so both branches leave
            ' dradaRioRecordRow in the same shape for the write below.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Rows.Add()}
        End If

        ' Only element 0 is filled; the grid is refreshed afterwards so the new or changed record
        ' is listed.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        eDProjectCalculationRetrieve()

    End Sub

    Private Sub OpenB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenB.Click
        ' Without a selected grid row there is no Design ID to look up, so the handler stops after
        ' the message.
        If SavedDataGridT.SelectedRows.Count <= 0 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk) : Exit Sub
        ' The ID comes from the grid's current row, not from SelectedRows.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")
        ' If no record matches, the form fields are left as they were, but the tab switch below
        ' still runs.
        If dradaRioRecordRow.Count > 0 Then
            eDOpenProjectParameters(dradaRioRecordRow(0))
        End If
        TextExtra = ""
        ' Shows the first tab and enables the Saved and Results tabs.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds an Excel report for the selected calculation by copying an embedded workbook template
    ''' and filling its cells through OLE DB.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        ' An empty result means the dialog was cancelled; otherwise the chosen path is left in
        ' eDMainF.eDOpenDlg.Tag, which every later step reads.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file is deleted first so the template copy always starts from a clean
        ' workbook; a failed delete or copy ends the handler.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            ' Pauses half a second between deleting the old file and writing the new copy.
            Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-DG Cost Manager.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-DG Cost Manager.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If

        ' HDR=NO makes Jet treat row 1 as data rather than column names, so addresses such as A1
        ' refer to real sheet cells.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' Open runs before the Try, so the Finally closes the connection only once it has opened,
        ' whichever cell write fails.
        Try

        ' Index (0) below assumes a match; with none it throws, the Finally closes the connection
        ' and the exception leaves the handler.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")

        ' Rows 1 to 7 carry the licensee contact line and the project identification fields.
        dradaRioReportExcelCellWrite("DG COST MANAGER", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("DG COST MANAGER", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("DG COST MANAGER", "E2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("DG COST MANAGER", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B6", "Equipment ID: " & dradaRioRecordRow(0).Item("Equipment ID"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        ' B10 to B15 describe the equipment, and B17 to B28 hold the calculation inputs.
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B10", dradaRioRecordRow(0).Item("DG Set Model"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B11", dradaRioRecordRow(0).Item("DG Set Capacity (kVA)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B12", dradaRioRecordRow(0).Item("DG Set Capacity (kWe)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B13", dradaRioRecordRow(0).Item("Engine Make"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B14", dradaRioRecordRow(0).Item("Engine Model"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B15", dradaRioRecordRow(0).Item("DG set Duty"))

        dradaRioReportExcelCellWrite("DG COST MANAGER", "B17", dradaRioRecordRow(0).Item("Sp Fuel Consumption"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B18", dradaRioRecordRow(0).Item("Diesel Cost (Rs/Ltr)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B19", dradaRioRecordRow(0).Item("Average Operating Load"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B20", dradaRioRecordRow(0).Item("Alternator Efficiency"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B21", dradaRioRecordRow(0).Item("Average Op Hours / Year"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B22", dradaRioRecordRow(0).Item("Fan HP (Radiator Type)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B24", dradaRioRecordRow(0).Item("Service Period (Every)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B25", dradaRioRecordRow(0).Item("Lub Oil Cost (Rs/Ltr)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B26", dradaRioRecordRow(0).Item("Lub Oil Sump Capacity"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B27", dradaRioRecordRow(0).Item("Man-Day Cost/Service"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B28", dradaRioRecordRow(0).Item("Average Cosummable Cost"))

        ' B30 to B32 hold the generated-unit results.
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B30", dradaRioRecordRow(0).Item("Unit Generated / Hour (kWH)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B31", dradaRioRecordRow(0).Item("Unit Generated / Year (kWH)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B32", dradaRioRecordRow(0).Item("Unit Generated / Ltr of Diesel"))

        ' Rows 35 to 39 form a grid: column B per hour, C per month, D per year, with rows for
        ' diesel volume, diesel cost, lub oil cost, service cost and total cost.
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B35", dradaRioRecordRow(0).Item("Per Hour Diesel Cosnumption (Ltr)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B36", dradaRioRecordRow(0).Item("Per Hour Cost of Diesel (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B37", dradaRioRecordRow(0).Item("Per Hour Lub Oil Cost (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B38", dradaRioRecordRow(0).Item("Per Hour Service Cost (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "B39", dradaRioRecordRow(0).Item("Per Hour Total Average Op Cost (Rs)"))

        dradaRioReportExcelCellWrite("DG COST MANAGER", "C35", dradaRioRecordRow(0).Item("Per Month Diesel Cosnumption (Ltr)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "C36", dradaRioRecordRow(0).Item("Per Month Cost of Diesel (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "C37", dradaRioRecordRow(0).Item("Per Month Lub Oil Cost (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "C38", dradaRioRecordRow(0).Item("Per Month Service Cost (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "C39", dradaRioRecordRow(0).Item("Per Month Total Average Op Cost (Rs)"))

        dradaRioReportExcelCellWrite("DG COST MANAGER", "D35", dradaRioRecordRow(0).Item("Per Year Diesel Cosnumption (Ltr)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "D36", dradaRioRecordRow(0).Item("Per Year Cost of Diesel (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "D37", dradaRioRecordRow(0).Item("Per Year Lub Oil Cost (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "D38", dradaRioRecordRow(0).Item("Per Year Service Cost (Rs)"))
        dradaRioReportExcelCellWrite("DG COST MANAGER", "D39", dradaRioRecordRow(0).Item("Per Year Total Average Op Cost (Rs)"))

        ' D40 holds the single cost-per-unit figure.
        dradaRioReportExcelCellWrite("DG COST MANAGER", "D40", dradaRioRecordRow(0).Item("Operating Cost  / Unit"))

        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        ' The success message is shown only after the writes finish and the connection is closed.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    ''' <summary>
    ''' Duplicates the selected record under a new Design ID made from the old one plus a random
    ''' three-digit suffix.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Rnd is in [0, 1), so 900 * Rnd + 100 lies in [100, 1000) and Int gives 100 to 999;
            ' Rnd = 0.5 gives 550.
            Dim eDRdmNo As Integer = Int((999 - 100 + 1) * Rnd() + 100)
            ' Draws again while the suffixed ID is already taken, e.g. "DG01" with 457 is tried as
            ' "DG01457".
            Do While dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDRdmNo, "'", "''") & "'").Length > 0
                eDRdmNo = Int((999 - 100 + 1) * Rnd() + 100)
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                ' The new row is added first and then filled from the source row.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Rows.Add()}
                ' Copying the ItemArray also copies the source's Design ID, so both rows share
                ' that key until the next line replaces it.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")(0).ItemArray.ToArray
                ' The suffix is appended to the grid's ID, so "DG01" becomes "DG01457", the ID
                ' checked as free above.
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRdmNo
                ' The grid is rebuilt, so the copy is listed as its own row.
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected record from the table and its row from the grid, after confirmation.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Operating Cost Calculation").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")
                ' DataRow.Delete marks the row deleted, or removes it outright if it was added
                ' since the last AcceptChanges.
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed directly instead of rebuilding the whole grid.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            ' Shown whenever the selection is not exactly one row, including multiple rows.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Loads a calculation from an .eDx XML file into the form fields only; the project table is
    ''' not changed until it is saved.
    ''' </summary>
    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim eDXMLFileInput As DataSet
        eDXMLFileInput = New DataSet()
        ' An empty result means the dialog was cancelled; the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDXMLFile As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' With DTD processing prohibited, a file containing a DTD makes ReadXml throw, which
            ' the Catch below reports.
            eDXMLFile.DtdProcessing = DtdProcessing.Prohibit
            eDXMLFileInput.ReadXml(eDXMLFile)
            ' Only the first table's name is checked; it must match the stored-calculation table
            ' name exactly.
            If eDXMLFileInput.Tables(0).TableName = "DG Set Operating Cost Calculation" Then
                ' Only the first row of that table is loaded.
                eDOpenProjectParameters(eDXMLFileInput.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
            End Using
        Catch ex As Exception
            ' Any failure lands here, including unreadable XML and a file with no tables or no
            ' rows, so all give the same message.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ' Only the Results tab is enabled here; the Saved tab is left as it was.
        ResultsTabT.Enabled = True
    End Sub

End Class
