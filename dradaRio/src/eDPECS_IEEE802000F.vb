' Sizes a protective earthing conductor from fault current and material constants using the IEEE
' 80 conductor sizing relation. On load, the form fills material and shape lists from the library
' dataset and pushes the first selections through their handlers, which copy material constants
' into fields and fill the size list. Only after that does it wire change events, so edits made
' while loading are not counted as user edits. ResultB_Click computes the design current and the
' required area, then picks a size and quantity either automatically or for the size the user
' chose. TextExtra "*" and the enabled state of SavedTabT track whether the inputs are unsaved and
' whether a fresh result exists. Two separate methods copy controls to and from a DataRow.
Imports System.Windows.Forms.DataVisualization.Charting
Imports eDControls
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Partial Public Class eDPECS_IEEE802000F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The Selection handlers are called by hand because setting SelectedIndex in code does not
    ''' raise SelectionChangeCommitted, which fires only for user selections.
    ''' </summary>
    Private Sub eDPECS_IEEE802000F_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Set form name
        Me.Text = "dradaRio - Protective Earthing Conductor Sizing-IEEE80-2013 (" & dradaRioProjectName & ")"

        ' When the form is opened from the tools shortcut, the saved and retrieve tabs are hidden
        ' and a direct save button is shown instead.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If

        ' The form always opens on the first tab, which fires the tab-changed handler and sets
        ' ResultB visibility.
        eDTabControl.SelectedIndex = 0

        'Set minimum inputs
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        'Retrieve data table (eDProtectiveEarthingSizing) from project data (eDProjectDataSet)
        eDProjectCalculationRetrieve()

        ' The main form's tab display setting chooses between icon-only and text-only tab
        ' captions; any other value leaves the designer captions and images unchanged.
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

        'Set datagridview format
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Saving stays unavailable until a calculation has run in this session.
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        'To reset the form dirty button
        Me.Tag = ""
        Me.TextExtra = ""

        dradaRioLibraryTableClearFilter()

        dradaRioGetDistinctTableColumnData(PECMaterialTypeT, dradaRioLibraryDataSet.Tables("ES IEEE80 Material Constants"), "Earthing Conductor Material")
        dradaRioGetDistinctTableColumnData(PECShapeT, dradaRioLibraryDataSet.Tables("ES Earthing Data"), "Conductor Shape")

        ' The material defaults to the second distinct entry, so the list needs at least two
        ' items.
        PECMaterialTypeT.SelectedIndex = 1

        PECShapeT.SelectedIndex = 0
        ' This fills the material constant fields that the area formula in ResultB_Click reads.
        PECMaterialTypeT_SelectionChangeCommitted(sender, e)

        PECShapeT.SelectedIndex = 2
        ' Shape index 0 is replaced here by index 2, and the handler then rebuilds PECSizeTT for
        ' that shape and selects its first size.
        PECShapeT_SelectionChangeCommitted(sender, e)

        ' This must run last, so that none of the values set above mark the form as modified.
        eDFormChangedEvents()

        'To set the focus on the form
        Me.Focus()

    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        'Toggles supertooltip button based on toggle input
        If eDSuperToolTipB.Checked = ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the help file topic named after this form, using the late-bound owner of the
        ' clicked item as the parent.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        'To close the form
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The Calculate button is shown only on the input tab; a page name not listed here leaves its
    ''' visibility as it was.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        'Hide Result button when tab selected is not Input tab
        Select Case eDTabControl.SelectedPage.Name
            Case Is = "RetrieveTabT"
                ResultB.Visible = False
            Case Is = "InputTabT"
                ResultB.Visible = True
            Case Is = "SavedTabT"
                ResultB.Visible = False
            Case Is = "ResultsTabT"
                ResultB.Visible = False
        End Select
    End Sub

    Private Sub eDCorrosionFlyOutCloseB_Click(sender As Object, e As EventArgs) Handles eDCorrosionFlyOutCloseB.Click
        eDCorrosionAllowanceFlyout.Close()
    End Sub

    Private Sub eDMaterialFlyOutCloseB_Click(sender As Object, e As EventArgs) Handles eDMaterialFlyOutCloseB.Click
        eDPECMaterialPropFlyout.Close()
    End Sub

    Private Sub eDPECS_IEEE802000F_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'Form closing control
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With nothing unsaved, Tag reports whether the data had been modified, turning the
            ' "Data Modified" marker into "Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If


    End Sub

#Region "PEC Selection"

    ''' <summary>
    ''' Auto mode locks the size selector because ResultB_Click picks the size itself; manual mode
    ''' lets the user choose one and computes only the quantity.
    ''' </summary>
    Private Sub eDAutoCB_Click(sender As Object, e As EventArgs) Handles eDAutoCB.Click
        If eDAutoCB.Checked = ButtonCheckState.Checked Then
            eDAutoCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            PECSizeTT.Enabled = False
            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Else
            eDAutoCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (MANUAL)"
            PECSizeTT.Enabled = True
        End If

        ' Switching modes counts as an edit, so any earlier result must be recalculated before
        ' saving.
        Me.TextExtra = "*"
        SavedTabT.Enabled = False
    End Sub

    'Combo list automatic box width adjustment
    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles PECMaterialTypeT.DropDown, PECShapeT.DropDown
        ' The measuring state lives in shared dradaRio variables, so this relies on drop-down
        ' events being handled one at a time.
        dradaRioComboBox = sender
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        ' Room for a scroll bar is added only when the list has more items than the drop-down can
        ' show at once.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)

        For A As Integer = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(A).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            ' The width only grows, so a drop-down is never made narrower than its current
            ' DropDownWidth.
            If (dradaRioComboWdth < dradaRioComboNewWidth) Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        ' The Graphics object from CreateGraphics is disposed here because it holds a device
        ' context.
        dradaRioComboGraphics.Dispose()

        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub

    Private Sub PECShapeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECShapeT.SelectionChangeCommitted
        ' The size list is rebuilt from the library rows that match the chosen shape, and its
        ' first size is selected.
        PECSizeTT.Items.Clear()

        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Shape]='" & PECShapeT.SelectedItem.ToString & "'")
        ' CopyToDataTable throws when the row array is empty, so this relies on the selected shape
        ' having at least one library row.
        dradaRioGetDistinctTableColumnData(PECSizeTT, dradaRioRecordRow.CopyToDataTable, "Conductor size")

        PECSizeTT.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Each control under InputTabT whose type is listed here has its change event routed to
    ''' eDFormChanged; controls of other types are not tracked. Calling this more than once would
    ''' attach duplicate handlers.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        'Apply "Value Changed" event for any change in values of respective control
        For Each TempControl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf TempControl Is CheckBox Then
                AddHandler DirectCast(TempControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf TempControl Is RadioButton Then
                AddHandler DirectCast(TempControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf TempControl Is TextBox Then
                AddHandler DirectCast(TempControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf TempControl Is DoubleInput Then
                AddHandler DirectCast(TempControl, DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf TempControl Is ComboBoxEx Then
                AddHandler DirectCast(TempControl, ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next

    End Sub

    ''' <summary>
    ''' Any tracked edit shows the Calculate button, marks the form unsaved and blocks saving until
    ''' the result is recomputed.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)

        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If

        Me.TextExtra = "*"
        SavedTabT.Enabled = False

    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click

        ' Saving is blocked until the calculation below finishes, so an early exit on invalid
        ' input or a missing size leaves it disabled.
        SavedTabT.Enabled = False

        Dim eDControlArray() As Control =
            {
                SymmetricalSCCurrentT, SCCurrentDiversionFactorT, SCCurrentDecrementFactorT, SCCurrentClearingTimeT, CorrosionAllowanceT, AmbientTempT
            }

        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", eDControlArray) = False Then Exit Sub

        ' Zeroing the outputs first means a calculation that stops partway leaves no stale values
        ' behind.
        DesignSCCurrentTT.Value = 0
        PECAreaReqdTT.Value = 0

        ' The design current is the symmetrical fault current scaled by both the diversion and
        ' decrement factors, and the sizing derives from it. The asymmetrical current is the
        ' fault current scaled by the decrement factor alone (IEEE 80: IF = Df x If).
        DesignSCCurrentTT.Value = (SymmetricalSCCurrentT.Value * SCCurrentDiversionFactorT.Value * SCCurrentDecrementFactorT.Value)
        AsymmetricalSCCurrentT.Value = (SymmetricalSCCurrentT.Value * SCCurrentDecrementFactorT.Value)

        ' This is the IEEE 80 relation solved for area: current divided by the square root of
        ' (TCAP x 10^-4 / (tc x alphaR x rhoR)) x ln((K0 + Tm) / (K0 + Ta)). Each constant comes
        ' from the fields that the material handler fills.
        PECAreaReqdTT.Value = DesignSCCurrentTT.Value * (1 / Math.Sqrt((TCAPT.Value * 10 ^ -4 / (SCCurrentClearingTimeT.Value * MprAt20T.Value * MAlphaRT.Value)) * Math.Log((MK0At0T.Value + MFusingaTempT.Value) / (MK0At0T.Value + AmbientTempT.Value))))

        ' The corrosion allowance is a percentage added on top of the area; for example, 10 turns
        ' 100 into 110.
        PECAreaReqdTT.Value = PECAreaReqdTT.Value * (1 + CorrosionAllowanceT.Value / 100)

        If eDAutoCB.Checked = ButtonCheckState.Checked Then
            ' A fresh DataView is built each time, so the filter and sort set here do not affect
            ' other views of the library table.
            eDDataTableView = New DataView(dradaRioLibraryDataSet.Tables("ES Earthing Data"))
            eDDataTableView.RowFilter = "[Conductor Shape] ='" & PECShapeT.Text & "'"

            ' If the shape has no library rows, the user is told and the calculation stops, with
            ' the required area shown but no size chosen.
            If eDDataTableView.Count <= 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "Earthing Conductor Size Is Not Available In Library", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, PECShapeT.Text, Nothing, MessageBoxIcon.Information)
                Exit Sub
            End If


            ' The ascending sort by area makes the first qualifying row the smallest size that is
            ' large enough.
            eDDataTableView.Sort = "[Cross Section Area (sq mm)]"

            PECQtyTT.Value = 1

            ' Quantity starts at 1. The first size whose total area reaches the requirement wins.
            ' Only when no single size is large enough does the quantity go up by one and the scan
            ' repeat.
            Do

                For Cnt As Integer = 0 To eDDataTableView.Count - 1
                    ' Rows with no area value are skipped.
                    If IsDBNull(eDDataTableView.Item(Cnt)("Cross Section Area (sq mm)")) = False Then
                        ' A total area exactly equal to the requirement is accepted, as in manual
                        ' mode. For example, if 120 is required and the largest size is 95, the
                        ' quantity becomes 2 and the first size with twice its area at least 120
                        ' is chosen.
                        If PECAreaReqdTT.Value <= (PECQtyTT.Value * eDDataTableView.Item(Cnt)("Cross Section Area (sq mm)")) Then
                            PECAreaTT.Value = PECQtyTT.Value * eDDataTableView.Item(Cnt)("Cross Section Area (sq mm)")
                            PECSizeTT.Text = eDDataTableView.Item(Cnt)("Conductor size")
                            ' The jump leaves both the For and the Do loop once a size is found.
                            GoTo itemfound
                        End If
                    End If
                Next

                PECQtyTT.Value = PECQtyTT.Value + 1

            Loop

