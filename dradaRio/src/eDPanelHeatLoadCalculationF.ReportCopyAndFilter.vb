' Handles the report, copy, delete and filter buttons of the panel heat load form. Each handler
' works on the rows of the "Panel Heat Load Calculations" table that share the selected grid row's
' Design ID, and reuses the class-wide dradaRioRecordRow array to hold them. The report path runs
' in a fixed order: the save dialog, then a fresh copy of the embedded Excel template, then an
' OleDb connection, then cell writes, then close. The copy and delete handlers change the dataset
' in memory and set Me.Tag to "Data Modified" only when rows changed.
#Region " Option Statements "

Option Explicit On
Option Infer Off

#End Region

#Region " Imports Statements "

Imports System.IO

#End Region

Partial Public Class eDPanelHeatLoadCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Button Click"

    ''' <summary>
    ''' The report needs a selected grid row, but the record itself is looked up by the CurrentRow's
    ''' Design ID.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Asterisk, _
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty result ends the handler. The target path is then read from
        ' eDMainF.eDOpenDlg.Tag, so this dialog call has to come first.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Exit Sub
        End If
        ' An existing file is deleted before the template is written again, so the report always
        ' starts from an unfilled template. If the delete or the copy fails, the handler stops
        ' before any connection is opened.
        If File.Exists(CType(eDMainF.eDOpenDlg.Tag, String)) Then
            If Not dradaRioReportFileDelete(CType(eDMainF.eDOpenDlg.Tag, String)) Then Exit Sub
            Threading.Thread.Sleep(500)
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Panel Heat Load Calculation.xls", CType(eDMainF.eDOpenDlg.Tag, String)) Then Exit Sub
        Else
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Panel Heat Load Calculation.xls", CType(eDMainF.eDOpenDlg.Tag, String)) Then Exit Sub
        End If

        ' With the Jet 4.0 provider and "Excel 8.0", the .xls file is opened as a data source.
        ' HDR=NO stops the first sheet row from being treated as column names, so the header cells
        ' such as A1 can be written like any other cell.
        dradaRioReportXLSConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + CType(eDMainF.eDOpenDlg.Tag, String) + ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try

        ' Quotes in the ID are doubled so the filter expression stays valid. For example, O'Neil
        ' becomes 'O''Neil'. Every row with that Design ID is returned, one per device entry.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then
            ' The header, input and fan values all come from the first matching row only. The
            ' later rows add only their device columns.
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "A1", "Licensee : " & dradaRioLicenseeName)       ' A1 Contains Licensee Details 
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "E2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "A6", "Equipment ID : " & dradaRioRecordRow(0).Item("Panel ID"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C11", dradaRioRecordRow(0).Item("Panel Height"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C12", dradaRioRecordRow(0).Item("Panel Depth"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C13", dradaRioRecordRow(0).Item("Panel Width"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C14", dradaRioRecordRow(0).Item("Panel Position"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C15", dradaRioRecordRow(0).Item("Panel Installation Location"))

            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C16", dradaRioRecordRow(0).Item("Panel Installation Altitude"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C17", dradaRioRecordRow(0).Item("Constant for Panel Material"))

            ' Rounds to two decimals before writing, so 123.456 is written as 123.46.
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C18", Math.Round(dradaRioRecordRow(0).Item("Total Power Dissipated Inside Panel"), 2))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C19", dradaRioRecordRow(0).Item("Power Loss Co Efficient For  Enclosure"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C20", dradaRioRecordRow(0).Item("Ambient temperature"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C21", dradaRioRecordRow(0).Item("Max Temp Inside Enclosure Allowed"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C23", dradaRioRecordRow(0).Item("Open Surface Area Of Panel"))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C24", dradaRioRecordRow(0).Item("Co efficient Of Altitude"))

            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C25", dradaRioRecordRow(0).Item("Panel Temperature Rise"))

            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C26", Math.Round(dradaRioRecordRow(0).Item("Air Flow Rate Required"), 2))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C27", Math.Round(dradaRioRecordRow(0).Item("Air Flow Rate Required CMF"), 2))
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C28", Math.Round(dradaRioRecordRow(0).Item("Panel Temperature Rise"), 2))

            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "C29", dradaRioRecordRow(0).Item("No Of Fans Required"))

            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G11", dradaRioRecordRow(0).Item("Fan Size LxH(mmxmm) OR Dia (mm)"))  ' Fan Size LxH (mm x mm) OR Dia (mm)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G12", dradaRioRecordRow(0).Item("Rated Flow (m³/h)"))    ' Rated Flow (m3/h)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G13", dradaRioRecordRow(0).Item("Fan Shape"))        ' Fan Shape
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G14", dradaRioRecordRow(0).Item("Protection Grill"))        ' Protection Grill
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G15", dradaRioRecordRow(0).Item("Gravity Shutter"))         ' Gravity Shutter
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G16", dradaRioRecordRow(0).Item("Number of Speeds"))        ' Number of Speeds
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G17", dradaRioRecordRow(0).Item("Power Supply"))        ' Power Supply
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G18", dradaRioRecordRow(0).Item("Phase"))            ' Phase
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G19", dradaRioRecordRow(0).Item("Rated Frequency (Hz)"))          ' Rated Frequency (Hz)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G20", dradaRioRecordRow(0).Item("Power Rating (Watts)"))               ' Power Rating (Watts)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G21", dradaRioRecordRow(0).Item("Rated Voltage (Volts)"))        ' Rated Voltage (Volts)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G22", dradaRioRecordRow(0).Item("Current Rating (Amp)"))        ' Current Rating (Amp)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G23", dradaRioRecordRow(0).Item("Motor type"))         ' Motor type
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G24", dradaRioRecordRow(0).Item("Speed (rpm)"))    ' Speed (rpm)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G25", dradaRioRecordRow(0).Item("Noise Level at 3 Mtr (dB)"))       ' Noise Level at 3 Mtr (dB)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G26", dradaRioRecordRow(0).Item("Max Operating Temp (Degree Cent)"))   ' Max Operating Temp (Degree Cent)
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G27", dradaRioRecordRow(0).Item("IP Rating"))              ' IP Rating
            dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "G28", dradaRioRecordRow(0).Item("Supplier"))        ' Supplier

            ' The device table starts at sheet row 11 and moves down one row per matching record.
            ' With three rows, sheet rows 11 to 13 are filled and column H gets 1, 2 and 3.
            eDCellNo = 11
            For i As Integer = 0 To dradaRioRecordRow.Count - 1
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "H" & eDCellNo.ToString, (i + 1).ToString)
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "I" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Device Type"))
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "J" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Device Rating"))
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "K" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Unit"))
                ' This value is kept to five decimals, while the wattage columns N and R are
                ' rounded to two.
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "L" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i).Item("Resistance/Power Loss Per Phase"), 5))
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "M" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Unit for Resistance/Power Loss Per Phase"))
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "N" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i).Item("Power Loss / Phase (Watts)"), 2))
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "O" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Phase"))
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "P" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Quantity"))
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "Q" & eDCellNo.ToString, dradaRioRecordRow(i).Item("Unit for Quantity"))
                dradaRioReportExcelCellWrite("PANEL EXHAUST FAN", "R" & eDCellNo.ToString, Math.Round(dradaRioRecordRow(i).Item("Total Heat Dissipated (Watts)"), 2))
                eDCellNo = eDCellNo + 1
            Next
        End If

        ' If no row matched, the file stays an unfilled copy of the template and the success
        ' message is still shown. The connection is closed also when a write fails.
        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        ' The success message follows the Finally block. If a write throws, the connection is
        ' closed and the exception skips this message.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, _
                       "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    ''' <summary>
    ''' Unlike Delete, a wrong selection count here returns with no message.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then Return   ' Should Select only One row.
        ' Rnd gives 0 up to but not including 1, so this yields 100 to 999. For example, Rnd = 0.5
        ' gives Int(900 * 0.5 + 100) = 550. A number that gives an existing ID is drawn again.
        Randomize()
        Dim eDRandomNo As Integer = CInt(Int((1000 - 100) * Rnd() + 100))
        ' The whole candidate ID (old ID plus number) is escaped and searched for. The loop ends
        ' at the first number that no existing row uses.
        Do While dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Select("[Design ID]='" & (Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & eDRandomNo).Replace("'", "''") & "'").Length > 0
            eDRandomNo = CInt(Int((1000 - 100) * Rnd() + 100))
        Loop
        ' Only a Yes answer copies rows. Any other result leaves the table and Me.Tag unchanged.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Asterisk, _
                          "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
            ' Slot 0 of the shared row array is overwritten, so that array must already exist and
            ' hold at least one element from an earlier Select.
            ' Save stores one row per device, so every row of the Design ID is copied, as in the
            ' Busbar Trunking tool. The Select runs once, before the blank rows are added, and
            ' Rows.Add places each new row in the table before its values are filled.
            For Each eDFoundRow As DataRow In dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Rows.Add()}
                ' The copied values include the old Design ID, which is why the next statement
                ' replaces it.
                dradaRioRecordRow(0).ItemArray = eDFoundRow.ItemArray.ToArray    ' Retrieve Data from Datasets
                ' The number is appended to the text of the old ID. For example, "P1" with 550 becomes
                ' "P1550".
                dradaRioRecordRow(0).Item("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDRandomNo
            Next
            ' Runs once, after every row of the Design ID has been copied, not once per row.
            eDProjectCalculationRetrieve()          ' Default Data Set to Controls  in Project Calculation Form
            ' The marker is set only on the Yes branch, after rows were actually added.
            Me.Tag = "Data Modified"
        End If
    End Sub

    ''' <summary>
    ''' Exactly one selected row is required. Zero or several selected rows both give the "No
    ''' Calculation To Delete" message.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Asterisk, _
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                           "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, _
                          "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                          "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
            ' Unlike the report and copy handlers, the ID here comes from SelectedRows(0) rather
            ' than CurrentRow.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Panel Heat Load Calculations").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.SelectedRows(0).Cells("DesignID").Value).Replace("'", "''") & "'")
            For i As Integer = 0 To dradaRioRecordRow.Length - 1
                ' DataRow.Delete marks each row as deleted in the table, or removes it outright if
                ' it was added and never accepted. The array from Select stays valid for indexing
                ' while this loop runs.
                dradaRioRecordRow(i).Delete()
            Next
            ' The grid row is removed on its own, after the table rows are deleted.
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
            Me.Tag = "Data Modified"
        End If
    End Sub

    Private Sub eDSelectB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSelectB.Click
        ' Forwards the click to the parameterless eDSelectB_Click overload.
        eDSelectB_Click()
    End Sub

    Private Sub eDClearFilterB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDClearFilterB.Click
        ' The Clear Filter button calls eDFilterB_Click, which clears the filters rather than
        ' setting one.
        eDFilterB_Click()
    End Sub

    ''' <summary>
    ''' Clears both the grid's own filter and the RowFilter of the library table's DefaultView. An
    ''' empty RowFilter shows every row of that view again.
    ''' </summary>
    Private Sub eDFilterB_Click()
        DeviceHeatLoadGD.ClearFilter(True, Nothing)
        dradaRioLibraryDataSet.Tables("Device Heat Load Data").DefaultView.RowFilter = String.Empty
    End Sub


#End Region


End Class
