' Saves, reloads and exports street light cable sizing designs kept in the "Street Light Cable
' Selection" table of the shared project dataset. Each design is stored as one record per pole
' grid row, keyed by Design ID, with the project and cable values repeated on every record. Save
' confirms and deletes any earlier records for the same Design ID, adds one record per grid row
' through eDSaveProjectParameters, then rebuilds the saved list with eDProjectCalculationRetrieve.
' Open clears the pole grid and calls eDOpenProjectParameters once per stored record. Report
' copies an embedded Excel template to a chosen path, then fills it over an OleDb connection from
' the records of the selected design.
Imports Telerik.WinControls.Data
Imports System.Data.OleDb
Imports System.Math
Imports System.IO
Imports Newtonsoft.Json
Imports System.Threading

Partial Public Class eDStreetLightCableSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Loads one stored record into the form. Every record of a design repeats the same scalar
    ''' fields, so calling this once per record leaves them holding the last record's values, while
    ''' the pole grid gains exactly one row per call; the caller must clear PoleDataGridTT first or
    ''' rows from an earlier design remain.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")

        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        VoltageT.Value = eDRow("Voltage")
        PowerFactorT.Value = eDRow("PF")
        ArrangementT.Text = eDRow("Arrangement")
        FittingTypeT.Text = eDRow("Fitting Type")
        FixtureWattT.Value = eDRow("Fitting Watts(i/p)")
        ChockLossT.Value = eDRow("Chock Loss")
        SpanT.Value = eDRow("Span")
        PreLoadT.Value = eDRow("PreLoad")
        ' The two option buttons are restored from their own stored flags rather than derived from
        ' each other.
        If eDRow("Voltage Drop For Road Length Status") = True Then
            VoltageDropRoadLengthRB.Checked = True
        Else
            VoltageDropRoadLengthRB.Checked = False
        End If
        VoltDropForRoadLengthTT.Value = eDRow("Find Voltage Drop For Road Length")
        If eDRow("Road Lenght For Voltage Drop Status") = True Then
            RoadLengthForVoltDropRB.Checked = True
        Else
            RoadLengthForVoltDropRB.Checked = False
        End If
        RoadLengthForVoltageDropTT.Value = eDRow("Road Lenght For Voltage Drop")

        ' These cable values are assigned straight to the members, not through .Value or .Text as
        ' the surrounding controls are.
        CableSizeT = eDRow("Cable Size")

        CableMaterialT = eDRow("Cable Material")

        CableTypeT = eDRow("Cable Type")
        CableCoreT = eDRow("Cable Core")
        CableArmouredT = eDRow("Cable Armoured")
        CableVoltageT = eDRow("Cable Voltage")
        CableResistanceT.Value = eDRow("Cable Resistance")
        CableReactanceT.Value = eDRow("Cable Reactance")
        CableImpedanceT.Value = eDRow("Cable Impedance")
        TotalPoleTT.Value = eDRow("Total Pole")
        TotalLoadTT.Value = eDRow("Total Load")
        TotalAmpTT.Value = eDRow("Total Amp")
        FittingWattsTT.Value = eDRow("Fitting Watts")
        FittingAmpTT.Value = eDRow("Fitting Amp")

        ' A new row is appended and then filled through the last index, so grid order follows the
        ' order of the records passed in.
        PoleDataGridTT.Rows.Add()
        PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("PoleNoGT").Value = eDRow("Grid Pole No")
        PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("DistanceGT").Value = eDRow("Grid Distance")
        PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("kWGT").Value = eDRow("Grid kW")
        PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("AmpGT").Value = eDRow("Grid Amp")
        PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("VoltageVGT").Value = eDRow("Grid Voltage(V)")
        PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("VoltagePerGT").Value = eDRow("Grid Voltage (%)")
        PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("DropVGT").Value = eDRow("Grid Drop (V)")
        PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("DropPerGT").Value = eDRow("Grid Drop (%)")
        ' Remarks is the only column tested for DBNull here; a null becomes an empty string, since
        ' assigning DBNull to Text would raise a cast error.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the saved calculations list. ToTable(True, ...) returns distinct combinations of
    ''' the four columns, so a design stored as, for example, 12 pole records shows as a single
    ''' line.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()

        ' Cleared first so repeated refreshes after each save do not stack duplicate lines.
        SavedDataGridT.Rows.Clear()
        eDDataTable = dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")


        For eDRowNo = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' The row header shows a 1-based position, so the first design is labelled "1".
            SavedDataGridT.Rows(eDRowNo).HeaderCell.Value = Convert.ToString(eDRowNo + 1)
            SavedDataGridT.Rows(eDRowNo).Height = 20
            SavedDataGridT.Rows(eDRowNo).Cells("ProjectName").Value = eDDataTable.Rows(eDRowNo).Item("Project Name")
            SavedDataGridT.Rows(eDRowNo).Cells("DesignID").Value = eDDataTable.Rows(eDRowNo).Item("Design ID")
            SavedDataGridT.Rows(eDRowNo).Cells("RevisionNo").Value = eDDataTable.Rows(eDRowNo).Item("Revision No")
            SavedDataGridT.Rows(eDRowNo).Cells("RevisionDate").Value = eDDataTable.Rows(eDRowNo).Item("Revision Date")
        Next
    End Sub

    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click

        ' All six project detail fields must pass the validity check before anything is written.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub
        ' Upper-casing makes the stored key take a single form whatever case the user typed.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so the ID stays inside the filter literal, e.g. O'NEIL becomes
        ' 'O''NEIL'.
        If dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                ' Select skips rows already marked deleted by default, so once these are deleted
                ' they no longer reach the saved list, Open or Report.
                For eDClearRow = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(eDClearRow).Delete()
                Next
            Else
                ' Declining the overwrite leaves the stored records and the grid untouched.
                Exit Sub
            End If
        End If

        ' One record is added per grid row; an empty grid adds none, so after an overwrite the
        ' Design ID then has no records.
        For eDGridRowNo = 0 To PoleDataGridTT.Rows.Count - 1
            ' Rows.Add() with no arguments creates and appends an empty row and returns it; it is
            ' wrapped in an array because dradaRioRecordRow holds an array of rows.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Rows.Add()}
            eDSaveProjectParameters(dradaRioRecordRow(0), eDGridRowNo)
        Next
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshing here makes the newly saved design appear in the list at once.
        eDProjectCalculationRetrieve()

    End Sub


    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        ' A selection is required, but the Design ID is then read from CurrentRow.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        dradaRioRecordRow = (dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'"))
        ' Cleared once before the loop because each eDOpenProjectParameters call appends a grid
        ' row.
        PoleDataGridTT.Rows.Clear()
        For eDRowCount = 0 To dradaRioRecordRow.Count - 1
            eDOpenProjectParameters(dradaRioRecordRow(eDRowCount))
        Next
        TextExtra = ""
        ' After loading, the first tab is shown and the saved and results tabs are enabled.
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
        ResultsTabT.Enabled = True
    End Sub

    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        ' An empty return means the dialog was cancelled; the chosen path is then read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file is deleted first, and the report stops if that fails; after a
        ' half-second pause the template is copied over the same path, so every report starts from
        ' a fresh template.
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            System.Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Street Light cable sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Street Light cable sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If

        ' Jet 4.0 with Excel 8.0 handles the .xls format, and HDR=NO stops the first sheet row
        ' being read as column names, so cells such as A1 stay addressable.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try

        ' Header fields come from record 0 alone, since every record of a design repeats them.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Street Light Cable Selection").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        dradaRioReportExcelCellWrite("Main", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("Main", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("Main", "C2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("Main", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("Main", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("Main", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("Main", "A6", "Equipment ID : " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("Main", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("Main", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

        dradaRioReportExcelCellWrite("Main", "B9", dradaRioRecordRow(0)("Voltage"))
        dradaRioReportExcelCellWrite("Main", "B10", dradaRioRecordRow(0)("PF"))
        dradaRioReportExcelCellWrite("Main", "B11", dradaRioRecordRow(0)("Arrangement"))
        dradaRioReportExcelCellWrite("Main", "B12", dradaRioRecordRow(0)("Fitting Type"))
        dradaRioReportExcelCellWrite("Main", "B13", dradaRioRecordRow(0)("Fitting Watts(i/p)"))
        dradaRioReportExcelCellWrite("Main", "B14", dradaRioRecordRow(0)("Chock Loss"))
        dradaRioReportExcelCellWrite("Main", "B15", dradaRioRecordRow(0)("Span"))
        dradaRioReportExcelCellWrite("Main", "B16", dradaRioRecordRow(0)("PreLoad"))
        dradaRioReportExcelCellWrite("Main", "B17", dradaRioRecordRow(0)("Find Voltage Drop For Road Length"))
        dradaRioReportExcelCellWrite("Main", "B18", dradaRioRecordRow(0)("Road Lenght For Voltage Drop"))

        dradaRioReportExcelCellWrite("Main", "B20", dradaRioRecordRow(0)("Cable Size"))
        dradaRioReportExcelCellWrite("Main", "B21", dradaRioRecordRow(0)("Cable Material"))
        dradaRioReportExcelCellWrite("Main", "B22", dradaRioRecordRow(0)("Cable Type"))
        dradaRioReportExcelCellWrite("Main", "B23", dradaRioRecordRow(0)("Cable Core"))
        dradaRioReportExcelCellWrite("Main", "B24", dradaRioRecordRow(0)("Cable Armoured"))
        dradaRioReportExcelCellWrite("Main", "B25", dradaRioRecordRow(0)("Cable System"))
        dradaRioReportExcelCellWrite("Main", "B26", dradaRioRecordRow(0)("Cable Voltage"))
        ' Electrical values are rounded to four decimals for the sheet, e.g. 0.123456 becomes
        ' 0.1235.
        dradaRioReportExcelCellWrite("Main", "B27", Round(dradaRioRecordRow(0)("Cable Resistance"), 4))
        dradaRioReportExcelCellWrite("Main", "B28", Round(dradaRioRecordRow(0)("Cable Reactance"), 4))
        dradaRioReportExcelCellWrite("Main", "B29", Round(dradaRioRecordRow(0)("Cable Impedance"), 4))

        dradaRioReportExcelCellWrite("Main", "B31", dradaRioRecordRow(0)("Total Pole"))
        dradaRioReportExcelCellWrite("Main", "B32", dradaRioRecordRow(0)("Fitting Watts"))
        dradaRioReportExcelCellWrite("Main", "B33", dradaRioRecordRow(0)("Total Load"))
        dradaRioReportExcelCellWrite("Main", "B34", dradaRioRecordRow(0)("Fitting Amp"))
        dradaRioReportExcelCellWrite("Main", "B35", dradaRioRecordRow(0)("Total Amp"))

        ' Detail lines start at row 9 of the Detail sheet, one per record, so a design of 3 poles
        ' fills rows 9 to 11.
        eDCellNo = 9
        For eDRowCount = 0 To dradaRioRecordRow.Count - 1
            dradaRioReportExcelCellWrite("Detail", "A" & eDCellNo.ToString, dradaRioRecordRow(eDRowCount)("Grid Pole No"))
            dradaRioReportExcelCellWrite("Detail", "B" & eDCellNo.ToString, dradaRioRecordRow(eDRowCount)("Grid Distance"))
            dradaRioReportExcelCellWrite("Detail", "C" & eDCellNo.ToString, dradaRioRecordRow(eDRowCount)("Grid kW"))
            dradaRioReportExcelCellWrite("Detail", "D" & eDCellNo.ToString, dradaRioRecordRow(eDRowCount)("Grid Amp"))
            dradaRioReportExcelCellWrite("Detail", "E" & eDCellNo.ToString, dradaRioRecordRow(eDRowCount)("Grid Voltage(V)"))
            dradaRioReportExcelCellWrite("Detail", "F" & eDCellNo.ToString, dradaRioRecordRow(eDRowCount)("Grid Voltage (%)"))
            dradaRioReportExcelCellWrite("Detail", "G" & eDCellNo.ToString, dradaRioRecordRow(eDRowCount)("Grid Drop (V)"))
            dradaRioReportExcelCellWrite("Detail", "H" & eDCellNo.ToString, dradaRioRecordRow(eDRowCount)("Grid Drop (%)"))
            eDCellNo = eDCellNo + 1
        Next
        ' The connection is closed before the success message appears, so the workbook is no
        ' longer open through this connection when the user sees it; a failed write closes it too.
        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        ' Reached only when no exception escaped the Try block, so the message follows a completed
        ' write.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
