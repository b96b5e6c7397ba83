' Stores busbar trunking calculations in the "Busbar Trunking Calculations" table of the project
' dataset, loads them back into the form, lists the saved designs and exports one design to an
' Excel report. Saving writes one table row per load-grid row, and each of those rows repeats the
' project and busbar fields. Opening and reporting select every row with the chosen Design ID:
' opening rebuilds the load grid from them, and the report takes shared fields from the first row
' and load lines from all rows. The shared dradaRioRecordRow array holds the selected rows between
' each Select and its use. The saved list that Open and Report select from is rebuilt after each
' save.
Imports ComponentFactory.Krypton.Toolkit
Imports System.IO

Partial Public Class eDBusbarTrunkCalculationF
    Inherits KryptonForm
#Region "User Defined CLASSES & PROCEDURES"
    Dim eDRow As DataGridViewRow
    ''' <summary>
    ''' Fills the given DataRow from the form controls and from load-grid row eDRecordNo, so
    ''' eDRecordNo must be a valid index into LoadDataGridT.Rows. The caller calls it once per grid
    ''' row, so the project and busbar columns hold the same values in every stored row of a design.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow, ByVal eDRecordNo As Integer)
        ' Each stored row is stamped with the program's version number and date.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        'Save the user entered parameters
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        'additional information
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        'input parameter values
        eDRow("Voltage") = VoltageT.Value
        eDRow("Length") = LengthT.Value
        eDRow("PF") = PFT.Value
        eDRow("Load") = LoadT.Value
        eDRow("Distance") = DistanceT.Value
        'Selected Busbar Parameter values
        eDRow("Busbar Size") = CurrentRatingTT.Value
        eDRow("Busbar Voltage") = VoltageRatingTT.Value
        ' Descriptive busbar fields are taken from WatermarkText rather than Text, and
        ' eDOpenProjectParameters writes them back to WatermarkText, so save and open use the same
        ' property.
        eDRow("Busbar Type") = PoleConfigurationTT.WatermarkText
        eDRow("Busbar Insulation") = InsulationTT.WatermarkText
        eDRow("Busbar Conductor") = PhaseConductorMaterialTT.WatermarkText
        eDRow("Busbar Internal Earth Conductor Material") = IEarthConductorTT.WatermarkText
        eDRow("Busbar Neutral Conductor Material") = NeutralConductorTT.WatermarkText
        eDRow("Busbar IP Rating") = IPRatingTT.Value
        eDRow("Busbar Supplier") = SupplierTT.WatermarkText
        eDRow("Busbar Resistance") = BusbarResistanceTT.Value
        eDRow("Busbar Reactance") = BusbarReactanceTT.Value
        eDRow("Busbar Impedance") = BusbarImpedanceTT.Value
        'Grid Load Parameters
        eDRow("Grid Load No") = eDRecordNo + 1
        eDRow("Grid kW") = LoadDataGridT.Rows(eDRecordNo).Cells("kWGT").Value
        eDRow("Grid Distance") = LoadDataGridT.Rows(eDRecordNo).Cells("DistanceGT").Value
        eDRow("Grid Amp") = LoadDataGridT.Rows(eDRecordNo).Cells("AmpGT").Value
        eDRow("Grid Voltage (V)") = LoadDataGridT.Rows(eDRecordNo).Cells("VoltageVGT").Value
        eDRow("Grid Voltage (%)") = LoadDataGridT.Rows(eDRecordNo).Cells("VoltagePerGT").Value
        eDRow("Grid Drop (V)") = LoadDataGridT.Rows(eDRecordNo).Cells("DropVGT").Value
        eDRow("Grid Drop (%)") = LoadDataGridT.Rows(eDRecordNo).Cells("DropPerGT").Value
        ' Totals are repeated on every row of the design, and the report reads them only from the
        ' first matched row.
        eDRow("Total Load") = TotalLoadTT.Value
        eDRow("Total Amp") = TotalAmpTT.Value
        eDRow("Remarks") = RemarksT.Text
    End Sub
    ''' <summary>
    ''' Restores one stored row into the form. Scalar fields are overwritten on each call, so after
    ''' a loop over several rows the last row's values remain; these match when the rows came from
    ''' one save. Each call appends one load-grid row, so the caller clears the grid first.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        'Retrieve the user entered parameters
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        'additional information
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        'input parameter values
        VoltageT.Value = eDRow("Voltage")
        LengthT.Value = eDRow("Length")
        PFT.Value = eDRow("PF")
        LoadT.Value = eDRow("Load")
        DistanceT.Value = eDRow("Distance")
        'Selected Busbar Parameter values
        CurrentRatingTT.Value = eDRow("Busbar Size")
        VoltageRatingTT.Value = eDRow("Busbar Voltage")
        PoleConfigurationTT.WatermarkText = eDRow("Busbar Type")
        InsulationTT.WatermarkText = eDRow("Busbar Insulation")
        PhaseConductorMaterialTT.WatermarkText = eDRow("Busbar Conductor")
        IEarthConductorTT.WatermarkText = eDRow("Busbar Internal Earth Conductor Material")
        NeutralConductorTT.WatermarkText = eDRow("Busbar Neutral Conductor Material")
        IPRatingTT.Value = eDRow("Busbar IP Rating")
        SupplierTT.WatermarkText = eDRow("Busbar Supplier")
        BusbarResistanceTT.Value = eDRow("Busbar Resistance")
        BusbarReactanceTT.Value = eDRow("Busbar Reactance")
        BusbarImpedanceTT.Value = eDRow("Busbar Impedance")
        'Grid Load Parameters
        TotalLoadTT.Value = eDRow("Total Load")
        TotalAmpTT.Value = eDRow("Total Amp")
        ' A new load-grid row is appended and then addressed as the last row for each cell write,
        ' so rows appear in the order the stored rows are passed in.
        LoadDataGridT.Rows.Add()
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("kWGT").Value = eDRow("Grid kW")
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("DistanceGT").Value = eDRow("Grid Distance")
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("AmpGT").Value = eDRow("Grid Amp")
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("VoltageVGT").Value = eDRow("Grid Voltage (V)")
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("VoltagePerGT").Value = eDRow("Grid Voltage (%)")
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("DropVGT").Value = eDRow("Grid Drop (V)")
        LoadDataGridT.Rows(LoadDataGridT.Rows.Count - 1).Cells("DropPerGT").Value = eDRow("Grid Drop (%)")
        ' A null Remarks clears the text box, so no text from a previous design stays.
        If IsNothing(eDRow("Remarks")) OrElse IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the saved-calculations list from the table. SavedDataGridT is cleared first, so
    ''' repeated calls never add duplicates.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()

        Dim eDProjectTable As DataTable = dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations")
        ' ToTable with distinct = True collapses the per-load rows into one entry for each
        ' distinct combination of the four columns. A design saved with three loads gives three
        ' table rows but one list entry. The DefaultView shows current rows only, so rows deleted
        ' during an overwrite do not appear.
        eDDataTable = eDProjectTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For c As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' The row header numbers entries from 1: list row 0 shows "1".
            SavedDataGridT.Rows(c).HeaderCell.Value = Convert.ToString(c + 1)
            SavedDataGridT.Rows(c).Height = 20
            SavedDataGridT.Rows(c).Cells("ProjectName").Value = eDDataTable.Rows(c)("Project Name")
            SavedDataGridT.Rows(c).Cells("DesignID").Value = eDDataTable.Rows(c)("Design ID")
            SavedDataGridT.Rows(c).Cells("RevisionNo").Value = eDDataTable.Rows(c)("Revision No")
            SavedDataGridT.Rows(c).Cells("RevisionDate").Value = eDDataTable.Rows(c)("Revision Date")
        Next
        ' Only the local reference is dropped; the table itself stays in the dataset.
        eDProjectTable = Nothing
    End Sub
#End Region
#Region "SAVE TOOL"
    ''' <summary>
    ''' Saves the current design. The order is: validate the project fields, upper-case the Design
    ''' ID, handle an existing design, add one row per load, mark the form as modified, then refresh
    ''' the saved list.
    ''' </summary>
    Private Sub SaveB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveB.Click
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, EquipmentIDT, DesignByT) Then Exit Sub
        ' The ID is upper-cased before the lookup and the save, so stored Design IDs are kept in
        ' upper case.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        'check and delete if the saved record exists
        Dim eDRecordCount As Integer
        ' Single quotes are doubled so the ID stays a valid filter literal. For example, AB'1
        ' becomes [Design ID]='AB''1'.
        If dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            ' The overwrite dialog has to return Yes before the existing rows are deleted. Any
            ' other answer exits, leaving the stored design and the form unchanged.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                For eDRecordCount = 0 To dradaRioRecordRow.Length - 1
                    ' All rows of the old design are deleted before the new rows are added, so a
                    ' design saved again with fewer loads leaves no extra load rows behind.
                    dradaRioRecordRow(eDRecordCount).Delete()
                Next
            Else
                Exit Sub
            End If
        End If
        'save the main info
        For eDRecordCount = 0 To LoadDataGridT.Rows.Count - 1
            ' Each new row is held in a one-element dradaRioRecordRow while it is filled. One
            ' stored row is written per load grid row.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Rows.Add()}
            ' The loop index is passed as the record number, so stored row i holds load-grid row
            ' i.
            eDSaveProjectParameters(dradaRioRecordRow(0), eDRecordCount)
        Next

        'flag the project data as modified
        TextExtra = ""
        ' The form's Tag is set to "Data Modified" to mark that the project data has changed since
        ' the last save.
        Tag = "Data Modified"

        'save task accomplished
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        'retrieve and display all the saved parameters
        eDProjectCalculationRetrieve()
    End Sub
