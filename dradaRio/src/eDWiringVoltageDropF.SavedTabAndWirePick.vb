' Manages saved circuit wiring voltage-drop calculations held as rows of the "Circuit Wiring
' Loading And Voltage Drop" table in the shared project dataset, where rows are found by their
' Design ID. Save, open, copy, delete and report each look up rows with DataTable.Select, doubling
' single quotes in the ID. Save and copy rebuild the saved-calculations grid through
' eDProjectCalculationRetrieve, and every change sets the form's Tag to "Data Modified". The wire
' selection handlers compute and derate the load current, filter the wire library grid and show a
' pop-up, and eDSelectB copies the chosen wire back into the form. A calculation can also be
' loaded from an XML scratch-work file.
Partial Public Class eDWiringVoltageDropF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Permanent Functions"
    ''' <summary>
    ''' Rebuilds the saved-calculations grid from the table, one grid row per distinct table row,
    ''' showing only the project identification columns.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop")
            ' ToTable(True) drops rows that are equal in every column. Because it reads the
            ' DefaultView, rows marked deleted by DeleteB are not included, and any row filter on
            ' the view also applies.
            eDDataTable = .DefaultView.ToTable(True) 'Get Unique Rows Only
        End With
        ' The grid was cleared above, so grid row ii lines up with table row ii.
        For ii As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' The row header shows a 1-based position, e.g. the first row shows "1".
            SavedDataGridT.Rows(ii).HeaderCell.Value = Convert.ToString(ii + 1)
            SavedDataGridT.Rows(ii).Height = 20
            SavedDataGridT.Rows(ii).Cells("ProjectName").Value = eDDataTable.Rows(ii)("Project Name")
            SavedDataGridT.Rows(ii).Cells("DesignID").Value = eDDataTable.Rows(ii)("Design ID")
            SavedDataGridT.Rows(ii).Cells("RevisionNo").Value = eDDataTable.Rows(ii)("Revision No")
            SavedDataGridT.Rows(ii).Cells("RevisionDate").Value = eDDataTable.Rows(ii)("Revision Date")
        Next
    End Sub
#End Region

#Region "Permanent Code"
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        ' Nothing is saved unless every project detail field passes the validity check.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", _
                   ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) Then
        Else : Exit Sub
        End If
        ' Design IDs are stored in upper case, so the duplicate lookup below uses the upper-case
        ' form.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Doubling quotes keeps the filter expression valid. For example, O'NEIL becomes
        ' 'O''NEIL'.
        If dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Select("[Design ID]='" + DesignIDT.Text.Replace("'", "''") + "'").Length > 0 Then
            ' An existing Design ID is overwritten only if the user answers Yes. Any other answer
            ' leaves the table untouched.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), _
                  "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", _
                 MessageBoxIcon.Question, _
                  "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                  "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ' Element 0 of the matching rows is the row that gets overwritten.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Select("[Design ID]='" + DesignIDT.Text.Replace("'", "''") + "'")
            Else : Exit Sub
            End If
        Else
            ' Rows.Add() with no values appends a blank row. eDSaveProjectParameters then fills it
            ' through element 0 of a new array that holds it.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Rows.Add()}
        End If
        ' Both branches leave the target row in element 0, so one call serves a new save and an
        ' overwrite.
        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        ' Marks the dataset as changed for whatever code reads the form's Tag.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", _
                   MessageBoxIcon.Information, _
                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                   Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshes the grid so a new or overwritten calculation shows at once.
        eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        ' A row must be selected before a calculation can be opened.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", _
                  MessageBoxIcon.Warning, _
                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                   "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
        Else
            ' The Design ID comes from the grid's current row, not from SelectedRows.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
            ' If the grid is out of step with the table and nothing matches, no parameters are
            ' loaded, but the tab still switches below.
            If dradaRioRecordRow.Count > 0 Then
                eDOpenProjectParameters(dradaRioRecordRow(0))
            End If
            TextExtra = ""
            ' Returns the user to the first tab, where the loaded parameters are shown.
            eDTabControl.SelectedIndex = 0
            SavedTabT.Enabled = True
        End If
    End Sub

    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        ' A report needs a selected row, because its data is fetched by that row's Design ID.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", _
                  MessageBoxIcon.Information, _
                      "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                      Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
        End If
        ' An empty return means the dialog was cancelled. Otherwise the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag below.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        ' An existing file is deleted first. After a 500 ms pause, a fresh copy of the embedded
        ' Excel template is written in its place. If the delete or the copy fails, no report is
        ' written.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Circuit Loading.xls", eDMainF.eDOpenDlg.Tag) Then
            Else : Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Circuit Loading.xls", eDMainF.eDOpenDlg.Tag) Then
            Else : Exit Sub
            End If
        End If
        ' Opens the workbook through the Jet 4.0 OLE DB provider as Excel 8.0. HDR=NO means the
        ' first row is treated as data, so cells are addressed purely by reference.
        dradaRioReportXLSConnection = New Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        Try
        ' Element 0 of the rows matching the current grid row's Design ID supplies every report
        ' value below.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' Writes the licensee contact lines and the project identification fields at the top of
        ' the "ckt loading" sheet.
        dradaRioReportExcelCellWrite("ckt loading", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("ckt loading", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("ckt loading", "C2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("ckt loading", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("ckt loading", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("ckt loading", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("ckt loading", "A6", "Circuit ID : " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("ckt loading", "A7", "Revision No : " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("ckt loading", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

        ' Input parameters go in cells B9 to B16, and results in B18 to B20. Reserve capacity goes
        ' in B22 to B24, length and percentage drop in B26 and B27, and permitted limits in B29
        ' and B30.
        dradaRioReportExcelCellWrite("ckt loading", "B9", dradaRioRecordRow(0)("Phase"))
        dradaRioReportExcelCellWrite("ckt loading", "B10", dradaRioRecordRow(0)("Nominal System Voltage"))
        dradaRioReportExcelCellWrite("ckt loading", "B11", dradaRioRecordRow(0)("Circuit Load"))
        dradaRioReportExcelCellWrite("ckt loading", "B12", dradaRioRecordRow(0)("Power Factor"))
        dradaRioReportExcelCellWrite("ckt loading", "B13", dradaRioRecordRow(0)("Wire Size"))
        dradaRioReportExcelCellWrite("ckt loading", "B14", dradaRioRecordRow(0)("Derating Factor"))
        dradaRioReportExcelCellWrite("ckt loading", "B15", dradaRioRecordRow(0)("Rated Current"))
        dradaRioReportExcelCellWrite("ckt loading", "B16", dradaRioRecordRow(0)("Resistivity At 20 °C"))

        dradaRioReportExcelCellWrite("ckt loading", "B18", dradaRioRecordRow(0)("Load Current"))
        dradaRioReportExcelCellWrite("ckt loading", "B19", dradaRioRecordRow(0)("Derated Current"))
        dradaRioReportExcelCellWrite("ckt loading", "B20", dradaRioRecordRow(0)("Voltage Drop / Mtr"))

        dradaRioReportExcelCellWrite("ckt loading", "B22", dradaRioRecordRow(0)("Reserve Capacity Amp"))
        dradaRioReportExcelCellWrite("ckt loading", "B23", dradaRioRecordRow(0)("Reserve Capacity %"))
        dradaRioReportExcelCellWrite("ckt loading", "B24", dradaRioRecordRow(0)("Reserve Capacity W"))

        dradaRioReportExcelCellWrite("ckt loading", "B26", dradaRioRecordRow(0)("Circuit Length"))
        dradaRioReportExcelCellWrite("ckt loading", "B27", dradaRioRecordRow(0)("% Voltage Drop"))

        dradaRioReportExcelCellWrite("ckt loading", "B29", dradaRioRecordRow(0)("Permitted Volt Drop"))
        dradaRioReportExcelCellWrite("ckt loading", "B30", dradaRioRecordRow(0)("Max Ckt Length"))

        Finally
            ' Closes the workbook connection even if a cell write throws. In that case the
            ' exception goes on past this method and the success dialog is not shown.
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", _
               MessageBoxIcon.Information, _
          "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
          Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        ' Copying needs exactly one selected row.
        If SavedDataGridT.SelectedRows.Count = 1 Then
            ' Randomize seeds Rnd from the system timer, so suffixes differ between runs.
            Randomize()
            ' Rnd returns a value from 0 up to but not including 1. So 900 * Rnd + 100 lies in
            ' [100, 1000), and Int truncates it to 100..999. For example, Rnd = 0.5 gives 550.
            Dim RandomNumber As Integer = Int((999 - 100 + 1) * Rnd() + 100) '100 to 999 Range
            ' Keeps drawing new suffixes until the ID plus suffix matches no existing row. For
            ' example, "PUMP01" with 550 is checked as "PUMP01550".
            Do While dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value & RandomNumber).Replace("'", "''") & "'").Length > 0
                RandomNumber = Int((999 - 100 + 1) * Rnd() + 100)
            Loop
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), _
                  "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, _
                MessageBoxIcon.Information, _
                  "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                  Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                ' The blank row is appended before the source lookup. Its Design ID is still
                ' empty, so it cannot match the source's ID.
                dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Rows.Add()}
                ' Copies every column value of the source row into the new row. The Design ID is
                ' then replaced so the two rows stay distinct.
                dradaRioRecordRow(0).ItemArray = _
              dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
                ' The new key is the source ID followed by the three-digit suffix checked above.
                dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & RandomNumber
                eDProjectCalculationRetrieve()
                Tag = "Data Modified"
            End If
        End If
    End Sub

    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        ' Deleting needs exactly one selected row. Otherwise the user is told there is nothing to
        ' delete.
        If SavedDataGridT.SelectedRows.Count = 1 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), _
                  "Delete Calculation?", _
                 MessageBoxIcon.Question, _
                  "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                  "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Circuit Wiring Loading And Voltage Drop").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
                ' Delete marks the row as deleted in the dataset. Because
                ' eDProjectCalculationRetrieve reads the DefaultView, the row does not come back
                ' when the grid is rebuilt.
                dradaRioRecordRow(0).Delete()
                ' The grid row is removed directly rather than rebuilding the whole grid.
                SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
                Tag = "Data Modified"
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", _
                   MessageBoxIcon.Information, _
                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                   Nothing, Nothing, MessageBoxIcon.None)
        End If
    End Sub
#End Region

#Region "Auto Generated Code - Refresh If Any Control Is Added Or Removed"
    ''' <summary>
    ''' Handles clicks on both the SelectWireG group and the eDSelectWireG control.
    ''' </summary>
    Private Sub eDSelectWireG_Click(sender As Object, e As EventArgs) Handles SelectWireG.Click, eDSelectWireG.Click
        ' All load and supply inputs must be present before any current is computed.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
           UnitT, CircuitLoadT, PowerFactorT, PhaseT, VoltageT, DeratedFactorT) Then
        Else : Exit Sub
        End If
        ' Converts the load to a current. WATT and VA values are divided by 1000 and passed as kW
        ' and kVA, so 2000 W becomes 2 kW. AMP is used as entered, and HP is passed unchanged. Any
        ' other unit text leaves the previous load current in place.
        Select Case UnitT.Text
            Case "WATT"
                LoadCurrentTT.Value = dradaRioACCurrent("KW", CircuitLoadT.Value / 1000, Convert.ToDouble(PhaseT.Text), Convert.ToDouble(VoltageT.Text), PowerFactorT.Value)
            Case "AMP"
                LoadCurrentTT.Value = CircuitLoadT.Value
            Case "VA"
                LoadCurrentTT.Value = dradaRioACCurrent("KVA", CircuitLoadT.Value / 1000, Convert.ToDouble(PhaseT.Text), Convert.ToDouble(VoltageT.Text), PowerFactorT.Value)
            Case "HP"
                LoadCurrentTT.Value = dradaRioACCurrent("HP", CircuitLoadT.Value, Convert.ToDouble(PhaseT.Text), Convert.ToDouble(VoltageT.Text), PowerFactorT.Value)
        End Select
        ' The derated current is the load current divided by the derating factor. For example, 10
        ' A with a factor of 0.8 gives 12.5 A.
        DeratedCurrentTT.Value = LoadCurrentTT.Value / DeratedFactorT.Value
        ' Shows library wires with the chosen core, material and size whose voltage rating is at
        ' least the system voltage. Invariant culture keeps "." as the decimal separator in the
        ' filter, e.g. 415.5, whatever the user's locale.
        eDWireDataGrid.LoadFilter("[Core]='" & CoreT.Text & "' And " & _
                                  "[Conductor Material]= '" & ConductorMaterialT.Text & "' And " & _
                                  "[Wire Size (sq mm)]= '" & WireSizeT.Text & "' And " & _
                                  "[Voltage Rating (Volt)] >= " & VoltageT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture), Nothing)
        ' When no wire matches, the description is reset and the filters on both the grid and the
        ' library view are cleared, so the library is not left filtered.
        If eDWireDataGrid.RowCount <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Selected Wire Configuration Is Not Available In Library", _
                   MessageBoxIcon.Information, _
                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                   "Check Inputs / Update Library", Nothing, MessageBoxIcon.Information)
            SelectWireG.ValuesPrimary.Description = "[Not Selected]"
            eDWireDataGrid.ClearFilter(True, Nothing) : dradaRioLibraryDataSet.Tables("Wires Data").DefaultView.RowFilter = Nothing
        Else
            ' Shows the pop-up modally, with this form as owner, so the user can pick a wire from
            ' the filtered grid.
            eDPopUpForm.ShowDialog(Me)
        End If
    End Sub

    Private Sub eDSelectB_Click(sender As Object, e As EventArgs) Handles eDSelectB.Click
        ' The description is reset first, so it reads "[Not Selected]" unless a wire is actually
        ' copied below.
        SelectWireG.ValuesPrimary.Description = "[Not Selected]"
        If eDWireDataGrid.RowCount <= 0 Then
            eDSelectWireG.Text = "[Not Selected]"
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Wire From Library", _
                  MessageBoxIcon.Information, _
                  "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                  "Update Library", Nothing, MessageBoxIcon.Information)
        Else
            ' IIf evaluates both branches, and a DBNull library value is replaced by 0. The same
            ' rule applies to each of the four fields copied here.
            WireSizeT.Text = IIf(Not IsDBNull(eDWireDataGrid.SelectedRows(0).Cells("Wire Size (sq mm)").Value), eDWireDataGrid.SelectedRows(0).Cells("Wire Size (sq mm)").Value, 0)
            CurrentRatingT.Value = IIf(Not IsDBNull(eDWireDataGrid.SelectedRows(0).Cells("Current Rating (Amp)").Value), eDWireDataGrid.SelectedRows(0).Cells("Current Rating (Amp)").Value, 0)
            ResistanceT.Value = IIf(Not IsDBNull(eDWireDataGrid.SelectedRows(0).Cells("Max DC Resistance at 20 °C (Ohm/km)").Value), eDWireDataGrid.SelectedRows(0).Cells("Max DC Resistance at 20 °C (Ohm/km)").Value, 0)
            SupplierT.Text = IIf(Not IsDBNull(eDWireDataGrid.SelectedRows(0).Cells("Supplier").Value), eDWireDataGrid.SelectedRows(0).Cells("Supplier").Value, 0)
            ' Builds a summary such as "2.5 sqmm, Supplier: X" for the group header.
            SelectWireG.ValuesPrimary.Description = WireSizeT.Text + " sqmm, Supplier: " + SupplierT.Text
            ' Hiding the pop-up ends the ShowDialog call in eDSelectWireG_Click and returns
            ' control to this form.
            eDPopUpForm.Hide()
        End If
    End Sub

    Private Sub eDFilterB_Click(sender As Object, e As EventArgs) Handles eDFilterB.Click
        ' The old filter is cleared before the same wire filter used in eDSelectWireG_Click is
        ' applied again with the current inputs.
        eDWireDataGrid.ClearFilter(True, Nothing)
        eDWireDataGrid.LoadFilter("[Core]='" & CoreT.Text & "' And " & _
                                  "[Conductor Material]= '" & ConductorMaterialT.Text & "' And " & _
                                  "[Wire Size (sq mm)]= '" & WireSizeT.Text & "' And " & _
                                  "[Voltage Rating (Volt)] >= " & VoltageT.Value.ToString(System.Globalization.CultureInfo.InvariantCulture), Nothing)
    End Sub

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDSavedData = New DataSet 'create a dataset
        ' An empty return means the open dialog was cancelled. The chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using eDXMLReader = New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString) ' create an xmlreader 
            ' With XmlResolver set to Nothing, the reader does not resolve external resources
            ' referenced by the file.
            eDXMLReader.XmlResolver = Nothing
            ' ReadXml infers the tables and columns from the file's content.
            eDSavedData.ReadXml(eDXMLReader) 'assign the xml reader data into a datset
            End Using
            ' A file counts as a calculation only if its first table has this name. Its first row
            ' supplies the parameters.
            If eDSavedData.Tables(0).TableName = "Circuit Wiring Loading And Voltage Drop" Then
                eDOpenProjectParameters(eDSavedData.Tables(0).Rows(0))
            Else : dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", _
                                  MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) : Exit Sub
            End If
        Catch ex As Exception
            ' Any failure is reported with the same "not a calculation file" message, whether the
            ' XML is unreadable, has no tables or has no rows.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", _
                           MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try
        ' Reached only after the parameters loaded without error.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub

#End Region
End Class
