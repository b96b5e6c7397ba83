' Reacts to user edits on a cable selection input form. Picking an installation method switches
' which temperature and soil inputs are active and resets the inactive ones to neutral values. Any
' change to a derating factor recomputes the combined factor in DFT_ValueChanged, which handlers
' either reach through its event wiring or call directly. The armour, starter, motor, switchgear
' and harmonics controls enable or fill their dependent inputs. Edits on the input tab also pass
' through eDFormChanged, which flags the form as modified and disables the results and saved tabs
' until a new result is produced.
Imports DevComponents.Editors
Imports System.Drawing.Drawing2D
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Ground enables the soil inputs with default values and disables ambient temperature, while
    ''' Duct and Air do the reverse. Any other selection leaves the controls as they were but still
    ''' recomputes the overall factor.
    ''' </summary>
    Private Sub InstalationMethodT_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles InstalationMethodT.SelectionChangeCommitted
        If InstalationMethodT.SelectedItem.ToString = "Ground" Then
            AmbientTempT.Enabled = False
            AmbientTempT.Text = "NA"
            ' An ambient factor of 1.0 drops out of the product in DFT_ValueChanged, so a buried
            ' cable is derated only by ground, soil, laying depth and grouping.
            AmbientTempDFT.Value = 1.0

            GroundTempT.Enabled = True
            SoilThermalT.Enabled = True
            LayingDepthT.Enabled = True
            GroundTempT.Text = "30"
            LayingDepthT.Text = "750"
            SoilThermalT.Text = "150"
        ElseIf InstalationMethodT.SelectedItem.ToString = "Duct" Then
            AmbientTempT.Enabled = True
            AmbientTempT.Text = "40"
            ' Re-runs the ambient temperature handler so its factor follows the restored text. The
            ' call is guarded so it only runs when the combo box has a selected item.
            If AmbientTempT.SelectedItem IsNot Nothing Then AmbientTempT_SelectionChangeCommitted(sender, e)
            GroundTempT.Enabled = False
            SoilThermalT.Enabled = False
            LayingDepthT.Enabled = False
            GroundTempT.Text = "NA"
            LayingDepthT.Text = "NA"
            SoilThermalT.Text = "NA"
            ' Setting these three factors to 1.0 removes the ground, laying and soil corrections
            ' from the product while the cable is not buried.
            GroundDFT.Value = 1.0
            LayingDFT.Value = 1.0
            SoilDFT.Value = 1.0
        ElseIf InstalationMethodT.SelectedItem.ToString = "Air" Then
            AmbientTempT.Enabled = True
            AmbientTempT.Text = "40"
            If AmbientTempT.SelectedItem IsNot Nothing Then AmbientTempT_SelectionChangeCommitted(sender, e)
            GroundTempT.Enabled = False
            SoilThermalT.Enabled = False
            LayingDepthT.Enabled = False
            GroundTempT.Text = "NA"
            LayingDepthT.Text = "NA"
            SoilThermalT.Text = "NA"
            GroundDFT.Value = 1.0
            LayingDFT.Value = 1.0
            SoilDFT.Value = 1.0
        End If
        ' Recomputes at the end so the overall factor matches the final state, even when none of
        ' the assignments above raised a ValueChanged event.
        DFT_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' GroupFactorDFT is not in the Handles list of DFT_ValueChanged, so its changes are routed
    ''' there from here.
    ''' </summary>
    Private Sub GroupFactorDFT_ValueChanged(sender As Object, e As System.EventArgs) Handles GroupFactorDFT.ValueChanged
        DFT_ValueChanged(sender, e)
    End Sub

    Private Sub DFT_ValueChanged(sender As Object, e As System.EventArgs) Handles AmbientTempDFT.ValueChanged, LayingDFT.ValueChanged, GroundDFT.ValueChanged, SoilDFT.ValueChanged
        ' The overall factor is the product of all five factors. For example, 0.9 ambient, 0.8
        ' group and 1.0 for the rest give 0.72. A single zero factor makes the result zero.
        OverAllDFT.Value = AmbientTempDFT.Value * LayingDFT.Value * GroundDFT.Value * GroupFactorDFT.Value * SoilDFT.Value
        ' SelectedDFT is overwritten on every factor change, so any value typed into it by hand
        ' lasts only until the next change.
        SelectedDFT.Value = OverAllDFT.Value
    End Sub
    Private Sub eDTabControl_SelectedPageChanged(sender As Object, e As System.EventArgs) Handles eDTabControl.SelectedPageChanged

        ' ResultB is shown only on the input tab. A page name not listed here leaves its
        ' visibility unchanged.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False

        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "ConfigurationTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If
    End Sub
    Private Sub AllComboBox_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub ArmourT_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles ArmourT.SelectionChangeCommitted
        ' Choosing any armoured option resets the armour type to FLAT STRIP, replacing whatever
        ' type was chosen before.
        If ArmourT.SelectedItem.ToString = "UNARMOURED" Then
            ArmourTypeT.Enabled = False
            ArmourTypeT.Text = "N.A."
        Else
            ArmourTypeT.Text = "FLAT STRIP"
            ArmourTypeT.Enabled = True
        End If
    End Sub

    Private Sub StarterT_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles StarterT.SelectionChangeCommitted
        ' Sets the inrush current multiple for the chosen starter: 6.0 for DOL, 2.5 for both
        ' star-delta options and VFD, and 1.0 for a soft starter. Unlisted text keeps the previous
        ' value.
        If StarterT.SelectedItem.ToString = "DOL" Then
            InrushAmpT.Value = 6.0
        ElseIf StarterT.SelectedItem.ToString = "STAR - DELTA (MOTOR SIDE)" Then
            InrushAmpT.Value = 2.5
        ElseIf StarterT.SelectedItem.ToString = "STAR - DELTA (SUPPLY SIDE)" Then
            InrushAmpT.Value = 2.5
        ElseIf StarterT.SelectedItem.ToString = "SOFT STARTER" Then
            InrushAmpT.Value = 1.0
        ElseIf StarterT.SelectedItem.ToString = "VFD" Then
            InrushAmpT.Value = 2.5
        End If
    End Sub
    Private Sub UnitT_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UnitT.SelectionChangeCommitted
    End Sub

    Private Sub MinNoCablesPermittedT_ValueChanged(sender As System.Object, e As System.EventArgs) Handles MinNoCablesPermittedT.ValueChanged
        ' Keeps the maximum strictly above the minimum. For example, raising the minimum to 3
        ' while the maximum is 3 pushes the maximum to 4. Only changes to the minimum are checked
        ' here.
        If MinNoCablesPermittedT.Value >= MaxNoCablesPermittedT.Value Then
            MaxNoCablesPermittedT.Value = MinNoCablesPermittedT.Value + 1.0
        End If

    End Sub

    Private Sub MotorisedCB_Click(sender As Object, e As System.EventArgs) Handles MotorisedCB.Click

        ' The state read here is treated as the state being left. Unchecked shows the tick image
        ' and enables the motor inputs, and any other state shows the cross image and disables
        ' them.
        If MotorisedCB.Checked = ButtonCheckState.Unchecked Then
            MotorisedCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            MotorEfficiencyT.Enabled = True
            StarterT.Enabled = True
            StartingPFT.Enabled = True
            StartingVoltageDropLimitT.Enabled = True
            LoadFactorT.Enabled = True
            InrushAmpT.Enabled = True
        Else
            MotorisedCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            MotorEfficiencyT.Enabled = False
            StarterT.Enabled = False
            StartingPFT.Enabled = False
            StartingVoltageDropLimitT.Enabled = False
            LoadFactorT.Enabled = False
            InrushAmpT.Enabled = False
        End If

        ' Changing the motor option invalidates earlier results, so the results and saved tabs are
        ' locked until a new calculation is made.
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = False
        End If
        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = False
        End If
    End Sub

    Private Sub SwitchgearCB_Click(sender As Object, e As System.EventArgs) Handles SwitchgearCB.Click

        ' Uses the same inverted state reading as the motor toggle, here enabling or disabling the
        ' switchgear inputs.
        If SwitchgearCB.Checked = ButtonCheckState.Unchecked Then
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            SwitchGearT.Enabled = True
            SwitchGearDFT.Enabled = True
        Else
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")

            SwitchGearT.Enabled = False
            SwitchGearDFT.Enabled = False
        End If

        ' Locks the result tabs for the same reason as the motor toggle.
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = False
        End If
        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = False
        End If
    End Sub

    Private Sub HarmonicsCB_Click(sender As Object, e As System.EventArgs) Handles HarmonicsCB.Click
        ' Uses the same inverted state reading as the other toggles, here for the third harmonic
        ' input.
        If HarmonicsCB.Checked = ButtonCheckState.Unchecked Then
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            ThirdHarmonicPT.Enabled = True

        Else
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            ThirdHarmonicPT.Enabled = False
        End If

        ' Locks the result tabs for the same reason as the motor toggle.
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = False
        End If
        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every input control on the input tab is wired to mark the results stale. AddHandler adds a
    ''' new delegate on each call, so calling this more than once makes eDFormChanged run several
    ''' times per change. Control types not listed here never mark the results stale.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        ' Each control is tested against the types in order, and the first type that matches
        ' decides which event is hooked.
        For Each ControlI As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf ControlI Is CheckBox Then
                AddHandler DirectCast(ControlI, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ControlI Is RadioButton Then
                AddHandler DirectCast(ControlI, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ControlI Is TextBox Then
                AddHandler DirectCast(ControlI, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf ControlI Is DoubleInput Then
                AddHandler DirectCast(ControlI, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf ControlI Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(ControlI, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shared by every hooked input control. It makes ResultB available again so a new calculation
    ''' can be started.
    ''' </summary>
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Not (ResultB.Visible) Then
            ResultB.Visible = True
        End If
        ' Adds an asterisk as the form's extra title text to mark unsaved or uncalculated changes.
        Me.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub
End Class
