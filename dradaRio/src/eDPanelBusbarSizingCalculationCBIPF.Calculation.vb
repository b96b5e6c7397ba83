' Sizes the busbar for one phase of a panel on this form. The temperature and size combos look up
' library rows, while the Auto/Manual button picks which calculation runs. ResultB validates the
' inputs, then either searches the busbar table (auto) or checks the user's chosen size and count
' (manual). Both paths compute a design current from load, unit, phase, voltage and power factor,
' and derate the tabulated rating by K1 (ambient), K2 (enclosure fill) and K3 (insulation). They
' then compare the two currents, halving the design current when bars are interleaved. The shared
' dradaRioRecordRow is reused for every lookup, and any input edit disables the Results and Saved
' tabs until a calculation enables them again.
Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json
Imports System.Drawing.Printing

Partial Public Class eDPanelBusbarSizingCalculationCBIPF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Variables"

#End Region

#Region "Method"

    ''' <summary>
    ''' Rebuilds the ambient list with only those ambient temperatures below the chosen final
    ''' temperature for the selected material, selects the first, and looks up its derating factor.
    ''' For example, a final temperature of 90 offers only ambient rows under 90. The filter must
    ''' return at least one row, since CopyToDataTable and SelectedIndex = 0 both need a non-empty
    ''' result.
    ''' </summary>
    Private Sub FinalTempT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinalTempT.SelectionChangeCommitted
        AmbientTempT.Items.Clear()
        dradaRioRecordRow =
            dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select _
                ("[Conductor Material]='" & MaterialT.SelectedItem.ToString & "' And [Bubar Final Temperature (" &
                 Global.Microsoft.VisualBasic.ChrW(176) & "C)] =" & FinalTempT.SelectedItem.ToString &
                 " And [Ambient Temperature (" &
                 Global.Microsoft.VisualBasic.ChrW(176) & "C)] < " & FinalTempT.SelectedItem.ToString)
        dradaRioGetDistinctTableColumnData(AmbientTempT, dradaRioRecordRow.CopyToDataTable, "Ambient Temperature (" &
                                          Global.Microsoft.VisualBasic.ChrW(176) & "C)")
        AmbientTempT.SelectedIndex = 0
        ' Fetches the derating factor for the ambient, final temperature and material now
        ' selected. If no row matches, AmbientTempDFT keeps whatever value it had before.
        dradaRioRecordRow =
            dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Ambient Temperature (" &
                                                                         Global.Microsoft.VisualBasic.ChrW(176) & "C)] =" &
                                                                         AmbientTempT.SelectedItem &
                                                                         "And [Bubar Final Temperature (" &
                                                                         Global.Microsoft.VisualBasic.ChrW(176) & "C)]=" &
                                                                         FinalTempT.SelectedItem & "And [Conductor Material]='" &
                                                                         MaterialT.Text & "'")
        If dradaRioRecordRow.Count > 0 Then
            AmbientTempDFT.Value = dradaRioRecordRow(0).Item("Derating Factor")
        End If
    End Sub

    ''' <summary>
    ''' Same derating lookup as the final-temperature handler, run when the user picks a different
    ''' ambient temperature directly. A missing row leaves the previous factor in place.
    ''' </summary>
    Private Sub AmbientTempT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmbientTempT.SelectionChangeCommitted
        dradaRioRecordRow =
            dradaRioLibraryDataSet.Tables("Busbar Temperature DF").Select("[Ambient Temperature (" & Global.Microsoft.VisualBasic.ChrW(176) & "C)] =" & AmbientTempT.SelectedItem.ToString _
                                                                     & "And [Bubar Final Temperature (" & Global.Microsoft.VisualBasic.ChrW(176) & "C)]=" & FinalTempT.SelectedItem.ToString _
                                                                     & "And [Conductor Material]='" & MaterialT.SelectedItem.ToString & "'")
        If dradaRioRecordRow.Count > 0 Then
            AmbientTempDFT.Value = dradaRioRecordRow(0).Item("Derating Factor")
        End If
    End Sub

    ''' <summary>
    ''' Filters the busbar table by size text only, not by material, and copies the first match's
    ''' width, thickness and single-bar area into the inputs.
    ''' </summary>
    Private Sub BusbarSizeT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles BusbarSizeT.SelectionChangeCommitted
        dradaRioRecordRow = eDDataTable.Select("[Size (mm x mm)]='" & BusbarSizeT.SelectedItem.ToString() & "'")
        If dradaRioRecordRow.Count > 0 Then
            BBWidthT.Value = dradaRioRecordRow(0).Item("Width (mm)")
            BBThicknessT.Value = dradaRioRecordRow(0).Item("Thickness (mm)")
            BBAreaT.Value = dradaRioRecordRow(0).Item("Area (sq mm)")
        End If
    End Sub

    ''' <summary>
    ''' Runs on Click and reads the check state at that moment. The Unchecked state is treated as
    ''' AUTO here, in ResultB_Click and in eDSaveProjectParameters, so the manual size and count are
    ''' disabled because the search chooses them.
    ''' </summary>
    Private Sub AutoCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoManualCBT.Click
        If AutoManualCBT.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            AutoManualCBT.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")

            BusbarG.ValuesPrimary.Heading = "Select Busbar (AUTO)"
            NoofBBT.Enabled = False
            BusbarSizeT.Enabled = False
        Else
            AutoManualCBT.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            BusbarG.ValuesPrimary.Heading = "Select Busbar (MANUAL)"
            NoofBBT.Enabled = True
            BusbarSizeT.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Interleaved bars are offered only as even counts 2 to 8, otherwise 1 to 4, and the maximum
    ''' allowed is set to match. Clearing first and selecting index 0 always resets the count to the
    ''' smallest option. eDManualCalculation maps these texts onto the BAR1 to BAR4 rating columns.
    ''' </summary>
    Private Sub BusbarInterleavingT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles BusbarInterleavingT.SelectionChangeCommitted

        NoofBBT.Items.Clear()
        If BusbarInterleavingT.SelectedItem.ToString() = "With Interleaving" Then
            MaxBusbarAllowedT.MaxValue = 8
            NoofBBT.Items.Add("2")
            NoofBBT.Items.Add("4")
            NoofBBT.Items.Add("6")
            NoofBBT.Items.Add("8")
            NoofBBT.SelectedIndex = 0
        Else
            MaxBusbarAllowedT.MaxValue = 4
            NoofBBT.Items.Add("1")
            NoofBBT.Items.Add("2")
            NoofBBT.Items.Add("3")
            NoofBBT.Items.Add("4")
            NoofBBT.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Every input control on the input tab is routed to eDFormChanged, so any edit marks the form
    ''' as changed.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        ' Only these five control types are hooked; edits to any other control type do not mark
        ' the form as changed.
        For Each eDFormControl As Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDFormControl Is CheckBox Then
                AddHandler CType(eDFormControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFormControl Is RadioButton Then
                AddHandler CType(eDFormControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFormControl Is TextBox Then
                AddHandler CType(eDFormControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFormControl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDFormControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFormControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDFormControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows ResultB, sets TextExtra to "*" and disables both result tabs, which stay disabled
    ''' until a calculation reaches its end and enables them.
    ''' </summary>
    Private Sub eDFormChanged(sender As System.Object, e As System.EventArgs)
        If ResultB.Visible = False Then ResultB.Visible = True
        TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultB.Click
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False

        ' If any of these five inputs fails the check, the handler returns with both tabs still
        ' disabled.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), _
                                         "Null Paramter Is Not Allowed", _
                                         VoltageT, PFT, LoadT, BBCHeightT, BBCDepthT) _
                                         Then Exit Sub


        If AutoManualCBT.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDAutoCalculation()
        Else
            eDManualCalculation()
        End If
    End Sub

    ''' <summary>
    ''' Auto search: for 1 to 4 bars per phase, walks every busbar row of the selected material in
    ''' table order and derates that row's rating for the bar count. It stops at the first row whose
    ''' rating beats the design current, or half of it when interleaved, so row order decides which
    ''' size wins.
    ''' </summary>
    Private Sub eDAutoCalculation()

        BusbarSizeTT.Text = ""
        NoofBBTT.Text = ""
        MaterialTT.Text = ""

        ' Design current is P·1000 / (√phase · V · PF). For example, 100 KW at phase 3, 415 V and
        ' PF 0.8 gives 100000 / (1.732 · 415 · 0.8) ≈ 173.9 A. For KVA and KVAR the PF cancels, HP
        ' converts at 0.746 kW each, and AMP uses the load directly. Any other unit text leaves
        ' the previous value.
        Select Case UnitT.Text
            Case "KW"
                BBCurrentRatingDesignTT.Value = (LoadT.Value * 1000) / (Math.Sqrt(Val(PhaseT.Text)) * VoltageT.Value * PFT.Value)
            Case "KVA"
                BBCurrentRatingDesignTT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(Val(PhaseT.Text)) * VoltageT.Value * PFT.Value)
            Case "KVAR"
                BBCurrentRatingDesignTT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(Val(PhaseT.Text)) * VoltageT.Value * PFT.Value)
            Case "HP"
                BBCurrentRatingDesignTT.Value = (LoadT.Value * 0.746 * 1000) / (Math.Sqrt(Val(PhaseT.Text)) * VoltageT.Value * PFT.Value)
            Case "AMP"
                BBCurrentRatingDesignTT.Value = LoadT.Value
        End Select
        ' Chamber cross-section area, the denominator of the enclosure fill ratio below.
        BusbarChamberAreaTT.Value = BBCHeightT.Value * BBCDepthT.Value

        ' NoofBB selects the BARn rating column; NoofBBInterleaved is the physical bar count,
        ' which is doubled when interleaved.
        NoofBB = 1

        For i = 1 To 4
            If BusbarInterleavingT.Text = "With Interleaving" Then
                NoofBBInterleaved = NoofBB * 2
            Else
                NoofBBInterleaved = NoofBB
            End If
            For iRow = 0 To eDDataTable.Rows.Count - 1
                ' Rows of other materials are skipped without touching any value.
                If eDDataTable.Rows(iRow)("Material") <> MaterialT.Text Then Continue For
                Select Case NoofBB
                    Case 1
                        BBCurrentRatingActualTT.Value = eDDataTable.Rows(iRow)("Current Rating BAR1 (Amp)")
                    Case 2
                        BBCurrentRatingActualTT.Value = eDDataTable.Rows(iRow)("Current Rating BAR2 (Amp)")
                    Case 3
                        BBCurrentRatingActualTT.Value = eDDataTable.Rows(iRow)("Current Rating BAR3 (Amp)")
                    Case 4
                        BBCurrentRatingActualTT.Value = eDDataTable.Rows(iRow)("Current Rating BAR4 (Amp)")
                End Select
                ' Total conductor area for this candidate. For example, interleaved with NoofBB =
                ' 2 gives 4 bars, and a 300 sq mm bar gives 1200.
                BBArea = NoofBBInterleaved * eDDataTable.Rows(iRow)("Area (sq mm)")
                ' These input controls are overwritten for every candidate, so when the search
                ' stops they hold the last row examined.
                BusbarSizeT.Text = eDDataTable.Rows(iRow)("Size (mm x mm)")
                BBWidthT.Value = eDDataTable.Rows(iRow)("Width (mm)")
                BBThicknessT.Value = eDDataTable.Rows(iRow)("Thickness (mm)")

                K1TT.Value = AmbientTempDFT.Value

                ' Percentage of the chamber filled by copper, floored to a whole number and
                ' matched as text against XRATIO. For example, 1200 / (400 · 300) · 100 = 1, so a
                ' row with XRATIO 1 for this enclosure must exist. A missing row ends the whole
                ' search rather than moving to the next candidate.
                eDDouble = Math.Floor(BBArea / BusbarChamberAreaTT.Value * 100)
                dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Enclosure DF").Select("XRATIO ='" & eDDouble & "'And Enclosure='" & InstallationMethodT.Text & "'")
                If dradaRioRecordRow.Count <= 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(5), "Busbar Enclosure DF Data Not Found In Library!!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End If
                K2TT.Value = dradaRioRecordRow(0).Item("Derating Factor")

                ' K3 is 1 for PVC sleeves and 1.2 for any other insulating material.
                If InsulatingMaterialT.Text = "PVC Sleeves" Then
                    K3TT.Value = 1
                Else
                    K3TT.Value = 1.2
                End If

                ' For example, a tabulated 1000 A with K1 0.9, K2 0.8 and K3 1.2 becomes 864 A.
                BBCurrentRatingActualTT.Value = BBCurrentRatingActualTT.Value * K1TT.Value * K2TT.Value * K3TT.Value

                ' With interleaving each half carries half the load, so a 1600 A design needs more
                ' than 800 A. GoTo leaves both loops at the first passing row.
                If BusbarInterleavingT.Text = "With Interleaving" Then
                    If (BBCurrentRatingActualTT.Value > (BBCurrentRatingDesignTT.Value / 2)) Then
                        GoTo Selected
                    End If
                Else
                    If (BBCurrentRatingActualTT.Value > BBCurrentRatingDesignTT.Value) Then
                        GoTo Selected
                    End If
                End If
            Next
            NoofBB = NoofBB + 1
        Next

        ' Reached only after all four bar counts fail for every row of the material.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(5), "Suitable Busbar Size Is Not Available In Library !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
        Exit Sub

