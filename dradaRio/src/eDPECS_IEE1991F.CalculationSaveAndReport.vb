' Sizes a protective earthing conductor and stores, reopens, reports and copies the resulting
' designs for this form. The calculate handler works out the required cross-section from fault
' current, clearing time, K factor and safety factor. It then picks a library conductor size and
' count, either by searching the library or from the size chosen by the user. Save, open, report
' and copy all go through the project table "Protective Earthing Conductor Sizing IEE", keyed by
' Design ID, and share the dradaRioRecordRow field as their working row array. TextExtra is set to
' "*" after a calculation and cleared by save and open, and the saved-designs grid is rebuilt from
' the table after each save or copy.
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports System.Windows.Forms
Imports eDConstants.Constants
Imports DevComponents.Editors
Imports System.IO
Imports eDCrypt.Encryption
Imports System.Security
Imports System.Runtime.InteropServices.Marshal
Imports eDOutlookGroupControl
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming.Serialization
Imports Crainiate.Diagramming.Shapes
Imports eDBaseClass
Imports Newtonsoft.Json
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Utility
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports eDAnimations
Imports eDOutlookGroupControl.CustomRenderer
Imports dradaRio.dradaRioGlobals
Imports System.Data.Odbc
Partial Public Class eDPECS_IEE1991F
    Inherits KryptonForm
