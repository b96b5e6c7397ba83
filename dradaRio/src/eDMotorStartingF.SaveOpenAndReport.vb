' Moves a motor-starting calculation between the form's controls, the "Large Motor Starting" table
' of the shared project dataset, and an Excel report. Saving validates the project details and
' finds or adds the row keyed by the upper-cased Design ID. It then fills that row through
' eDSaveProjectParameters and rebuilds the saved-calculations grid. Opening and reporting both
' look up the Design ID of the grid's current row in that table: opening copies the row's columns
' back into the controls, and reporting writes them into fixed cells of the MotorStarting sheet of
' a workbook copied from an embedded template. dradaRioRecordRow is shared by all three paths, and
' each one reassigns it before reading it.
Imports System.Windows.Forms.DataVisualization
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Docking
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks
Imports DevComponents.Editors
Imports DevComponents.Editors.ComboItem
Imports Newtonsoft.Json
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports System.Runtime.Serialization.Formatters.Binary
Imports dradaRio.PublicClass
Partial Public Class eDMotorStartingF
    Inherits KryptonForm

    ''' <summary>
    ''' Copies one stored row into the form's inputs and calculated results, using the table's
    ''' column names exactly as written; a misspelt name makes Item throw. Only Remarks is tested
    ''' for DBNull, so every other column is expected to hold a value of the type its control
    ''' accepts.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        EquipmentIDT.Text = eDRow.Item("Equipment ID")
        SourceSCMVAT.Value = eDRow.Item("System S C Level")
        BusbarVLimitT.Value = eDRow.Item("Bus voltage limit")
        TRkVAT.Value = eDRow.Item("Transformer rating")
        TRBaseLoadT.Value = eDRow.Item("Base load on Transformer")
        TRImpT.Value = eDRow.Item("Transformer Impedance")
        TRBaseLoadPFT.Value = eDRow.Item("Base load PF")
        ' CheckState's numbers are the button's: Checked (1) is LT, Indeterminate (2) is Unchecked,
        ' HT, as the save (Checked = 1) wrote them.
        If eDRow.Item("HTLTCable") = True Then
            HTLTCableT.Checked = CheckState.Checked : HTLTCableT.Text = "LT"
        Else
            HTLTCableT.Checked = CheckState.Indeterminate : HTLTCableT.Text = "HT"
        End If
        CableSizeT.Value = eDRow.Item("Cable Size")
        CableLT.Value = eDRow.Item("Length")
        CableResiT.Value = eDRow.Item("Resistance")
        CableReactT.Value = eDRow.Item("Reactance")
        MotorRatedVT.Value = eDRow.Item("Rated Voltage")
        MotorkWT.Value = eDRow.Item("Motor kW")
        TypeofMotorT.Text = eDRow.Item("Motor Type")
        MotorStPFT.Value = eDRow.Item("Starting PF")
        MotorFLPFT.Value = eDRow.Item("PF at FL")
        MotorFLPFSINT.Value = eDRow.Item("SinThita")
        MotorTerminalVLimitT.Value = eDRow.Item("Motor Terminal Voltage Limit")
        MotorEffT.Value = eDRow.Item("Efficiency at FL")
        MotorInrushAmpT.Value = eDRow.Item("Inrush current")
        TRFLAmpTT.Value = eDRow.Item("Tr F L Current")
        TRBaseLoadFLAmpTT.Value = eDRow.Item("Tr Base Load F L Current")
        TRConnLoadTT.Value = eDRow.Item("Tr Connected load")
        TRImpOhmTT.Value = eDRow.Item("Tr Impedance")
        BusbarRatedVphTT.Value = eDRow.Item("Tr Busbar Rated Voltage/Ph")
        ' The size-check result goes back into WatermarkText rather than Text, so it reappears as
        ' the control's placeholder display.
        TrSizecheckTT.WatermarkText = eDRow.Item("TrSizecheckTT")
        CableResiTotalTT.Value = eDRow.Item("Cable Resistance")
        CableReactTotalTT.Value = eDRow.Item("Cable Reactance")
        MotorFLAmpTT.Value = eDRow.Item("Motor F L Current")
        MotorImpOhmTT.Value = eDRow.Item("Motor Impedance")
        TotalImpOhmTT.Value = eDRow.Item("Total Impedance UpTo Motor (Source+TR)")
        BusbarVBeforeMotorStartTT.Value = eDRow.Item("Busbar Voltage Before Motor Start")
        BusbarVoltPhTT.Value = eDRow.Item("Busbar Voltage Phase Voltage (kV)")
        BusbarVoltLineTT.Value = eDRow.Item("Busbar Voltage Line Voltage (kV)")
        BusbarVoltPhPTT.Value = eDRow.Item("Busbar Voltage Voltage (%)")
        BusbarVDPhPTT.Value = eDRow.Item("Busbar Voltage Volt Drop (%)")
        MotorTVoltPhTT.Value = eDRow.Item("Motor Terminal Voltage Phase Voltage (kV)")
        MotorTVoltLineTT.Value = eDRow.Item("Motor Terminal Voltage Line Voltage (kV)")
        MotorTVoltPhPTT.Value = eDRow.Item("Motor Terminal Voltage Voltage (%)")
        MotorTVDPhPTT.Value = eDRow.Item("Motor Terminal Voltage Volt Drop (%)")
        ' A DBNull Remarks becomes empty text, so a record saved with no remarks still opens.
        If IsDBNull(eDRow.Item("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow.Item("Remarks")
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the saved-calculations grid from the table, one grid row per distinct combination
    ''' of Design ID, Project Name, Revision No and Revision Date.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        ' Clearing first means grid row indexes start at 0 and line up with r in the loop below.
        SavedDataGridT.Rows.Clear()
        Dim eDTable As DataTable = dradaRioProjectToolsDataSet.Tables("Large Motor Starting")
        ' ToTable(True, ...) removes duplicates, so stored rows that agree on all four columns
        ' show up only once. The result stays in the eDDataTable field after this method returns.
        eDDataTable = eDTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For r = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers count from 1: r = 0 is labelled "1", r = 1 is labelled "2", and so on.
            SavedDataGridT.Rows(r).HeaderCell.Value = Convert.ToString(r + 1)
            SavedDataGridT.Rows(r).Height = 20
            SavedDataGridT.Rows(r).Cells("ProjectName").Value = eDDataTable.Rows(r).Item("Project Name")
            SavedDataGridT.Rows(r).Cells("DesignID").Value = eDDataTable.Rows(r).Item("Design ID")
            SavedDataGridT.Rows(r).Cells("RevisionNo").Value = eDDataTable.Rows(r).Item("Revision No")
            SavedDataGridT.Rows(r).Cells("RevisionDate").Value = eDDataTable.Rows(r).Item("Revision Date")
        Next
        ' This drops only the local reference; the table itself stays in the dataset.
        eDTable = Nothing
    End Sub
    ''' <summary>
    ''' Saves the current calculation under its Design ID. It either overwrites the matching row
    ''' after the user confirms or appends a new row, then refreshes the grid.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        ' All six project-detail fields must pass the validity check, or nothing is saved.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then
            Exit Sub
        End If
        ' The ID is upper-cased before the lookup and the save, so the filter and the stored value
        ' use the same form of the ID.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so the ID stays one filter literal; an ID typed as O'NEIL
        ' becomes [Design ID]='O''NEIL'.
        If dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            ' Any answer other than Yes cancels the save and leaves the existing row untouched.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            Else
                ' Overwriting reuses the matching rows, and only index 0 is passed on to be
                ' filled.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            End If
        Else
            ' Rows.Add() with no values appends an empty row and returns it. Wrapping it in a
            ' one-element array lets the (0) index below serve both the new and the existing case.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Rows.Add()}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        Me.TextExtra = ""
        ' After a save the form's Tag reads "Data Modified"; opening a record clears TextExtra but
        ' does not reset Tag.
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshing the grid makes a newly added Design ID show up at once.
        eDProjectCalculationRetrieve()
    End Sub
    ''' <summary>
    ''' Loads the calculation whose Design ID sits in the grid's current row, then shows the first
    ''' tab.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Convert.ToString turns an empty cell into an empty string, and quotes are doubled as in
        ' the save.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' When nothing matches, the controls keep their values, but the tab switch and enabling
        ' below still run.
        If dradaRioRecordRow.Count > 0 Then
            eDOpenProjectParameters(dradaRioRecordRow(0))
        End If
        Me.TextExtra = ""
        ' Opening a record moves to the first tab and makes the results and saved tabs available.
        eDTabControl.SelectedIndex = 0
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
    End Sub
    ''' <summary>
    ''' Writes the calculation from the grid's current row into a new Excel report at a path the
    ''' user chooses.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click

        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return means the user cancelled. The chosen path is then read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Exit Sub
        End If

        ' An existing file must be deleted first, and the report stops if that fails. The 500 ms
        ' pause comes after the delete and before the template is written to the same path.
        If System.IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            ' Each report starts from a fresh copy of the embedded workbook template, so cell
            ' layout and labels come from the template.
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Motor Starting.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Motor Starting.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        End If
        ' Uses the Jet 4.0 OLE DB provider with an Excel 8.0 (.xls) workbook. HDR=NO stops the
        ' first sheet row being read as column names, so row 1 can be written like any other row.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try
        ' The record is looked up again from the grid's current row, in the same way as Open.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Large Motor Starting").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        If dradaRioRecordRow.Count > 0 Then

            ' Rows 1 to 2 carry the licensee's name, phone and email as labelled text.
            dradaRioReportExcelCellWrite("MotorStarting", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("MotorStarting", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("MotorStarting", "C2", "email : " & dradaRioEmailID)

            ' Rows 3 to 7 hold the labelled project details, with two fields per row in columns A
            ' and B where they share a row.
            dradaRioReportExcelCellWrite("MotorStarting", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("MotorStarting", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("MotorStarting", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("MotorStarting", "A6", "Equipment ID : " & dradaRioRecordRow(0).Item("Equipment ID"))
            dradaRioReportExcelCellWrite("MotorStarting", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("MotorStarting", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

            ' From row 10 on, column B takes raw values in groups: source rows 10 to 11,
            ' transformer rows 13 to 16, cable rows 18 to 21, and motor rows 23 to 31. The rows
            ' between groups are left as the template has them.
            dradaRioReportExcelCellWrite("MotorStarting", "B10", dradaRioRecordRow(0).Item("System S C Level"))
            dradaRioReportExcelCellWrite("MotorStarting", "B11", dradaRioRecordRow(0).Item("Bus voltage limit"))
            dradaRioReportExcelCellWrite("MotorStarting", "B13", dradaRioRecordRow(0).Item("Transformer rating"))
            dradaRioReportExcelCellWrite("MotorStarting", "B14", dradaRioRecordRow(0).Item("Transformer Impedance"))
            dradaRioReportExcelCellWrite("MotorStarting", "B15", dradaRioRecordRow(0).Item("Base load on Transformer"))
            dradaRioReportExcelCellWrite("MotorStarting", "B16", dradaRioRecordRow(0).Item("Base load PF"))

            dradaRioReportExcelCellWrite("MotorStarting", "B18", dradaRioRecordRow(0).Item("Cable Size"))
            dradaRioReportExcelCellWrite("MotorStarting", "B19", dradaRioRecordRow(0).Item("Length"))
            dradaRioReportExcelCellWrite("MotorStarting", "B20", dradaRioRecordRow(0).Item("Resistance"))
            dradaRioReportExcelCellWrite("MotorStarting", "B21", dradaRioRecordRow(0).Item("Reactance"))

            dradaRioReportExcelCellWrite("MotorStarting", "B23", dradaRioRecordRow(0).Item("Motor kW"))
            dradaRioReportExcelCellWrite("MotorStarting", "B24", dradaRioRecordRow(0).Item("Rated Voltage"))
            dradaRioReportExcelCellWrite("MotorStarting", "B25", dradaRioRecordRow(0).Item("Motor Type"))
            dradaRioReportExcelCellWrite("MotorStarting", "B26", dradaRioRecordRow(0).Item("Inrush current"))
            dradaRioReportExcelCellWrite("MotorStarting", "B27", dradaRioRecordRow(0).Item("PF at FL"))
            dradaRioReportExcelCellWrite("MotorStarting", "B28", dradaRioRecordRow(0).Item("SinThita"))

            dradaRioReportExcelCellWrite("MotorStarting", "B29", dradaRioRecordRow(0).Item("Starting PF"))
            dradaRioReportExcelCellWrite("MotorStarting", "B30", dradaRioRecordRow(0).Item("Efficiency at FL"))
            dradaRioReportExcelCellWrite("MotorStarting", "B31", dradaRioRecordRow(0).Item("Motor Terminal Voltage Limit"))

            ' Rows 34 to 54 take the calculated results: transformer figures, cable totals, then
            ' motor impedance and the busbar and motor terminal voltages.
            dradaRioReportExcelCellWrite("MotorStarting", "B34", dradaRioRecordRow(0).Item("Tr F L Current"))
            dradaRioReportExcelCellWrite("MotorStarting", "B35", dradaRioRecordRow(0).Item("Tr Base Load F L Current"))
            dradaRioReportExcelCellWrite("MotorStarting", "B36", dradaRioRecordRow(0).Item("Tr Connected load"))
            dradaRioReportExcelCellWrite("MotorStarting", "B37", dradaRioRecordRow(0).Item("Tr Impedance"))
            dradaRioReportExcelCellWrite("MotorStarting", "B38", dradaRioRecordRow(0).Item("Tr Busbar Rated Voltage/Ph"))

            dradaRioReportExcelCellWrite("MotorStarting", "B40", dradaRioRecordRow(0).Item("Cable Resistance"))
            dradaRioReportExcelCellWrite("MotorStarting", "B41", dradaRioRecordRow(0).Item("Cable Reactance"))

            dradaRioReportExcelCellWrite("MotorStarting", "B43", dradaRioRecordRow(0).Item("Motor F L Current"))
            dradaRioReportExcelCellWrite("MotorStarting", "B44", dradaRioRecordRow(0).Item("Motor Impedance"))
            dradaRioReportExcelCellWrite("MotorStarting", "B45", dradaRioRecordRow(0).Item("Total Impedance UpTo Motor (Source+TR)"))
            dradaRioReportExcelCellWrite("MotorStarting", "B46", dradaRioRecordRow(0).Item("Busbar Voltage Before Motor Start"))

            dradaRioReportExcelCellWrite("MotorStarting", "B47", dradaRioRecordRow(0).Item("Busbar Voltage Phase Voltage (kV)"))
            dradaRioReportExcelCellWrite("MotorStarting", "B48", dradaRioRecordRow(0).Item("Busbar Voltage Line Voltage (kV)"))
            dradaRioReportExcelCellWrite("MotorStarting", "B49", dradaRioRecordRow(0).Item("Busbar Voltage Voltage (%)"))
            dradaRioReportExcelCellWrite("MotorStarting", "B50", dradaRioRecordRow(0).Item("Busbar Voltage Volt Drop (%)"))

            dradaRioReportExcelCellWrite("MotorStarting", "B51", dradaRioRecordRow(0).Item("Motor Terminal Voltage Phase Voltage (kV)"))
            dradaRioReportExcelCellWrite("MotorStarting", "B52", dradaRioRecordRow(0).Item("Motor Terminal Voltage Line Voltage (kV)"))
            dradaRioReportExcelCellWrite("MotorStarting", "B53", dradaRioRecordRow(0).Item("Motor Terminal Voltage Voltage (%)"))
            dradaRioReportExcelCellWrite("MotorStarting", "B54", dradaRioRecordRow(0).Item("Motor Terminal Voltage Volt Drop (%)"))
        End If

        Finally
            ' The connection is closed here even when a write fails.
            dradaRioReportXLSConnection.Close()
        End Try
        ' This message is shown after the connection closes, including when no row matched,
        ' because only the cell writes depend on a match.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
