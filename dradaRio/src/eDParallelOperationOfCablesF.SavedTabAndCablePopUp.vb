' Handles the saved-calculations tab and the cable pick-list pop-up of the parallel operation of
' cables form. Saved rows live in the "Parallel Operation Of Cables" table of the shared project
' data set and are found by the Design ID in the grid's current row. Open, copy and delete all use
' that lookup and share the class-level dradaRioRecordRow array, which each handler overwrites.
' The report handler writes one stored record into a fresh copy of an embedded Excel template
' through an OLE DB connection. The two select buttons mark which cable slot is being picked,
' filter the cable catalogue grid by the current inputs and show it modally in a pop-up; leaving
' either cable group hides it again.
Imports System.IO
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar

Partial Public Class eDParallelOperationOfCablesF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Project SavedTab : Open/Save/Report/Create Copy/Delete "
    ''' <summary>
    ''' Loads the record whose Design ID matches the grid's current row into the inputs, then
    ''' switches to the first tab. The lookup reads CurrentRow, so the selected-rows check only
    ''' guards against an empty selection.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Single quotes in the ID are doubled so the value stays inside the DataTable filter
        ' literal, e.g. O'Brien becomes 'O''Brien'. Every lookup in this file escapes the ID the
        ' same way.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' If no row matches, nothing is loaded, but the tab still switches below.
        If dradaRioRecordRow.Count > 0 Then                                                 'PROCESS RECORD DATA
            eDOpenProjectParameters(dradaRioRecordRow(0))
        End If

        ' Clears the extra caption text of the Krypton form.
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
    End Sub
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        ' An empty string from the save dialog means the user cancelled. The chosen path is then
        ' read from eDMainF.eDOpenDlg.Tag, so this call must come before any use of that Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Exit Sub
        End If
        ' An existing file is deleted and rewritten from the embedded template rather than reused,
        ' so each report starts from a fresh copy. A failed delete or copy ends the handler with
        ' nothing written.
        If File.Exists(CType(eDMainF.eDOpenDlg.Tag, String)) Then
            If Not dradaRioReportFileDelete(CType(eDMainF.eDOpenDlg.Tag, String)) Then Exit Sub
            ' Waits half a second between deleting the file and recreating it at the same path.
            Threading.Thread.Sleep(500)
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Parallel Operation Of Cable.xls", CType(eDMainF.eDOpenDlg.Tag, String)) Then
                Exit Sub
            End If
        Else                                                            'CREATE NEW EXCEL FILE & OPEN 
            If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Parallel Operation Of Cable.xls", CType(eDMainF.eDOpenDlg.Tag, String)) Then
                Exit Sub
            End If
        End If
        ' Jet 4.0 with Excel 8.0 opens the .xls file. HDR=NO treats the first row as data, so
        ' cells can be addressed by plain references such as A1.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")  'XLS     
        dradaRioReportXLSConnection.Open()                                                          'Open Excel File
        ' Finally closes the connection even when a cell write throws. In that case the exception
        ' leaves the handler and the success message is not shown.
        Try
        ' All writes below read dradaRioRecordRow(0), the first row matching the current Design
        ' ID.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        ' The licensee, phone and e-mail header comes from shared values, not from the record.
        dradaRioReportExcelCellWrite("ParallelCable", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("ParallelCable", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("ParallelCable", "B2", "email : " & dradaRioEmailID)

        dradaRioReportExcelCellWrite("ParallelCable", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
        dradaRioReportExcelCellWrite("ParallelCable", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("ParallelCable", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("ParallelCable", "A6", "From Location : " & dradaRioRecordRow(0).Item("From Location"))
        dradaRioReportExcelCellWrite("ParallelCable", "B6", "To Location : " & dradaRioRecordRow(0).Item("To Location"))
        dradaRioReportExcelCellWrite("ParallelCable", "A7", "Revision No : " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("ParallelCable", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        ' Input values go in column B, rows 9 to 17. The load unit sits beside its value in D13.
        dradaRioReportExcelCellWrite("ParallelCable", "B9", dradaRioRecordRow(0).Item("Phase Conductor Material"))
        dradaRioReportExcelCellWrite("ParallelCable", "B10", dradaRioRecordRow(0).Item("Operating Voltage"))
        dradaRioReportExcelCellWrite("ParallelCable", "B11", dradaRioRecordRow(0).Item("Insulation Type"))
        dradaRioReportExcelCellWrite("ParallelCable", "B12", dradaRioRecordRow(0).Item("Core"))
        dradaRioReportExcelCellWrite("ParallelCable", "B13", dradaRioRecordRow(0).Item("Operating  Load"))
        dradaRioReportExcelCellWrite("ParallelCable", "D13", dradaRioRecordRow(0).Item("Operating  Load Unit"))
        dradaRioReportExcelCellWrite("ParallelCable", "B14", dradaRioRecordRow(0).Item("Installation Method"))
        dradaRioReportExcelCellWrite("ParallelCable", "B15", dradaRioRecordRow(0).Item("Operating PF"))
        dradaRioReportExcelCellWrite("ParallelCable", "B16", dradaRioRecordRow(0).Item("Phase"))
        dradaRioReportExcelCellWrite("ParallelCable", "B17", dradaRioRecordRow(0).Item("Full Load Current"))

        ' Cable 1 results fill column B and cable 2 results fill column C, rows 20 to 25 in the
        ' same order. Sharing percent, sharing amps and loading are rounded to two places, e.g.
        ' 52.678 becomes 52.68.
        dradaRioReportExcelCellWrite("ParallelCable", "B20", dradaRioRecordRow(0).Item("Cable 1 Cable Size"))
        dradaRioReportExcelCellWrite("ParallelCable", "B21", dradaRioRecordRow(0).Item("Cable 1 Rated Current"))
        dradaRioReportExcelCellWrite("ParallelCable", "B22", dradaRioRecordRow(0).Item("Cable 1 Impedance"))
        dradaRioReportExcelCellWrite("ParallelCable", "B23", Math.Round(dradaRioRecordRow(0).Item("Cable 1 Current Sharing Per"), 2))
        dradaRioReportExcelCellWrite("ParallelCable", "B24", Math.Round(dradaRioRecordRow(0).Item("Cable 1 Current Sharing Amp"), 2))
        dradaRioReportExcelCellWrite("ParallelCable", "B25", Math.Round(dradaRioRecordRow(0).Item("Cable 1 Cable Loading"), 2))

        dradaRioReportExcelCellWrite("ParallelCable", "C20", dradaRioRecordRow(0).Item("Cable 2 Cable Size"))
        dradaRioReportExcelCellWrite("ParallelCable", "C21", dradaRioRecordRow(0).Item("Cable 2 Rated Current"))
        dradaRioReportExcelCellWrite("ParallelCable", "C22", dradaRioRecordRow(0).Item("Cable 2 Impedance"))
        dradaRioReportExcelCellWrite("ParallelCable", "C23", Math.Round(dradaRioRecordRow(0).Item("Cable 2 Current Sharing Per"), 2))
        dradaRioReportExcelCellWrite("ParallelCable", "C24", Math.Round(dradaRioRecordRow(0).Item("Cable 2 Current Sharing Amp"), 2))
        dradaRioReportExcelCellWrite("ParallelCable", "C25", Math.Round(dradaRioRecordRow(0).Item("Cable 2 Cable Loading"), 2))

        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        ' Exactly one selected row is required; otherwise the handler exits without a message.
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            Exit Sub
        End If
        ' Randomize seeds Rnd from the system timer, so each run draws a different sequence.
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so Int(900*Rnd+100) falls from 100
        ' to 999. For example, Rnd 0.5 gives 550, and a source ID of D7 then gives the copy ID
        ' D7550.
        Dim eDID As Integer = Int((900 * Rnd()) + 100)                         'Generate 3 digit Random Number
        ' Draws again until the appended ID matches no row in the table, so the copy gets an
        ' unused Design ID. The number is chosen before the user is asked to confirm.
        Do While dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Select("[Design ID]='" & (SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDID).Replace("'", "''") & "'").Length > 0
            eDID = Int((900 * Rnd()) + 100)
        Loop
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
            ' The new row is added to the table first and filled in afterwards. The shared
            ' dradaRioRecordRow array is replaced by one that holds it.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Rows.Add()}                              'Add new item to Data Table
            ' ItemArray copies every column value of the source row, including its Design ID,
            ' which the next line overwrites.
            dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray 'Add New Data Row>Copy record from selected row
            dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDID            'Create Copy of RECORD
            eDProjectCalculationRetrieve()
            ' Flags the form's data as changed, as a delete also does.
            Me.Tag = "Data Modified"
        End If
    End Sub
    ''' <summary>
    ''' Marks the record deleted in the data table and then removes its row from the grid in a
    ''' separate step.
    ''' </summary>
    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete marks the row as Deleted, or drops it at once if it was added
                ' since the last AcceptChanges.
                dradaRioRecordRow(0).Delete()
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Me.Tag = "Data Modified"
            End If
        Else
            ' With no single row selected, the handler only shows a notice and returns.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Delete Calculation ?", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
    End Sub
#End Region

#Region "Input Tab Controls"
    ''' <summary>
    ''' The two select buttons act as a pair: pressing one checks it and unchecks the other before
    ''' the pop-up opens, and leaving either cable group clears both. SelectCable itself does not
    ''' read which button is checked.
    ''' </summary>
    Private Sub SelectCable1BS_Click(sender As Object, e As EventArgs) Handles SelectCable1BS.Click
        SelectCable1BS.Checked = ButtonCheckState.Checked
        SelectCable2BS.Checked = ButtonCheckState.Unchecked
        SelectCable()
    End Sub
    Private Sub SelectCable2BS_Click(sender As Object, e As EventArgs) Handles SelectCable2BS.Click
        SelectCable1BS.Checked = ButtonCheckState.Unchecked
        SelectCable2BS.Checked = ButtonCheckState.Checked
        SelectCable()
    End Sub
    ''' <summary>
    ''' Shows the cable catalogue pop-up filtered to cables that suit the current inputs. Only the
    ''' current-rating column for the chosen installation method is left visible.
    ''' </summary>
    Private Sub SelectCable()
        SelectCableG.Dock = DockStyle.Fill
        ' Any text other than Ground, Duct or Air leaves the three rating columns as they were.
        Select Case InstalationMethodT.Text
            Case "Ground"
                eDSelectDataGrid.Columns("Current Rating in Ground (Amp)").Visible = True
                eDSelectDataGrid.Columns("Current Rating in Duct (Amp)").Visible = False
                eDSelectDataGrid.Columns("Current Rating In Air (Amp)").Visible = False
            Case "Duct"
                eDSelectDataGrid.Columns("Current Rating in Ground (Amp)").Visible = False
                eDSelectDataGrid.Columns("Current Rating in Duct (Amp)").Visible = True
                eDSelectDataGrid.Columns("Current Rating In Air (Amp)").Visible = False
            Case "Air"
                eDSelectDataGrid.Columns("Current Rating in Ground (Amp)").Visible = False
                eDSelectDataGrid.Columns("Current Rating in Duct (Amp)").Visible = False
                eDSelectDataGrid.Columns("Current Rating In Air (Amp)").Visible = True
        End Select

        ' Clears the previous filter so earlier picks do not stack with the new one.
        eDSelectDataGrid.ClearFilter(True, Nothing)
        ' Operating voltage is entered in volts and compared against a kV column, e.g. 11000 gives
        ' 11 and 415 gives 0.415. InvariantCulture keeps the decimal point a dot whatever the
        ' regional setting. CDbl throws if the voltage box is empty or not numeric.
        eDSelectDataGrid.LoadFilter("[Voltage Rating (kV)]>=" & (CDbl(OperatingVoltageT.Text) / 1000).ToString(System.Globalization.CultureInfo.InvariantCulture) & "And [Insulation Type]='" & InsulationTypeT.Text & "' And [Cores]='" & CoreT.Text & "' And [Phase Conductor Material]='" & PhaseConductorT.Text & "'", Nothing)
        ' Hides record keys and detail columns. Material, cores and insulation are also hidden
        ' because the filter already fixes each of them to a single value.
        eDSelectDataGrid.Columns("PID").Visible = False
        eDSelectDataGrid.Columns("ID").Visible = False
        eDSelectDataGrid.Columns("VNO").Visible = False
        eDSelectDataGrid.Columns("VDATE").Visible = False
        eDSelectDataGrid.Columns("Neutral Conductor Size (sq mm)").Visible = False
        eDSelectDataGrid.Columns("Phase Conductor Material").Visible = False
        eDSelectDataGrid.Columns("Cores").Visible = False
        eDSelectDataGrid.Columns("Insulation Type").Visible = False
        eDSelectDataGrid.Columns("Armour Type").Visible = False
        eDSelectDataGrid.Columns("Short Circuit Withstand Capacity (kA)").Visible = False
        eDSelectDataGrid.Columns("Overall Diameter (mm)").Visible = False
        eDSelectDataGrid.Columns("Overall Weight (kG/Mtr)").Visible = False
        eDSelectDataGrid.Columns("Neutral Conductor DC Resistance (Ohm/Mtr at 20°C)").Visible = False
        eDSelectDataGrid.Columns("Nominal Thickness of Outer Sheath (mm)").Visible = False
        eDSelectDataGrid.Columns("Remarks").Visible = False
        ' ShowDialog blocks this handler until the pop-up is closed or hidden.
        eDPopUpForm.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' Hides the pop-up when focus leaves either cable group and resets both select buttons to
    ''' unchecked.
    ''' </summary>
    Private Sub SelectCable_Leave(sender As Object, e As EventArgs) Handles Cable1G.Leave, Cable2G.Leave
        eDPopUpForm.Hide()
        SelectCable1BS.Checked = ButtonCheckState.Unchecked
        SelectCable2BS.Checked = ButtonCheckState.Unchecked
    End Sub
#End Region

End Class
