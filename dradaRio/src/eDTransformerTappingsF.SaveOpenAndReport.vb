' Saves, reopens, copies, deletes and reports transformer tapping designs that are kept in the
' shared "Transformer Tapping" table, where each design is stored as one row per grid line, with
' its header fields repeated on every row. Saving turns each line of TrVGD into a table row, and
' opening feeds each matching row back through eDOpenProjectParameters to rebuild the form and
' grid. eDProjectCalculationRetrieve rebuilds the saved-designs list after each change. The list's
' current row picks the design to open, copy or report. The same row layout is written to and read
' from standalone .eDx XML files.
Imports System.IO
Imports System.Data.OleDb
Imports System.Xml
Partial Public Class eDTransformerTappingsF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Project Form Subs"
    'Sub To Open Saved Project Parameters----18/02/2015
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ' Each call overwrites every header field, so when rows are fed in a loop the form shows
        ' the values of the last row read.
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        TRkVARatingT.Value = eDRow("Transformer Rating")
        TRPrimaryVoltageT.Value = eDRow("Primary voltage")
        TRPrimaryVoltageUnitT.Text = eDRow("Primary voltage Unit")
        TapStartT.Value = eDRow("Tapping Start Range")
        TapStepRangeT.Value = eDRow("Tapping Step Range")
        NoOfTappingsT.Value = eDRow("No Of Tappings")
        TRSecondaryVoltageT.Value = eDRow("Secondory voltage")
        TapEndT.Value = eDRow("Tapping End Range")
        TappingOnT.Text = eDRow("Tapping on")

        ' Each call appends exactly one grid line, so a design saved as N rows comes back as N
        ' lines in stored order.
        TrVGD.Rows.Add()
        TrVGD.Rows(TrVGD.Rows.Count - 1).Cells("SrNoGT").Value = eDRow("Grid Sr No")
        TrVGD.Rows(TrVGD.Rows.Count - 1).Cells("TappingsGT").Value = eDRow("Grid Tappings")
        TrVGD.Rows(TrVGD.Rows.Count - 1).Cells("PrimaryVoltageGT").Value = eDRow("Grid Primary Voltage")
        TrVGD.Rows(TrVGD.Rows.Count - 1).Cells("SecondaryVoltageGT").Value = eDRow("Grid Secondary Voltage")
        TrVGD.Rows(TrVGD.Rows.Count - 1).Cells("PrimaryCurrentGT").Value = eDRow("Grid Primary Current")

        ' A stored row may hold DBNull here when no remark was kept; it is shown as empty text
        ' rather than assigned directly.
        If IsNothing(eDRow("Remarks")) OrElse IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else : RemarksT.Text = eDRow("Remarks")
        End If
    End Sub
    ''' <summary>
    ''' Lists one entry per saved design rather than one per stored row, because a design spans
    ''' several rows.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        ' ToTable(True, ...) keeps only distinct combinations of these four columns, so a design
        ' whose rows share them appears once; rows already marked deleted are left out by the
        ' default view.
        eDProjectData = dradaRioProjectToolsDataSet.Tables("Transformer Tapping").DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For R = 0 To eDProjectData.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers are numbered from 1, so list row 0 shows "1".
            SavedDataGridT.Rows(R).HeaderCell.Value = Convert.ToString(R + 1)
            SavedDataGridT.Rows(R).Height = 20
            SavedDataGridT.Rows(R).Cells("ProjectName").Value = eDProjectData.Rows(R)("Project Name")
            SavedDataGridT.Rows(R).Cells("DesignID").Value = eDProjectData.Rows(R)("Design ID")
            SavedDataGridT.Rows(R).Cells("RevisionNo").Value = eDProjectData.Rows(R)("Revision No")
            SavedDataGridT.Rows(R).Cells("RevisionDate").Value = eDProjectData.Rows(R)("Revision Date")
        Next
    End Sub
#End Region
#Region "Toolbar Subs"
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        ' All six project detail boxes must pass the check before anything is touched in the
        ' table.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then
            Exit Sub
        End If
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so the ID stays inside the filter literal, e.g. O'K becomes
        ' 'O''K'.
        If dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
                ' Overwriting deletes every existing row of that design before the new rows are
                ' added, so old grid lines never mix with new ones.
                For R = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(R).Delete()
                Next
            Else : Exit Sub
            End If
        End If
        ' A grid of 4 lines adds 4 rows, each filled from its own line index R by
        ' eDSaveProjectParameters.
        For R = 0 To TrVGD.Rows.Count - 1
            ' dradaRioRecordRow(0) is used as a scratch slot for the new row, so dradaRioRecordRow
            ' must already hold at least one element. Each grid line R becomes its own table row.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Rows.Add}
            eDSaveProjectParameters(dradaRioRecordRow(0), R)
        Next
        TextExtra = ""
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!")
        ' The list is rebuilt so the new or replaced design shows at once.
        eDProjectCalculationRetrieve()
    End Sub
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        ' Only proceeds when a list row is selected; the design itself is taken from the list's
        ' current row.
        If SavedDataGridT.SelectedRows.Count > 0 Then
            ' The grid is cleared first because eDOpenProjectParameters only appends lines.
            TrVGD.Rows.Clear()
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            For R = 0 To dradaRioRecordRow.Count - 1
                eDOpenProjectParameters(dradaRioRecordRow(R))
            Next
            TextExtra = ""
            eDTabControl.SelectedIndex = 0
            ' Switches to the first tab so the reopened design is visible.
            SavedTabT.Enabled = True
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If
    End Sub
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        ' The comparison reads as (Count > 0) = False, so the report stops when no list row is
        ' selected.
        If SavedDataGridT.SelectedRows.Count > 0 = False Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process") : Exit Sub
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file is deleted and then recreated from the embedded template, so every
        ' report starts from a fresh copy of it.
        If File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Transformer Tapping.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Transformer Tapping.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        End If
        ' HDR=NO makes the first sheet row ordinary data, so cells can be addressed from A1
        ' downward.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally block closes the workbook connection even if a cell write throws, in which
        ' case the success message is skipped.
        Try
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        dradaRioReportExcelCellWrite("TransformerTapping", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("TransformerTapping", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("TransformerTapping", "D2", "email : " & dradaRioEmailID)
        ' Header values come from the first matching row, since every row of a design repeats
        ' them.
        dradaRioReportExcelCellWrite("TransformerTapping", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("TransformerTapping", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("TransformerTapping", "D5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("TransformerTapping", "A6", "Equipment ID : " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("TransformerTapping", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("TransformerTapping", "D7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
        dradaRioReportExcelCellWrite("TransformerTapping", "D9", dradaRioRecordRow(0)("Transformer Rating"))
        dradaRioReportExcelCellWrite("TransformerTapping", "D10", dradaRioRecordRow(0)("Primary voltage"))
        dradaRioReportExcelCellWrite("TransformerTapping", "E10", dradaRioRecordRow(0)("Primary voltage Unit"))
        dradaRioReportExcelCellWrite("TransformerTapping", "D11", dradaRioRecordRow(0)("Secondory voltage"))
        dradaRioReportExcelCellWrite("TransformerTapping", "B12", dradaRioRecordRow(0)("Tapping Start Range"))
        dradaRioReportExcelCellWrite("TransformerTapping", "D12", dradaRioRecordRow(0)("Tapping End Range"))
        dradaRioReportExcelCellWrite("TransformerTapping", "F12", dradaRioRecordRow(0)("Tapping Step Range"))
        ' Grid lines start at sheet row 15, one row per stored record; with 3 records they fill
        ' rows 15, 16 and 17.
        eDCellNo = 15
        For R = 0 To dradaRioRecordRow.Count - 1
            dradaRioReportExcelCellWrite("TransformerTapping", "A" & eDCellNo.ToString, dradaRioRecordRow(R)("Grid Sr No"))
            dradaRioReportExcelCellWrite("TransformerTapping", "B" & eDCellNo.ToString, dradaRioRecordRow(R)("Grid Tappings"))
            dradaRioReportExcelCellWrite("TransformerTapping", "C" & eDCellNo.ToString, dradaRioRecordRow(R)("Grid Primary Voltage"))
            dradaRioReportExcelCellWrite("TransformerTapping", "D" & eDCellNo.ToString, dradaRioRecordRow(R)("Grid Primary Current"))
            dradaRioReportExcelCellWrite("TransformerTapping", "E" & eDCellNo.ToString, dradaRioRecordRow(R)("Grid Secondary Voltage"))
            eDCellNo += 1
        Next

        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!")
    End Sub

#End Region
#Region "Shortcuts Subs"
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        ' Acts only when exactly one list row is selected; otherwise it returns silently.
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Dim eDCopyRow() As DataRow = dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                Randomize()
                ' Rnd() lies in [0, 1), so NNo runs from 100 to 999; Rnd() = 0.5 gives Int(450 +
                ' 100) = 550.
                Dim NNo As Integer : NNo = CInt(Int((900 * Rnd()) + 100))
                ' New numbers are drawn until the ID with the number appended is unused, e.g. TX1
                ' with 550 gives TX1550.
                Do While dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value & NNo).Replace("'", "''") & "'").Length > 0
                    NNo = CInt(Int((900 * Rnd()) + 100))
                Loop
                For Each eDRow As DataRow In eDCopyRow
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Rows.Add()}
                    ' Copying ItemArray brings over every column, including the old Design ID,
                    ' which the next line replaces.
                    dradaRioRecordRow(0).ItemArray = eDRow.ItemArray.ToArray
                    dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & NNo
                Next
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                ' Removes every row of the selected design, then drops its list entry directly
                ' instead of rebuilding the list.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
                For R = 0 To dradaRioRecordRow.Length - 1
                    dradaRioRecordRow(R).Delete()
                Next
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            Else
                Exit Sub
            End If
        Else : dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!")
            Exit Sub
        End If
    End Sub
#End Region
#Region "Main Toolbar Subs"
    'Subs for Saving Project ---27/01/2015

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDOpenProjectDS As New DataSet
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then
            Exit Sub
        End If
        Try
            Using eDOpenProjectXMLTR As New XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString())
                ' With no resolver, external resources referenced by the file are not fetched
                ' while it is read.
                eDOpenProjectXMLTR.XmlResolver = Nothing
                eDOpenProjectDS.ReadXml(eDOpenProjectXMLTR)
            End Using
            ' Only a file whose first table carries this name is loaded; any other file, or any
            ' read failure caught below, gives the same message.
            If eDOpenProjectDS.Tables(0).TableName = "Transformer Tapping" Then
                TrVGD.Rows.Clear()
                For r = 0 To eDOpenProjectDS.Tables(0).Rows.Count - 1
                    eDOpenProjectParameters(eDOpenProjectDS.Tables(0).Rows(r))
                Next
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!")
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!")
            Exit Sub
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!")
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub

    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then
            Exit Sub
        End If
        ' The target is emptied or created first; WriteXml then writes the design into it.
        If File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            System.IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            System.IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' Clone copies the schema and the table name without rows, and that name is what
        ' eDOpenProject_Click checks when the file is reopened.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Transformer Tapping").Clone()
        For R = 0 To TrVGD.Rows.Count - 1
            dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add}
            eDSaveProjectParameters(dradaRioRecordRow(0), R)
        Next
        ' Only the design on screen is written, from an empty copy of the shared table, so the
        ' shared table gains no rows.
        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)
        TextExtra = ""
        ' The form's Tag is set as it is after a save into the shared table.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!")
    End Sub

#End Region

End Class
