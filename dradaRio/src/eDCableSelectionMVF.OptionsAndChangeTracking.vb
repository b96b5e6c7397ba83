' Keeps the form's option buttons, its input fields and its results and saved tabs in step. Each
' option button's click handler swaps its tick or cross image from eDMainF's image list, enables
' or disables the fields that belong to that option, and disables both tabs. eDFormChangedEvents
' walks the input tab's child controls and wires their change events to eDFormChanged.
' eDFormChanged shows ResultB, sets the edited mark and disables the same two tabs. Input edits
' are only tracked once eDFormChangedEvents has run.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Menu
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports unvell.ReoGrid

Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


#Region "Regular code.. This is to make the form a normal form"

    ''' <summary>
    ''' The option buttons are not among the hooked controls, so each click handler locks the
    ''' results and saved tabs itself. Unlike eDFormChanged, these handlers do not show ResultB or
    ''' set the edited mark.
    ''' </summary>
    Private Sub MotorisedCB_Click(sender As Object, e As EventArgs) Handles MotorisedCB.Click
        ' Any state other than ButtonCheckState.Checked takes the Else branch, so the six motor
        ' fields are enabled only while the button is checked.
        If MotorisedCB.Checked = ButtonCheckState.Checked Then
            ' The image is looked up by key in eDMainF's list, so that list must already hold the
            ' key.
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

        ' The checks only skip redundant assignments, so after any option click both tabs are
        ' disabled.
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = False
        End If

        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Works like the motor option, but controls the two switchgear fields.
    ''' </summary>
    Private Sub SwitchgearCB_Click(sender As Object, e As EventArgs) Handles SwitchgearCB.Click
        If SwitchgearCB.Checked = ButtonCheckState.Checked Then
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            SwitchGearT.Enabled = True
            SwitchGearDFT.Enabled = True
        Else
            SwitchgearCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            SwitchGearT.Enabled = False
            SwitchGearDFT.Enabled = False
        End If
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = False
        End If
        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Works like the other options, but controls only the third harmonic field.
    ''' </summary>
    Private Sub HarmonicsCB_Click(sender As Object, e As EventArgs) Handles HarmonicsCB.Click
        If HarmonicsCB.Checked = ButtonCheckState.Checked Then
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            ThirdHarmonicPT.Enabled = True
        Else
            HarmonicsCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            ThirdHarmonicPT.Enabled = False
        End If
        If SavedTabT.Enabled = True Then
            SavedTabT.Enabled = False
        End If
        If ResultsTabT.Enabled = True Then
            ResultsTabT.Enabled = False
        End If
    End Sub
    Private Sub eDFormChangedEvents()
        ' Only CheckBox, RadioButton, TextBox, DoubleInput and ComboBoxEx controls under the input
        ' tab are hooked, so other control types never mark the form as edited. Each call adds the
        ' handlers again, so calling this twice makes eDFormChanged run twice per change.
        For Each Control As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf (Control) Is CheckBox Then
                AddHandler DirectCast(Control, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (Control) Is RadioButton Then
                AddHandler DirectCast(Control, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (Control) Is TextBox Then
                ' TextChanged fires on every keystroke and on any Text set from code, so values
                ' loaded after hooking also mark the form edited.
                AddHandler DirectCast(Control, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf (Control) Is DoubleInput Then
                AddHandler DirectCast(Control, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf (Control) Is ComboBoxEx Then
                ' For a ComboBox, SelectionChangeCommitted is raised by user selection, not by
                ' SelectedIndex set from code, so programmatic selection leaves the form unmarked.
                AddHandler DirectCast(Control, ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    ''' <summary>
    ''' The sender is ignored, so every hooked control has the same effect.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        ' The form shows TextExtra beside its caption, so "*" marks unsaved edits.
        TextExtra = "*"

        ' Unlike the option handlers, these tabs are disabled without first checking their state.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

#End Region



End Class
