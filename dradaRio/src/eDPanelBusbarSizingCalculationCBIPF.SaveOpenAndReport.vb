' Saves, reopens, copies, deletes and reports busbar sizing calculations, which are kept as rows
' of the shared "Panel Busbar Sizing Calculations - CBIP" table and keyed by Design ID. Saving and
' copying write rows and then rebuild the saved-calculations grid from that table. Open, Report,
' Copy and Delete all find their row by the Design ID in the grid's current row, so the grid must
' be filled first. Report copies an embedded Excel template to the chosen path and writes the
' stored row into fixed cells over an OLE DB connection. Every change sets the form's Tag to "Data
' Modified".
Imports System.IO
Imports System.Data.OleDb
Partial Public Class eDPanelBusbarSizingCalculationCBIPF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Fills the input and result controls from one stored row, column by column. Every column
    ''' except Remarks is assigned directly, so each is expected to hold a value.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        EquipmentIDT.Text = eDRow("Equipment ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        '***
        PhaseT.Text = eDRow("Phase")
        VoltageT.Value = eDRow("Voltage")
        PFT.Value = eDRow("Power Factor")
        LoadT.Value = eDRow("Load")
        UnitT.Text = eDRow("Unit")
        ' The stored flag is inverted on the toggle: Auto = True leaves the button Unchecked, and
        ' False leaves it Checked.
        If (eDRow("Auto") = True) Then
            AutoManualCBT.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Else
            AutoManualCBT.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        End If
        '***
        NoofBBT.Text = eDRow("No of Busbar")
        BusbarSizeT.Text = eDRow("Busbar Size")
        MaxBusbarAllowedT.Value = eDRow("Max No Of Busbar Allowed / Phase")
        BBWidthT.Value = eDRow("Busbar Width / Phase")
        BBThicknessT.Value = eDRow("Busbar Thickness / Phase")
        BBAreaT.Value = eDRow("Busbar Area / Phase")
        MaterialT.Text = eDRow("Material")
        BBCHeightT.Value = eDRow("Height")
        BBCDepthT.Value = eDRow("Depth")
        BusbarInterleavingT.Text = eDRow("Busbar Interleaving")
        InsulatingMaterialT.Text = eDRow("Insulating Material")
        InstallationMethodT.Text = eDRow("Installation Method")
        AmbientTempT.Text = eDRow("Ambient Temp")
        AmbientTempDFT.Value = eDRow("DF")
        FinalTempT.Text = eDRow("Final Temp")
        BusbarChamberAreaTT.Value = eDRow("Busbar Chamber Area")
        CurrentDensityTT.Value = eDRow("Busbar Current Density")
        BBCurrentRatingDesignTT.Value = eDRow("Busbar Current Rating - Design")
        BBCurrentRatingActualTT.Value = eDRow("Busbar Current Rating - Actual")
        K1TT.Value = eDRow("K1 (Ambient DF)")
        K2TT.Value = eDRow("K2 (Encloser DF)")
        K3TT.Value = eDRow("K3 (Material Constant)")
        ' Convert.ToString turns a DBNull Remarks into an empty string, so a blank remark loads as
        ' empty text.
        RemarksT.Text = Convert.ToString(eDRow("Remarks"))
    End Sub

    ''' <summary>
    ''' Rebuilds the saved-calculations grid from scratch, showing one line per distinct set of
    ''' Design ID, Project Name, Revision No and Revision Date.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        With dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP")
            ' ToTable(True, ...) keeps only distinct combinations of the four columns. Two rows
            ' that match in all four show as one grid line. The result is stored in the form's
            ' eDDataTableT field.
            eDDataTableT = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        End With
        For eDCounter As Integer = 0 To eDDataTableT.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers count from 1. The grid index is 0-based, so row 0 shows "1".
            SavedDataGridT.Rows(eDCounter).HeaderCell.Value = Convert.ToString(eDCounter + 1)
            SavedDataGridT.Rows(eDCounter).Height = 20
            SavedDataGridT.Rows(eDCounter).Cells("ProjectName").Value = eDDataTableT.Rows(eDCounter).Item("Project Name")
            SavedDataGridT.Rows(eDCounter).Cells("DesignID").Value = eDDataTableT.Rows(eDCounter).Item("Design ID")
            SavedDataGridT.Rows(eDCounter).Cells("RevisionNo").Value = eDDataTableT.Rows(eDCounter).Item("Revision No")
            SavedDataGridT.Rows(eDCounter).Cells("RevisionDate").Value = eDDataTableT.Rows(eDCounter).Item("Revision Date")
        Next
    End Sub

    ''' <summary>
    ''' Saves the current inputs under the entered Design ID. It overwrites an existing row only
    ''' after the user confirms, and otherwise adds a new row.
    ''' </summary>
    Private Sub SaveB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveB.Click
        ' Checks run in this order and stop at the first empty field, so the user is pointed at
        ' one missing entry at a time.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Project Name", New Control() {ProjectNameT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Design ID", New Control() {DesignIDT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Revision No", New Control() {RevisionNoT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Revision Date", New Control() {RevisionDateT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Equipment ID", New Control() {EquipmentIDT}) = False Then Exit Sub
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Design By", New Control() {DesignByT}) = False Then Exit Sub
        '***
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled to escape them inside the filter literal. For example, O'K
        ' becomes [Design ID]='O''K', which keeps the expression valid.
        If dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question,
                              "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                              "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' On overwrite, every matching row is selected, but only the first one (index 0)
                ' is written below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Rows.Add() with no values appends a blank row with column defaults, and it is
            ' wrapped in a one-element array so both branches index it the same way.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Rows.Add()}
        End If
        ' eDSaveProjectParameters writes the form values into the chosen row. The grid is
        ' refreshed afterwards, so a new Design ID appears in it.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                       Nothing, Nothing, MessageBoxIcon.None)
        eDProjectCalculationRetrieve()
    End Sub

    ''' <summary>
    ''' Loads the selected saved calculation into the form, switches to the first tab and enables
    ''' the Saved and Results tabs.
    ''' </summary>
    Private Sub OpenB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        Else
            ' The key comes from CurrentRow, not SelectedRows(0); the check above only ensures
            ' that something is selected.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' If no stored row matches, the form keeps its previous values, but the tabs are still
            ' enabled below.
            If dradaRioRecordRow.Count > 0 Then
                eDOpenProjectParameters(dradaRioRecordRow(0))
            End If
            TextExtra = ""
            eDTabControl.SelectedIndex = 0
            SavedTabT.Enabled = True
            ResultsTabT.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds an Excel report for the selected calculation. It copies a template to the chosen file
    ''' and fills labelled header cells and a column of values.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return means the save dialog was cancelled. Otherwise, the chosen path is read
        ' from eDMainF.eDOpenDlg.Tag for the rest of the method.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file at the path is deleted first and the template is recreated in its
        ' place. The 500 ms pause comes between the delete and the re-create. Either step failing
        ' ends the report.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Panel Busbar Sizing-CBIP.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Panel Busbar Sizing-CBIP.xls", eDMainF.eDOpenDlg.Tag) Then Exit Sub
        End If
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True,
                       "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        ' The dialog's check box decides the index page. When "Export Index Page" is left
        ' unchecked, dradaRioExcelInterOp is called on the file with 1.
        If dradaRioCommandCheckBox.Checked = False Then
            dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        End If
        '*** Data Connection For XLS 
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        ' The connection is opened before the Try, so the Finally below only closes a connection
        ' that did open, even when a cell write throws.
        dradaRioReportXLSConnection.Open()
        Try
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' Rows 1 to 7 carry the licensee and project header as "Label : value" text. Columns A and
        ' B (and E2) hold side-by-side labels.
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "E2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "A6", "Equipment ID : " & dradaRioRecordRow(0).Item("Equipment ID"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))
        '**** Calcualtion Report Data
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B11", dradaRioRecordRow(0).Item("Load"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B12", dradaRioRecordRow(0).Item("Voltage"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B13", dradaRioRecordRow(0).Item("Power Factor"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B14", dradaRioRecordRow(0).Item("Phase"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B16", dradaRioRecordRow(0).Item("Ambient Temp"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B17", dradaRioRecordRow(0).Item("Final Temp"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B19", dradaRioRecordRow(0).Item("Height"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B20", dradaRioRecordRow(0).Item("Depth"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B21", dradaRioRecordRow(0).Item("Busbar Interleaving"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B22", dradaRioRecordRow(0).Item("Insulating Material"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B23", dradaRioRecordRow(0).Item("Installation Method"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B25", dradaRioRecordRow(0).Item("Busbar Chamber Area"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B27", dradaRioRecordRow(0).Item("K1 (Ambient DF)"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B28", dradaRioRecordRow(0).Item("K2 (Encloser DF)"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B29", dradaRioRecordRow(0).Item("K3 (Material Constant)"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B30", dradaRioRecordRow(0).Item("Busbar Current Rating - Design"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B32", dradaRioRecordRow(0).Item("Busbar Current Rating - Actual"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B33", dradaRioRecordRow(0).Item("Max No Of Busbar Allowed / Phase"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B34", dradaRioRecordRow(0).Item("Busbar Size"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B35", dradaRioRecordRow(0).Item("Material"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B36", dradaRioRecordRow(0).Item("Busbar Width / Phase"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B37", dradaRioRecordRow(0).Item("Busbar Thickness / Phase"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B38", dradaRioRecordRow(0).Item("Busbar Area / Phase"))
        dradaRioReportExcelCellWrite("Panel Busbar-CBIP", "B39", dradaRioRecordRow(0).Item("Busbar Current Density"))
        '***
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information,
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                       Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    ''' <summary>
    ''' Duplicates the selected calculation under a new Design ID, made by appending a random
    ''' three-digit number to the original ID.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Rnd() is in [0,1), so 900*Rnd()+100 lies in [100,1000) and Int gives 100 to 999. For
            ' example, Rnd()=0.5 gives 550, and ID "DB1" becomes "DB1550".
            Dim eDRandomNumber As Integer = CInt(Int(900 * Rnd() + 100))
            ' Draws again until the original ID plus the number matches no stored row, so the copy
            ' never shares a Design ID with an existing row.
            Do While dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDRandomNumber).Replace("'", "''") & "'").Length > 0
                eDRandomNumber = CInt(Int(900 * Rnd() + 100))
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information,
                              "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                              Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                ' The blank row is added before the source row is looked up. The Select still
                ' finds the source because it filters by the original ID.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Rows.Add()}
                ' The whole ItemArray is copied, so every column including Design ID is first
                ' taken from the source. The next line then replaces the key.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray()
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandomNumber
                ' The grid is rebuilt so the new copy is listed.
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected calculation from the table after confirmation and removes its grid
    ''' line, acting only when exactly one row is selected.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question,
                              "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                              "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Busbar Sizing Calculations - CBIP").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete marks a stored row as Deleted until changes are accepted, and it
                ' removes a row added since the last accept outright. Only the first match is
                ' deleted.
                dradaRioRecordRow(0).Delete()
                ' The grid line is removed directly instead of rebuilding the grid. This keeps the
                ' other lines and their header numbers as they were.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information,
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
    End Sub

End Class
