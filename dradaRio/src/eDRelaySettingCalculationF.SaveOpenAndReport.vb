' Moves relay setting calculations between the form, the shared "Relay Setting Calculation" table,
' standalone .eDx XML files and an Excel report built from an embedded workbook template. Table
' rows are keyed by Design ID: saving adds or overwrites a row, copying adds a row with a random
' suffix, and deleting marks a row deleted, and each of these sets the form's Tag to "Data
' Modified". Open, report, copy and delete do not read values from the saved-calculations grid;
' they look up the current grid row's Design ID in the table again. The grid is rebuilt by
' eDProjectCalculationRetrieve after saves and copies. Field values move in and out of rows
' through eDSaveProjectParameters and eDOpenProjectParameters, with dradaRioRecordRow holding the
' row being worked on.
Imports System.Data.OleDb
Imports System.IO
Imports System.Xml
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Drawing
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming.Layout
Imports Microsoft.VisualBasic.PowerPacks


Partial Public Class eDRelaySettingCalculationF
    Inherits KryptonForm


    ''' <summary>
    ''' Clears the grid and refills it from the table's DefaultView, which by default leaves out
    ''' rows marked deleted, so calculations removed by DeleteB do not return on a rebuild.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        Dim CalculationDataTable As DataTable = dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation")
        ' ToTable with True keeps only distinct combinations of the four listed columns, so rows
        ' that differ only in other columns appear as one grid line, while two rows with the same
        ' Design ID but different Revision No appear as two.
        eDDataTable = CalculationDataTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For RecordRow As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers are 1-based, so record index 0 is shown as "1".
            SavedDataGridT.Rows(RecordRow).HeaderCell.Value = Convert.ToString(RecordRow + 1)
            SavedDataGridT.Rows(RecordRow).Height = 20
            SavedDataGridT.Rows(RecordRow).Cells("ProjectName").Value = eDDataTable.Rows(RecordRow).Item("Project Name")
            SavedDataGridT.Rows(RecordRow).Cells("DesignID").Value = eDDataTable.Rows(RecordRow).Item("Design ID")
            SavedDataGridT.Rows(RecordRow).Cells("RevisionNo").Value = eDDataTable.Rows(RecordRow).Item("Revision No")
            SavedDataGridT.Rows(RecordRow).Cells("RevisionDate").Value = eDDataTable.Rows(RecordRow).Item("Revision Date")
        Next
        CalculationDataTable = Nothing
    End Sub

    Private Sub SaveB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveB.Click
        ' The Design ID is upper-cased before the duplicate lookup, so the value stored in the
        ' table is always the upper-case form.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled for the Select filter, so an ID such as O'B becomes 'O''B' and
        ' is matched literally instead of ending the string early; the same escaping is used by
        ' every lookup in this form.
        If dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Rows.Add with no values appends a row holding only column defaults, which
            ' eDSaveProjectParameters then fills.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Rows.Add()}
        End If
        ' When IDs are duplicated, only the first matching row is overwritten.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Rebuilding the grid makes a new Design ID appear at once.
        eDProjectCalculationRetrieve()

    End Sub

    Private Sub OpenB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If
        ' The ID comes from CurrentRow. Convert.ToString turns an empty cell into "", so a blank
        ' cell matches no row, the form fields are left as they were, and the tabs below are still
        ' enabled.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub

    Private Sub ReportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return ends the handler; the chosen path is then read from
        ' eDMainF.eDOpenDlg.Tag and not from the return value.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' A fresh copy of the embedded template is written every time, so no cell values from an
        ' earlier report at the same path remain; when a file already exists, it is deleted first
        ' and there is a half-second wait before the copy.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Relay Setting Calculation.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Relay Setting Calculation.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        ' The Jet 4.0 provider with Excel 8.0 properties opens the .xls workbook as a data source;
        ' HDR=NO keeps the first sheet row from being taken as column names, so cells from A1 down
        ' can be written.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally block closes the shared connection even if a cell write throws, and the
        ' success message is shown only when no exception escapes.
        Try
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' If no row matches, nothing is written to the template copy and the success message still
        ' appears.
        If dradaRioRecordRow.Count > 0 Then
            ' The header block uses rows 1 to 7. The values go into column B: O/C relay inputs in
            ' rows 10 to 14, E/F inputs in rows 16 to 20, O/C results in rows 23 to 25 and E/F
            ' results in rows 27 to 29.
            dradaRioReportExcelCellWrite("Relay Setting", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("Relay Setting", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("Relay Setting", "D2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("Relay Setting", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("Relay Setting", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("Relay Setting", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("Relay Setting", "A6", "Equipment ID : " & dradaRioRecordRow(0).Item("Equipment ID"))
            dradaRioReportExcelCellWrite("Relay Setting", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("Relay Setting", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))
            dradaRioReportExcelCellWrite("Relay Setting", "B10", dradaRioRecordRow(0).Item("O/C Relay Fault Level"))
            dradaRioReportExcelCellWrite("Relay Setting", "B11", dradaRioRecordRow(0).Item("O/C Relay Assume PS"))
            dradaRioReportExcelCellWrite("Relay Setting", "B12", dradaRioRecordRow(0).Item("O/C Relay CT Ration - Primary"))
            dradaRioReportExcelCellWrite("Relay Setting", "B13", dradaRioRecordRow(0).Item("O/C Relay CT Ration - Secondary"))
            dradaRioReportExcelCellWrite("Relay Setting", "B14", dradaRioRecordRow(0).Item("O/C Relay DMT"))
            dradaRioReportExcelCellWrite("Relay Setting", "B16", dradaRioRecordRow(0).Item("E/F Relay Fault Level"))
            dradaRioReportExcelCellWrite("Relay Setting", "B17", dradaRioRecordRow(0).Item("E/F Relay Assume PS"))
            ' Column names are used exactly as the table defines them, including the double space
            ' in this one; if they differ, the Item lookup throws.
            dradaRioReportExcelCellWrite("Relay Setting", "B18", dradaRioRecordRow(0).Item("E/F  Relay CT Ration - Primary"))
            dradaRioReportExcelCellWrite("Relay Setting", "B19", dradaRioRecordRow(0).Item("E/F Relay CT Ration - Secondary"))
            dradaRioReportExcelCellWrite("Relay Setting", "B20", dradaRioRecordRow(0).Item("E/F Relay DMT"))
            dradaRioReportExcelCellWrite("Relay Setting", "B23", dradaRioRecordRow(0).Item("O/C PMS"))
            dradaRioReportExcelCellWrite("Relay Setting", "B24", dradaRioRecordRow(0).Item("O/C Operating Time"))
            dradaRioReportExcelCellWrite("Relay Setting", "B25", dradaRioRecordRow(0).Item("O/C TMS"))
            dradaRioReportExcelCellWrite("Relay Setting", "B27", dradaRioRecordRow(0).Item("E/F PMS"))
            dradaRioReportExcelCellWrite("Relay Setting", "B28", dradaRioRecordRow(0).Item("E/F Operating Time"))
            dradaRioReportExcelCellWrite("Relay Setting", "B29", dradaRioRecordRow(0).Item("E/F TMS"))
        End If

        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub

    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        ' Runs only when exactly one grid row is selected, and otherwise ends without a message.
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        Randomize()
        ' Int(900 * Rnd() + 100) gives a whole number from 100 to 999; for example, Rnd() = 0.5
        ' gives 550, so ID "TR1" would become "TR1550".
        Dim RndNmbr As Integer = Int((900 * Rnd()) + 100)
        ' A new suffix is drawn until the joined ID matches no existing row, so the copy never
        ' clashes with a stored Design ID.
        Do While dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & RndNmbr).Replace("'", "''") & "'").Length > 0
            RndNmbr = Int((900 * Rnd()) + 100)
        Loop
        ' The suffix is chosen before the user is asked; if they decline, it is simply thrown
        ' away.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) <> DialogResult.Yes Then Exit Sub
        dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Rows.Add()}
        ' ItemArray copies every column of the first row that matches the original ID, including
        ' its Design ID, which is replaced on the next line.
        dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray
        ' The & operator joins the number onto the ID as text.
        dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & RndNmbr
        eDProjectCalculationRetrieve()
        Me.Tag = "Data Modified"
    End Sub

    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        ' If exactly one row is not selected, the handler shows a message and stops.
        If SavedDataGridT.SelectedRows.Count <> 1 Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) <> DialogResult.Yes Then Exit Sub

        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' Delete marks the first matching row as deleted, or removes it outright if it was added
        ' since the last AcceptChanges. Only the selected grid row is removed, with no grid
        ' rebuild.
        dradaRioRecordRow(0).Delete()
        SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
        Me.Tag = "Data Modified"

    End Sub

    Private Sub eDOpenProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDOpenProject.Click
        Dim eDOpenProjectDataSet As New DataSet
        ' The path chosen in the dialog is read back from eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub

        Try
            Using MyXmlTextReader As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
            ' Setting XmlResolver to Nothing stops the reader from resolving external DTDs or
            ' entities named in the file.
            MyXmlTextReader.XmlResolver = Nothing
            eDOpenProjectDataSet.ReadXml(MyXmlTextReader)
            End Using
            ' ReadXml builds the table structure from the file's elements, so a file written by
            ' eDSaveProject produces a first table named after its root row element. Only that
            ' table's first row is loaded; the shared table is not touched and Tag is not set.
            If eDOpenProjectDataSet.Tables(0).TableName = "Relay Setting Calculation" Then
                eDOpenProjectParameters(eDOpenProjectDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
    End Sub

    Private Sub eDSaveProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' The existing file is replaced by an empty one, and the FileStream from File.Create is
        ' closed at once so WriteXml can open the path.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            File.Delete(eDMainF.eDOpenDlg.Tag)
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' Fills a new row in a copy of the table's structure; WriteXml below writes only this row
        ' and the shared table is left as it was.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Relay Setting Calculation").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' WriteXml with a file name writes no inline schema, so the file holds only the single
        ' row's element values under the table's name, which is the name eDOpenProject checks for.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
