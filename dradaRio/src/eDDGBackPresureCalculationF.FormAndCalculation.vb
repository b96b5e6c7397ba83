' Computes exhaust back pressure from pipe, bend, silencer and gas inputs, and stores or reloads
' each calculation as a row of the shared "DG Set Exhaust Pipe Back Pressure" table, keyed by
' Design ID. Load sets up the tabs and lists the saved records, and it wires the change handlers
' on the input tab last. TextExtra = "*" marks unsaved work: input edits and a calculation set it,
' saving or opening clears it, and FormClosing checks it. The Save tab is enabled only after a
' calculation succeeds or a record is opened, and any later input edit disables it again.
Partial Public Class eDDGBackPresureCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Declaration of variable used within the form

    'Set DGParamterF Variables


    Private Sub eDDGBackPresureCalculationF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - DG Back Presure [" & dradaRioGlobals.dradaRioProjectName & "]"
        ' When the main form's AccessibleName is "Tools ShortCut", the saved and retrieve tabs are
        ' hidden and the eDSaveProject control is shown instead; otherwise the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If

        ' Starts on the first tab, which is also where the code returns after a calculation or an
        ' open.
        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        ' Fills the saved-calculations grid before the user can reach the retrieve tab.
        Call eDProjectCalculationRetrieve()

        ' The main form's tab style setting chooses icon-only tabs or text labels taken from each
        ' tab's tooltip body; any other value leaves the designer defaults.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then

            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""

            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")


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


        'Set Correct Revision Date Format
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' Saving stays blocked until ResultB_Click produces results or OpenB_Click loads a record.
        SavedTabT.Enabled = False

        ' Tooltips follow the main form's show-tooltip check box when the form opens, and
        ' eDSuperToolTipB can change them afterwards.
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Both markers are cleared before the change handlers are wired, so the values assigned
        ' above during load never count as unsaved edits.
        Me.Tag = ""
        Me.TextExtra = ""
        'Populate or Change event handlers
        eDFormChangedEvents()
        Me.Focus()

    End Sub
    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        ' The Unchecked state enables tooltips, and any other check state disables them.
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub
    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project folder, at the topic named after this
        ' form.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub
    Private Sub MyBase_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes the form, which still goes through FormClosing and its unsaved-work
        ' prompt.
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) _
        Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only on the input tab; the retrieve, results and saved
        ' tabs hide it.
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
    Private Sub eDDGBackPresureCalculationF_FormClosing(sender As System.Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' "*" means inputs or results have not been saved. Answering Yes lets the form close, and
        ' anything else cancels the close. Tag records the outcome in each case.
        If TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", _
                              MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", _
                              "NoRadioButton", "NoCommandButton", "NoCheckBox", False) = DialogResult.Yes Then
                Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Tag = "Wait for Saving"
            End If
        Else
            ' SaveB_Click sets Tag to "Data Modified", so a save made earlier in this session is
            ' reported as "Modified" on close.
            If Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Subscribes eDFormChanged to the change event of each check box, radio button, text box,
    ''' double input and combo box returned for InputTabT. Combo boxes use SelectionChangeCommitted,
    ''' which fires on user selection but not on values set in code.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        'Change event handler depending on state of widget
        For Each ctrl As Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf ctrl Is CheckBox Then
                AddHandler CType(ctrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is RadioButton Then
                AddHandler CType(ctrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is TextBox Then
                AddHandler CType(ctrl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(ctrl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctrl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(ctrl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    ''' <summary>
    ''' Any input edit marks the work unsaved and disables the Save tab, so results that no longer
    ''' match the inputs can't be saved until they are recalculated.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)

        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If

        Me.TextExtra = "*"
        SavedTabT.Enabled = False

    End Sub
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click

        ' The Save tab is disabled first, so a failed validation leaves it disabled.
        SavedTabT.Enabled = False
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
                                         PipeLengthT, PipediameterT, No90obandT, _
                                         No45oBandT, ExhuastSizeT, ExhuastGasTempT, _
                                         ExhuastGasFlowT) = False Then
            Exit Sub
        End If

        ' C2 is the flow times 60, and C4 is the pipe diameter times 25.4. For example, flow 10
        ' gives C2 = 600, and diameter 4 gives a pipe diameter of 0.1016 in the later terms.
        C2 = ExhuastGasFlowT.Value * 60
        ' For a gas temperature of 400, this gives 10336 / (29.27 × 673) ≈ 0.5247, and C5, C6, C7,
        ' C9 and nothing else reuse it.
        C3 = 10336 / (29.27 * (273 + ExhuastGasTempT.Value))
        C4 = PipediameterT.Value * 25.4

        C5 = ((0.316 / ((4.42 * C2) / (PipediameterT.Value * 0.0254)) ^ 0.25) * PipeLengthT.Value * C3 *
                (((4 * C2) / (11304 * ((PipediameterT.Value * 0.0254) ^ 2))) ^ 2)) /
                ((PipediameterT.Value * 0.0254) * 2 * 9.81) * 0.00981

        ' C6, C7 and C9 share the squared term ((C2/3600) / (3.1416·d²/4))². With C2 = 600 and d =
        ' 0.1016 it is about 422.6, so one 45° bend gives C6 ≈ 422.6 × 0.00178 × 0.5247 × 0.00981
        ' ≈ 0.0039.
        C6 = ((((C2 / 3600) / ((3.1416 * (((PipediameterT.Value * 0.0254) ^ 2))) / 4)) ^ 2) *
                No45oBandT.Value * 0.00178 * C3) * 0.00981

        ' The per-bend factor for 90° bends is 0.00356, twice the 45° factor, so each 90° bend
        ' adds twice as much as a 45° bend.
        C7 = ((((C2 / 3600) / ((3.1416 * (((PipediameterT.Value * 0.0254) ^ 2))) / 4)) ^ 2) *
                No90obandT.Value * 0.00356 * C3) * 0.00981

        C8 = (ExhuastGasFlowT.Value / 60) / (3.14 * (((0.0254 * PipediameterT.Value) ^ 2)) / 4)

        ' With the same example values, C9 ≈ 422.6 × (0.5247 / 19.62) × 0.00981 ≈ 0.111.
        C9 = ((((C2 / 3600) / ((3.1416 * (((PipediameterT.Value * 0.0254) ^ 2))) / 4)) ^ 2) * (C3 / 19.62)) * 0.00981

        ' The pipe total is the sum of the C5, C6, C7 and C9 terms, and C8 is not part of it.
        TotalPipeBackPresureTT.Value = C5 + C6 + C7 + C9

        ' The silencer term depends on C2, ExhuastSizeT and the gas temperature, and it does not
        ' use the pipe length or the bend counts.
        SilencerBackpressTT.Value = ((25.4 * ((((C2 / 60) * 35.313) /
                                                   (((ExhuastSizeT.Value * 0.0254) ^ 2 * 3.14 * 10.764) / 4)) ^ 2) * 0.000000250) *
                                             293 / (ExhuastGasTempT.Value + 273) * 0.8) * 0.00981

        TotalExhuastBackpresTT.Value = TotalPipeBackPresureTT.Value + SilencerBackpressTT.Value

        ' New results count as unsaved until SaveB_Click stores them.
        Me.TextExtra = "*" 'Calculation Saving Indicator

        'Enable Save Tab
        SavedTabT.Enabled = True

        eDTabControl.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Writes the version stamp, project details, inputs, results and remarks into a row by column
    ''' name. These names must match the table and the reads in eDOpenProjectParameters.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)

        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        eDRow("Exhuast Gas Flow") = ExhuastGasFlowT.Value
        eDRow("Exhuast Gas Temperature") = ExhuastGasTempT.Value
        eDRow("Pipe Diameter") = PipediameterT.Value
        eDRow("Pipe Length") = PipeLengthT.Value
        eDRow("No of 45 o Bands") = No45oBandT.Value
        eDRow("No of 90 o Bands") = No90obandT.Value
        eDRow("Exhuast Silencer Size") = ExhuastSizeT.Value

        eDRow("Total Pipe Exhuast Back Pressure") = TotalPipeBackPresureTT.Value
        eDRow("Silencer Back Pressure") = SilencerBackpressTT.Value
        eDRow("Total Exhuast System Back Pressure") = TotalExhuastBackpresTT.Value

        eDRow("Remarks") = RemarksT.Text

    End Sub
    ''' <summary>
    ''' Reverses eDSaveProjectParameters, filling the form from a stored row. Only Remarks is
    ''' checked for DBNull, and a null becomes empty text.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        ExhuastGasFlowT.Value = eDRow("Exhuast Gas Flow")
        ExhuastGasTempT.Value = eDRow("Exhuast Gas Temperature")
        PipediameterT.Value = eDRow("Pipe Diameter")
        PipeLengthT.Value = eDRow("Pipe Length")
        No45oBandT.Value = eDRow("No of 45 o Bands")
        No90obandT.Value = eDRow("No of 90 o Bands")
        ExhuastSizeT.Value = eDRow("Exhuast Silencer Size")

        TotalPipeBackPresureTT.Value = eDRow("Total Pipe Exhuast Back Pressure")
        SilencerBackpressTT.Value = eDRow("Silencer Back Pressure")
        TotalExhuastBackpresTT.Value = eDRow("Total Exhuast System Back Pressure")

        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the saved-calculations grid from scratch. ToTable(True, …) keeps only distinct
    ''' combinations of Design ID, project name, revision number and revision date, and the grid
    ''' shows one numbered row for each combination, starting at 1.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()

        ' Clearing first keeps grid row p aligned with data row p while rows are added.
        SavedDataGridT.Rows.Clear()
        With dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure")

            eDDataTable = .DefaultView.ToTable(True, {"Design ID", "Project Name", "Revision No", "Revision Date"})
            For p As Integer = 0 To eDDataTable.Rows.Count - 1
                SavedDataGridT.Rows.Add()
                SavedDataGridT.Rows(p).HeaderCell.Value = Convert.ToString(p + 1)
                SavedDataGridT.Rows(p).Height = 20
                SavedDataGridT.Rows(p).Cells("ProjectName").Value = eDDataTable.Rows(p)("Project Name")
                SavedDataGridT.Rows(p).Cells("DesignID").Value = eDDataTable.Rows(p)("Design ID")
                SavedDataGridT.Rows(p).Cells("RevisionNo").Value = eDDataTable.Rows(p)("Revision No")
                SavedDataGridT.Rows(p).Cells("RevisionDate").Value = eDDataTable.Rows(p)("Revision Date")
            Next p
        End With

    End Sub
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click

        ' All six project detail fields must pass validation before anything is stored.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", _
                                         ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, DesignByT, EquipmentIDT) = False Then
            Exit Sub
        End If

        ' Design IDs are stored in upper case, so the lookup below matches "ab1" against a stored
        ' "AB1".
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' Single quotes are doubled for the filter expression, so the ID AB'1 is searched as
        ' 'AB''1'.
        If dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Select _
                                     ("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question,
                                     "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton",
                                     "NoCheckBox", , "Overwrite Will Replace Old Calculation", , MessageBoxIcon.Information) = _
                                   DialogResult.Yes Then
                ' When the user confirms overwriting, the first matching row is overwritten in
                ' place.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Select _
                                           ("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")
            Else
                Exit Sub
            End If
        Else
            ' The new row is empty until eDSaveProjectParameters fills it.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Rows.Add()}
        End If
        ' Both paths put the target row at index 0 of dradaRioRecordRow.
        Call eDSaveProjectParameters(dradaRioRecordRow(0))

        ' The unsaved marker is cleared, and Tag set to "Data Modified" makes FormClosing report
        ' "Modified".
        Me.TextExtra = ""
        Me.Tag = "Data Modified"
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", _
                       MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False)
        ' Reloads the grid so a new Design ID appears at once.
        Call eDProjectCalculationRetrieve()

    End Sub
    Private Sub OpenB_Click(sender As Object, e As EventArgs) Handles OpenB.Click

        ' Asks the user to choose a stored calculation when no grid row is selected.
        If SavedDataGridT.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Calculation To Open !!!", MessageBoxIcon.Exclamation, "Ok",
                                     "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton",
                                     "NoCheckBox", , "Check Stored Calculation Location", , MessageBoxIcon.Information)
        Else
            ' Looks up the stored row by the Design ID in the grid's current row. Appending ""
            ' turns an empty cell into an empty string before the quotes are escaped.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("DG Set Exhaust Pipe Back Pressure").Select _
                                     ("[Design ID]='" & Replace(CStr(SavedDataGridT.CurrentRow.Cells("DesignID").Value & ""), "'", "''") & "'")
            Call eDOpenProjectParameters(dradaRioRecordRow(0))
            ' Filling the inputs can fire the change handlers, which set the marker and disable
            ' the Save tab. Both are reset here because the form now matches the stored record.
            Me.TextExtra = ""
            eDTabControl.SelectedIndex = 0
            SavedTabT.Enabled = True
        End If

    End Sub

End Class
