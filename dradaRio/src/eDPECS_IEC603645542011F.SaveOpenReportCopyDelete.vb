' Saves, reloads, lists, copies, deletes and exports protective earthing conductor sizing
' calculations, each held as one row of the "Protective Earthing Conductor Sizing IEC:60364" table
' in the shared project data set and keyed by Design ID. eDSaveProjectParameters and
' eDOpenProjectParameters move values between the editor controls and a row, using the same column
' names. eDProjectCalculationRetrieve rebuilds the saved-calculations grid from that table, and
' the grid's selected row supplies the Design ID for the open, report, copy and delete handlers.
' Handlers that change the table set the form's Tag to "Data Modified". The shared
' dradaRioRecordRow array carries the row each handler works on.
Imports eDCrypt.eDCryptservices
Imports System.IO
Imports DevComponents.DotNetBar
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports dradaRio.dradaRioGlobals
Imports System.Data.Odbc
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports eDControlTreeView
Imports System.Threading
Imports Crainiate.Diagramming
Imports DevComponents.AdvTree
Imports eDTreeColumnView
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class eDPECS_IEC603645542011F
    Inherits KryptonForm
#Region "Editor Tab Page"
    ''' <summary>
    ''' Copies every editor input and computed result into the given row, with the current program
    ''' version stamped in "VNo" and "VDate". "Resulting Shape" receives the same PECShapeT text as
    ''' "Shape Of Earth Electrode". eDOpenProjectParameters reads only the latter back, while the
    ''' report reads both.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Operating Area") = OperatingAreaT.Text
        eDRow("Method Of Installation") = MethodOfInstallationT.Text
        eDRow("Earthing Material") = PECMaterialT.Text
        eDRow("Insulating Material") = InsulatingMaterialT.Text
        eDRow("Type of Joint") = TypeofJointT.Text
        eDRow("Short Circuit Current") = ShortCircuitCurrentT.Value
        eDRow("Short Circuit Clearing Time") = ShortCircuitClearingTimeT.Text
        eDRow("Initial Temperature") = InitialTemperatureT.Value
        eDRow("Final Temperature") = FinalTemperatureT.Value
        eDRow("Shape Of Earth Electrode") = PECShapeT.Text
        eDRow("Corrosion Allowance") = CorrosionAllowanceT.Value
        eDRow("Phase Conductor Coss Section") = PhaseConductorCossSectionT.Value
        eDRow("Resulting K Factor") = KFactorTT.Value
        eDRow("Resulting Current Density") = CurrentDensityTT.Value
        eDRow("Resulting Cross Section Area Required") = PECAreaReqdTT.Value
        ' The three-state button check is reduced to a plain Boolean, so any state other than
        ' Checked is stored as False.
        If eDAutoCB.Checked = ButtonCheckState.Checked Then eDRow("Auto Check") = True Else eDRow("Auto Check") = False
        eDRow("Resulting Size") = PECSizeTT.Text
        eDRow("Resulting Shape") = PECShapeT.Text
        eDRow("Resulting No Of Earth Conductor") = PECQtyTT.Value
        eDRow("Resulting Cross Section Area") = PECAreaTT.Value
        eDRow("Remarks") = RemarksT.Text

    End Sub
    ''' <summary>
    ''' Reverses eDSaveProjectParameters, loading a saved row into the editor. Only Remarks is
    ''' tested for DBNull. Every other column is assigned directly, so the row is expected to have
    ''' been fully written by eDSaveProjectParameters.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        OperatingAreaT.Text = eDRow("Operating Area")
        MethodOfInstallationT.Text = eDRow("Method Of Installation")
        PECMaterialT.Text = eDRow("Earthing Material")
        InsulatingMaterialT.Text = eDRow("Insulating Material")
        TypeofJointT.Text = eDRow("Type of Joint")
        ShortCircuitCurrentT.Value = eDRow("Short Circuit Current")
        ShortCircuitClearingTimeT.Text = eDRow("Short Circuit Clearing Time")
        ' This call must stay ahead of the two temperature assignments that follow, because those
        ' values rely on the limits it sets.
        eDInitialFinalTemperatureLimits() 'Set Limits
        InitialTemperatureT.Value = eDRow("Initial Temperature")
        FinalTemperatureT.Value = eDRow("Final Temperature")
        PECShapeT.Text = eDRow("Shape Of Earth Electrode")
        CorrosionAllowanceT.Value = eDRow("Corrosion Allowance")
        PhaseConductorCossSectionT.Value = eDRow("Phase Conductor Coss Section")
        KFactorTT.Value = eDRow("Resulting K Factor")
        CurrentDensityTT.Value = eDRow("Resulting Current Density")
        PECAreaReqdTT.Value = eDRow("Resulting Cross Section Area Required")
        ' A stored True checks the auto button. Any other value unchecks it.
        If eDRow("Auto Check") = True Then eDAutoCB.Checked = ButtonCheckState.Checked Else eDAutoCB.Checked = ButtonCheckState.Unchecked
        PECSizeTT.Text = eDRow("Resulting Size")
        PECQtyTT.Value = eDRow("Resulting No Of Earth Conductor")
        PECAreaTT.Value = eDRow("Resulting Cross Section Area")
        ' A null remark clears the remarks box.
        If IsDBNull(eDRow("Remarks")) Then RemarksT.Text = "" Else RemarksT.Text = eDRow("Remarks")

    End Sub
#End Region
#Region "Saved Tab Page"
    ''' <summary>
    ''' Refills the saved-calculations grid from the project table. The grid is cleared first, so
    ''' repeated calls after a save, copy or open do not pile up duplicate rows.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        Dim eDTable As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364")
        ' ToTable with distinct = True keeps one row per unique combination of these four columns,
        ' so identical rows collapse into a single grid line. The result is kept in the
        ' class-level eDDataTable.
        eDDataTable = eDTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        Dim eDCount As Integer
        For eDCount = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers are numbered from 1, so the first calculation shows "1".
            SavedDataGridT.Rows(eDCount).HeaderCell.Value = Convert.ToString(eDCount + 1)
            SavedDataGridT.Rows(eDCount).Height = 20
            SavedDataGridT.Rows(eDCount).Cells("ProjectName").Value = eDDataTable.Rows(eDCount)("Project Name")
            SavedDataGridT.Rows(eDCount).Cells("DesignID").Value = eDDataTable.Rows(eDCount)("Design ID")
            SavedDataGridT.Rows(eDCount).Cells("RevisionNo").Value = eDDataTable.Rows(eDCount)("Revision No")
            SavedDataGridT.Rows(eDCount).Cells("RevisionDate").Value = eDDataTable.Rows(eDCount)("Revision Date")
        Next
        ' Only the local reference is dropped. The table itself stays in the data set.
        eDTable = Nothing
    End Sub