#Region "TEXTBOX CLICK"
    ''' <summary>
    ''' Required area is fault current × 1000 × √(clearing time) ÷ K, then multiplied by the safety
    ''' factor, with PECAreaReqdTT holding the intermediate value. Example: 10 kA, 1 s, K = 143
    ''' gives 10000 ÷ 143 ≈ 69.93, and a factor of 1.2 raises it to about 83.92.
    ''' </summary>
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        SavedTabT.Enabled = False
        ' Leaves before any result field changes when the check of the three inputs returns False.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
                                      ShortCircuitCurrentT, ShortCircuitClearingTimeT, FactorOfSafetyT) = False Then Exit Sub
        PECAreaReqdTT.Value = ShortCircuitCurrentT.Value * 1000 * Math.Sqrt(ShortCircuitClearingTimeT.Value) / KFactorTT.Value
        PECAreaReqdTT.Value = PECAreaReqdTT.Value * FactorOfSafetyT.Value
        ' With the check box unchecked the size is searched from the library; otherwise the size
        ' already selected in PECSizeTT is used and only the count is derived.
        If eDAutoCB.Checked = ButtonCheckState.Unchecked Then
            eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("ES Earthing Data"))

            ' Restricts the library view to rows whose conductor shape equals the chosen shape.
            eDDataTableView.RowFilter = "[Conductor Shape] ='" & PECShapeT.Text & "'"
            ' No library row for that shape: the required area stays updated but size, count and
            ' chosen area keep their old values.
            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Earthing Conductor Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", _
                               "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, PECShapeT.Text, Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Ascending sort by area, so the first row that passes for a given count is the
            ' smallest adequate size.
            eDDataTableView.Sort = "[Cross Section Area (sq mm)]"
            PECQtyTT.Value = 1
            ' This relies on at least one row in the view having a positive area; with n
            ' conductors a row passes once n times its area reaches the requirement.
            Do While 1 = 1
                For I = 0 To eDDataTableView.Count - 1
                    ' Rows with no area value are skipped and can never be chosen.
                    If IsDBNull(eDDataTableView(I)("Cross Section Area (sq mm)")) = False Then
                        ' A size exactly equal to the required area is accepted, as in manual
                        ' mode. The quantity rises only after every size fails, so fewer
                        ' conductors win over a smaller size. Example: required 200 with sizes up
                        ' to 120 fails at one conductor; at two, 2 × 120 = 240 is the first to
                        ' pass.
                        If PECAreaReqdTT.Value <= PECQtyTT.Value * eDDataTableView(I)("Cross Section Area (sq mm)") Then
                            ' Records the total area of all conductors, not the area of one, and
                            ' the GoTo leaves both loops at once.
                            PECAreaTT.Value = PECQtyTT.Value * eDDataTableView(I)("Cross Section Area (sq mm)")
                            PECSizeTT.Text = eDDataTableView(I)("Conductor size")
                            GoTo x
                        End If
                    End If
                Next
                PECQtyTT.Value = PECQtyTT.Value + 1
            Loop
x:          ''Auto Selection Calculation Complete Here .....
        Else
            ' Manual mode looks up the library row whose Conductor Size matches the selected item;
            ' only the first match is used.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select _
                                      ("[Conductor Size]='" & PECSizeTT.SelectedItem.ToString & "'")
            ' When the size is not found, count and chosen area keep their previous values.
            If dradaRioRecordRow.Count > 0 Then
                ' As in the auto search, an exact fit is accepted here. Example: 53 / 25 = 2.12
                ' rounds up to 3 conductors, 75 mm²; 50 / 25 = 2.0 stays at 2.
                PECQtyTT.Value = Math.Ceiling(PECAreaReqdTT.Value / dradaRioRecordRow(0)("Cross Section Area (sq mm)"))
                PECAreaTT.Value = PECQtyTT.Value * dradaRioRecordRow(0)("Cross Section Area (sq mm)")
            End If
            'Manual Selection of Conductor Size
        End If
        ' Marks the result as newer than anything saved; save and open clear it again.
        TextExtra = "*"
        SavedTabT.Enabled = True
    End Sub
    ''' <summary>
    ''' Committing a size choice reruns the whole calculation, so count and area follow the
    ''' selection at once.
    ''' </summary>
    Private Sub PECSizeTT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECSizeTT.SelectionChangeCommitted
        ResultB.PerformClick()
    End Sub
#End Region
   
#Region "Save&Open"
    ''' <summary>
    ''' Copies form values into one project row, together with the program version number and date.
    ''' The size text goes into both PECSize and Resulting Size, and the shape text into both
    ''' electrode and conductor shape columns. Column names are looked up without regard to case, so
    ''' "Type Of Conductor" here and "Type of Conductor" in the open routine refer to the same
    ''' column.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        eDRow("Method of Installation") = MethodOfInstallationT.Text
        eDRow("Operating Condition") = OperatingCondT.Text
        eDRow("Type Of Conductor") = PECMaterialT.Text
        eDRow("Shape Of Earth Electrode") = PECShapeT.Text
        eDRow("Factor of Safety") = FactorOfSafetyT.Value
        eDRow("Trip Time") = ShortCircuitClearingTimeT.Value
        eDRow("Fault Current") = ShortCircuitCurrentT.Value
        eDRow("Initial Temperature") = InitialTemperatureTT.Value
        eDRow("Final Temperature") = FinalTemperatureTT.Value
        eDRow("K Factor") = KFactorTT.Value
        eDRow("PECSize") = PECSizeTT.Text
        eDRow("Cross Section Required") = PECAreaReqdTT.Value
        eDRow("Cross Section of Selection Size") = PECAreaTT.Value
        eDRow("No Of Conductor") = PECQtyTT.Value
        eDRow("Resulting Size") = PECSizeTT.Text
        eDRow("Shape Of Conductor") = PECShapeT.Text
        eDRow("Remarks") = RemarksT.Text
    End Sub
    ''' <summary>
    ''' Reverses the save routine, but does not read the version columns or the duplicated Resulting
    ''' Size and Shape Of Conductor columns. Remarks is the only column checked for DBNull, so every
    ''' other column read here must hold a value.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        MethodOfInstallationT.Text = eDRow("Method of Installation")
        OperatingCondT.Text = eDRow("Operating Condition")
        PECMaterialT.Text = eDRow("Type of Conductor")
        PECShapeT.Text = eDRow("Shape of earth Electrode")
        InitialTemperatureTT.Value = eDRow("Initial Temperature")
        FinalTemperatureTT.Value = eDRow("Final Temperature")
        FactorOfSafetyT.Value = eDRow("Factor of Safety")
        ShortCircuitClearingTimeT.Value = eDRow("Trip Time")
        ShortCircuitCurrentT.Value = eDRow("Fault Current")
        PECSizeTT.Text = eDRow("PECSize")
        KFactorTT.Value = eDRow("K Factor")
        PECAreaReqdTT.Value = eDRow("Cross Section Required")
        PECAreaTT.Value = eDRow("Cross Section of Selection Size")
        PECQtyTT.Value = eDRow("No of Conductor")
        If IsDBNull(eDRow("Remarks")) Then RemarksT.Text = "" Else RemarksT.Text = eDRow("Remarks")
    End Sub
    ''' <summary>
    ''' Rebuilds the saved-designs grid from scratch. ToTable with True keeps one row per distinct
    ''' combination of the four listed columns, and the row header shows a 1-based position.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        Dim eDTempTable As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE")
        eDDataTable = eDTempTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        Dim I As Integer
        For I = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(I).HeaderCell.Value = Convert.ToString(I + 1)
            SavedDataGridT.Rows(I).Height = 20
            SavedDataGridT.Rows(I).Cells("ProjectName").Value = eDDataTable.Rows(I).Item("Project Name")
            SavedDataGridT.Rows(I).Cells("DesignID").Value = eDDataTable.Rows(I).Item("Design ID")
            SavedDataGridT.Rows(I).Cells("RevisionNo").Value = eDDataTable.Rows(I).Item("Revision No")
            SavedDataGridT.Rows(I).Cells("RevisionDate").Value = eDDataTable.Rows(I).Item("Revision Date")
        Next
        eDTempTable = Nothing
    End Sub
    ''Save Button Click Handles values from all fields of tabindex 0
    Private Sub Saveb_click(sender As Object, e As EventArgs) Handles SaveB.Click
        ' All six project fields must pass the check before anything is written.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", _
                           ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub
        ' Design IDs are stored in upper case, so the duplicate lookup below and later lookups see
        ' one form of the ID.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so an ID containing one still forms a valid filter string.
        If dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", _
                         "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Overwrite reuses the existing row, and only the first match is rewritten below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else : dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Rows.Add()}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        ' Sets the same "Data Modified" marker that the copy handler sets after changing the
        ' project table.
        Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        eDProjectCalculationRetrieve()
    End Sub
    Private Sub Openb_click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Warning, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The record is found through the current row's Design ID cell, not through the
        ' SelectedRows collection checked above.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("Designid").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then eDOpenProjectParameters(dradaRioRecordRow(0))
        ' The form now matches a stored record, so the unsaved marker is cleared and the first tab
        ' is shown.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        Me.SavedTabT.Enabled = True
    End Sub
