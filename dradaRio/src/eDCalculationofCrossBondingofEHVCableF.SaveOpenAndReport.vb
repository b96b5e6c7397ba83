' Keeps the list of saved cross-bonding calculations in the "Cross Bonding of EHV Cable IEC:60287"
' table of the shared dataset, and exports one of them to an Excel report. Each button finds its
' record by Design ID through DataTable.Select, with single quotes doubled. The shared field
' dradaRioRecordRow carries the found row from the lookup to the save, open, copy, delete or
' report step. Save and copy rebuild the grid through eDProjectCalculationRetrieve, while delete
' removes its grid line directly. Each change to the table sets Me.Tag to "Data Modified".
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading
Partial Public Class eDCalculationofCrossBondingofEHVCableF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Rebuilds the grid from the table's default view, which leaves out rows already marked
    ''' deleted, so a rebuild after a delete does not bring them back.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287")
            ' ToTable(True, ...) keeps only distinct combinations of these four columns, so rows
            ' that match in all four give a single grid line.
            eDDataTable = .DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
            For p = 0 To eDDataTable.Rows.Count - 1
                SavedDataGridT.Rows.Add()
                ' The row header shows a 1-based count, so p = 0 is labelled "1".
                SavedDataGridT.Rows.Item(p).HeaderCell.Value = Convert.ToString(p + 1)
                SavedDataGridT.Rows.Item(p).Height = 20
                SavedDataGridT.Rows(p).Cells("ProjectName").Value = eDDataTable.Rows(p).Item("Project Name")
                SavedDataGridT.Rows(p).Cells("DesignID").Value = eDDataTable.Rows(p).Item("Design ID")
                SavedDataGridT.Rows(p).Cells("RevisionNo").Value = eDDataTable.Rows(p).Item("Revision No")
                SavedDataGridT.Rows(p).Cells("RevisionDate").Value = eDDataTable.Rows(p).Item("Revision Date")
            Next
        End With
    End Sub
    Private Sub SaveB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveB.Click
        ' Nothing is written unless all six project fields pass dradaRioInputValidityCheck.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub
        ' Design IDs are stored in upper case, so the lookup below and the rows it finds use one
        ' form.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        With dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287")
            ' Doubling quotes keeps the Select expression valid: an ID typed as A'1 becomes
            ' 'A''1', which matches the stored A'1.
            If .Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
                ' Only a Yes answer overwrites; any other result leaves the table unchanged.
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    ' If more than one row matches, only the first is passed on and overwritten.
                    dradaRioRecordRow = .Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                Else : Exit Sub
                End If
            Else : dradaRioRecordRow = New DataRow() {.Rows.Add()}
            End If
        End With
        ' Both branches leave the target row in dradaRioRecordRow(0), so one call saves either a
        ' new or an overwritten calculation.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        ' After a save, TextExtra is cleared, the form is marked modified and the grid is rebuilt
        ' so the new or changed ID appears.
        TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Call eDProjectCalculationRetrieve()
    End Sub
    Private Sub OpenB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenB.Click
        ' The SelectedRows count only guards the action; the record itself is taken from
        ' CurrentRow.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
        Else
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287").Select("[Design ID]=" & "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' If Select finds no row, the (0) index throws before any field is loaded.
            eDOpenProjectParameters(dradaRioRecordRow(0))
            TextExtra = ""
            ' Shows the first tab and enables the results and saved tabs once a record is loaded.
            eDTabControl.SelectedIndex = 0
            ResultsTabT.Enabled = True
            SavedTabT.Enabled = True
        End If
    End Sub

    '************************ This VBA Creates Report in EXCEL File *********************************
    Private Sub ReportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Else
            ' An empty return means the dialog was cancelled; otherwise the chosen path is read
            ' from eDMainF.eDOpenDlg.Tag.
            If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
            ' An existing file is deleted, and the code waits half a second before the template is
            ' written. Either branch ends with a fresh copy of the embedded template at the chosen
            ' path.
            If File.Exists(eDMainF.eDOpenDlg.Tag) Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Thread.Sleep(500)
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Cable Selection-EHV.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
            Else
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Cable Selection-EHV.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
            End If
            ' The index-page choice is a checkbox inside this dialog. Its state is read afterwards
            ' from dradaRioCommandCheckBox.
            dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
            ' Traced: unchecked gives dradaRioExcelInterOp(path, 1) here and again below; checked
            ' skips this call and makes one call with 2.
            If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
            ' The template holds Index, CableSizingEHV and CrossBonding. The CableSizingEHV sheet,
            ' which this report leaves empty, is second while the index page stays, first once it
            ' is gone.
            dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, If(dradaRioCommandCheckBox.Checked, 2, 1))
            ' With HDR=NO, Jet treats the first sheet row as data, so cell addresses such as A1
            ' refer to the real top row. The connection opens only after the interop calls have
            ' finished with the file.
            dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            dradaRioReportXLSConnection.Open()
            ' Finally closes the connection even when the lookup or a write throws. The exception
            ' still propagates, so the success message is not shown.
            Try
            'Step 4. Selecting One Record From Database
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287").Select("[Design ID]=" & "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

            ' Header block: licence and contact details from shared values, then the project
            ' fields of the chosen record.
            dradaRioReportExcelCellWrite("CrossBonding", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("CrossBonding", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("CrossBonding", "C2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("CrossBonding", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("CrossBonding", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("CrossBonding", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("CrossBonding", "A6", "Equipment ID : " & dradaRioRecordRow(0).Item("Equipment ID"))
            dradaRioReportExcelCellWrite("CrossBonding", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("CrossBonding", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

            ' Inputs go to B10–B23, with the bonding unit in D20. Row 24 is skipped, and computed
            ' results fill B25–B30.
            dradaRioReportExcelCellWrite("CrossBonding", "B10", dradaRioRecordRow(0).Item("System Voltage"))
            dradaRioReportExcelCellWrite("CrossBonding", "B11", dradaRioRecordRow(0).Item("Cable Size"))
            dradaRioReportExcelCellWrite("CrossBonding", "B12", dradaRioRecordRow(0).Item("Cable Type"))
            dradaRioReportExcelCellWrite("CrossBonding", "B13", dradaRioRecordRow(0).Item("Cable Core"))
            dradaRioReportExcelCellWrite("CrossBonding", "B14", dradaRioRecordRow(0).Item("Cable Run"))
            dradaRioReportExcelCellWrite("CrossBonding", "B15", dradaRioRecordRow(0).Item("Load Current"))
            dradaRioReportExcelCellWrite("CrossBonding", "B16", dradaRioRecordRow(0).Item("Cable Laying Length"))
            dradaRioReportExcelCellWrite("CrossBonding", "B17", dradaRioRecordRow(0).Item("Drum Length"))
            dradaRioReportExcelCellWrite("CrossBonding", "B18", dradaRioRecordRow(0).Item("Cable Overall Dia"))
            dradaRioReportExcelCellWrite("CrossBonding", "B19", dradaRioRecordRow(0).Item("Cable Sheath Thickness"))
            dradaRioReportExcelCellWrite("CrossBonding", "B20", dradaRioRecordRow(0).Item("Bonding At"))
            dradaRioReportExcelCellWrite("CrossBonding", "D20", dradaRioRecordRow(0).Item("Bonding At Unit"))
            dradaRioReportExcelCellWrite("CrossBonding", "B21", dradaRioRecordRow(0).Item("Cable Laying Arrangement"))
            dradaRioReportExcelCellWrite("CrossBonding", "B22", dradaRioRecordRow(0).Item("Phase Spacing"))
            dradaRioReportExcelCellWrite("CrossBonding", "B23", dradaRioRecordRow(0).Item("Factor"))
            dradaRioReportExcelCellWrite("CrossBonding", "B25", dradaRioRecordRow(0).Item("Sheath Dia"))
            dradaRioReportExcelCellWrite("CrossBonding", "B26", dradaRioRecordRow(0).Item("Indused Sheath Voltage (Volt/Mtr)"))
            dradaRioReportExcelCellWrite("CrossBonding", "B27", dradaRioRecordRow(0).Item("Indused Sheath Voltage (Volt/km)"))
            dradaRioReportExcelCellWrite("CrossBonding", "B28", dradaRioRecordRow(0).Item("Total Induced Sheath Voltage"))
            dradaRioReportExcelCellWrite("CrossBonding", "B29", dradaRioRecordRow(0).Item("Total Induced Sheath Voltage ES"))
            dradaRioReportExcelCellWrite("CrossBonding", "B30", dradaRioRecordRow(0).Item("Induced Sheath Voltage At Mid Point"))

            Finally
                dradaRioReportXLSConnection.Close()
            End Try
            ' Reached only when every write has returned without an exception.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub


    ''' <summary>
    ''' Copies the current record under a new ID formed from the old ID plus a three-digit suffix.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Dim eDRandomNumber As Integer
            ' Randomize seeds Rnd from the system timer, so each click draws a different series.
            Randomize()
            Do
                ' Rnd is in [0, 1), so 900 * Rnd + 100 lies in [100, 1000) and Int gives 100–999.
                ' For example, Rnd = 0.5 gives 550, so ID "CB1" would become "CB1550".
                eDRandomNumber = Int((999 - 100 + 1) * Rnd() + 100)
            Loop While dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287").Select("[Design ID]=" & "'" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDRandomNumber).Replace("'", "''") & "'").Length > 0
            ' The suffix is drawn before the user confirms; declining discards it and changes
            ' nothing.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                ' Rows.Add() appends an empty row first. Its Design ID is null, so the Select
                ' below still finds only the source row.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287").Rows.Add()}
                ' Copying ItemArray fills every column from the source, including its Design ID,
                ' which the next line replaces.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287").Select("[Design ID]=" & "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
                ' The & operator joins the old ID and the integer into one string, for example
                ' "CB1" and 550 give "CB1550".
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandomNumber
                Call eDProjectCalculationRetrieve()
                Me.Tag = "Data Modified"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletion needs exactly one selected row and a Yes answer.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cross Bonding of EHV Cable IEC:60287").Select("[Design ID]=" & "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' Delete marks the row as deleted in the dataset rather than dropping it, so the
                ' change can still be written back later.
                dradaRioRecordRow(0).Delete()
                ' The grid line is removed directly instead of rebuilding the grid, while the data
                ' row was found through CurrentRow.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If
        Else : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

End Class
