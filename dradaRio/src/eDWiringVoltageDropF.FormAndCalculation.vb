' Sizes a wire for one circuit: the user enters load, supply and wire data, and the Result button
' turns them into load current, derated current, reserve capacity, voltage drop and maximum
' circuit length. The Load handler sets up tabs, tooltips, combo lists drawn from the "Wires Data"
' library table and a pop-up wire grid, then attaches change detection to the input controls. Any
' watched input change marks the form unsaved through TextExtra "*" and disables the Saved tab
' until a calculation passes every check again. Two routines copy the same named columns between
' the controls and a DataRow, one to save and one to reopen, so their column names must stay
' matched.
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar

Partial Public Class eDWiringVoltageDropF
    Inherits KryptonForm

    Private Sub eDWiringVoltageDropF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Circuit Loading And Voltage Drop Calculation (" & dradaRioProjectName & ")"

        'Temporary Tabs Disable
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            Me.SavedTabT.Visible = False
            eDSaveProject.Visible = True
            Me.RetrieveTabT.Visible = False
        Else
            Me.SavedTabT.Visible = True
            eDSaveProject.Visible = False
            Me.RetrieveTabT.Visible = True
        End If

        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text

        ' Date.Today is put into a Text property, so VB converts it to text with the current
        ' culture's date format, while the saved grid below shows dates as dd/MM/yyyy.
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        Call eDProjectCalculationRetrieve()

        'Image Text Display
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
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' The Saved tab starts disabled; only a calculation in ResultB_Click that passes every
        ' check enables it.
        SavedTabT.Enabled = False
        'Temporary Tabs Disable

        'ToolTip Initialization
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Tag and TextExtra are cleared before change handlers are attached, so the form starts
        ' unmodified; FormClosing reads both.
        Me.Tag = ""
        Me.TextExtra = ""
        Call eDFormChangedEvents()

        ' The material and wire-size combos list the distinct values of those columns in the
        ' "Wires Data" table.
        dradaRioLibraryTableClearFilter()
        dradaRioGetDistinctTableColumnData(ConductorMaterialT, dradaRioLibraryDataSet.Tables("Wires Data"), "Conductor Material")
        dradaRioGetDistinctTableColumnData(WireSizeT, dradaRioLibraryDataSet.Tables("Wires Data"), "Wire Size (sq mm)")

        ' Changing PhaseT runs PhaseT_SelectedIndexChanged, which refills CoreT for that phase
        ' before CoreT's first entry is picked. These code-driven selections do not mark the form
        ' changed, because combos are watched through SelectionChangeCommitted, which fires only
        ' on user selection.
        PhaseT.SelectedIndex = 1
        UnitT.SelectedIndex = 0
        ConductorMaterialT.SelectedIndex = 0
        WireSizeT.SelectedIndex = 0
        CoreT.SelectedIndex = 0

        'PopUpFrom Initialization  
        dradaRioDataGridViewSetup(eDWireDataGrid, dradaRioLibraryDataSet.Tables("Wires Data"))
        ' The wire grid is placed in the pop-up form and docked to fill it; the pop-up's Filter,
        ' Select and column buttons are wired to this form's handlers.
        eDPopUpForm.Controls.Add(eDWireDataGrid)
        eDPopUpForm.Text = "Select Wire"

        eDPopUpForm.eDMaxB.Visible = False
        eDPopUpForm.eDFilterB.Visible = True
        eDPopUpForm.eDSelectB.Visible = True
        eDPopUpForm.eDColumnsB.Visible = True

        eDWireDataGrid.Dock = DockStyle.Fill

        AddHandler eDPopUpForm.eDFilterB.Click, AddressOf eDFilterB_Click
        AddHandler eDPopUpForm.eDSelectB.Click, AddressOf eDSelectB_Click
        ' Each column-menu click shows or hides the grid column whose Name equals the menu item's
        ' text, so item texts must match column names.
        AddHandler eDPopUpForm.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked
        dradaRioAddColumnName(eDWireDataGrid, eDPopUpForm.eDColumnNameCM, "Wires Data")

        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        ' The tooltip starts from the main form's setting at load; this button lets the user
        ' switch it per form.
        If eDSuperToolTipB.Checked = ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub
    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' The help topic opened is the page named after this form's Name with ".htm".
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes through Me.Close, so FormClosing still asks before discarding unsaved
        ' work.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub
    Private Sub eDItemChecked(ByVal Sender As Object, ByVal e As ToolStripItemClickedEventArgs)

        Dim eDClickItem As ToolStripMenuItem = e.ClickedItem
        If eDClickItem.Checked = True Then
            eDWireDataGrid.Columns(eDClickItem.Text).Visible = False
        Else
            eDWireDataGrid.Columns(eDClickItem.Text).Visible = True
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The Result button is shown only on the Input tab; the other named pages hide it.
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

    Private Sub eDWiringVoltageDropF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' An unsaved form asks first: Yes closes with Tag "Close Without Saving", anything else
        ' cancels the close with Tag "Wait for Saving". A saved form closes with Tag "Modified" if
        ' Tag held "Data Modified", else "Not Modified".
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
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

    Private Sub MaxCircuitLengthCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxCircuitLengthCB.Click
        ' Maximum circuit length needs the permitted volt drop, so that input is enabled only
        ' while this button is checked.
        If MaxCircuitLengthCB.Checked = ButtonCheckState.Checked Then
            MaxCircuitLengthCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            PermittedVoltDropT.Enabled = True
        Else
            MaxCircuitLengthCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            PermittedVoltDropT.Enabled = False
        End If
    End Sub
    Private Sub VoltDropCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoltDropCB.Click
        ' Voltage drop needs the circuit length, so that input is enabled only while this button
        ' is checked.
        If VoltDropCB.Checked = ButtonCheckState.Checked Then
            VoltDropCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            CircuitLengthT.Enabled = True
        Else
            VoltDropCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            CircuitLengthT.Enabled = False
        End If
    End Sub

    Private Sub PhaseT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhaseT.SelectedIndexChanged
        ' The list is cleared before refilling so entries from the previous phase do not pile up.
        ' Phase "1" offers 1, 2 or 3 cores; any other phase offers 3 or 4. The first entry is
        ' always selected.
        CoreT.Items.Clear()
        If PhaseT.Text = "1" Then
            CoreT.Items.Add("1")
            CoreT.Items.Add("2")
            CoreT.Items.Add("3")
            CoreT.SelectedIndex = 0
        Else
            CoreT.Items.Add("3")
            CoreT.Items.Add("4")
            CoreT.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Handlers are added on every call, so this must run only once per form or each change would
    ''' fire eDFormChanged repeatedly.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        'Property Change Detect
        For Each eDReturnControl As Control In dradaRioPopulateChildControlList(InputTabT)
            ' Only these five control types are watched; other controls on the Input tab change
            ' nothing in the form's saved state.
            If TypeOf eDReturnControl Is CheckBox Then
                AddHandler DirectCast(eDReturnControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDReturnControl Is RadioButton Then
                AddHandler DirectCast(eDReturnControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDReturnControl Is TextBox Then
                AddHandler DirectCast(eDReturnControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDReturnControl Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(eDReturnControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDReturnControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(eDReturnControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    Private Sub eDFormChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any change brings back the Result button, marks the form unsaved and disables the Saved
        ' tab, so results computed from older inputs cannot be saved.
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        Me.TextExtra = "*"
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultB.Click
        ' Disabling the Saved tab first means every early exit below leaves saving blocked.
        SavedTabT.Enabled = False

        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", WireSizeT, VoltageT, ResistanceT, PowerFactorT, PermittedVoltDropT, DeratedFactorT, CurrentRatingT, ConductorMaterialT, CircuitLoadT, CircuitLengthT) Then Exit Sub
        ' A wire must be picked in the pop-up grid; until then the group's description reads "[Not
        ' Selected]".
        If SelectWireG.ValuesPrimary.Description = "[Not Selected]" Then
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Wire From Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' These results are zeroed so a skipped section leaves 0. With voltage drop unchecked the
        ' percentage stays 0, so the final limit check passes whenever the permitted drop is 0 or
        ' more.
        PercentageVoltageDropTT.Value = 0.0
        MaxCktLengthTT.Value = 0.0
        LoadCurrentTT.Value = 0.0

        ' WATT and VA loads are divided by 1000 and passed as "KW" and "KVA", HP is passed
        ' unchanged, and AMP is used directly as the load current. Any other unit text leaves the
        ' load current at 0. Example: 2000 WATT is passed as 2 KW.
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

        ' The load current after derating is compared with the rating here.
        If LoadCurrentTT.Value / DeratedFactorT.Value > CurrentRatingT.Value Then
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Selected Wire Size Is Not Suitable For Load Current", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select Proper Wire Size From Library", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Example: a 16 A load with a derating factor of 0.8 gives 16 / 0.8 = 20 A, which a wire
        ' rated 18 A would have failed above.
        DeratedCurrentTT.Value = LoadCurrentTT.Value / DeratedFactorT.Value
        ' The check above ensures the derated current does not exceed the rating, so this is not
        ' negative.
        ReserveCapaAmpTT.Value = CurrentRatingT.Value - DeratedCurrentTT.Value
        ' Example: rating 25 A and derated current 20 A give a reserve of 5 A and 100 - 80 = 20 %.
        ReserveCapaPerTT.Value = 100.0 - (DeratedCurrentTT.Value / CurrentRatingT.Value) * 100.0
        ' Phase "1" uses V × I × pf; any other phase adds a √3 factor. Example: 5 A × 230 V × 0.9
        ' = 1035 W single phase.
        If PhaseT.Text = "1" Then
            ReserveCapaWTT.Value = ReserveCapaAmpTT.Value * VoltageT.Value * PowerFactorT.Value
        Else
            ReserveCapaWTT.Value = Math.Sqrt(3) * ReserveCapaAmpTT.Value * VoltageT.Value * PowerFactorT.Value
        End If
        If VoltDropCB.Checked = ButtonCheckState.Checked Then
            ' ResistanceT is divided by 1000 before the call, and the returned figure is
            ' multiplied by CircuitLengthT, so VoltageDropPerMtrTT holds the drop over the whole
            ' entered length; the next line states it as a percentage of VoltageT.
            VoltageDropPerMtrTT.Value = dradaRioACVoltageDrop(CDbl(VoltageT.Text), DeratedCurrentTT.Value, ResistanceT.Value / 1000, PowerFactorT.Value, 0, Convert.ToDouble(PhaseT.Text)) * CircuitLengthT.Value
            PercentageVoltageDropTT.Value = VoltageDropPerMtrTT.Value * 100 / VoltageT.Value
        End If

        If MaxCircuitLengthCB.Checked = ButtonCheckState.Checked Then
            ' Solves for the length at which the drop equals the permitted percentage: V × p/100 ÷
            ' (k × I × R/1000 × pf), with k = √3 for phase "3" and 2 otherwise. Example: 400 V at
            ' 5 % allows 20 V; √3 × 20 A × 0.008 × 0.8 ≈ 0.2217, so the length is about 90.2.
            If PhaseT.Text = "3" Then
                MaxCktLengthTT.Value = VoltageT.Value * (PermittedVoltDropT.Value / 100) / (Math.Sqrt(3) * DeratedCurrentTT.Value * (ResistanceT.Value / 1000) * PowerFactorT.Value)
            Else
                MaxCktLengthTT.Value = VoltageT.Value * (PermittedVoltDropT.Value / 100) / (2 * DeratedCurrentTT.Value * (ResistanceT.Value / 1000) * PowerFactorT.Value)
            End If
        End If

        ' A drop above the limit leaves the Saved tab disabled. A pass keeps the form marked
        ' unsaved, since the new results are not stored yet, enables the Saved tab and returns to
        ' the first tab.
        If PercentageVoltageDropTT.Value > PermittedVoltDropT.Value Then
            Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Voltage Drop Crossed Limits", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select Proper Wire Size From Library", Nothing, MessageBoxIcon.Information)
        Else
            Me.TextExtra = "*"
            SavedTabT.Enabled = True
            eDTabControl.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Writes the version stamp, every input and every result into the row by column name, so the
    ''' row must have each of these columns. Check-button states are stored as Booleans, and the
    ''' "Resistivity At 20 °C" column takes ResistanceT's value.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As Data.DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Circuit Load") = CircuitLoadT.Value
        eDRow("Circuit Load Unit") = UnitT.Text
        eDRow("Nominal System Voltage") = VoltageT.Value
        eDRow("Phase") = PhaseT.Text
        eDRow("Core") = CoreT.Text
        eDRow("Power Factor") = PowerFactorT.Value
        eDRow("Derating Factor") = DeratedFactorT.Value
        ' The two check buttons are stored as True or False so reopening can restore them.
        If MaxCircuitLengthCB.Checked = ButtonCheckState.Checked Then
            eDRow("Calculate Max Circuit Length") = True
        Else
            eDRow("Calculate Max Circuit Length") = False
        End If
        eDRow("Circuit Length") = CircuitLengthT.Value
        If VoltDropCB.Checked = ButtonCheckState.Checked Then
            eDRow("Calculate Voltage Drop") = True
        Else
            eDRow("Calculate Voltage Drop") = False

        End If
        eDRow("Permitted Volt Drop") = PermittedVoltDropT.Value
        eDRow("Conductor Material") = ConductorMaterialT.Text
        eDRow("Supplier") = SupplierT.Text
        eDRow("Wire Size") = WireSizeT.Text
        eDRow("Rated Current") = CurrentRatingT.Value
        eDRow("Resistivity At 20 °C") = ResistanceT.Value
        eDRow("Load Current") = LoadCurrentTT.Value
        eDRow("Derated Current") = DeratedCurrentTT.Value
        eDRow("Voltage Drop / Mtr") = VoltageDropPerMtrTT.Value
        eDRow("% Voltage Drop") = PercentageVoltageDropTT.Value
        eDRow("Reserve Capacity Amp") = ReserveCapaAmpTT.Value
        eDRow("Reserve Capacity %") = ReserveCapaPerTT.Value
        eDRow("Reserve Capacity W") = ReserveCapaWTT.Value
        eDRow("Max Ckt Length") = MaxCktLengthTT.Value
        eDRow("Remarks") = RemarksT.Text
    End Sub

    ''' <summary>
    ''' Reverses eDSaveProjectParameters, relying on VB's implicit conversion from each column's
    ''' Object value. Only Remarks is tested for DBNull, so every other column must hold a value.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As Data.DataRow)
        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")
        CircuitLoadT.Value = eDRow("Circuit Load")
        UnitT.Text = eDRow("Circuit Load Unit")
        VoltageT.Value = eDRow("Nominal System Voltage")
        ' Phase is set before Core because a phase change can refill CoreT's list; setting Core
        ' first could lose it.
        PhaseT.Text = eDRow("Phase")
        CoreT.Text = eDRow("Core")
        PowerFactorT.Value = eDRow("Power Factor")
        DeratedFactorT.Value = eDRow("Derating Factor")
        ' The stored Booleans are compared with True to restore each check button.
        If eDRow("Calculate Max Circuit Length") = True Then
            MaxCircuitLengthCB.Checked = ButtonCheckState.Checked
        Else
            MaxCircuitLengthCB.Checked = ButtonCheckState.Unchecked
        End If
        CircuitLengthT.Value = eDRow("Circuit Length")
        If eDRow("Calculate Voltage Drop") = True Then
            VoltDropCB.Checked = ButtonCheckState.Checked
        Else
            VoltDropCB.Checked = ButtonCheckState.Unchecked
        End If
        PermittedVoltDropT.Value = eDRow("Permitted Volt Drop")
        ConductorMaterialT.Text = eDRow("Conductor Material")
        SupplierT.Text = eDRow("Supplier")
        WireSizeT.Text = eDRow("Wire Size")
        CurrentRatingT.Value = eDRow("Rated Current")
        ResistanceT.Value = eDRow("Resistivity At 20 °C")
        LoadCurrentTT.Value = eDRow("Load Current")
        DeratedCurrentTT.Value = eDRow("Derated Current")
        VoltageDropPerMtrTT.Value = eDRow("Voltage Drop / Mtr")
        PercentageVoltageDropTT.Value = eDRow("% Voltage Drop")
        ReserveCapaAmpTT.Value = eDRow("Reserve Capacity Amp")
        ReserveCapaPerTT.Value = eDRow("Reserve Capacity %")
        ReserveCapaWTT.Value = eDRow("Reserve Capacity W")
        MaxCktLengthTT.Value = eDRow("Max Ckt Length")
        ' Remarks is the one column that may be DBNull, and an empty text box is shown for it.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If
    End Sub

End Class