#End Region
#Region "Editor Controls"
    ''' <summary>
    ''' Checks the six required header fields in order and stops at the first one that fails. It
    ''' then saves either over an existing calculation with the same Design ID, after the user
    ''' confirms, or into a new row.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Project Name", New System.Windows.Forms.Control() {ProjectNameT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Design ID", New System.Windows.Forms.Control() {DesignIDT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Revision No", New System.Windows.Forms.Control() {RevisionNoT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Revision Date", New System.Windows.Forms.Control() {RevisionDateT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Equipment ID", New System.Windows.Forms.Control() {EquipmentIDT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Design By", New System.Windows.Forms.Control() {DesignByT}) = False Then Exit Sub
        ' Design IDs are stored in upper case, so the duplicate lookup below compares against IDs
        ' normalised the same way.
        DesignIDT.Text = DesignIDT.Text.ToUpper()
        ' Single quotes are doubled to escape them inside the filter expression. For example, O'B
        ' becomes [Design ID]='O''B'.
        If dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' On overwrite, the first matching row is reused, so its values are replaced in
                ' place.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Rows.Add() with no values appends a row with default contents. It is wrapped in a
            ' one-element array so both branches hand dradaRioRecordRow(0) to the save routine.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Rows.Add()}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' Tag marks the form's data as changed.
        TextExtra = "" : Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!! ", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshes the grid so a new Design ID appears immediately.
        eDProjectCalculationRetrieve()

    End Sub
#End Region
#Region "Saved Controls"
    ''' <summary>
    ''' Loads the calculation whose Design ID is in the grid's current row, then switches to the
    ''' first tab. When no row matches the ID, the editor is left unchanged.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information) : Exit Sub
        End If
        ' Appending "" turns an empty cell value into an empty string before the quotes are
        ' escaped.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then
            eDOpenProjectParameters(dradaRioRecordRow(0))
        End If
        TextExtra = ""
        eDTabControl.SelectedIndex = 0 : SavedTabT.Enabled = True

    End Sub

    ''' <summary>
    ''' Builds an Excel report by copying a template workbook from an embedded resource to the
    ''' chosen path, then writing header and calculation values into fixed cells of the
    ''' "EarthSizing-IEC 60364" sheet.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        End If
        ' An empty return means the dialog was cancelled. Otherwise the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            ' An existing file at the target path must be deleted before the template is copied
            ' there. The report is abandoned if deletion fails, and the half-second pause comes
            ' between deleting and recreating the file.
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS-IEC-60364-5-54-2011.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub

        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS-IEC-60364-5-54-2011.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        ' The dialog's return value is not used. The answer is read afterwards from
        ' dradaRioCommandCheckBox, whose caption is "Export Index Page".
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        ' When "Export Index Page" is left unchecked, the workbook goes through
        ' dradaRioExcelInterOp before the OLE DB connection opens it.
        If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        ' HDR=NO makes the driver treat the first sheet row as data rather than column names, so
        ' cells from A1 onward can be addressed.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally block closes the connection even when a cell write throws.
        Try
        ' Looks up the stored row again by the grid's Design ID, so the report reflects the saved
        ' data rather than whatever is currently in the editor.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "C2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B10", dradaRioRecordRow(0)("Operating Area"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B11", dradaRioRecordRow(0)("Method Of Installation"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B12", dradaRioRecordRow(0)("Earthing Material"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B13", dradaRioRecordRow(0)("Insulating Material"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B14", dradaRioRecordRow(0)("Type of Joint"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B15", dradaRioRecordRow(0)("Short Circuit Current"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B16", dradaRioRecordRow(0)("Short Circuit Clearing Time"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B17", dradaRioRecordRow(0)("Initial Temperature"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B18", dradaRioRecordRow(0)("Final Temperature"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B19", dradaRioRecordRow(0)("Shape Of Earth Electrode"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B20", dradaRioRecordRow(0)("Corrosion Allowance"))

        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B23", dradaRioRecordRow(0)("Phase Conductor Coss Section"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B24", dradaRioRecordRow(0)("Resulting K Factor"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B25", dradaRioRecordRow(0)("Resulting Current Density"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B26", dradaRioRecordRow(0)("Resulting Cross Section Area Required"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B27", dradaRioRecordRow(0)("Resulting No Of Earth Conductor"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B28", dradaRioRecordRow(0)("Resulting Size"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B29", dradaRioRecordRow(0)("Resulting Shape"))
        dradaRioReportExcelCellWrite("EarthSizing-IEC 60364", "B30", dradaRioRecordRow(0)("Resulting Cross Section Area"))

        Finally
        dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
    ''' <summary>
    ''' Duplicates the selected calculation under a new Design ID made by appending a random
    ''' three-digit number. When the selection count is anything other than one, nothing happens and
    ''' no message is shown.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            ' Randomize seeds Rnd from the system timer, so each run produces a different suffix
            ' sequence.
            Randomize()
            ' Int truncates (900 * Rnd() + 100), which gives 100 through 999. For example, Rnd() =
            ' 0.5 gives 550, so ID "EP1" becomes "EP1550".
            Dim myRandomNumber As Integer = Int((999 - 100 + 1) * Rnd() + 100)
            ' Draws again until the original ID plus the suffix matches no existing Design ID, so
            ' the copy never collides with a stored calculation.
            Do While dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & myRandomNumber & "'").Length > 0
                myRandomNumber = Int((999 - 100 + 1) * Rnd() + 100)
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                ' The new row is appended before the source row is looked up. At lookup time the
                ' new row still holds default values, so it does not match the source ID filter.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Rows.Add()}
                ' Copying the whole ItemArray also copies the source Design ID. The ID must
                ' therefore be overwritten on the next line, after this copy.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0).ItemArray
                ' Concatenation appends the suffix as text, so the copy's ID is the original ID
                ' followed by the digits.
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & myRandomNumber
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected calculation after confirmation. The grid row is removed directly rather
    ''' than rebuilding the grid.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        ' Anything other than exactly one selected row is rejected with a message.
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        End If
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEC:60364").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
            ' DataRow.Delete removes a row added since the last AcceptChanges outright. A row
            ' loaded earlier is only marked Deleted until changes are accepted.
            dradaRioRecordRow(0).Delete()
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0)) : Tag = "Data Modified"
        End If
    End Sub

#End Region
End Class
