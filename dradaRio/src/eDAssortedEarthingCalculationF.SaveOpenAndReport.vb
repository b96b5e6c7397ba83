' Moves an earthing calculation between the form, its four-sheet spreadsheet and rows of the
' shared "Assorted Earthing Calculations IS:3043" table, and writes a saved row into an Excel
' report template. Each calculation is one row keyed by Design ID, with four section flags and
' cell columns named like "1B10", which stand for cell B10 of the first section's sheet. Opening
' and reporting use the same ranges: B10–B22, B10–B29, B10–B23 and B10–B15. Grid handlers find
' rows by the current grid row's Design ID and hold them in the shared dradaRioRecordRow array
' before acting. Scratch files (.eDx) carry one row with its schema and go back through the same
' routine that fills the form from a table row.
Imports ComponentFactory.Krypton.Toolkit
Imports System.Data.OleDb
Imports System.Xml
Imports System.IO

Partial Public Class eDAssortedEarthingCalculationF
    Inherits KryptonForm

#Region " dradaRio Assorted Earthing Calculation Form Subs & Functions "

    ''' <summary>
    ''' Fills the form from one calculation row, which may come from the project table or from a
    ''' scratch file's table; nothing is written back to the row. The six project fields are read
    ''' with CStr and have no DBNull check, so those columns must hold values, while Remarks may be
    ''' DBNull and then becomes an empty string.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = CStr(eDRow.Item("Project Name"))
        DesignIDT.Text = CStr(eDRow.Item("Design ID"))
        RevisionNoT.Text = CStr(eDRow.Item("Revision No"))
        RevisionDateT.Text = CStr(eDRow.Item("Revision Date"))
        DesignByT.Text = CStr(eDRow.Item("Design By"))
        EquipmentIDT.Text = CStr(eDRow.Item("Equipment ID"))

        If IsDBNull(eDRow.Item("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = CStr(eDRow.Item("Remarks"))
        End If

        ' Called before any worksheet is selected or filled below, so the cell writes that follow
        ' come after it.
        eDArrangeExcel()

        ' The stored flag is applied inverted: True puts the button in the Unchecked state and
        ' False puts it in the Checked state. Each later section flag follows the same pattern.
        If eDRow.Item("StepAndTouchSelect") = True Then StepAndTouchB.Checked = ButtonCheckState.Unchecked Else StepAndTouchB.Checked = ButtonCheckState.Checked

        eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(1)
        eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

        ' Column "1B" & n goes to cell "B" & n; for example, n = 12 copies column 1B12 into B12. A
        ' DBNull column is skipped, and that cell keeps whatever it already held.
        For eDCellNo = 10 To 22
            If eDRow.Item("1B" & eDCellNo.ToString) Is DBNull.Value Then Continue For
            eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data = eDRow.Item("1B" & eDCellNo.ToString)
        Next

        If eDRow.Item("MeshElectrodesSelect") = True Then MeshElectrodesB.Checked = ButtonCheckState.Unchecked Else MeshElectrodesB.Checked = ButtonCheckState.Checked

        eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(2)
        eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

        ' The second section spans twenty cells, B10 to B29, read from columns 2B10 to 2B29.
        For eDCellNo = 10 To 29
            If eDRow.Item("2B" & eDCellNo.ToString) Is DBNull.Value Then Continue For
            eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data = eDRow.Item("2B" & eDCellNo.ToString)
        Next

        If eDRow.Item("StructureEarthingSelect") = True Then StructureEarthingB.Checked = ButtonCheckState.Unchecked Else StructureEarthingB.Checked = ButtonCheckState.Checked

        eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(3)
        eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

        For eDCellNo = 10 To 23
            If eDRow.Item("3B" & eDCellNo.ToString) Is DBNull.Value Then Continue For
            eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data = eDRow.Item("3B" & eDCellNo.ToString)
        Next

        ' Worksheet index 1 is made current again before the ConductingConcrete button state is
        ' set, and again at the end of the method, so the form finishes on that sheet.
        eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(1)
        eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

        If eDRow.Item("ConductingConcreteSelect") = True Then ConductingConcreteB.Checked = ButtonCheckState.Unchecked Else ConductingConcreteB.Checked = ButtonCheckState.Checked

        eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(4)
        eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

        For eDCellNo = 10 To 15
            If eDRow.Item("4B" & eDCellNo.ToString) Is DBNull.Value Then Continue For
            eDCurrentWorkSheet.Cells("B" & eDCellNo.ToString).Data = eDRow.Item("4B" & eDCellNo.ToString)
        Next

        eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(1)
        eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

        Me.Tag = "*"                                                ' Has Calculation Been Modified??
    End Sub

    ''' <summary>
    ''' Rebuilds the saved-calculations grid from the shared table and stores the listing in the
    ''' eDDataTable field. ToTable(True, …) keeps only distinct combinations of the four listed
    ''' columns, so two rows with the same Design ID appear twice only if one of the other three
    ''' columns differs. The default view leaves out rows marked deleted.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()

        SavedDataGridT.Rows.Clear()
        Dim eDProjectTable As DataTable = dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043")
        eDDataTable = eDProjectTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For eDRowNo As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers count from 1; with three rows they read "1", "2" and "3".
            SavedDataGridT.Rows(eDRowNo).HeaderCell.Value = Convert.ToString(eDRowNo + 1)
            SavedDataGridT.Rows(eDRowNo).Height = 20

            SavedDataGridT.Rows(eDRowNo).Cells("ProjectName").Value = eDDataTable.Rows(eDRowNo).Item("Project Name")
            SavedDataGridT.Rows(eDRowNo).Cells("DesignID").Value = eDDataTable.Rows(eDRowNo).Item("Design ID")
            SavedDataGridT.Rows(eDRowNo).Cells("RevisionNo").Value = eDDataTable.Rows(eDRowNo).Item("Revision No")
            SavedDataGridT.Rows(eDRowNo).Cells("RevisionDate").Value = eDDataTable.Rows(eDRowNo).Item("Revision Date")
        Next

        ' Only the local reference is cleared; the table stays in the data set.
        eDProjectTable = Nothing
    End Sub