#End Region
#Region "OPEN TOOL"
    ''' <summary>
    ''' Loads the design selected in the saved list into the form. The Design ID is read from the
    ''' list's current row, and every stored row with that ID becomes one load-grid row.
    ''' </summary>
    Private Sub OpenB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        Dim eDRecordCount As Integer
        ' The load grid is cleared because eDOpenProjectParameters only appends rows. Without this
        ' step, opening a design would add its loads to whatever the grid already showed.
        LoadDataGridT.Rows.Clear()
        ' If no stored row matches, the loop does not run and the grid stays empty while the other
        ' fields keep their previous values.
        For eDRecordCount = 0 To dradaRioRecordRow.Count - 1
            eDOpenProjectParameters(dradaRioRecordRow(eDRecordCount))
        Next
        TextExtra = ""
        ' The saved tab is enabled once a design has been opened.
        SavedTabT.Enabled = True
    End Sub
#End Region
#Region "CREATE REPORT TOOL"
    ''' <summary>
    ''' Writes the selected design to an Excel workbook. The workbook is copied fresh from an
    ''' embedded template, opened through OLE DB, filled cell by cell and then closed.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' get the Excel file to which the data should be written to

        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Exit Sub
        End If
        ' An existing file is deleted and recreated from the template, so the report never keeps
        ' cells from an earlier export. If the delete or the copy fails, the handler exits before
        ' a connection is opened.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            ' if exists delete and create a new file
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            System.Threading.Thread.Sleep(500)
            If Not dradaRioCreateFileFromEmbeddedResource( _
                       "dradaRio.eD-Busbar Trunk Calculation.xls", eDMainF.eDOpenDlg.Tag) Then
                Exit Sub
            End If
        Else
            ' file doesn't exist, so create one
            If Not dradaRioCreateFileFromEmbeddedResource( _
                       "dradaRio.eD-Busbar Trunk Calculation.xls", eDMainF.eDOpenDlg.Tag) Then
                Exit Sub
            End If
        End If
        ' File is in place, so now update the excel file
        dradaRioReportXLSConnection = New OleDb.OleDbConnection( _
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag _
            & ";Extended Properties='Excel 8.0;HDR=NO'")
        ' The connection is stored in the shared dradaRioReportXLSConnection. HDR=NO means the
        ' first sheet row is not treated as column names.
        dradaRioReportXLSConnection.Open()
        Try
        Dim eDCellNo As Long
        ' Row 0 of this selection supplies every header and busbar field, so at least one stored
        ' row must match the selected Design ID.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Busbar Trunking Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' Rows 1 and 2 of the sheet carry the licensee's contact details rather than design data.
        dradaRioReportExcelCellWrite("Busbar Trunk", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("Busbar Trunk", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("Busbar Trunk", "B2", "email : " & dradaRioEmailID)
        'input parameter values
        dradaRioReportExcelCellWrite("Busbar Trunk", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "A6", "Equipment ID : " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
        ' Column B, rows 9 to 27, holds the design's input, busbar and total values, with rows 15
        ' and 25 left unwritten.
        dradaRioReportExcelCellWrite("Busbar Trunk", "B9", dradaRioRecordRow(0)("Voltage"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B10", dradaRioRecordRow(0)("Length"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B11", dradaRioRecordRow(0)("PF"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B12", dradaRioRecordRow(0)("Busbar Resistance"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B13", dradaRioRecordRow(0)("Busbar Reactance"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B14", dradaRioRecordRow(0)("Busbar Impedance"))

        dradaRioReportExcelCellWrite("Busbar Trunk", "B16", dradaRioRecordRow(0)("Busbar Size"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B17", dradaRioRecordRow(0)("Busbar Voltage"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B18", dradaRioRecordRow(0)("Busbar Type"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B19", dradaRioRecordRow(0)("Busbar Insulation"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B20", dradaRioRecordRow(0)("Busbar Conductor"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B21", dradaRioRecordRow(0)("Busbar Internal Earth Conductor Material"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B22", dradaRioRecordRow(0)("Busbar Neutral Conductor Material"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B23", dradaRioRecordRow(0)("Busbar IP Rating"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B24", dradaRioRecordRow(0)("Busbar Supplier"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B26", dradaRioRecordRow(0)("Total Load"))
        dradaRioReportExcelCellWrite("Busbar Trunk", "B27", dradaRioRecordRow(0)("Total Amp"))

        ' The load table starts at sheet row 9, with columns D to K, one sheet row per stored row.
        ' For example, three loads fill rows 9, 10 and 11.
        eDCellNo = 9
        For eDRecordCount = 0 To dradaRioRecordRow.Count - 1
            dradaRioReportExcelCellWrite("Busbar Trunk", "D" & eDCellNo.ToString, dradaRioRecordRow(eDRecordCount)("Grid Load No"))
            dradaRioReportExcelCellWrite("Busbar Trunk", "E" & eDCellNo.ToString, dradaRioRecordRow(eDRecordCount)("Grid kW"))
            dradaRioReportExcelCellWrite("Busbar Trunk", "F" & eDCellNo.ToString, dradaRioRecordRow(eDRecordCount)("Grid Distance"))
            dradaRioReportExcelCellWrite("Busbar Trunk", "G" & eDCellNo.ToString, dradaRioRecordRow(eDRecordCount)("Grid Amp"))
            dradaRioReportExcelCellWrite("Busbar Trunk", "H" & eDCellNo.ToString, dradaRioRecordRow(eDRecordCount)("Grid Voltage (V)"))
            dradaRioReportExcelCellWrite("Busbar Trunk", "I" & eDCellNo.ToString, dradaRioRecordRow(eDRecordCount)("Grid Voltage (%)"))
            dradaRioReportExcelCellWrite("Busbar Trunk", "J" & eDCellNo.ToString, dradaRioRecordRow(eDRecordCount)("Grid Drop (V)"))
            dradaRioReportExcelCellWrite("Busbar Trunk", "K" & eDCellNo.ToString, dradaRioRecordRow(eDRecordCount)("Grid Drop (%)"))
            eDCellNo += 1
        Next
        ' The connection is closed before the success dialog, so the workbook is released before
        ' the user can open it; a failed write closes it too.
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        ' The success message appears only after Finally has closed the connection.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
#End Region
End Class