itemfound:

        Else

            ' In manual mode the row is found by both size and shape. If no row matches, the
            ' quantity and area keep their earlier values.
            dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES Earthing Data").Select("[Conductor Size]='" & PECSizeTT.SelectedItem.ToString & "' AND [Conductor Shape]='" & PECShapeT.SelectedItem.ToString & "'")
            If dradaRioRecordRow.Count > 0 Then
                ' The quantity is rounded up to whole conductors; for example, 150 required with a
                ' 95 size gives Ceiling(1.58) = 2 and an area of 190.
                PECQtyTT.Value = Math.Ceiling(PECAreaReqdTT.Value / dradaRioRecordRow(0)("Cross Section Area (sq mm)"))
                PECAreaTT.Value = PECQtyTT.Value * dradaRioRecordRow(0)("Cross Section Area (sq mm)")
            End If
        End If

        ' A new result is still unsaved, but it now makes saving available, since only a completed
        ' calculation enables SavedTabT.
        Me.TextExtra = "*"
        SavedTabT.Enabled = True


    End Sub

    Private Sub PECMaterialTypeT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECMaterialTypeT.SelectionChangeCommitted
        ' The first row for the chosen material supplies every constant. If there is no match, the
        ' fields keep their earlier values.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("ES IEEE80 Material Constants").Select("[Earthing Conductor Material]='" & PECMaterialTypeT.SelectedItem.ToString & "'")

        If dradaRioRecordRow.Count > 0 Then
            MMaterialConductivityT.Value = dradaRioRecordRow(0)("Material Conductivity (%)")
            MAlphaRT.Value = dradaRioRecordRow(0)("AlphaR Factor At 20 Deg C (1/°C)")
            MK0At0T.Value = dradaRioRecordRow(0)("Ko at 0 °C")
            MFusingaTempT.Value = dradaRioRecordRow(0)("Fusing Temperature Tm (°C)")
            MprAt20T.Value = dradaRioRecordRow(0)("RAWr 20 Deg C (microOhm-cm)")
            TCAPT.Value = dradaRioRecordRow(0)("TCAP Thermal Capacity (J/(cm3-°C))")

        End If
    End Sub

    Private Sub PECSizeTT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECSizeTT.SelectionChangeCommitted
        ' In manual mode, choosing a size immediately recalculates the quantity and area for that
        ' size.
        ResultB.PerformClick()

    End Sub


