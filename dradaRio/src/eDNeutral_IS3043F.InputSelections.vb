' Keeps the earthing-conductor input tab consistent as the user picks options. A change of
' operating area, installation method, insulation or conductor material flows through the
' handlers. Method changes reset the dependent combos and then run the material handler. That
' handler recomputes the allowed initial and final temperature range, then the corrosion controls.
' Shape changes refill the size list from the shared library dataset, one DropDown handler widens
' combo lists to fit their text, and a separate routine wires every input on the tab to a handler
' that marks the form as changed.
Imports System.Math
Imports System.Data.OleDb
Imports dradaRio.dradaRioGlobals
Imports ComponentFactory.Krypton.Toolkit
Imports eDPropertyGridNS
Imports System.Linq
Imports unvell.ReoGrid
Imports System.Data.DataTableExtensions

Partial Public Class eDNeutral_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Both hazardous areas lock the method to the bare, no-fire-risk case and apply the fixed
    ''' 40–200 range directly. Non-hazardous areas unlock the method but leave insulation disabled
    ''' until a method handler enables it. Corrosion controls are refreshed last in either case,
    ''' since they depend on the area.
    ''' </summary>
    Private Sub OperatingAreaT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles OperatingAreaT.SelectionChangeCommitted
        If OperatingAreaT.SelectedItem.ToString = "Hazardous (Burial)" Or OperatingAreaT.SelectedItem.ToString = "Hazardous (Non Burial)" Then
            MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire"
            MethodOfInstallationT.Enabled = False
            InsulatingMaterialT.Text = "---"
            InsulatingMaterialT.Enabled = False
            eDInitialFinalTemperatureLimitSetting(40, 200)
        Else
            MethodOfInstallationT.Enabled = True
            InsulatingMaterialT.Enabled = False
        End If
        eDCorrosionAllowancesF()
    End Sub

    ''' <summary>
    ''' Each method sets its own defaults for insulation, joint, shape and material list. With the
    ''' lists as filled, index 1 selects "AL" for the bare no-fire-risk and multicore cases, while
    ''' index 0 selects "STEEL" for touching and "AL" for not-incorporated.
    ''' </summary>
    Private Sub MethodOfinstallationT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles MethodOfInstallationT.SelectionChangeCommitted
        Select Case MethodOfInstallationT.SelectedItem.ToString
            Case "Bare Conductor With No Risk of Fire"
                InsulatingMaterialT.Text = "---"
                InsulatingMaterialT.Enabled = False
                TypeofJointT.Text = "Welded"
                TypeofJointT.Enabled = True
                PECShapeT.Text = "STRIP"
                PECShapeT.Enabled = True
                PECMaterialT.Items.Clear()
                PECMaterialT.Items.Add("STEEL")
                PECMaterialT.Items.Add("AL")
                PECMaterialT.Items.Add("CU")
                PECMaterialT.SelectedIndex = 1
            Case "Bare Conductor Touching other Insulated Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "Welded"
                TypeofJointT.Enabled = True
                PECShapeT.Text = "STRIP"
                PECShapeT.Enabled = True
                PECMaterialT.Items.Clear()
                PECMaterialT.Items.Add("STEEL")
                PECMaterialT.Items.Add("AL")
                PECMaterialT.Items.Add("CU")
                PECMaterialT.SelectedIndex = 0
            Case "Insulated Protective Conductor not Incorporated in Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "---"
                TypeofJointT.Enabled = True
                PECShapeT.Text = "CABLE"
                PECShapeT.Enabled = False
                PECMaterialT.Items.Clear()
                PECMaterialT.Items.Add("AL")
                PECMaterialT.Items.Add("CU")
                PECMaterialT.SelectedIndex = 0
            Case "Insulated Protective Conductor as a Core in Multicore Cables"
                InsulatingMaterialT.Text = "PVC"
                InsulatingMaterialT.Enabled = True
                TypeofJointT.Text = "---"
                PECShapeT.Text = "CABLE"
                PECShapeT.Enabled = False
                TypeofJointT.Enabled = True
                PECMaterialT.Items.Clear()
                PECMaterialT.Items.Add("STEEL")
                PECMaterialT.Items.Add("AL")
                PECMaterialT.Items.Add("CU")
                PECMaterialT.SelectedIndex = 1
        End Select
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, which only fires
        ' on a user pick. This explicit call is therefore what refreshes the temperature limits
        ' and corrosion state for the new defaults.
        PECMaterialT_SelectionChangeCommitted(sender, e)
    End Sub

    ''' <summary>
    ''' Keeps a 10-degree gap so initial stays below final. For example (40, 200) gives initial
    ''' 40–190 and final 50–200, then sets initial to 40 and final to 200. The ranges are set before
    ''' the values so each value lands inside its new range. The checks after that only raise the
    ''' flyout when a value lies outside min..max.
    ''' </summary>
    Private Sub eDInitialFinalTemperatureLimitSetting(eDMinTemp As Double, eDMaxTemp As Double)
        InitialTemperatureT.MinValue = eDMinTemp
        InitialTemperatureT.MaxValue = eDMaxTemp - 10
        FinalTemperatureT.MinValue = eDMinTemp + 10
        FinalTemperatureT.MaxValue = eDMaxTemp
        InitialTemperatureT.Value = eDMinTemp
        FinalTemperatureT.Value = eDMaxTemp
        If InitialTemperatureT.Value < eDMinTemp Or InitialTemperatureT.Value > eDMaxTemp Then
            InitialTemperatureT.Focus()
            eDMainF.eDFlyOut.TargetControl = InitialTemperatureT
            eDMainF.eDFlyTextHeader.Text = dradaRioErrorMsgHeader(3) & ": " & InitialTemperatureT.WatermarkText
            eDMainF.eDFlyTextBody.Text = "Enter Temperature Values Within Specified Range"
            eDMainF.eDFlyOut.Show(InitialTemperatureT)
        End If
        If FinalTemperatureT.Value < eDMinTemp Or FinalTemperatureT.Value > eDMaxTemp Then
            FinalTemperatureT.Focus()
            eDMainF.eDFlyOut.TargetControl = FinalTemperatureT
            eDMainF.eDFlyTextHeader.Text = dradaRioErrorMsgHeader(3) & ": " & FinalTemperatureT.WatermarkText
            eDMainF.eDFlyTextBody.Text = "Enter Temperature Values Within Specified Range"
            eDMainF.eDFlyOut.Show(FinalTemperatureT)
        End If
    End Sub

    ''' <summary>
    ''' Looks up the range from the current area, method and material or insulation. Every combo
    ''' read here needs a selected item, because SelectedItem.ToString fails on Nothing. When no
    ''' combination matches, for example insulation "---" with a touching method, no call is made
    ''' and the previous limits stay in force.
    ''' </summary>
    Private Sub eDInitialFinalTemperatureLimits()
        If OperatingAreaT.SelectedItem.ToString = "Hazardous (Burial)" Or OperatingAreaT.SelectedItem.ToString = "Hazardous (Non Burial)" Then
            eDInitialFinalTemperatureLimitSetting(40, 200)
        Else
            ' The bare no-fire-risk case is keyed on conductor material alone: AL 325, CU 395,
            ' STEEL 500. The insulated cases below are keyed on insulation instead.
            If MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "AL" Then
                eDInitialFinalTemperatureLimitSetting(40, 325)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "CU" Then
                eDInitialFinalTemperatureLimitSetting(40, 395)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "STEEL" Then
                eDInitialFinalTemperatureLimitSetting(40, 500)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
                eDInitialFinalTemperatureLimitSetting(40, 160)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
                eDInitialFinalTemperatureLimitSetting(40, 220)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
                eDInitialFinalTemperatureLimitSetting(40, 250)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
                eDInitialFinalTemperatureLimitSetting(40, 160)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
                eDInitialFinalTemperatureLimitSetting(40, 220)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
                eDInitialFinalTemperatureLimitSetting(40, 250)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
                ' Only the multicore-core case raises the lower bound (70, 85 or 90), so initial
                ' temperatures below that are rejected for those insulations.
                eDInitialFinalTemperatureLimitSetting(70, 160)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
                eDInitialFinalTemperatureLimitSetting(85, 220)
            ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
                eDInitialFinalTemperatureLimitSetting(90, 250)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the temperature limits before the corrosion state. The method and insulation
    ''' handlers route through here, so the two always refresh together.
    ''' </summary>
    Private Sub PECMaterialT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECMaterialT.SelectionChangeCommitted
        eDInitialFinalTemperatureLimits()
        eDCorrosionAllowancesF()
    End Sub

    Private Sub InsulatingMaterialT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles InsulatingMaterialT.SelectionChangeCommitted
        PECMaterialT_SelectionChangeCommitted(sender, e)
    End Sub

    ''' <summary>
    ''' Shared by all listed combos and works through module-level globals. It only ever widens: the
    ''' width starts at the current DropDownWidth and grows to the widest measured item text.
    ''' Scrollbar width is added only when items exceed MaxDropDownItems. For example, width 120, a
    ''' widest item of 180 and 10 items over a limit of 8 give 180 plus the scrollbar width.
    ''' </summary>
    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles InsulatingMaterialT.DropDown, MethodOfInstallationT.DropDown, OperatingAreaT.DropDown, PECMaterialT.DropDown, PECSizeTT.DropDown, TypeofJointT.DropDown
        dradaRioComboBox = CType(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        For dradaRioIndx As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(dradaRioIndx).ToString, dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        ' The Graphics from CreateGraphics is released here, after all items are measured.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = CInt(dradaRioComboWdth)
    End Sub

    ''' <summary>
    ''' Rebuilds the size list from library rows whose Conductor Shape equals the chosen shape.
    ''' CopyToDataTable throws when the filter returns no rows, so each shape offered must have at
    ''' least one row in "ES Earthing Data". The first size is picked only when the helper reports
    ''' it filled the list.
    ''' </summary>
    Private Sub PECShapeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECShapeT.SelectionChangeCommitted
        PECSizeTT.Items.Clear()
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & PECShapeT.SelectedItem.ToString & "'")
        If dradaRioGetDistinctTableColumnData(PECSizeTT, dradaRioRecordRow.CopyToDataTable, "Conductor Size") Then
            PECSizeTT.SelectedIndex = 0
        End If
        eDCorrosionAllowancesF()
    End Sub

    ''' <summary>
    ''' The protection button and blue header are enabled only for a burial area, a bare-conductor
    ''' method and a STRIP, WIRE or ROD shape. Within that case the allowance box is enabled only
    ''' when the group heading says the conductor is unprotected. Otherwise its previous enabled
    ''' state is left as it was. Every other combination disables both and greys the header.
    ''' </summary>
    Private Sub eDCorrosionAllowancesF()
        If OperatingAreaT.SelectedItem.ToString = "Hazardous (Burial)" Or OperatingAreaT.SelectedItem.ToString = "Non - Hazardous (Burial)" Then
            If MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" Or MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" Then
                If PECShapeT.SelectedItem.ToString = "STRIP" Or PECShapeT.SelectedItem.ToString = "WIRE" Or PECShapeT.SelectedItem.ToString = "ROD" Then
                    eDCorrosionProtectionB.Enabled = ButtonEnabled.True
                    CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = Color.Blue
                    If CorrosionConditionG.ValuesPrimary.Heading = "PEC Not Protected Against Corrosion" Then
                        CorrosionAllowanceT.Enabled = True
                    End If
                Else
                    eDCorrosionProtectionB.Enabled = ButtonEnabled.False
                    CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = Color.Gray
                    CorrosionAllowanceT.Enabled = False
                End If
            Else
                eDCorrosionProtectionB.Enabled = ButtonEnabled.False
                CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = Color.Gray
                CorrosionAllowanceT.Enabled = False
            End If
        Else
            eDCorrosionProtectionB.Enabled = ButtonEnabled.False
            CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = Color.Gray
            CorrosionAllowanceT.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Attaches eDFormChanged to the change event matching each control type. Select Case True
    ''' takes the first matching TypeOf, so only one handler is added per control. Calling this
    ''' again adds duplicate handlers, which only repeat the same flag setting.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each eDControl In dradaRioPopulateChildControlList(InputTabT)
            Select Case True
                Case TypeOf eDControl Is CheckBox
                    AddHandler CType(eDControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
                Case TypeOf eDControl Is RadioButton
                    AddHandler CType(eDControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
                Case TypeOf eDControl Is TextBox
                    AddHandler CType(eDControl, TextBox).TextChanged, AddressOf eDFormChanged
                Case TypeOf eDControl Is DevComponents.Editors.DoubleInput
                    AddHandler CType(eDControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
                Case TypeOf eDControl Is DevComponents.DotNetBar.Controls.ComboBoxEx
                    ' Combos use SelectionChangeCommitted, so programmatic changes such as the
                    ' defaults set by the method handler do not mark the form as changed.
                    AddHandler CType(eDControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Any user edit reveals ResultB, sets TextExtra to "*" and disables SavedTabT. Nothing here
    ''' sets them back.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If Not ResultB.Visible Then ResultB.Visible = True
        TextExtra = "*"
        SavedTabT.Enabled = False
    End Sub

End Class