' NoofBBT receives the physical count. Current density is the derated rating over total area, for
' example 864 / 1200 = 0.72 A per sq mm.
Selected:
        NoofBBT.Text = NoofBBInterleaved
        NoofBBTT.Text = NoofBBT.Text
        BBAreaT.Value = BBArea
        CurrentDensityTT.Value = BBCurrentRatingActualTT.Value / BBArea

        ' Size and material are shown as watermarks, while the bar count goes into Text.
        BusbarSizeTT.WatermarkText = BusbarSizeT.Text
        MaterialTT.WatermarkText = MaterialT.Text

        ResultTT.WatermarkText = "Busbar Selection Is Suitable"

        ' Enables the result tabs and switches to the second tab, only after a size was found.
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        eDTabControl.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Manual check of the user's size and bar count against the same design current and derating
    ''' factors. The verdict is written as Suitable or NOT Suitable, and the tabs are enabled either
    ''' way.
    ''' </summary>
    Private Sub eDManualCalculation()
        dradaRioRecordRow = eDDataTable.Select("[Size (mm x mm)]='" & BusbarSizeT.Text & "' And Material='" & MaterialT.Text & "'")
        If dradaRioRecordRow.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(5), "Busbar Data Not Found In Library !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        Select Case UnitT.Text
            Case "KW"
                BBCurrentRatingDesignTT.Value = (LoadT.Value * 1000) / (Math.Sqrt(Val(PhaseT.Text)) * VoltageT.Value * PFT.Value)
            Case "KVA"
                BBCurrentRatingDesignTT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(Val(PhaseT.Text)) * VoltageT.Value * PFT.Value)
            Case "KVAR"
                BBCurrentRatingDesignTT.Value = (LoadT.Value * PFT.Value * 1000) / (Math.Sqrt(Val(PhaseT.Text)) * VoltageT.Value * PFT.Value)
            Case "HP"
                BBCurrentRatingDesignTT.Value = (LoadT.Value * 0.746 * 1000) / (Math.Sqrt(Val(PhaseT.Text)) * VoltageT.Value * PFT.Value)
            Case "AMP"
                BBCurrentRatingDesignTT.Value = LoadT.Value
        End Select
        BusbarChamberAreaTT.Value = BBCHeightT.Value * BBCDepthT.Value


        ' NoofBBT already holds the physical count, so interleaved 4 bars of 300 sq mm give 1200.
        BBAreaT.Value = Val(NoofBBT.Text) * dradaRioRecordRow(0).Item("Area (sq mm)")
        BusbarSizeT.Text = dradaRioRecordRow(0).Item("Size (mm x mm)")
        BBWidthT.Value = dradaRioRecordRow(0).Item("Width (mm)")
        BBThicknessT.Value = dradaRioRecordRow(0).Item("Thickness (mm)")

        K1TT.Value = AmbientTempDFT.Value

        ' Same floored fill percentage and enclosure lookup as the auto path; no match stops
        ' before any rating is set.
        eDDouble = Math.Floor(BBAreaT.Value / BusbarChamberAreaTT.Value * 100)
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Busbar Enclosure DF").Select("XRATIO ='" & eDDouble & "'And Enclosure='" & InstallationMethodT.Text & "'")
        If dradaRioRecordRow.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(5), "Busbar Enclosure DF Data Not Found In Library !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Update Library", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If
        K2TT.Value = dradaRioRecordRow(0).Item("Derating Factor")

        If InsulatingMaterialT.Text = "PVC Sleeves" Then
            K3TT.Value = 1
        Else
            K3TT.Value = 1.2
        End If
        ' dradaRioRecordRow was overwritten by the enclosure lookup above, so the busbar row is
        ' read again before its ratings are used.
        dradaRioRecordRow = eDDataTable.Select("[Size (mm x mm)]='" & BusbarSizeT.Text & "' And Material='" & MaterialT.Text & "'")

        ' Interleaved counts 2, 4, 6 and 8 map to BAR1 to BAR4, one column per pair. Any other
        ' count text leaves the previous rating in place before it is derated.
        If BusbarInterleavingT.Text = "With Interleaving" Then
            Select Case NoofBBT.Text
                Case "2"
                    BBCurrentRatingActualTT.Value = dradaRioRecordRow(0).Item("Current Rating BAR1 (Amp)")
                Case "4"
                    BBCurrentRatingActualTT.Value = dradaRioRecordRow(0).Item("Current Rating BAR2 (Amp)")
                Case "6"
                    BBCurrentRatingActualTT.Value = dradaRioRecordRow(0).Item("Current Rating BAR3 (Amp)")
                Case "8"
                    BBCurrentRatingActualTT.Value = dradaRioRecordRow(0).Item("Current Rating BAR4 (Amp)")
            End Select

            BBCurrentRatingActualTT.Value = BBCurrentRatingActualTT.Value * K1TT.Value * K2TT.Value * K3TT.Value
            CurrentDensityTT.Value = BBCurrentRatingActualTT.Value / BBAreaT.Value

            If (BBCurrentRatingActualTT.Value > (BBCurrentRatingDesignTT.Value / 2)) Then
                ResultTT.WatermarkText = "Busbar Selection Is Suitable"
            Else
                ResultTT.WatermarkText = "Busbar Selection Is NOT Suitable"
            End If
        Else
            Select Case NoofBBT.Text
                Case "1"
                    BBCurrentRatingActualTT.Value = dradaRioRecordRow(0).Item("Current Rating BAR1 (Amp)")
                Case "2"
                    BBCurrentRatingActualTT.Value = dradaRioRecordRow(0).Item("Current Rating BAR2 (Amp)")
                Case "3"
                    BBCurrentRatingActualTT.Value = dradaRioRecordRow(0).Item("Current Rating BAR3 (Amp)")
                Case "4"
                    BBCurrentRatingActualTT.Value = dradaRioRecordRow(0).Item("Current Rating BAR4 (Amp)")
            End Select

            BBCurrentRatingActualTT.Value = BBCurrentRatingActualTT.Value * K1TT.Value * K2TT.Value * K3TT.Value
            CurrentDensityTT.Value = BBCurrentRatingActualTT.Value / BBAreaT.Value

            ' Without interleaving the full design current must be exceeded.
            If (BBCurrentRatingActualTT.Value > BBCurrentRatingDesignTT.Value) Then
                ResultTT.WatermarkText = "Busbar Selection Is Suitable"
            Else
                ResultTT.WatermarkText = "Busbar Selection Is NOT Suitable"
            End If
        End If

        ' The summary fields copy the inputs that were just used, so they match the verdict above.
        BusbarSizeTT.WatermarkText = BusbarSizeT.Text
        NoofBBTT.Text = NoofBBT.Text
        MaterialTT.WatermarkText = MaterialT.Text


        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        eDTabControl.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Copies the project header, inputs and the values currently shown in the result controls into
    ''' a caller-supplied row, which must already contain every column named here. Auto is True when
    ''' the button is Unchecked, the same convention as ResultB_Click. Temperatures are stored as
    ''' combo text, while the K factors and currents keep their numeric values.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        eDRow("Phase") = PhaseT.Text
        eDRow("Voltage") = VoltageT.Value
        eDRow("Power Factor") = PFT.Value
        eDRow("Load") = LoadT.Value
        eDRow("Unit") = UnitT.Text

        If AutoManualCBT.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDRow("Auto") = True
        Else
            eDRow("Auto") = False
        End If
        eDRow("No of Busbar") = NoofBBT.Text
        eDRow("Busbar Size") = BusbarSizeT.Text

        eDRow("Max No Of Busbar Allowed / Phase") = MaxBusbarAllowedT.Value
        eDRow("Busbar Width / Phase") = BBWidthT.Value
        eDRow("Busbar Thickness / Phase") = BBThicknessT.Value
        eDRow("Busbar Area / Phase") = BBAreaT.Value
        eDRow("Material") = MaterialT.Text

        eDRow("Height") = BBCHeightT.Value
        eDRow("Depth") = BBCDepthT.Value
        eDRow("Busbar Interleaving") = BusbarInterleavingT.Text
        eDRow("Insulating Material") = InsulatingMaterialT.Text
        eDRow("Installation Method") = InstallationMethodT.Text
        eDRow("Ambient Temp") = AmbientTempT.Text
        eDRow("DF") = AmbientTempDFT.Value
        eDRow("Final Temp") = FinalTempT.Text

        eDRow("Busbar Chamber Area") = BusbarChamberAreaTT.Value
        eDRow("Busbar Current Density") = CurrentDensityTT.Value
        eDRow("Busbar Current Rating - Design") = BBCurrentRatingDesignTT.Value
        eDRow("Busbar Current Rating - Actual") = BBCurrentRatingActualTT.Value
        eDRow("K1 (Ambient DF)") = K1TT.Value
        eDRow("K2 (Encloser DF)") = K2TT.Value
        eDRow("K3 (Material Constant)") = K3TT.Value
        eDRow("Remarks") = RemarksT.Text
    End Sub

#End Region

#Region "Events"


#End Region

End Class
