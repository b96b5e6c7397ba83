' Sizes a pump motor from user inputs, and saves and reloads each calculation as a data row. The
' inputs are heads, pipe diameters, fluid density, the flow volume and its time, friction loss,
' pump and motor efficiencies and a safety margin. On load the form sets tab visibility, captions,
' tooltips and default selections, fills the saved-calculations grid and attaches a change handler
' to the input-tab controls. Any input change puts "*" in TextExtra and disables the results and
' saved tabs until ResultB runs the calculation chain again: flow rate, velocities, velocity
' heads, total head, hydraulic power, shaft power, motor rating. Closing reads the "*" marker to
' decide whether to ask before discarding. eDSaveProjectParameters and eDOpenProjectParameters
' copy the same named columns to and from a DataRow.
Imports System.Math
Imports System.IO
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports System.Drawing.Printing

Partial Public Class eDPumpMotorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Main Form Loading Events
    Private Sub eDPumpMotorSizingF_Load(ByVal sender As System.Object, _
                                                        ByVal e As System.EventArgs) Handles MyBase.Load

        'Form Name
        Me.Text = "dradaRio - Pump Motor Sizing (" & dradaRioProjectName & ")"

        'Set Visibility And Size
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            ' In "Tools ShortCut" mode the saved and retrieve tabs are hidden and eDSaveProject is
            ' shown instead; any other mode does the reverse.
            SavedTabT.Visible = False
            eDSaveProject.Visible = True

            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False

            RetrieveTabT.Visible = True
        End If

        'General Properties
        eDTabControl.SelectedIndex = 0
        ' Header fields default to the project name, the main form's user, today's date and the
        ' first revision number; a retrieved row later overwrites them.
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        'Populate Saved Data Grid View
        eDProjectCalculationRetrieve()

        'Display Modes
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            ' In icon mode the captions are cleared and images are looked up by key in the main
            ' form's image list; text mode uses each control's tooltip body as its caption. Any
            ' other mode value leaves the designer captions and images untouched.
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""

            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")

            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            ResultsTabT.Text = ResultsTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody

            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            ResultsTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing

            ResultB.Image = Nothing
        End If

        'Set Saved Data Grid Date Format
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        'Hide Modules Avoiding Input
        ResultsTabT.Enabled = False
        ' Both tabs start disabled, so only ResultB can enable them, and only after a successful
        ' calculation.
        SavedTabT.Enabled = False

        'Tool Tips Visibility
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            ' The tooltip state starts from the main form's setting; eDSuperToolTipB can override
            ' it for this form only.
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        'Title Check
        Me.Tag = ""
        ' TextExtra holds "*" while results are unsaved; Tag is written by FormClosing to record
        ' how the window was closed.
        Me.TextExtra = ""

        'Enable Control Changed Events
        eDFormChangedEvents()

        'Display All Fluid Datas
        dradaRioLibraryDataSet.Tables("Fluid Data").DefaultView.RowFilter = String.Empty

        'Set Fluid Type T
        dradaRioGetDistinctTableColumnData(FluidTypeT, dradaRioLibraryDataSet.Tables("Fluid Data"), _
                                          "Fluid Type")

        'Set Text Values
        InletOutletDiaT.SelectedIndex = 1 : FluidRequiredUnitT.SelectedIndex = 1
        ' The fluid type list was filled just above with the distinct "Fluid Type" values from
        ' "Fluid Data", after clearing its row filter so that no type is hidden. Index 0 picks the
        ' first of them, and index 1 picks the second entry of each unit list.
        FluidRequiredTimeUnitT.SelectedIndex = 1 : FluidTypeT.SelectedIndex = 0
        MotorRatingSelectedUnitTT.SelectedIndex = 0

        Me.Focus()

    End Sub

    'Switch Super Tool Tip On/Off
    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles eDSuperToolTipB.Click

        ' This toggle overrides the tooltip setting taken from the main form at load.
        If eDSuperToolTipB.Checked = ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

    End Sub

    'Launch the Main form root Support file:
    Private Sub eDSupportB_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles eDSupportB.Click

        'Launch the dradaRio Support file:
        Help.ShowHelp(CType(sender.owner, Control), dradaRioDefaultProjectDir & "\dradaRio Support.chm", _
                                    HelpNavigator.Topic, Me.Name & ".htm")

    End Sub

    ''' <summary>
    ''' Closing this way still passes through FormClosing, so unsaved results still raise the
    ''' confirmation prompt.
    ''' </summary>
    Private Sub MyBase_KeyPress(ByVal sender As System.Object, _
                                ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        'Close Calculation Form when Escape key pressed:
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If

    End Sub

    'Set Tab Button Property Changes
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                                                Handles eDTabControl.SelectedPageChanged

        ' The calculate button shows only on the input page; eDFormChanged can make it visible
        ' again after an edit.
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

    'Check Changes
    Private Sub eDPumpMotorSizingF_FormClosing(ByVal sender As Object, _
                                                         ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' With unsaved results, "Yes" lets the form close and sets Tag to "Close Without Saving".
        ' Any other answer cancels the close and sets Tag to "Wait for Saving". With nothing
        ' unsaved, Tag becomes "Modified" if it held "Data Modified" and otherwise "Not Modified".
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", _
                            MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", _
                            "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, _
                            MessageBoxIcon.None) = DialogResult.Yes Then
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
    ''' Choosing "= Inlet Dia" locks the outlet diameter entry; ResultB then sets both velocities,
    ''' and so both velocity heads, to zero.
    ''' </summary>
    Private Sub InletOutletDiaT_SelectionChangeCommitted(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles InletOutletDiaT.SelectionChangeCommitted

        If InletOutletDiaT.Text = "= Inlet Dia" Then
            PumpOutletDiaT.Enabled = False
        Else
            PumpOutletDiaT.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The picture is written to one fixed file in the temp folder, overwriting any earlier copy,
    ''' and that file is then opened with whatever program the shell associates with it.
    ''' </summary>
    Private Sub eDShowInViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDShowInViewer.Click

        eDPB.Image.Save(My.Computer.FileSystem.SpecialDirectories.Temp & "\Temp.bmp")
        Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp & "\Temp.bmp")

    End Sub

    'Catching DropDown Event For Application For FluidTypeT, InletOutletDiaT, FluidRequiredUnitT, FluidRequiredTimeUnitT
    Private Sub AllComboBox_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles FluidTypeT.DropDown, InletOutletDiaT.DropDown, FluidRequiredUnitT.DropDown, FluidRequiredTimeUnitT.DropDown

        'Set Variables
        dradaRioComboBox = CType(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        ' Widens the drop-down to fit the longest item, adding the scroll-bar width when there are
        ' more items than MaxDropDownItems. For example, items measuring 120 and 95 pixels with a
        ' 17-pixel scroll bar give 137; a current DropDownWidth of 121 becomes 137. The width only
        ' ever grows, never shrinks.
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, _
                                       SystemInformation.VerticalScrollBarWidth, 0)

        For eDF = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(eDF). _
                                  ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next eDF
        ' The Graphics object from CreateGraphics is disposed once measuring ends.
        dradaRioComboGraphics.Dispose()

        dradaRioComboBox.DropDownWidth = dradaRioComboWdth

    End Sub

#Region "Form Based Functions"

    'Form Changed Event
    Private Sub eDFormChangedEvents()

        ' Runs once from Load. A second call would attach each handler again, and eDFormChanged
        ' would then run twice per change. Controls of types other than these five are never
        ' hooked.
        For Each eDRControl In dradaRioGlobals.dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf eDRControl Is CheckBox Then
                AddHandler CType(eDRControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDRControl Is RadioButton Then
                AddHandler CType(eDRControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDRControl Is TextBox Then
                AddHandler CType(eDRControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDRControl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDRControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDRControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDRControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next

    End Sub

    'Form Changed Processing
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Any edit makes the current results stale: the form is marked unsaved and the results and
        ' saved tabs are locked until ResultB recalculates.
        If ResultB.Visible = False Then ResultB.Visible = True
        Me.TextExtra = "*"

        ResultsTabT.Enabled = False : SavedTabT.Enabled = False

    End Sub

    'Result Button Click
    Private Sub ResultB_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles ResultB.Click

        'Reset Controls
        SavedTabT.Enabled = False
        ' The tabs are disabled before validation, so a failed check (a False return) leaves them
        ' disabled and exits with no result fields changed.
        ResultsTabT.Enabled = False

        'Input Processing
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", _
            SuctionHeadT, SafetyFactorT, PumpOutletDiaT, PumpInletDiaT, PumpEfficiencyT, _
            MotorEfficiencyT, FrictionLossT, FluidFlowTimeReqdT, FluidFlowReqdT, FluidDensityT, DischargeHeadT) = False Then Exit Sub

        'Processing
        'Flow Rate
        FlowRateTT.Value = IIf(FluidRequiredUnitT.Text = "Litre", FluidFlowReqdT.Value / 1000, _
                               FluidFlowReqdT.Value) / IIf(FluidRequiredTimeUnitT.Text = "min", _
                                                           FluidFlowTimeReqdT.Value * 60, _
                                                           FluidFlowTimeReqdT.Value)

        'Velocity
        If InletOutletDiaT.Text = "= Inlet Dia" Then
            ' FlowRateTT above is in m³/s: litres are divided by 1000 and a time in minutes is
            ' multiplied by 60, so 120 Litre per 1 min gives 0.12 / 60 = 0.002. Velocity is flow
            ' divided by the pipe area π(d/2)², so a 0.05 diameter gives an area ≈ 0.0019635 and
            ' 0.002 / 0.0019635 ≈ 1.02.
            InletVelocityTT.Value = 0
            OutletVelocityTT.Value = 0
        Else
            InletVelocityTT.Value = Me.FlowRateTT.Value / (PI * ((Me.PumpInletDiaT.Value / 2) ^ 2))
            OutletVelocityTT.Value = Me.FlowRateTT.Value / (PI * ((Me.PumpOutletDiaT.Value / 2) ^ 2))
        End If

        'Velocity Head
        If Me.InletVelocityTT.Value = 0 Then
            Me.VelocityHeadInletTT.Value = 0
        Else
            ' 19.62 is 2 × 9.81, making this the velocity head v²/2g; at 1.02 it is 1.0404 / 19.62
            ' ≈ 0.053. A zero velocity skips the division and gives a head of 0.
            Me.VelocityHeadInletTT.Value = (Me.InletVelocityTT.Value ^ 2) / 19.62
        End If
        If Me.OutletVelocityTT.Value = 0 Then
            Me.VelocityHeadOutletTT.Value = 0
        Else
            Me.VelocityHeadOutletTT.Value = (Me.OutletVelocityTT.Value ^ 2) / 19.62
        End If

        'Difference In Velocity Head
        Me.VelocityDifferenceTT.Value = Me.VelocityHeadOutletTT.Value - Me.VelocityHeadInletTT.Value

        'Total Head
        Me.TotalHeadTT.Value = Me.SuctionHeadT.Value + Me.DischargeHeadT.Value + _
                                Me.VelocityDifferenceTT.Value
        ' Friction is added as a percentage of the total head: suction 4 + discharge 6 + velocity
        ' difference 0 gives 10, and 5 % friction makes it 10 × 1.05 = 10.5.
        Me.ActualTotalHeadTT.Value = Me.TotalHeadTT.Value + (Me.TotalHeadTT.Value * _
                                    (Me.FrictionLossT.Value / 100))

        'Pump Power
        Me.PumpPowerTT.Value = Me.FlowRateTT.Value * Me.ActualTotalHeadTT.Value * _
                               Me.FluidDensityT.Value * 9.81 / 1000

        'Pump Shaft Power
        Me.ShaftPowerTT.Value = Me.PumpPowerTT.Value / (Me.PumpEfficiencyT.Value / 100)

        'Motor Selected
        Dim eDMotorRequired As Double = Me.ShaftPowerTT.Value / (Me.MotorEfficiencyT.Value / 100) * _
                                        (1 + Me.SafetyFactorT.Value / 100)
        ' The required rating divides shaft power by the motor efficiency percentage and then adds
        ' the safety margin percentage: 0.275 / 0.9 × 1.1 ≈ 0.336 at 90 % efficiency and a 10 %
        ' margin.
        Me.MotorRatingSelectedTT.MinValue = eDMotorRequired
        ' MinValue is set to the required motor power first, so the selected motor rating can never
        ' be set below it. Upstream, hydraulic power is Q × H × ρ × 9.81 / 1000 in
        ' kW, so 0.002 × 10.5 × 1000 × 9.81 / 1000 ≈ 0.206 kW. Shaft power divides by the pump
        ' efficiency percentage, so at 75 % it is 0.206 / 0.75 ≈ 0.275 kW. A zero efficiency
        ' divides by zero.
        Me.MotorRatingSelectedTT.Value = eDMotorRequired

        'Result Control Change
        ResultsTabT.Enabled = True : SavedTabT.Enabled = True
        ' Success unlocks the results and saved tabs and hides the button. "*" is set because the
        ' new results are not stored yet, so closing now asks for confirmation.
        ResultB.Visible = False
        Me.TextExtra = "*"

        'Calculation Loaded Completed
        eDTabControl.SelectedIndex = 1

    End Sub

#End Region

#Region "Saved Tab"

    'Save Project Parameter Data
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)

        'Save Project Data Base
        eDRow.Item("VNo") = dradaRioVersionNo
        ' Only fills the given row; the caller owns the row and decides when it is added or
        ' committed. Every column named here must exist in that row's table, and the names must
        ' match those read in eDOpenProjectParameters, including "Fraction Loss in Pipe".
        eDRow.Item("VDate") = dradaRioVersionDate

        'Save Project Name And Equip ID
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text

        'Save Revision 
        eDRow.Item("Revision No") = RevisionNoT.Text
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("Equipment ID") = EquipmentIDT.Text

        'Save Input Parameters:
        eDRow.Item("Static Suction Head") = SuctionHeadT.Value
        eDRow.Item("Static Discharge Head") = DischargeHeadT.Value
        eDRow.Item("Inlet Diameter And Outlet Diameter") = InletOutletDiaT.Text
        eDRow.Item("Pump Inlet Diameter") = PumpInletDiaT.Value
        eDRow.Item("Pump Outlet Diameter") = PumpOutletDiaT.Value
        eDRow.Item("Fluid Type") = FluidTypeT.Text
        eDRow.Item("Fluid Density") = FluidDensityT.Value
        eDRow.Item("Fluid Flow Required") = FluidFlowReqdT.Value
        eDRow.Item("Fluid Flow Required Unit") = FluidRequiredUnitT.Text
        eDRow.Item("Fluid Flow Time Required") = FluidFlowTimeReqdT.Value
        eDRow.Item("Fluid Flow Time Required Unit") = FluidRequiredTimeUnitT.Text
        eDRow.Item("Fraction Loss in Pipe") = FrictionLossT.Value
        eDRow.Item("Pump Efficiency") = PumpEfficiencyT.Value
        eDRow.Item("Motor Efficiency") = MotorEfficiencyT.Value
        ' The stored margin is the percentage that ResultB adds on top of the motor input power.
        eDRow.Item("Safety Margin") = SafetyFactorT.Value

        'Result Output    
        eDRow.Item("Flow Rate") = FlowRateTT.Value
        eDRow.Item("Inlet Velocity") = InletVelocityTT.Value
        eDRow.Item("Outlet Velocity") = OutletVelocityTT.Value
        eDRow.Item("Velocity Head Inlet") = VelocityHeadInletTT.Value
        eDRow.Item("Velocity Head Outlet") = VelocityHeadOutletTT.Value
        eDRow.Item("Difference in Velocity Head") = VelocityDifferenceTT.Value
        eDRow.Item("Total Head") = TotalHeadTT.Value
        eDRow.Item("Actual Total Head (After Friction Losses)") = ActualTotalHeadTT.Value
        eDRow.Item("Pump Hydraulic Power") = PumpPowerTT.Value
        eDRow.Item("Motor/Pump Shaft Power") = ShaftPowerTT.Value

        'Result Selected
        eDRow.Item("Motor Rating Selected") = MotorRatingSelectedTT.Value
        eDRow.Item("Motor Rating Selected Unit") = MotorRatingSelectedUnitTT.Text

        eDRow.Item("Remarks") = RemarksT.Text

    End Sub

#End Region

#Region "Retrieve Tab"

    'Open Project Parameter Data
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)

        'Retrieve Project Name And Equip ID
        ProjectNameT.Text = eDRow("Project Name")
        ' Values are assigned straight from the row's Object items, so each column must convert to
        ' the control's Text or Value type.
        DesignIDT.Text = eDRow("Design ID")

        'Retrieve Revision 
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        EquipmentIDT.Text = eDRow("Equipment ID")

        'Retrieve Input Parameters:
        SuctionHeadT.Value = eDRow("Static Suction Head")
        DischargeHeadT.Value = eDRow("Static Discharge Head")
        ' The diameter option is set as text rather than by index, so the stored string has to
        ' match one of the list's entries.
        InletOutletDiaT.Text = eDRow("Inlet Diameter And Outlet Diameter")
        PumpInletDiaT.Value = eDRow("Pump Inlet Diameter")
        PumpOutletDiaT.Value = eDRow("Pump Outlet Diameter")
        FluidTypeT.Text = eDRow("Fluid Type")
        FluidDensityT.Value = eDRow("Fluid Density")
        FluidFlowReqdT.Value = eDRow("Fluid Flow Required")
        FluidRequiredUnitT.Text = eDRow("Fluid Flow Required Unit")
        FluidFlowTimeReqdT.Value = eDRow("Fluid Flow Time Required")
        FluidRequiredTimeUnitT.Text = eDRow("Fluid Flow Time Required Unit")
        FrictionLossT.Value = eDRow("Fraction Loss in Pipe")
        PumpEfficiencyT.Value = eDRow("Pump Efficiency")
        MotorEfficiencyT.Value = eDRow("Motor Efficiency")
        SafetyFactorT.Value = eDRow("Safety Margin")

        'Result Output
        FlowRateTT.Value = eDRow("Flow Rate")
        InletVelocityTT.Value = eDRow("Inlet Velocity")
        OutletVelocityTT.Value = eDRow("Outlet Velocity")
        VelocityHeadInletTT.Value = eDRow("Velocity Head Inlet")
        VelocityHeadOutletTT.Value = eDRow("Velocity Head Outlet")
        VelocityDifferenceTT.Value = eDRow("Difference in Velocity Head")
        TotalHeadTT.Value = eDRow("Total Head")
        ActualTotalHeadTT.Value = eDRow("Actual Total Head (After Friction Losses)")
        PumpPowerTT.Value = eDRow("Pump Hydraulic Power")
        ShaftPowerTT.Value = eDRow("Motor/Pump Shaft Power")

        'Result Selected
        MotorRatingSelectedTT.Value = eDRow("Motor Rating Selected")
        ' The unit is stored and restored as plain text; no value is converted between units.
        MotorRatingSelectedUnitTT.Text = eDRow("Motor Rating Selected Unit")

        ' Remarks is the only column checked for DBNull; every other column read above must hold a
        ' value. When Remarks is null, RemarksT is cleared.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If

    End Sub

    'Retrieve Saved Data Grid
    Private Sub eDProjectCalculationRetrieve()

        ' Rebuilds the grid from scratch each time, so row index eDF always matches the source row
        ' being copied.
        SavedDataGridT.Rows.Clear()

        Dim eDSourceTable As DataTable = dradaRioProjectToolsDataSet.Tables("Pump Motor Sizing")
        ' ToTable with distinct = True keeps one row per unique combination of the four columns in
        ' the default view. Saved rows that agree on Design ID, project, revision number and date
        ' collapse into a single grid entry, and any row filter on the view also applies.
        eDDataTable = eDSourceTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For eDF = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers show a 1-based running number; the RevisionDate column is shown as
            ' dd/MM/yyyy, as set in Load.
            SavedDataGridT.Rows(eDF).HeaderCell.Value = Convert.ToString(eDF + 1)
            SavedDataGridT.Rows(eDF).Height = 20

            SavedDataGridT.Rows(eDF).Cells("ProjectName").Value = eDDataTable.Rows(eDF).Item("Project Name")
            SavedDataGridT.Rows(eDF).Cells("DesignID").Value = eDDataTable.Rows(eDF).Item("Design ID")
            SavedDataGridT.Rows(eDF).Cells("RevisionNo").Value = eDDataTable.Rows(eDF).Item("Revision No")
            SavedDataGridT.Rows(eDF).Cells("RevisionDate").Value = eDDataTable.Rows(eDF).Item("Revision Date")
        Next

        ' Clears only the local reference; the table itself stays in the dataset.
        eDSourceTable = Nothing

    End Sub

#End Region

End Class
