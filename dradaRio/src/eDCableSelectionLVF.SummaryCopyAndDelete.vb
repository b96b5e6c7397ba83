' Handles three buttons on the LV cable selection form: exporting saved calculations to an Excel
' report, duplicating one calculation under a new Design ID, and deleting one. The report path is
' read from eDMainF.eDOpenDlg.Tag once the save dialog returns. A template is written to that
' path, an optional interop step runs, and then cells are written through the shared OLE DB
' connection in dradaRioReportXLSConnection. Copy and delete both act on the "Cable Selection - LV
' System" table of dradaRioProjectToolsDataSet, find rows by the Design ID in the grid's current
' row through the shared dradaRioRecordRow array, and set the form's Tag to "Data Modified".
Imports System.IO
Imports System.Threading
Imports System.Data.Oledb
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Global Variables  "

#End Region

#Region "Control Events "
    Private Sub eDKReportSummary_Click(sender As Object, e As EventArgs) Handles eDKReportSummary.Click
        With SavedDataGridT
            ' A selected saved row is only a gate for the export. The loop below writes every row
            ' of the source table, not just the selected ones.
            If .SelectedRows.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
        End With

        ' An empty string from the dialog means no file was chosen, so nothing is created.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Exit Sub
        Else
            ' An existing file at the chosen path is deleted before the template is recreated
            ' there. A failed delete stops the export, and the code waits half a second before
            ' writing the template.
            If File.Exists(eDMainF.eDOpenDlg.Tag) Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Thread.Sleep(500)
                ' The report always starts from the embedded template. A False result means the
                ' template was not written, so no cells are written either.
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableSummary-LV.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If
            Else
                'Results template is Created From Embedded Template
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-CableSummary-LV.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If
            End If

            ' The dialog's return value is ignored. The index-page choice is read afterwards from
            ' the state of dradaRioCommandCheckBox.
            dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbNewLine & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)

            ' The interop step runs only when the index page is declined. It runs before the OLE
            ' DB connection is opened on the same file.
            If dradaRioCommandCheckBox.Checked = False Then
                dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
            End If

            ' Jet 4.0 with Excel 8.0 opens the legacy .xls format. HDR=NO makes the first sheet
            ' row plain data rather than column names, so the header cells at the top can be
            ' written like any other cell.
            dradaRioReportXLSConnection _
            = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            ' Open sits outside the Try, so Finally closes the connection only when it opened. Any
            ' failure during the cell writes still closes it.
            dradaRioReportXLSConnection.Open()
            Try

            ' Project, design and revision details come from row 0 only. An empty table throws on
            ' Rows(0) here, and Finally then closes the connection.
            Dim eDSourceTable As DataTable = dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System")

            dradaRioReportExcelCellWrite("CableSummary-Technical", "A1", "Licensee : " & dradaRioLicenseeName)
            dradaRioReportExcelCellWrite("CableSummary-Technical", "A2", "Phone : " & dradaRioContactNo)
            dradaRioReportExcelCellWrite("CableSummary-Technical", "D2", "email : " & dradaRioEmailID)
            dradaRioReportExcelCellWrite("CableSummary-Technical", "A3", "Project : " & eDSourceTable.Rows(0)("Project Name"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "A5", "Design ID : " & eDSourceTable.Rows(0)("Design ID"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "Q5", "Designed By : " & eDSourceTable.Rows(0)("Design By"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "A6", "Revision No : " & eDSourceTable.Rows(0)("Revision No"))
            dradaRioReportExcelCellWrite("CableSummary-Technical", "Q6", "Revision Date : " & eDSourceTable.Rows(0)("Revision Date"))

            ' Data rows start at sheet row 9. Record 0 goes to row 9 with serial 1 in column A,
            ' and record 2 goes to row 11 with serial 3.
            eDCellNo = 9
            For eDRecordNo = 0 To eDSourceTable.Rows.Count - 1
                dradaRioReportExcelCellWrite("CableSummary-Technical", "A" & eDCellNo.ToString, CStr(eDRecordNo + 1))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "B" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("From Location"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "C" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("To Location"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "D" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Cable Length"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "E" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Operating  Load"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "F" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Operating  Load Unit"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "G" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Operating Voltage"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "H" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Installation Method"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "I" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Selected DF"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "J" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Operating PF"))
                ' Currents are rounded to two decimals, so 12.3456 is written as 12.35.
                dradaRioReportExcelCellWrite("CableSummary-Technical", "K" & eDCellNo.ToString, Math.Round(eDSourceTable.Rows(eDRecordNo)("Resulting Full Load Current"), 2))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "L" & eDCellNo.ToString, Math.Round(eDSourceTable.Rows(eDRecordNo)("Resulting Over All Derated Current"), 2))

                ' Column M takes the current rating that matches the installation method. For a
                ' method other than Ground, Duct or Air, column M is left as the template has it
                ' for that row.
                If eDSourceTable.Rows(eDRecordNo)("Installation Method") = "Ground" Then
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "M" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Resulting Current Rating in Ground"))
                ElseIf eDSourceTable.Rows(eDRecordNo)("Installation Method") = "Duct" Then
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "M" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Resulting Current Rating in Duct"))
                ElseIf eDSourceTable.Rows(eDRecordNo)("Installation Method") = "Air" Then
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "M" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Resulting Current Rating in Air"))
                End If

                dradaRioReportExcelCellWrite("CableSummary-Technical", "N" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Nominal Voltage Drop Limit"))
                ' Voltage drop and actual short-circuit current keep three decimals, so 1.23456
                ' becomes 1.235.
                dradaRioReportExcelCellWrite("CableSummary-Technical", "O" & eDCellNo.ToString, Math.Round(eDSourceTable.Rows(eDRecordNo)("Resulting Nominal Voltage Drop"), 3))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "P" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Short Circuit Current"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "Q" & eDCellNo.ToString, Math.Round(eDSourceTable.Rows(eDRecordNo)("Resulting Actual Short Circuit Current"), 3))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "R" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Trip Time for Switchgear"))
                ' Motorised rows fill columns S to Z with the motor data. Other rows put
                ' "Non-Motorised" in S and "N.A." in T to Z, so each data row gets a value in
                ' every one of those columns.
                If eDSourceTable.Rows(eDRecordNo)("Motorised") = True Then
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "S" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Motorised"))
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "T" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Starter"))
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "U" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Motor Efficiency"))
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "V" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Load Factor"))
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "W" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Starting PF"))
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "X" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Inrush Current"))
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "Y" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Starting Voltage Drop"))
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "Z" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Resulting Starting Voltage Drop"))
                Else
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "S" & eDCellNo.ToString, "Non-Motorised")
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "T" & eDCellNo.ToString, "N.A.")
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "U" & eDCellNo.ToString, "N.A.")
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "V" & eDCellNo.ToString, "N.A.")
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "W" & eDCellNo.ToString, "N.A.")
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "X" & eDCellNo.ToString, "N.A.")
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "Y" & eDCellNo.ToString, "N.A.")
                    dradaRioReportExcelCellWrite("CableSummary-Technical", "Z" & eDCellNo.ToString, "N.A.")
                End If
                ' Units are appended as text. A count of 2 becomes "2 No", and a size of 95 in
                ' column AC becomes "95 mm²".
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AA" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Resulting No of Cables (Selection)") & " No")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AB" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Cores"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AC" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Resulting Cable Size (Selection)") & " mm²")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AD" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Phase Conductor Material"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AE" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Insulation Type"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AF" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Armour"))
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AG" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("System"))
                ' Builds the full cable description in one cell. With 2 cables, 4 cores and size
                ' 95 it begins "2No. 4X 95mm² ", then material, insulation and armour separated by
                ' spaces, and ends with the system in brackets directly followed by "Cable".
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AH" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Resulting No of Cables (Selection)") & "No. " & eDSourceTable.Rows(eDRecordNo)("Cores") & "X " & eDSourceTable.Rows(eDRecordNo)("Resulting Cable Size (Selection)") & "mm² " & eDSourceTable.Rows(eDRecordNo)("Phase Conductor Material") & " " & eDSourceTable.Rows(eDRecordNo)("Insulation Type") & " " & eDSourceTable.Rows(eDRecordNo)("Armour") & "(" & eDSourceTable.Rows(eDRecordNo)("System") & ")" & "Cable")
                dradaRioReportExcelCellWrite("CableSummary-Technical", "AI" & eDCellNo.ToString, eDSourceTable.Rows(eDRecordNo)("Remarks"))
                ' Moves to the next sheet row so that each record occupies exactly one row.
                eDCellNo = eDCellNo + 1
            Next

            eDSourceTable = Nothing
            Finally
                dradaRioReportXLSConnection.Close()
            End Try

            ' This message is reached only when the writes finished without an exception, because
            ' an exception leaves the handler after the Finally block.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        With SavedDataGridT
            ' Acts only when exactly one row is selected. Otherwise the click does nothing and
            ' shows no message.
            If .SelectedRows.Count = 1 Then
                Randomize()
                ' Int of Rnd times 900 plus 100 gives a whole number from 100 to 999. For example,
                ' Rnd = 0.5 gives 550.
                Dim eDNo As Integer = Int((999 - 100 + 1) * Rnd() + 100)
                ' The new ID is the current Design ID with the number appended, so "D1" and 550
                ' give "D1550". Numbers are redrawn until no row has that ID, and single quotes
                ' are doubled so the filter string stays valid.
                Do While dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDNo, "'", "''") & "'").Length > 0
                    eDNo = Int((999 - 100 + 1) * Rnd() + 100)
                Loop
                ' The suffix is chosen before the user confirms. Answering No discards it and
                ' leaves the table unchanged.
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                    ' An empty row is added to the table first and wrapped in the shared array so
                    ' that the next lines can fill it.
                    dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Rows.Add()}
                    ' The blank new row has no Design ID yet, so the first Select match is the
                    ' source row. All of its values, the Design ID included, are copied into the
                    ' new row.
                    dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")(0).ItemArray.ToArray
                    ' Overwrites the copied Design ID with the unique suffixed one, so no two rows
                    ' share an ID after the copy.
                    dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDNo
                    ' Runs eDProjectCalculationRetrieve once the copied row is already in the
                    ' table.
                    eDProjectCalculationRetrieve()
                    Tag = "Data Modified"
                End If
            End If
        End With
    End Sub
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        With SavedDataGridT
            ' Needs exactly one selected row. Otherwise the user is told there is nothing to
            ' delete.
            If .SelectedRows.Count = 1 Then
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                    ' Finds the table row by the Design ID in the grid's current row, with quotes
                    ' doubled as in the copy handler.
                    dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Cable Selection - LV System").Select("[Design ID]='" & Replace(SavedDataGridT.CurrentRow.Cells("DesignID").Value & "", "'", "''") & "'")
                    ' DataRow.Delete marks an existing row as deleted until changes are accepted.
                    ' A row added since the last accept is removed outright.
                    dradaRioRecordRow(0).Delete()
                    ' The grid row is removed separately, because deleting the table row does not
                    ' remove the selected grid row here.
                    .Rows.Remove(.SelectedRows(0))
                    Tag = "Data Modified"
                End If
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            End If
        End With

    End Sub

#End Region


End Class