#End Region
#Region "Reports"
    ''' <summary>
    ''' The report is built from the stored record of the selected grid row, not from the form
    ''' fields, so an unsaved calculation does not appear in it.
    ''' </summary>
    Private Sub ReportB_click(sender As Object, e As EventArgs) Handles ReportB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty result from the save dialog cancels; the chosen path is then read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then Exit Sub
        If File.Exists(eDMainF.eDOpenDlg.Tag) Then
            ' An existing file must be deleted first, and a failed delete cancels the report
            ' before the template is written.
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            Dim resourceName = "dradaRio.eD-PECS-IEE-1991 & BS 7430-2015 & IEE Wiring Regulation.xls"
            ' The workbook is a copy of the embedded template, so its layout fixes the cell
            ' addresses written below.
            If dradaRioCreateFileFromEmbeddedResource(resourceName, eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            Dim resourceName = "dradaRio.eD-PECS-IEE-1991 & BS 7430-2015 & IEE Wiring Regulation.xls"
            If dradaRioCreateFileFromEmbeddedResource(resourceName, eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & Chr(13) & Chr(10) & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        ' The dialog above shows an "Export Index Page" check box whose state is read afterwards;
        ' only when it is left unchecked is the file passed to dradaRioExcelInterOp with 1.
        If dradaRioCommandCheckBox.Checked = False Then dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        ' Opens the .xls with the Jet 4.0 provider in Excel 8.0 format; HDR=NO means the first
        ' sheet row is not treated as column names.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally closes the connection even if a cell write throws, and the success message
        ' is shown only after every write has completed.
        Try
        ' Assumes the selected Design ID still exists, since element 0 is read without a count
        ' check.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "C2", "email : " & dradaRioEmailID)
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B10", dradaRioRecordRow(0)("Method of Installation"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B11", dradaRioRecordRow(0)("Operating Condition"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B12", dradaRioRecordRow(0)("Type of Conductor"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B13", dradaRioRecordRow(0)("Shape of earth Electrode"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B14", dradaRioRecordRow(0)("Factor of Safety"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B15", dradaRioRecordRow(0)("Fault Current"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B16", dradaRioRecordRow(0)("Trip Time"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B18", dradaRioRecordRow(0)("Initial Temperature"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B19", dradaRioRecordRow(0)("Final Temperature"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B20", dradaRioRecordRow(0)("K Factor"))
        ' Only the required area is rounded, to two decimals, and the other values are written as
        ' stored.
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B21", Math.Round(dradaRioRecordRow(0)("Cross Section Required"), 2))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B22", dradaRioRecordRow(0)("Cross Section of Selection Size"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B24", dradaRioRecordRow(0)("No of Conductor"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B25", dradaRioRecordRow(0)("Resulting Size"))
        ' B26 and B27 repeat the electrode shape and selected area already written to B13 and B22.
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B26", dradaRioRecordRow(0)("Shape of earth Electrode"))
        dradaRioReportExcelCellWrite("EarthSizingIEE1991", "B27", dradaRioRecordRow(0)("Cross Section of Selection Size"))
        Finally
        dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
#End Region
#Region "Create Copy"
    ''' <summary>
    ''' Acts only when exactly one grid row is selected.
    ''' </summary>
    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so the suffix is an integer from
        ' 100 to 999. Example: Rnd = 0.5 gives Int(550) = 550.
        Dim eDCopySuffix As Integer = Int((900 * Rnd()) + 100)
        ' Draws again until the ID with the suffix appended is unused; "ABC" with 550 is checked
        ' as "ABC550".
        Do While dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & eDCopySuffix & "'").Length > 0
            eDCopySuffix = Int((900 * Rnd()) + 100)
        Loop
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) <> DialogResult.Yes Then Exit Sub
        ' The empty row is added before the source lookup; its Design ID is still null, so the
        ' lookup below cannot match it.
        dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Rows.Add()}
        ' Copies every column of the first matching source row, including version and results,
        ' into the new row.
        dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEE").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")(0).ItemArray.ToArray
        ' The only change from the source is the new Design ID, which is the original ID with the
        ' suffix appended.
        dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & eDCopySuffix
        eDProjectCalculationRetrieve()
        Tag = "Data Modified"
    End Sub
#End Region
End Class
