' Moves one neutral earthing conductor sizing calculation between the form's input and result
' controls and rows of the "Neutral Earthing Conductor Sizing IS:3043" table in the shared project
' data set, and from a stored row into an Excel report. Saving checks the header fields,
' upper-cases the Design ID, and then either overwrites the row that has that ID (after the user
' confirms) or adds a new row, and finally rebuilds the saved-calculations grid. Opening and
' reporting both look the row up again by the Design ID in the grid's current row, so Design ID
' works as the row key. The shared field dradaRioRecordRow holds the result of each lookup, and
' every method here that selects rows overwrites it. Reporting copies an embedded workbook
' template to the chosen path and fills fixed cells through an OLE DB connection that stays open
' only while the cells are written.
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Ribbon
Imports DevComponents.DotNetBar.SuperGrid
Imports System.IO
Imports DevComponents.DotNetBar.Tree
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar

Partial Public Class eDNeutral_IS3043F
    Inherits KryptonForm

    ''' <summary>
    ''' Copies every header, input and result control into the given row, which must already belong
    ''' to the table; SaveB_Click supplies either an existing row or one it has just added.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)

        ' Each save stamps the row with the program's current version number and date, taken from
        ' shared globals.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text

        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        ' The flag records whether the calculation was saved with ShortCircuitCurrentT's custom
        ' button visible; eDProjectCalculationRetrieve filters the saved list on this column.
        If ShortCircuitCurrentT.ButtonCustom.Visible = True Then
            eDRow("Is Neutral Current") = True
        Else
            eDRow("Is Neutral Current") = False
        End If
        eDRow("Operating Area") = OperatingAreaT.Text
        eDRow("Method Of Installation") = MethodOfInstallationT.Text
        eDRow("Earthing Material") = PECMaterialT.Text
        eDRow("Insulating Material") = InsulatingMaterialT.Text
        eDRow("Type of Joint") = TypeofJointT.Text
        eDRow("Short Circuit Current") = ShortCircuitCurrentT.Value
        eDRow("Neutral Load On") = NeutralLoadOnT.Text
        eDRow("Transformer Rating") = TrkVARatingT.Value
        eDRow("Primary Voltage") = PrimaryvoltageT.Value
        eDRow("Percentage Impedance") = PercentageimpedanceT.Value
        eDRow("Secondary Voltage") = SecondaryvoltageT.Value
        eDRow("S C Curent") = SCCurrentT.Value
        eDRow("Neutral Current") = NeutralCurrentT.Value
        eDRow("Short Circuit Clearing Time") = ShortCircuitClearingTimeT.Value
        eDRow("Initial Temperature") = InitialTemperatureT.Value
        eDRow("Final Temperature") = FinalTemperatureT.Value
        eDRow("Shape Of Earth Electrode") = PECShapeT.Text
        eDRow("PEC Corrosion Protection Criteria") = CorrosionConditionG.Text
        eDRow("Corrosion Allowance") = CorrosionAllowanceT.Value
        eDRow("PEC Material Vs Phase Conductor Material") = PhaseConductorConditionG.Text
        eDRow("Phase Conductor Coss Section") = PhaseConductorCossSectionT.Value
        ' Both "Size" and "Resulting Size" come from PECSizeTT.Text, and both shape columns come
        ' from PECShapeT.Text, so each pair holds the same value at save time.
        eDRow("Size") = PECSizeTT.Text
        eDRow("Resulting K Factor") = KFactorTT.Value
        eDRow("Resulting Current Density") = CurrentDensityTT.Value
        eDRow("Resulting Cross Section Area Required") = PECAreaReqdTT.Value
        eDRow("Resulting No Of Earth Conductor") = PECQtyTT.Value
        eDRow("Resulting Size") = PECSizeTT.Text
        eDRow("Resulting Shape") = PECShapeT.Text
        eDRow("Resulting Cross Section Area") = PECAreaTT.Value
        eDRow("Remarks") = RemarksT.Text


    End Sub
    ''' <summary>
    ''' Reverse of eDSaveProjectParameters: it writes the row's values back into the controls. The
    ''' version columns and "Is Neutral Current" are not restored.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ' Only Remarks is checked for DBNull; every other column is assigned exactly as stored.
        ProjectNameT.Text = eDRow("Project Name")

        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        OperatingAreaT.Text = eDRow("Operating Area")
        MethodOfInstallationT.Text = eDRow("Method Of Installation")
        PECMaterialT.Text = eDRow("Earthing Material")
        InsulatingMaterialT.Text = eDRow("Insulating Material")
        TypeofJointT.Text = eDRow("Type of Joint")
        ShortCircuitCurrentT.Value = eDRow("Short Circuit Current")
        ShortCircuitClearingTimeT.Value = eDRow("Short Circuit Clearing Time")
        ' eDInitialFinalTemperatureLimits runs after material, insulation, joint, current and
        ' clearing time have been restored and before the two temperatures are written, so the
        ' stored temperatures are the last values applied to those controls.
        eDInitialFinalTemperatureLimits()
        InitialTemperatureT.Value = eDRow("Initial Temperature")
        FinalTemperatureT.Value = eDRow("Final Temperature")
        PECShapeT.Text = eDRow("Shape Of Earth Electrode")
        CorrosionConditionG.Text = eDRow("PEC Corrosion Protection Criteria")
        ' The stored criteria text sets the toggle: "PEC Not Protected Against Corrosion" gives a
        ' checked button with the wrong-tick icon, and any other text gives an unchecked button
        ' with the right-tick icon.
        If eDRow("PEC Corrosion Protection Criteria") = "PEC Not Protected Against Corrosion" Then
            eDCorrosionProtectionB.Checked = ButtonCheckState.Checked
            eDCorrosionProtectionB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        Else
            eDCorrosionProtectionB.Checked = ButtonCheckState.Unchecked
            eDCorrosionProtectionB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        End If

        CorrosionAllowanceT.Value = eDRow("Corrosion Allowance")
        PhaseConductorConditionG.Text = eDRow("PEC Material Vs Phase Conductor Material")
        ' Same pattern as the corrosion toggle; only the exact text "PEC Material ≠ Phase
        ' Material" checks the button and shows the wrong-tick icon.
        If eDRow("PEC Material Vs Phase Conductor Material") = "PEC Material ≠ Phase Material" Then
            eDPhaseConductorB.Checked = ButtonCheckState.Checked
            eDPhaseConductorB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        Else
            eDPhaseConductorB.Checked = ButtonCheckState.Unchecked
            eDPhaseConductorB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        End If
        PhaseConductorCossSectionT.Value = eDRow("Phase Conductor Coss Section")

        KFactorTT.Value = eDRow("Resulting K Factor")
        CurrentDensityTT.Value = eDRow("Resulting Current Density")
        PECAreaReqdTT.Value = eDRow("Resulting Cross Section Area Required")
        PECQtyTT.Value = eDRow("Resulting No Of Earth Conductor")
        ' Resulting size and shape are shown as watermark text, while the stored "Size" goes into
        ' PECSizeTT.Text last.
        PECSizeTT.WatermarkText = eDRow("Resulting Size")
        PECShapeT.WatermarkText = eDRow("Resulting Shape")
        PECAreaTT.Value = eDRow("Resulting Cross Section Area")
        PECSizeTT.Text = eDRow("Size")
        ' A null Remarks empties the box.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the saved-calculations grid from scratch with only the rows whose "Is Neutral
    ''' Current" matches the current visibility of the custom button. For example, with the button
    ''' visible, rows saved while it was hidden are left out.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()

        If ShortCircuitCurrentT.ButtonCustom.Visible = True Then
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Is Neutral Current]='True'")
        Else
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Is Neutral Current]='False'")
        End If

        ' The grid was cleared first, so the row just added always has index I; the header shows a
        ' 1-based number, so I = 2 is labelled "3".
        For I = 0 To dradaRioRecordRow.Count - 1
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(I).HeaderCell.Value = Convert.ToString(I + 1)
            SavedDataGridT.Rows(I).Height = 20
            SavedDataGridT.Rows(I).Cells("ProjectName").Value = dradaRioRecordRow(I)("Project Name")
            SavedDataGridT.Rows(I).Cells("DesignID").Value = dradaRioRecordRow(I)("Design ID")
            SavedDataGridT.Rows(I).Cells("RevisionNo").Value = dradaRioRecordRow(I)("Revision No")
            SavedDataGridT.Rows(I).Cells("RevisionDate").Value = dradaRioRecordRow(I)("Revision Date")
        Next
    End Sub

    ''' <summary>
    ''' The six required fields are checked in this order, and the first empty one stops the save
    ''' with its own prompt.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Project Name", {ProjectNameT}) = False Then
            Exit Sub
        End If
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Design ID", {DesignIDT}) = False Then
            Exit Sub
        End If
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Revision No", {RevisionNoT}) = False Then
            Exit Sub
        End If
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Revision Date", {RevisionDateT}) = False Then
            Exit Sub
        End If
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Equipment ID", {EquipmentIDT}) = False Then
            Exit Sub
        End If
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Design By", {DesignByT}) = False Then
            Exit Sub
        End If

        ' The ID is upper-cased before the duplicate lookup, so every ID saved through this path
        ' is stored in upper case.
        DesignIDT.Text = DesignIDT.Text.ToUpper()
        ' Single quotes are doubled to keep the filter expression valid; for example, A'1 becomes
        ' '[Design ID]='A''1''.
        If dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            ' Overwrite goes ahead only when the user answers Yes. Otherwise the save is abandoned
            ' and the existing row is left unchanged.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Every row with this ID is selected, but only the first one,
                ' dradaRioRecordRow(0), is overwritten.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Rows.Add() appends a blank row to the table straight away and then wraps it in an
            ' array, so the line below can use index 0 in both branches.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Rows.Add()}
        End If
        eDSaveProjectParameters(dradaRioRecordRow(0))
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Refreshing after the save makes a new or overwritten calculation show up in the grid at
        ' once.
        eDProjectCalculationRetrieve()
    End Sub
    ''' <summary>
    ''' Loads the calculation named by the grid's current row back into the form and switches to the
    ''' first tab.
    ''' </summary>
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The Design ID is read from CurrentRow, not from SelectedRows, which is only checked for
        ' being non-empty. Quotes are doubled as in SaveB_Click.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")
        If dradaRioRecordRow.Count > 0 Then
            ' If no row matches, the controls keep their values, but the tab still switches below.
            eDOpenProjectParameters(dradaRioRecordRow(0))
        End If
        Me.TextExtra = ""
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the calculation selected in the grid into a fresh copy of the embedded .xls template
    ''' at a path the user chooses.
    ''' </summary>
    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click

        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        ' An empty return means the dialog was cancelled; after this, the chosen path is read from
        ' eDMainF.eDOpenDlg.Tag.
        If dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File") = "" Then
            Exit Sub
        End If

        ' An existing file is deleted first, and there is a 500 ms pause before the template is
        ' copied over it. In both branches, a failed delete or copy ends the report.
        If File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS-IS-3043.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-PECS-IS-3043.xls", eDMainF.eDOpenDlg.Tag) = False Then
                Exit Sub
            End If
        End If

        ' The dialog's return value is not read; only the state of its "Export Index Page" check
        ' box, read just below, affects the report.
        dradaRioTaskDLG("Report Options", "Print Index Page Alongwith Calculation ?" & vbCrLf & " ", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "0", "Export Index Page", True, "Select -> Export Report With/Without Index Page", "", MessageBoxIcon.Information)
        ' dradaRioExcelInterOp runs on the file with argument 1 only when the Export Index Page
        ' box is left unchecked. It runs before the OLE DB connection opens.
        If dradaRioCommandCheckBox.Checked = False Then
            dradaRioExcelInterOp(eDMainF.eDOpenDlg.Tag, 1)
        End If

        ' Jet 4.0 with "Excel 8.0" opens the .xls workbook. HDR=NO stops row 1 from being treated
        ' as column headers, so cell A1 can be written like any other cell.
        dradaRioReportXLSConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDMainF.eDOpenDlg.Tag & ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally block closes the connection even when a cell write throws; the exception
        ' still propagates, so the success message is skipped.
        Try

        ' The row is looked up again by the current grid row's Design ID, and every cell below
        ' reads from the first match.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Design ID]='" & Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value).Replace("'", "''") & "'")

        ' Rows 1 and 2 carry the licensee's name, phone and email from shared globals rather than
        ' from the calculation.
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "C2", "email : " & dradaRioEmailID)

        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A3", "Project : " & dradaRioRecordRow(0)("Project Name"))

        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A4", "Document Title: Protective Earthing Neutral (PEN) Conductor Sizing (IS 3043:2018)")

        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A5", "Design ID : " & dradaRioRecordRow(0)("Design ID"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B5", "Designed By : " & dradaRioRecordRow(0)("Design By"))


        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A6", "Equipment ID: " & dradaRioRecordRow(0)("Equipment ID"))

        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A7", "Revision No: " & dradaRioRecordRow(0)("Revision No"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B7", "Revision Date : " & dradaRioRecordRow(0)("Revision Date"))

        ' Input values go into column B, rows 10 to 23. The label in A15 is always overwritten
        ' with "Neutral Current".
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B10", dradaRioRecordRow(0)("Operating Area"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B11", dradaRioRecordRow(0)("Method Of Installation"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B12", dradaRioRecordRow(0)("Earthing Material"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B13", dradaRioRecordRow(0)("Insulating Material"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B14", dradaRioRecordRow(0)("Type of Joint"))


        dradaRioReportExcelCellWrite("EarthSizingIS3043", "A15", "Neutral Current")
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B15", dradaRioRecordRow(0)("Short Circuit Current"))

        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B16", dradaRioRecordRow(0)("Short Circuit Clearing Time"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B17", dradaRioRecordRow(0)("Initial Temperature"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B18", dradaRioRecordRow(0)("Final Temperature"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B19", dradaRioRecordRow(0)("Shape Of Earth Electrode"))

        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B20", dradaRioRecordRow(0)("PEC Corrosion Protection Criteria"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B21", dradaRioRecordRow(0)("Corrosion Allowance"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B22", dradaRioRecordRow(0)("PEC Material Vs Phase Conductor Material"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B23", dradaRioRecordRow(0)("Phase Conductor Coss Section"))


        ' Results fill B25 to B27 and B29 to B32; rows 24 and 28 are not written.
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B25", dradaRioRecordRow(0)("Resulting K Factor"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B26", dradaRioRecordRow(0)("Resulting Current Density"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B27", dradaRioRecordRow(0)("Resulting Cross Section Area Required"))

        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B29", dradaRioRecordRow(0)("Resulting No Of Earth Conductor"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B30", dradaRioRecordRow(0)("Resulting Size"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B31", dradaRioRecordRow(0)("Resulting Shape"))
        dradaRioReportExcelCellWrite("EarthSizingIS3043", "B32", dradaRioRecordRow(0)("Resulting Cross Section Area"))
        Finally
            dradaRioReportXLSConnection.Close()
        End Try

        ' The success message appears only after all writes have finished and the connection has
        ' closed.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)

    End Sub


End Class