#End Region



    ''' <summary>
    ''' Copies every input and result into a project DataRow, whose columns must already exist under
    ''' these exact names. The size and shape are written twice, once under PEC Size and PEC Shape
    ''' and again under Size and Shape.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow)
        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text
        eDRow.Item("Revision No") = RevisionNoT.Text
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("Equipment ID") = EquipmentIDT.Text
        eDRow.Item("Symmetrical S C Current") = SymmetricalSCCurrentT.Value
        eDRow.Item("S C Current Clearing Time") = SCCurrentClearingTimeT.Value
        eDRow.Item("S C Current Diversion Factor") = SCCurrentDiversionFactorT.Value
        eDRow.Item("Current Decrement Factor") = SCCurrentDecrementFactorT.Value
        eDRow.Item("Ambient Temperature") = AmbientTempT.Value
        eDRow.Item("Grid Earthing Material Type") = PECMaterialTypeT.Text
        eDRow.Item("Material conductivity") = MMaterialConductivityT.Value
        eDRow.Item("AlphaR Factor At 20 Deg C") = MAlphaRT.Value
        eDRow.Item("K at 0") = MK0At0T.Value
        eDRow.Item("Fusinga temperature Tm") = MFusingaTempT.Value
        eDRow.Item("pr 20") = MprAt20T.Value
        eDRow.Item("TCAP Thermal Capacity") = TCAPT.Value
        eDRow.Item("Corrosion Allowance") = CorrosionAllowanceT.Value
        eDRow.Item("PEC Shape") = PECShapeT.Text
        eDRow.Item("Design SC Current") = DesignSCCurrentTT.Value
        eDRow.Item("Conductor Area Req") = PECAreaReqdTT.Value
        eDRow.Item("PEC Size") = PECSizeTT.Text
        eDRow.Item("Quentity") = PECQtyTT.Value
        eDRow.Item("Size") = PECSizeTT.Text
        eDRow.Item("Shape") = PECShapeT.Text
        eDRow.Item("Cross Section Area") = PECAreaTT.Value
        eDRow.Item("Remarks") = RemarksT.Text

    End Sub

    ''' <summary>
    ''' Restores the controls from a saved row. Setting the combo Text does not raise
    ''' SelectionChangeCommitted, so the material constants come from the row and are not reloaded
    ''' from the library.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As DataRow)
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        EquipmentIDT.Text = eDRow.Item("Equipment ID")
        SymmetricalSCCurrentT.Value = eDRow.Item("Symmetrical S C Current")
        SCCurrentClearingTimeT.Value = eDRow.Item("S C Current Clearing Time")
        SCCurrentDiversionFactorT.Value = eDRow.Item("S C Current Diversion Factor")
        SCCurrentDecrementFactorT.Value = eDRow.Item("Current Decrement Factor")
        AmbientTempT.Value = eDRow.Item("Ambient Temperature")
        PECMaterialTypeT.Text = eDRow.Item("Grid Earthing Material Type")
        MMaterialConductivityT.Value = eDRow.Item("Material conductivity")
        MAlphaRT.Value = eDRow.Item("AlphaR Factor At 20 Deg C")
        MK0At0T.Value = eDRow.Item("K at 0")
        MFusingaTempT.Value = eDRow.Item("Fusinga temperature Tm")
        MprAt20T.Value = eDRow.Item("pr 20")
        TCAPT.Value = eDRow.Item("TCAP Thermal Capacity")
        CorrosionAllowanceT.Value = eDRow.Item("Corrosion Allowance")
        PECShapeT.Text = eDRow.Item("PEC Shape")
        DesignSCCurrentTT.Value = eDRow.Item("Design SC Current")
        PECAreaReqdTT.Value = eDRow.Item("Conductor Area Req")
        PECSizeTT.Text = eDRow.Item("PEC Size")
        PECQtyTT.Value = eDRow.Item("Quentity")
        PECAreaTT.Value = eDRow.Item("Cross Section Area")

        ' Remarks is the only column checked for DBNull before it is assigned.
        If IsDBNull(eDRow.Item("Remarks")) Then RemarksT.Text = "" Else RemarksT.Text = eDRow.Item("Remarks")

    End Sub

    ''' <summary>
    ''' Fills the saved-designs grid with one row for each distinct combination of design ID,
    ''' project name, revision number and revision date in the tools table.
    ''' </summary>
    Private Sub eDProjectCalculationRetrieve()

        SavedDataGridT.Rows.Clear()

        Dim eDToolsTable As DataTable = dradaRioProjectToolsDataSet.Tables("Protective Earthing Conductor Sizing IEEE:80")

        ' ToTable with distinct set to True drops duplicate combinations of the four listed
        ' columns.
        eDDataTable = eDToolsTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date")

        For Cnt As Integer = 0 To eDDataTable.Rows.Count - 1
            SavedDataGridT.Rows.Add()
            ' Row headers are numbered from 1, while Cnt counts from 0.
            SavedDataGridT.Rows(Cnt).HeaderCell.Value = System.Convert.ToString((Cnt + 1))
            SavedDataGridT.Rows(Cnt).Height = 20
            SavedDataGridT.Rows(Cnt).Cells("ProjectName").Value = eDDataTable.Rows(Cnt).Item("Project Name")
            SavedDataGridT.Rows(Cnt).Cells("DesignID").Value = eDDataTable.Rows(Cnt).Item("Design ID")
            SavedDataGridT.Rows(Cnt).Cells("RevisionNo").Value = eDDataTable.Rows(Cnt).Item("Revision No")
            SavedDataGridT.Rows(Cnt).Cells("RevisionDate").Value = eDDataTable.Rows(Cnt).Item("Revision Date")
        Next

        eDToolsTable = Nothing
    End Sub

End Class
