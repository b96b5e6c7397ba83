' Handles the saved-calculation actions of the busbar selection form: exporting one saved design
' to an Excel report, duplicating or deleting a design, and filtering the busbar library for a
' matching configuration. Each action starts from the row selected in SavedDataGridT and finds its
' record in the "Busbar Selection" table of the project dataset by Design ID. Any single quote in
' the ID is doubled so the value stays a literal inside the Select expression. The report opens
' dradaRioReportXLSConnection before its cell writes and closes it in a Finally block after them.
' The copy and delete actions set the form's Tag to "Data Modified" after changing the table, and
' the library filter feeds the pop-up form shown over the busbar configuration control.
Imports System.Data.OleDb
Imports eDCrypt
Imports ComponentFactory.Krypton.Toolkit
Imports System.Threading

Partial Public Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Excel Report Generation"

    ''' <summary>
    ''' Builds the report by copying the embedded template workbook to a chosen path and filling its
    ''' BusbarSizing sheet cell by cell. Nothing happens without a selected saved row, and an empty
    ''' return from the save dialog stops before any file is touched.
    ''' </summary>
    Private Sub ReportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        Else
            ' The code below reads the target path from eDMainF.eDOpenDlg.Tag, not from this
            ' return value; the return value only decides whether to continue.
            If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
                Exit Sub
            End If
            ' An existing file is deleted first so the template copy starts from a fresh workbook,
            ' and a failed delete abandons the report. The half-second pause separates the delete
            ' from the new write to the same path.
            If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
                If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
                Thread.Sleep(500)
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-BusbarSelection.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If
            Else
                If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-BusbarSelection.xls", eDMainF.eDOpenDlg.Tag) = False Then
                    Exit Sub
                End If
            End If

            ' Jet 4.0 with Excel 8.0 targets the .xls format, and HDR=NO treats the first row as
            ' data rather than column headers, so cells such as A1 and A2 can be addressed like
            ' any other.
            dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
            dradaRioReportXLSConnection.Open()
            ' The Finally block closes the connection even if a lookup or cell write throws; the
            ' success message after it is reached only when no exception escaped.
            Try
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Busbar Selection").Select("[Design ID]=" + "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' With no matching record, the template is left unfilled and the success message still
            ' follows.
            If dradaRioRecordRow.Count > 0 Then
                dradaRioReportExcelCellWrite("BusbarSizing", "A1", "Licensee : " + dradaRioLicenseeName)
                dradaRioReportExcelCellWrite("BusbarSizing", "A2", "Phone : " + dradaRioContactNo)
                dradaRioReportExcelCellWrite("BusbarSizing", "C2", "email : " + dradaRioEmailID)
                dradaRioReportExcelCellWrite("BusbarSizing", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
                dradaRioReportExcelCellWrite("BusbarSizing", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
                dradaRioReportExcelCellWrite("BusbarSizing", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
                dradaRioReportExcelCellWrite("BusbarSizing", "A6", "From Location : " & dradaRioRecordRow(0)("From Location"))
                dradaRioReportExcelCellWrite("BusbarSizing", "B6", "To Location : " & dradaRioRecordRow(0)("To Location"))
                dradaRioReportExcelCellWrite("BusbarSizing", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
                dradaRioReportExcelCellWrite("BusbarSizing", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

                ' From row 10 down, column B holds one input value per row. Column names must
                ' match the table's columns exactly, including the double space in "Operating
                ' Load" and "Operating  Load Unit".
                dradaRioReportExcelCellWrite("BusbarSizing", "B10", (dradaRioRecordRow(0)("Phase Conductor Material")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B11", (dradaRioRecordRow(0)("Insulation")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B12", (dradaRioRecordRow(0)("Operating Voltage")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B13", (dradaRioRecordRow(0)("Operating  Load")))
                dradaRioReportExcelCellWrite("BusbarSizing", "C13", (dradaRioRecordRow(0)("Operating  Load Unit")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B14", (dradaRioRecordRow(0)("Neutral Conductor Material")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B15", (dradaRioRecordRow(0)("Phase")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B16", (dradaRioRecordRow(0)("IP Category")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B17", (dradaRioRecordRow(0)("Operating PF")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B18", (dradaRioRecordRow(0)("Internal Earth Conductor Material")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B19", (dradaRioRecordRow(0)("Pole Configuration")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B20", (dradaRioRecordRow(0)("External Earth Conductor Material")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B21", (dradaRioRecordRow(0)("Busbar Length")))

                dradaRioReportExcelCellWrite("BusbarSizing", "B23", (dradaRioRecordRow(0)("Nominal Voltage Drop Limit")))

                dradaRioReportExcelCellWrite("BusbarSizing", "B25", (dradaRioRecordRow(0)("S C Current")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B26", (dradaRioRecordRow(0)("Trip Time")))
                ' Each optional input group (switchgear, harmonics, motor starting) is written
                ' from the record only when its checkbox flag is True. Otherwise every cell of the
                ' group gets "Not Applicable", so the same cells are filled in either case.
                If dradaRioRecordRow(0)("SwitchgearCB") = True Then
                    dradaRioReportExcelCellWrite("BusbarSizing", "B28", (dradaRioRecordRow(0)("SwitchGear")))
                    dradaRioReportExcelCellWrite("BusbarSizing", "B29", (dradaRioRecordRow(0)("SwitchGear DF")))
                Else
                    dradaRioReportExcelCellWrite("BusbarSizing", "B28", "Not Applicable")
                    dradaRioReportExcelCellWrite("BusbarSizing", "B29", "Not Applicable")
                End If
                dradaRioReportExcelCellWrite("BusbarSizing", "B31", (dradaRioRecordRow(0)("Ambient Temperature")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B32", (dradaRioRecordRow(0)("Busbar Final Temperature")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B33", (dradaRioRecordRow(0)("Derating Factor")))

                If dradaRioRecordRow(0)("HarmonicsCB") = True Then
                    dradaRioReportExcelCellWrite("BusbarSizing", "B35", (dradaRioRecordRow(0)("% THD")))
                    dradaRioReportExcelCellWrite("BusbarSizing", "B36", (dradaRioRecordRow(0)("% THD DF")))
                Else
                    dradaRioReportExcelCellWrite("BusbarSizing", "B35", "Not Applicable")
                    dradaRioReportExcelCellWrite("BusbarSizing", "B36", "Not Applicable")
                End If
                If dradaRioRecordRow(0)("MotorisedCB") = True Then
                    dradaRioReportExcelCellWrite("BusbarSizing", "B38", (dradaRioRecordRow(0)("Motor Efficiency")))
                    dradaRioReportExcelCellWrite("BusbarSizing", "B39", (dradaRioRecordRow(0)("Starter")))
                    dradaRioReportExcelCellWrite("BusbarSizing", "B40", (dradaRioRecordRow(0)("Starting Power Factor")))
                    dradaRioReportExcelCellWrite("BusbarSizing", "B41", (dradaRioRecordRow(0)("Starting Voltage Drop Limit")))
                    dradaRioReportExcelCellWrite("BusbarSizing", "B42", (dradaRioRecordRow(0)("Inrush Current")))
                    dradaRioReportExcelCellWrite("BusbarSizing", "B43", (dradaRioRecordRow(0)("Load Factor")))
                Else
                    dradaRioReportExcelCellWrite("BusbarSizing", "B38", "Not Applicable")
                    dradaRioReportExcelCellWrite("BusbarSizing", "B39", "Not Applicable")
                    dradaRioReportExcelCellWrite("BusbarSizing", "B40", "Not Applicable")
                    dradaRioReportExcelCellWrite("BusbarSizing", "B41", "Not Applicable")
                    dradaRioReportExcelCellWrite("BusbarSizing", "B42", "Not Applicable")
                    dradaRioReportExcelCellWrite("BusbarSizing", "B43", "Not Applicable")
                End If

                ' Rows 45 to 51 hold the derived currents and voltage drop limits. The nominal
                ' limit is written both here at B50 and in the input section at B23. The starting
                ' limit at B51 is written even when the motor group above shows "Not Applicable".
                dradaRioReportExcelCellWrite("BusbarSizing", "B45", (dradaRioRecordRow(0)("Full Load Current")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B46", (dradaRioRecordRow(0)("Temp Derated Current")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B47", (dradaRioRecordRow(0)("Harmonic Derated Current")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B48", (dradaRioRecordRow(0)("Overall Derated Current")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B49", (dradaRioRecordRow(0)("Short Circuit Current")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B50", (dradaRioRecordRow(0)("Nominal Voltage Drop Limit")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B51", (dradaRioRecordRow(0)("Starting Voltage Drop Limit")))

                ' Rows 53 to 69 copy the selected busbar's ratings, conductor sizes, impedance per
                ' metre, withstand capacity, weight and dimensions as stored with the calculation.
                dradaRioReportExcelCellWrite("BusbarSizing", "B53", (dradaRioRecordRow(0)("Current Rating (Amp)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B54", (dradaRioRecordRow(0)("Voltage Rating (kV)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B55", (dradaRioRecordRow(0)("No Of Phase Conductor")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B56", (dradaRioRecordRow(0)("Phase Conductor Dimension (mm)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B57", (dradaRioRecordRow(0)("Phase Conductor Cross Section Area (sq mm)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B58", (dradaRioRecordRow(0)("Neutral Conductor Cross Section Area (sq mm)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B59", (dradaRioRecordRow(0)("Internal Earth Conductor Cross Section Area (sq mm)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B60", (dradaRioRecordRow(0)("Resistance (microOhm/Mtr)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B61", (dradaRioRecordRow(0)("Reactance (microOhm/Mtr)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B62", (dradaRioRecordRow(0)("Impedance (microOhm/Mtr)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B63", (dradaRioRecordRow(0)("Short Circuit Withstand Capacity (kA)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B64", (dradaRioRecordRow(0)("Weight (kG/Mtr)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B65", (dradaRioRecordRow(0)("Height (mm)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B66", (dradaRioRecordRow(0)("Width (mm)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B67", (dradaRioRecordRow(0)("External Earth Conductor Dimension (mm)")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B68", (dradaRioRecordRow(0)("External Earth Conductor Quantity")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B69", (dradaRioRecordRow(0)("External Earth Conductor Cross Section Area (sq mm)")))

                dradaRioReportExcelCellWrite("BusbarSizing", "B70", (dradaRioRecordRow(0)("Protective Switchgear Rating")))
                dradaRioReportExcelCellWrite("BusbarSizing", "B71", (dradaRioRecordRow(0)("Supplier")))

            End If
            Finally
                dradaRioReportXLSConnection.Close()
            End Try
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub


#End Region

#Region "Create Copy/Delete"
    ''' <summary>
    ''' Duplicates the selected saved calculation under a new Design ID, made by appending a
    ''' three-digit number to the original ID. It acts only when exactly one row is selected.
    ''' </summary>
    Private Sub CreateCopyB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            Randomize()
            ' Rnd returns a value in [0, 1), so 900 * Rnd is below 900; Fix truncates it to
            ' 0..899, and adding 100 gives 100..999. For example, Rnd = 0.5 gives 450 + 100 = 550,
            ' so design ID BS-01 would become BS-01550.
            Dim dradaRioIDRand As Integer = Fix((999 - 100 + 1) * Rnd()) + 100
            ' Draws again until Select finds no row with the appended ID, so the copy does not
            ' reuse an ID present in the table. The suffix is picked before the user confirms and
            ' is discarded if they answer No.
            Do While dradaRioProjectToolsDataSet.Tables("Busbar Selection").Select("[Design ID]=" + "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & dradaRioIDRand & "'").Length > 0
                dradaRioIDRand = Fix((999 - 100 + 1) * Rnd()) + 100
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                ' Rows.Add with no values appends a blank row and returns it. The row is wrapped
                ' in a one-element array because dradaRioRecordRow holds the DataRow array that
                ' Select fills in the other handlers.
                dradaRioRecordRow = {dradaRioProjectToolsDataSet.Tables("Busbar Selection").Rows.Add}
                ' Copying the whole ItemArray from the source row also copies its Design ID, so
                ' the new ID must be set after this line, not before.
                dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Busbar Selection").Select("[Design ID]=" + "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
                dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & dradaRioIDRand
                ' Called only after the new row holds its final ID, so anything it reads from the
                ' table already includes the finished copy.
                eDProjectCalculationRetrieve()
                Me.Tag = "Data Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected saved calculation from both the dataset table and the grid after the
    ''' user confirms. With no selection, or with several rows selected, it only shows a notice.
    ''' </summary>
    Private Sub DeleteB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Busbar Selection").Select("[Design ID]=" + "'" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' DataRow.Delete marks a previously accepted row as Deleted, to be dropped when
                ' changes are accepted, while a row added since the last accept is removed at
                ' once. Either way, Select no longer returns it.
                dradaRioRecordRow(0).Delete()
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows.Item(0))
                Me.Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
#End Region

#Region "IC"

    ''' <summary>
    ''' Filters the busbar library grid to configurations matching the form's insulation, phase
    ''' conductor material, phase, pole configuration and minimum voltage rating, then shows the
    ''' pop-up so the user can pick one. Both library grids have their filters cleared first, so an
    ''' earlier search does not narrow this one.
    ''' </summary>
    Private Sub BusbarConfigurationsG_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BusbarConfigurationsG.Click
        eDSelectBusbarDGT.ClearFilter(True, Nothing)
        eDSelectBusbarDGTT.ClearFilter(True, Nothing)
        ' The library rating is in kV and the operating voltage is in volts, hence the division by
        ' 1000. For example, 11000 gives 11, so only configurations rated 11 kV or more are
        ' listed. An empty or non-numeric voltage text is reported and no filter is loaded.
        If Not IsNumeric(OperatingVoltageT.Text) Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Enter A Valid Operating Voltage", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' The kV value is formatted with the invariant culture so the filter expression always
        ' uses a dot as the decimal separator. For example, 415 V gives 0.415 rather than 0,415
        ' under a comma-decimal culture. The text fields are placed inside single quotes as
        ' entered.
        eDSelectBusbarDGT.LoadFilter("[Insulation]= '" + InsulationT.Text + "' And [Voltage Rating (kV)] >= " + (CDbl(OperatingVoltageT.Text) / 1000).ToString(System.Globalization.CultureInfo.InvariantCulture) + " And [Phase Conductor Material]='" + PhaseConductorMaterialT.Text + "' And [Phase]='" + PhaseT.Text + "' And [Pole Configuration]='" + PoleConfigurationT.Text + "'", Nothing)
        eDSelectBusbarDGT.Columns("PID").Visible = False
        ' A match opens the pop-up modally over this form. With no match, the filters are cleared,
        ' including the RowFilter on the Wires Data view, and the control's description resets to
        ' [Not Selected].
        If eDSelectBusbarDGT.Rows.Count > 0 Then
            eDPopUpForm.ShowDialog(Me)
        Else
            eDSelectBusbarDGT.ClearFilter(True, Nothing)
            dradaRioLibraryDataSet.Tables("Wires Data").DefaultView.RowFilter = Nothing
            BusbarConfigurationsG.ValuesPrimary.Description = "[Not Selected]"
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Selected Busbar Configuration Is Not Available In Library", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Hides the pop-up when focus leaves the configuration control; Hide keeps the form instance,
    ''' so the next click can show it again.
    ''' </summary>
    Private Sub BusbarConfigurationsG_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles BusbarConfigurationsG.Leave
        eDPopUpForm.Hide()
    End Sub

#End Region
End Class