#End Region

#Region " dradaRio Assorted Earthing Calculation Form Events & Handles "

    Private Sub SaveB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveB.Click
        ' Stops unless the check passes for all six project text boxes; Remarks is not part of the
        ' check.
        If Not dradaRioGlobals.dradaRioInputValidityCheck(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) Then Exit Sub

        eDKInputTabs.SelectedIndex = 0                                        'Project Parametres Save Session	'For Error Identification Easy

        ' The Design ID is upper-cased before the duplicate lookup and before it is stored, so
        ' every ID saved through this path is upper-case.
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' Single quotes are doubled for the filter syntax; for example, A'1 becomes the filter
        ' [Design ID]='A''1'.
        If dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            ' If the user answers Yes, the matching rows are reused and row 0 is overwritten in
            ' place; any other answer leaves the table unchanged and exits.
            If dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Design ID  " & "[" & DesignIDT.Text & "]" & "  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then dradaRioGlobals.dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'") Else Exit Sub
        Else
            ' Index 0 is assigned here, so dradaRioRecordRow must already hold at least one
            ' element.
            dradaRioGlobals.dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Rows.Add}
        End If

        ' Whichever branch ran, element 0 is the row that receives the form values: either the
        ' existing match or the row just added.
        eDSaveProjectParameters(dradaRioGlobals.dradaRioRecordRow(0))
        Me.TextExtra = ""
        Me.Tag = "Data Modified"

        dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        ' The grid is rebuilt from the table after every save, so the new or changed row shows up
        ' in the list.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenB.Click
        ' A selected row is required, but the Design ID is taken from CurrentRow, the row that has
        ' focus.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
        Else
            dradaRioGlobals.dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' If no row in the table carries that Design ID, only the error dialog is shown, and
            ' the form is left as it was.
            If dradaRioGlobals.dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioGlobals.dradaRioRecordRow(0)) _
                     Else dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Earthing Calculation Is Not Available In Project Data", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "", "", MessageBoxIcon.Asterisk)
            ' These two steps run whether or not the lookup found a row.
            SavedTabT.Enabled = True
            eDTabControl.SelectedIndex = 0
        End If
    End Sub

    Private Sub ReportB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReportB.Click

        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        ' The chosen path is kept in eDMainF.eDOpenDlg.Tag, and every file step below reads it
        ' from there.
        If dradaRioGlobals.dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub

        ' An existing report is deleted first; if that fails the method stops, and after a 500 ms
        ' pause a fresh copy of the embedded template is written. When no file exists, the
        ' template is written straight away.
        If IO.File.Exists(dradaRio.eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(dradaRio.eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If Not dradaRioGlobals.dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Assorted Earthing CalculationF.xls", dradaRio.eDMainF.eDOpenDlg.Tag) Then Exit Sub
        Else
            If Not dradaRioGlobals.dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Assorted Earthing CalculationF.xls", dradaRio.eDMainF.eDOpenDlg.Tag) Then Exit Sub
        End If

        ' The user's choice is read back from the shared dradaRioCommandCheckBox, not from the
        ' dialog's return value.
        dradaRioGlobals.dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Asterisk)

        ' The interop call runs only when the box is left unchecked, and it runs before the OLE DB
        ' connection is opened.
        If dradaRioGlobals.dradaRioCommandCheckBox.Checked = False Then dradaRioGlobals.dradaRioExcelInterOp(dradaRio.eDMainF.eDOpenDlg.Tag, 1)
        ' Jet 4.0 with Excel 8.0 opens the .xls template; HDR=NO means no row is taken as column
        ' headers, so cell addresses such as A1 refer to the sheet's actual first row.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dradaRio.eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The connection is a shared field that is opened above and closed in Finally, even when a
        ' write throws; if that happens the exception passes on and no success dialog appears.
        Try

        ' The row is looked up again by the current grid row's Design ID, and every write below
        ' reads element 0, so that ID must exist in the table.
        dradaRioGlobals.dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "A1", "Licensee : " & dradaRioLicenseeName)                                    'Report Preparation
        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "A2", "Phone : " & dradaRioContactNo)
        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "C2", "email : " & dradaRioEmailID)

        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "A3", "Project : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Project Name"))
        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "A5", "Design ID : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Design ID"))
        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "B5", "Designed By : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Design By"))
        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "A6", "Equipment ID : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Equipment ID"))
        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "A7", "Revision No : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Revision No"))
        dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "B7", "Revision Date : " & dradaRioGlobals.dradaRioRecordRow(0).Item("Revision Date"))

        ' A section is written only when its stored flag is True, unlike the open routine, which
        ' reverses the button state. When a flag is False, that section's sheet keeps the
        ' template's cells.
        If dradaRioGlobals.dradaRioRecordRow(0).Item("StepAndTouchSelect") = True Then                                                        'Step And Touch
            For eDCellNo = 10 To 22
                dradaRioGlobals.dradaRioReportExcelCellWrite("STEP-TOUCH", "B" & eDCellNo.ToString, dradaRioGlobals.dradaRioRecordRow(0).Item("1B" & eDCellNo.ToString))
            Next
        End If

        If dradaRioGlobals.dradaRioRecordRow(0).Item("MeshElectrodesSelect") = True Then                                                        'Mesh Electrodes
            ' When the flag is True, all twenty columns 2B10–2B29 go to B10–B29 on the
            ' MESH-ELECTODEs sheet, with no DBNull check as there is in the open routine.
            For eDCellNo = 10 To 29
                dradaRioGlobals.dradaRioReportExcelCellWrite("MESH-ELECTODEs", "B" & eDCellNo.ToString, dradaRioGlobals.dradaRioRecordRow(0).Item("2B" & eDCellNo.ToString))
            Next
        End If

        If dradaRioGlobals.dradaRioRecordRow(0).Item("StructureEarthingSelect") = True Then                                                        'Structure Earthing
            For eDCellNo = 10 To 23
                dradaRioGlobals.dradaRioReportExcelCellWrite("STRUCTURE-FOOTING", "B" & eDCellNo.ToString, dradaRioGlobals.dradaRioRecordRow(0).Item("3B" & eDCellNo.ToString))
            Next
        End If

        If dradaRioGlobals.dradaRioRecordRow(0).Item("ConductingConcreteSelect") = True Then                                                        'Conducting Concrete
            For eDCellNo = 10 To 15
                dradaRioGlobals.dradaRioReportExcelCellWrite("CONDUCTING-CONCRETE", "B" & eDCellNo.ToString, dradaRioGlobals.dradaRioRecordRow(0).Item("4B" & eDCellNo.ToString))
            Next
        End If

        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    Private Sub CreateCopyB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CreateCopyB.Click

        ' Nothing happens unless exactly one grid row is selected, and there is no message in that
        ' case.
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        ' The suffix is Int(900 * Rnd() + 100), and Rnd() is in [0, 1), so it runs from 100 to
        ' 999; for example, Rnd() = 0.5 gives 550, and Design ID "D1" becomes "D1550". A suffix
        ' that gives an existing ID is drawn again.
        Randomize()
        Dim eDCopyFactor As Integer = Int((999 - 100 + 1) * Rnd() + 100)
        ' The loop repeats until the original ID with the suffix added matches no existing row.
        ' The suffix is drawn before the user confirms, so a No answer simply discards it.
        Do While dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDCopyFactor).Replace("'", "''") & "'").Length > 0
            eDCopyFactor = Int((999 - 100 + 1) * Rnd() + 100)
        Loop

        If dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
            ' The new row is added before the source row is looked up, but it carries no Design ID
            ' yet, so it cannot match the filter.
            dradaRioGlobals.dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Rows.Add}
            ' ItemArray copies every column value, including the source Design ID, which the next
            ' line then replaces.
            dradaRioGlobals.dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
            ' The new ID is the source ID with the suffix appended. It is not upper-cased, but
            ' digits are unchanged by that anyway.
            dradaRioGlobals.dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDCopyFactor

            eDProjectCalculationRetrieve()
            Me.Tag = "Data Modified"
        Else
            Exit Sub
        End If

    End Sub

    Private Sub DeleteB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteB.Click

        ' Exactly one selected row is required; otherwise the user sees a message and nothing is
        ' deleted.
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        If dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
            dradaRioGlobals.dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' Only the first matching row is marked deleted. A row that was added and never
            ' accepted is removed from the table outright.
            dradaRioGlobals.dradaRioRecordRow(0).Delete()
            ' The grid row is removed directly and the grid is not rebuilt, so the other row
            ' numbers keep their old header values.
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
            Me.Tag = "Data Modified"
        End If

    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As Object, ByVal e As EventArgs) Handles eDOpenProject.Click
        Dim eDCalculation As New DataSet

        If dradaRioGlobals.dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try
            ' DTD processing is prohibited on the reader, so a file that declares a DTD fails and
            ' ends up in the Catch block.
            Using eDXMLReader As New XmlTextReader(dradaRio.eDMainF.eDOpenDlg.Tag.ToString)
                eDXMLReader.DtdProcessing = DtdProcessing.Prohibit
                eDCalculation.ReadXml(eDXMLReader)
            End Using

            ' Only table 0 is checked, and only its first row is loaded; the project data set
            ' itself is not changed.
            If eDCalculation.Tables(0).TableName = "Assorted Earthing Calculations IS:3043" Then
                eDOpenProjectParameters(eDCalculation.Tables(0).Rows(0))
            Else
                dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If

        Catch ex As Exception
            dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try

        dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

        eDTabControl.SelectedIndex = 0                                        'Project Parametres Open Session

    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As Object, ByVal e As EventArgs) Handles eDSaveProject.Click
        If dradaRioGlobals.dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub

        ' An existing file is deleted and an empty one created before WriteXml writes over it with
        ' the full content.
        If IO.File.Exists(dradaRio.eDMainF.eDOpenDlg.Tag) Then
            IO.File.Delete(dradaRio.eDMainF.eDOpenDlg.Tag)
            IO.File.Create(dradaRio.eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(dradaRio.eDMainF.eDOpenDlg.Tag).Close()
        End If

        ' The row goes into an empty clone of the shared table, so WriteXml writes only this
        ' calculation and nothing is added to the project data. The schema goes with it, so the
        ' columns the row leaves empty are still there for the open to read.
        Dim eDSaveTable As DataTable = dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Assorted Earthing Calculations IS:3043").Clone()
        ' After this line the shared dradaRioRecordRow points to the row in the clone, not to a
        ' row of the project table.
        dradaRioGlobals.dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioGlobals.dradaRioRecordRow(0))

        ' WriteSchema puts the table name into the file, and the open handler relies on that name
        ' when it checks table 0.
        eDSaveTable.WriteXml(dradaRio.eDMainF.eDOpenDlg.Tag, XmlWriteMode.WriteSchema)

        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

#End Region

End Class
