' Sizes a current-limiting reactor from system voltage, load current, power factor and the
' existing and target short-circuit levels, and keeps each calculation as a row of the shared
' "Reactor Sizing" table or as a standalone scratch XML file. On load the form fills the project
' fields, lists saved designs, then wires change tracking on the input controls. Any input change
' sets TextExtra to "*", and saving clears it, so FormClosing can ask before losing work. Save,
' Copy and Delete set Tag to "Data Modified", which FormClosing turns into "Modified" or "Not
' Modified". Report copies an embedded Excel template and writes the chosen saved row into fixed
' cells through an OLE DB connection.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Navigator
Imports System.Drawing.Drawing2D
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls


Public Class eDReactorSizingF
    ''' <summary>
    ''' Distinct Design ID, Project Name, Revision No and Revision Date combinations built by
    ''' eDProjectCalculationRetrieve to fill the saved-calculations grid.
    ''' </summary>
    Dim eDDataTable As DataTable

    Private Sub eDReactorSizingF_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "dradaRio - Reactor Sizing (" & dradaRioProjectName & ")"
        ' In the "Tools ShortCut" mode the form works only with scratch files, so the saved and
        ' retrieve tabs are hidden and the scratch save button is shown; otherwise the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If

        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        ' Fills the saved grid before the grid's date format is set below; the format is a cell
        ' style, so it still applies to these rows.
        eDProjectCalculationRetrieve()


        ' Tabs show either an icon with no caption or the tooltip body as caption with no icon,
        ' following the main form's setting; any other setting leaves the designer defaults.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""

            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Calculation.ico")

        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody

            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If
        SavedDataGridT.Columns.Item("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' The saved tab stays disabled until a result is calculated or a saved calculation is
        ' opened.
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Tag and TextExtra start empty, so closing straight away reports "Not Modified" with no
        ' prompt.
        Me.Tag = ""
        Me.TextExtra = ""
        ' Wired last so the default and project values assigned above do not fire eDFormChanged
        ' and mark the form as unsaved.
        Call eDFormChangedEvents()
        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = CheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the support help file at the topic named after this form, so the .htm topic must
        ' match the form's Name.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Character 27 is Escape, which closes the form and so goes through the unsaved-changes
        ' check in FormClosing.
        If e.KeyChar = Chr(27) Then Me.Close()
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only while the input tab is selected.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A "*" in TextExtra means unsaved input; declining the prompt cancels the close and sets Tag
    ''' to "Wait for Saving". Without unsaved input, Tag reports whether any save, copy or delete
    ''' happened while the form was open.
    ''' </summary>
    Private Sub eDReactorSizingF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hooks every supported input control inside the input tab to eDFormChanged. Controls of other
    ''' types are not tracked, so a new input of an unhandled type will not mark the form as
    ''' unsaved.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        Dim eDChildControlItem As Control
        For Each eDChildControlItem In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDChildControlItem Is CheckBox Then
                AddHandler DirectCast(eDChildControlItem, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDChildControlItem Is RadioButton Then
                AddHandler DirectCast(eDChildControlItem, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDChildControlItem Is TextBox Then
                AddHandler DirectCast(eDChildControlItem, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDChildControlItem Is DoubleInput Then
                AddHandler DirectCast(eDChildControlItem, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDChildControlItem Is ComboBoxEx Then
                ' SelectionChangeCommitted fires for user choices, not for values set in code, so
                ' loading a saved row does not mark combo boxes as changed.
                AddHandler DirectCast(eDChildControlItem, ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shared handler for all tracked inputs: brings back the calculate button, marks the form
    ''' unsaved and locks the saved tab until a fresh result is calculated.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If ResultB.Visible = False Then ResultB.Visible = True
        TextExtra = "*"
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        SavedTabT.Enabled = False
        ' All five inputs must be filled before the formulas run; on failure the saved tab stays
        ' disabled.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", SystemVoltageT, RestrictedShortCircuitLevelT,
                                     OperatingPFT, LoadCurrentT, ExistingShortCircuitLevelT) = False Then Exit Sub

        ' Rating = 1.1 x sqrt(3) x V x (I / 1000) x ((Se - Sr) / (Se x Sr)) x 100. Example: V =
        ' 11, I = 1000, Se = 40, Sr = 25 gives 1.1 x 1.732 x 11 x 1 x (15 / 1000) x 100 = about
        ' 31.44.
        ReactorRatingT.Value = 1.1 * Math.Sqrt(3) * SystemVoltageT.Value * (LoadCurrentT.Value / 1000) _
            * ((ExistingShortCircuitLevelT.Value - RestrictedShortCircuitLevelT.Value) / (ExistingShortCircuitLevelT.Value * RestrictedShortCircuitLevelT.Value)) * 100

        ' Drop = (rating / 100) x (V / sqrt(3)) x 1000 x sqrt(1 - pf^2). With rating 31.44, V = 11
        ' and pf 0.8, this is 0.3144 x 6350.9 x 0.6 = about 1198. A power factor of 1 gives zero
        ' drop.
        ReactorVoltageDropT.Value = (ReactorRatingT.Value / 100) * (SystemVoltageT.Value / Math.Sqrt(3)) * 1000 * Math.Sqrt(1 - (OperatingPFT.Value * OperatingPFT.Value))

        ' A new result counts as unsaved, yet the saved tab is enabled so the result can be
        ' stored.
        TextExtra = "*"
        SavedTabT.Enabled = True
        eDTabControl.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Copies the header fields, inputs and results into a row of the "Reactor Sizing" schema,
    ''' stamped with the program version; used for both the project table and the scratch file.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("System Voltage") = SystemVoltageT.Value
        eDRow("Load Current") = LoadCurrentT.Value
        eDRow("Operating PF") = OperatingPFT.Value
        eDRow("Existing Short Circuit Level") = ExistingShortCircuitLevelT.Value
        eDRow("Restricted Short Circuit Level") = RestrictedShortCircuitLevelT.Value
        eDRow("Reactor Rating") = ReactorRatingT.Value
        eDRow("Reactor Voltage Drop") = ReactorVoltageDropT.Value
        eDRow("Remarks") = RemarksT.Text
    End Sub

    ''' <summary>
    ''' Reverse of eDSaveProjectParameters, used for both saved rows and scratch files. Only Remarks
    ''' goes through Convert.ToString, so a null remark becomes empty text; the other columns are
    ''' assigned as stored.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        SystemVoltageT.Value = eDRow("System Voltage")
        LoadCurrentT.Value = eDRow("Load Current")
        OperatingPFT.Value = eDRow("Operating PF")
        ExistingShortCircuitLevelT.Value = eDRow("Existing Short Circuit Level")
        RestrictedShortCircuitLevelT.Value = eDRow("Restricted Short Circuit Level")
        ReactorRatingT.Value = eDRow("Reactor Rating")
        ReactorVoltageDropT.Value = eDRow("Reactor Voltage Drop")
        RemarksT.Text = Convert.ToString(eDRow("Remarks"))
    End Sub

    ''' <summary>
    ''' Rebuilds the saved grid from scratch. DefaultView leaves out rows marked deleted, and
    ''' ToTable(True, ...) keeps one entry per distinct combination of the four columns. Grid row i
    ''' shows header number i + 1.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()
        SavedDataGridT.Rows.Clear()
        Dim eDSourceTable As DataTable = dradaRioProjectToolsDataSet.Tables("Reactor Sizing")
        eDDataTable = eDSourceTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")
        For i As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(i).HeaderCell.Value = Convert.ToString(i + 1)
            SavedDataGridT.Rows(i).Height = 20
            SavedDataGridT.Rows(i).Cells("ProjectName").Value = eDDataTable.Rows(i)("Project Name")
            SavedDataGridT.Rows(i).Cells("DesignID").Value = eDDataTable.Rows(i)("Design ID")
            SavedDataGridT.Rows(i).Cells("RevisionNo").Value = eDDataTable.Rows(i)("Revision No")
            SavedDataGridT.Rows(i).Cells("RevisionDate").Value = eDDataTable.Rows(i)("Revision Date")
        Next
        eDSourceTable = Nothing
    End Sub

    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details",
                                     ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then Exit Sub
        ' Design IDs are stored upper-cased, so the duplicate check and later lookups compare
        ' against the upper-case form.
        DesignIDT.Text = DesignIDT.Text.ToUpper
        ' Single quotes are doubled so an ID containing a quote does not break the filter
        ' expression.
        If dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' On overwrite, the first matching row is reused and all of its columns are
                ' replaced by eDSaveProjectParameters.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Select("[Design ID]='" & Replace(DesignIDT.Text, "'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' Wrapped in a one-element array so both branches leave the target in
            ' dradaRioRecordRow(0).
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Rows.Add()}
        End If

        Call eDSaveProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        Me.Tag = "Data Modified"
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' The grid is rebuilt so a new or renamed design appears in the list at once.
        Call eDProjectCalculationRetrieve()
    End Sub

    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click
        ' The check uses SelectedRows, but the design is read from CurrentRow, so the two must
        ' point at the same grid row.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Stored Calculation Location", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")
        ' If the listed ID no longer matches a row, the form fields are left as they were, but the
        ' form is still marked saved and the saved tab enabled.
        If dradaRioRecordRow.Count > 0 Then Call eDOpenProjectParameters(dradaRioRecordRow(0))
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
        SavedTabT.Enabled = True
    End Sub

    Private Sub ReportB_Click(sender As Object, e As EventArgs) Handles ReportB.Click
        Dim eDXLSFileName As String

        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select/Save Calculation To Initiate Report Creating Process",
                                        MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If
        ' An empty return means the dialog was cancelled. The code then takes the chosen path from
        ' eDMainF.eDOpenDlg.Tag.
        eDXLSFileName = dradaRioOpenSaveDLG("*.xls", "New", "dradaRio Report (Excel) Files|", "dradaRio - Save To Excel File")
        If eDXLSFileName = "" Then Exit Sub

        ' Any existing file at the path is deleted first, and the template is then written there
        ' again from the embedded resource; the half-second pause comes between the delete and the
        ' rewrite.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            If Not dradaRioReportFileDelete(eDMainF.eDOpenDlg.Tag) Then Exit Sub
            Threading.Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Reactor Sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Reactor Sizing.xls", eDMainF.eDOpenDlg.Tag) = False Then Exit Sub
        End If
        ' Jet 4.0 with Excel 8.0 opens the .xls template as a database; HDR=NO treats the first
        ' row as data, so cells can be written by plain addresses such as A1 and B9.
        dradaRioReportXLSConnection = New System.Data.OleDb.OleDbConnection( _
                "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                "Data Source=" & eDMainF.eDOpenDlg.Tag & _
                ";Extended Properties='Excel 8.0;HDR=NO'")
        dradaRioReportXLSConnection.Open()
        ' The Finally closes the connection even if a cell write throws; in that case the success
        ' message is skipped.
        Try

        ' Data comes from the stored row for the grid's current design, not from the form fields,
        ' so unsaved edits do not reach the report.
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")

        dradaRioReportExcelCellWrite("ReactorSizing", "A1", "Licensee : " & dradaRioLicenseeName)
        dradaRioReportExcelCellWrite("ReactorSizing", "A2", "Phone : " & dradaRioContactNo)
        dradaRioReportExcelCellWrite("ReactorSizing", "C2", "email : " & dradaRioEmailID)

        dradaRioReportExcelCellWrite("ReactorSizing", "A3", "Project : " & dradaRioRecordRow(0).Item("Project Name"))
        dradaRioReportExcelCellWrite("ReactorSizing", "A5", "Design ID : " & dradaRioRecordRow(0).Item("Design ID"))
        dradaRioReportExcelCellWrite("ReactorSizing", "B5", "Designed By : " & dradaRioRecordRow(0).Item("Design By"))
        dradaRioReportExcelCellWrite("ReactorSizing", "A6", "Equipment ID: " & dradaRioRecordRow(0).Item("Equipment ID"))
        dradaRioReportExcelCellWrite("ReactorSizing", "A7", "Revision No: " & dradaRioRecordRow(0).Item("Revision No"))
        dradaRioReportExcelCellWrite("ReactorSizing", "B7", "Revision Date : " & dradaRioRecordRow(0).Item("Revision Date"))

        ' Input values go to B9 to B13 and results to B15 and B16, matching the template's layout
        ' on the "ReactorSizing" sheet.
        dradaRioReportExcelCellWrite("ReactorSizing", "B9", dradaRioRecordRow(0).Item("System Voltage"))
        dradaRioReportExcelCellWrite("ReactorSizing", "B10", dradaRioRecordRow(0).Item("Load Current"))
        dradaRioReportExcelCellWrite("ReactorSizing", "B11", dradaRioRecordRow(0).Item("Operating PF"))
        dradaRioReportExcelCellWrite("ReactorSizing", "B12", dradaRioRecordRow(0).Item("Existing Short Circuit Level"))
        dradaRioReportExcelCellWrite("ReactorSizing", "B13", dradaRioRecordRow(0).Item("Restricted Short Circuit Level"))
        dradaRioReportExcelCellWrite("ReactorSizing", "B15", dradaRioRecordRow(0).Item("Reactor Rating"))
        dradaRioReportExcelCellWrite("ReactorSizing", "B16", dradaRioRecordRow(0).Item("Reactor Voltage Drop"))

        Finally
            dradaRioReportXLSConnection.Close()
        End Try
        dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Report Generated Sucessfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub

    Private Sub CreateCopyB_Click(sender As Object, e As EventArgs) Handles CreateCopyB.Click
        ' Random three-digit suffix appended to the copied Design ID.
        Dim r As Integer

        If SavedDataGridT.SelectedRows.Count <> 1 Then Exit Sub
        Randomize()
        Do
            ' Rnd() is in [0, 1), so r runs from 100 to 999; for ID "R1" and r = 457 the copy
            ' becomes "R1457". The loop draws again while that ID already exists.
            r = Int((900 * Rnd()) + 100)
        Loop While dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value) & r, "'", "''") & "'").Length > 0

        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Do you Want To  Create Copy of Design ID:" & SavedDataGridT.CurrentRow.Cells("DesignID").Value, MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Rows.Add()}
            ' The new row takes every column of the source row, and only the Design ID is changed
            ' afterwards.
            dradaRioRecordRow(0).ItemArray = dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")(0).ItemArray.ToArray()
            dradaRioRecordRow(0)("Design ID") = SavedDataGridT.CurrentRow.Cells("DesignID").Value & r
            Call eDProjectCalculationRetrieve()
            Me.Tag = "Data Modified"
        End If
    End Sub

    Private Sub DeleteB_Click(sender As Object, e As EventArgs) Handles DeleteB.Click
        If SavedDataGridT.SelectedRows.Count <> 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Calculation To Delete !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        ' After confirmation the first row with the selected Design ID is deleted in the table,
        ' and the grid row is removed directly instead of rebuilding the list.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(8), "Delete Calculation?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Permanently Deletes Calculation", Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Select("[Design ID]='" & Replace(Convert.ToString(SavedDataGridT.CurrentRow.Cells("DesignID").Value), "'", "''") & "'")
            dradaRioRecordRow(0).Delete()
            SavedDataGridT.Rows.Remove(SavedDataGridT.SelectedRows(0))
            Me.Tag = "Data Modified"
        End If
    End Sub

    Private Sub eDOpenProject_Click(sender As Object, e As EventArgs) Handles eDOpenProject.Click
        Dim eDDataSet As DataSet

        eDDataSet = New DataSet
        ' Scratch files are DataSet XML files; only the first table is read, and only if it is
        ' named "Reactor Sizing".
        If dradaRioOpenSaveDLG("*.eDx", "Open", "dradaRio Project (Scratch Work) Files |", "dradaRio - Open Scratch Work Calculation") = "" Then Exit Sub
        Try
            Using xmlFile As New Xml.XmlTextReader(eDMainF.eDOpenDlg.Tag.ToString)
                ' Setting XmlResolver to Nothing stops the reader from loading external resources
                ' referenced in the file.
                xmlFile.XmlResolver = Nothing
                eDDataSet.ReadXml(xmlFile)
            End Using
            If eDDataSet.Tables(0).TableName = "Reactor Sizing" Then
                ' Only the first row of the file is loaded; an empty table throws and lands in the
                ' Catch below.
                Call eDOpenProjectParameters(eDDataSet.Tables(0).Rows(0))
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                Exit Sub
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Selected File Is Not dradaRio Calculation File !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End Try

        dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Project Calculation Opened Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' A loaded scratch file counts as saved, so closing right after does not prompt.
        TextExtra = ""
        eDTabControl.SelectedIndex = 0
    End Sub

    Private Sub eDSaveProject_Click(sender As Object, e As EventArgs) Handles eDSaveProject.Click
        If dradaRioOpenSaveDLG("*.eDx", "New", "dradaRio Project (Scratch Work) Files |", "dradaRio - Save Scratch Work Calculation") = "" Then Exit Sub
        ' The target file is reduced to an empty file before WriteXml writes the table to the same
        ' path.
        If IO.File.Exists(eDMainF.eDOpenDlg.Tag) = True Then
            IO.File.Delete(eDMainF.eDOpenDlg.Tag)
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        Else
            IO.File.Create(eDMainF.eDOpenDlg.Tag).Close()
        End If
        ' The row is added to an empty copy of the table, so WriteXml writes only the current
        ' calculation and the project table gets no extra row.
        Dim eDSaveTable As DataTable = dradaRioProjectToolsDataSet.Tables("Reactor Sizing").Clone()
        dradaRioRecordRow = New DataRow() {eDSaveTable.Rows.Add()}
        Call eDSaveProjectParameters(dradaRioRecordRow(0))

        eDSaveTable.WriteXml(eDMainF.eDOpenDlg.Tag)

        TextExtra = ""
        ' Scratch saves also set Tag to "Data Modified", so FormClosing reports "Modified" even
        ' though the project table was not changed.
        Me.Tag = "Data Modified"
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
    End Sub
End Class
