' This form loads a busbar trunk calculation, wires its events and computes the voltage drop
' section by section. On load it chooses which tabs show, fills the project header fields, calls
' eDProjectCalculationRetrieve and sets the default selections. It also moves the busbar library
' grid into eDPopUpForm, which gets filter, select and column-menu handlers. Each edit on the
' input tab runs eDFormChanged, which sets TextExtra to "*" and disables SavedTabT until ResultB
' produces results again. ResultB sums the tap-off rows of LoadDataGridT, checks them against the
' trunk length and current rating, then walks the rows, each starting from the voltage the
' previous row left. FormClosing reads TextExtra and Tag to decide whether to ask before closing
' and what state to leave in Tag.
Imports System.Windows.Forms.DataVisualization.Charting
Imports unvell.ReoGrid
Imports System.Math

Partial Public Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The header fields are set both before and after eDProjectCalculationRetrieve. Whatever that
    ''' call does to them, the form ends up showing the current project, user, today's date and the
    ''' first revision number.
    ''' </summary>
    Private Sub eDBusbarTrunkCalculationF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - Busbar Trunk Calculation ( " + dradaRioGlobals.dradaRioProjectName + " )"
        ' When the main form's AccessibleName is "Tools ShortCut", the form runs standalone: the
        ' save button shows and the saved and retrieve tabs are hidden. Any other value shows both
        ' tabs and hides the save button.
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
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()

        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        '----------------------------------------------------------------
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            ' In icon mode the captions are emptied and images are looked up by file name in the
            ' main form's image list. In text mode each caption is taken from that control's
            ' ToolTipBody. Any other setting leaves the designer captions and images as they are.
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
        '----------------------------------------------------------------
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' The saved tab stays disabled until a successful ResultB run enables it.
        SavedTabT.Enabled = False
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        ' Tag and TextExtra are reset so FormClosing starts from the unmodified state. Change
        ' tracking is attached only after this reset.
        Me.Tag = ""
        Me.TextExtra = ""
        eDFormChangedEvents()
        '----------------------------------------------------------------
        Call dradaRioGlobals.dradaRioLibraryTableClearFilter()
        '----------------------------------------------------------------

        UnitT.SelectedIndex = 0
        PhaseT.SelectedIndex = 0
        PhaseConductor.SelectedIndex = 0
        NeutralConductor.SelectedIndex = 0
        IEarthConductor.SelectedIndex = 0

        ' Runs the conductor selection handler once for the default selections just set, as if the
        ' user had committed them.
        Call Conductor_SelectionChangeCommitted(sender, e)

        ' Raises Click on PoleConfigurationSelected so that its handler runs during load.
        PoleConfigurationSelected.PerformClick()

        '-------------------
        Call dradaRioGlobals.dradaRioDataGridViewSetup(eDSelectBusbarDGT, dradaRioGlobals.dradaRioLibraryDataSet.Tables.Item("Busbar Data"))

        eDSelectBusbarDGT.ColumnHeadersHeight = 50
        AddHandler eDSelectBusbarDGT.RowPostPaint, AddressOf dradaRioGlobals.dradaRioDGVRowHeaderNo

        ' Adding the grid to the popup's Controls takes it out of any container it was in before.
        ' From here on it appears only inside eDPopUpForm, filling it.
        eDPopUpForm.Controls.Add(eDSelectBusbarDGT)
        eDSelectBusbarDGT.Dock = DockStyle.Fill
        ' The text is appended to the popup's existing title rather than replacing it.
        eDPopUpForm.Text = eDPopUpForm.Text + "Select Busbar Configurations"

        eDPopUpForm.Width = 1160
        eDPopUpForm.eDMaxB.Visible = False
        eDPopUpForm.eDFilterB.Visible = True
        eDPopUpForm.eDSelectB.Visible = True
        eDPopUpForm.eDColumnsB.Visible = True

        ' These handlers are attached with AddHandler on each load, so every load adds one more
        ' subscription to the popup's buttons and menu.
        AddHandler eDPopUpForm.eDFilterB.Click, AddressOf eDClearFilterB_Click
        AddHandler eDPopUpForm.eDSelectB.Click, AddressOf eDSelectB_Click
        AddHandler eDPopUpForm.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked
        ' Builds the popup's column menu from the "Busbar Data" columns. eDItemChecked then
        ' matches the menu items back to columns by their text.
        dradaRioGlobals.dradaRioAddColumnName(eDSelectBusbarDGT, eDPopUpForm.eDColumnNameCM, "Busbar Data")

        ' Paints row numbers in the tap-off load grid's row headers, the same way as in the busbar
        ' grid.
        AddHandler LoadDataGridT.RowPostPaint, AddressOf dradaRioGlobals.dradaRioDGVRowHeaderNo
        Me.Focus()
    End Sub
    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = 1 Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' sender.owner is late-bound, so the clicked item must expose an Owner property, as a
        ' ToolStripItem does. The topic is the form's Name plus ".htm" inside the support CHM in
        ' the default project directory.
        Help.ShowHelp(sender.owner,
                      dradaRioGlobals.dradaRioDefaultProjectDir + "\dradaRio Support.chm",
                      HelpNavigator.Topic,
                      Me.Name + ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Close raises FormClosing, so pressing Escape with unsaved changes still brings up the
        ' save prompt.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub
    Private Sub eDItemChecked(ByVal Sender As Object, ByVal e As ToolStripItemClickedEventArgs)
        Dim clickedItem As ToolStripMenuItem = CType(e.ClickedItem, ToolStripMenuItem)

        ' The column is found by the menu item's text, which must equal a column name. If no
        ' column matches, Columns.Item returns Nothing and setting Visible throws.
        If clickedItem.Checked = True Then
            eDSelectBusbarDGT.Columns.Item(clickedItem.Text).Visible = False
        Else
            eDSelectBusbarDGT.Columns.Item(clickedItem.Text).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' ResultB is shown only on the input tab. A page with any other name leaves its visibility
    ''' unchanged.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        If eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' TextExtra "*" means there are unsaved results or edits. Without "*", Tag reports "Modified"
    ''' only if it was "Data Modified", and "Not Modified" otherwise.
    ''' </summary>
    Private Sub eDBusbarTrunkCalculationF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.TextExtra = "*" Then
            ' Only a Yes answer lets the form close. Any other result cancels the close and sets
            ' Tag to "Wait for Saving".
            If dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?",
                                             MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = System.Windows.Forms.DialogResult.Yes Then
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

    Private Sub eDResultantParametersFlyCloseB_Click(sender As Object, e As EventArgs) Handles eDResultantParametersFlyCloseB.Click
        eDBusbarParametersFlyout.Close()
    End Sub

    ''' <summary>
    ''' Only the control types listed here are tracked; controls of any other type on the input tab
    ''' never mark the form as changed. ComboBoxEx uses SelectionChangeCommitted, which a plain
    ''' ComboBox raises for user picks but not for selections set in code.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each eDControl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDControl Is CheckBox Then
                AddHandler CType(eDControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is RadioButton Then
                AddHandler CType(eDControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is TextBox Then
                AddHandler CType(eDControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Disabling SavedTabT after any edit means results that no longer match the inputs cannot be
    ''' saved until ResultB runs again.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If ResultB.Visible = False Then ResultB.Visible = True
        Me.TextExtra = "*"
        SavedTabT.Enabled = False
        '-----------
    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        '-----------------------------------------
        SavedTabT.Enabled = False
        '-----------------------------------------
        If dradaRioGlobals.dradaRioInputValidityCheck(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed",
                                                    New Control() {VoltageT,
                                                                   PFT,
                                                                   LoadT,
                                                                   LengthT,
                                                                   DistanceT
                                                                   }) = False Then

        ElseIf BusbarSelectionG.ValuesPrimary.Description = "[Not Selected]" Then
            ' "[Not Selected]" in the busbar selector means no busbar has been picked from the
            ' library, so no calculation runs.
            dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Select Busbar",
                MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select From Library", Nothing, MessageBoxIcon.Information)
        Else
            '-----------------------------------------------------------------------------
            BBTotalSectionLoad = 0
            ' The totals are class-level fields and are reset so that repeated runs don't pile up.
            BBTotalSectionLength = 0
            '-----------------------------------------

            For gT As Integer = 0 To LoadDataGridT.Rows.Count - 1
                ' Sums each row's kW and distance. For example, rows of 40 kW at 10 and 20 kW at
                ' 15 give 60 kW and 25.
                BBTotalSectionLoad +=
                    LoadDataGridT.Rows.Item(gT).Cells.Item("kWGT").Value

                BBTotalSectionLength +=
                    LoadDataGridT.Rows.Item(gT).Cells.Item("DistanceGT").Value
            Next

            TotalLoadTT.Value = BBTotalSectionLoad
            If PoleConfigurationTT.WatermarkText = "P+N" Then
                ' "P+N" is treated as single-phase and the load's unit counts, as in each section
                ' below: 60 kW at 230 V and PF 0.8 gives about 326 A; AMP is taken as entered.
                TotalAmpTT.Value = dradaRioGlobals.dradaRioACCurrent(UnitT.Text, TotalLoadTT.Value, 1, VoltageT.Value, PFT.Value)
            Else
                ' Three-phase: 60 kW at 400 V and PF 0.8 gives 60000 / 554.3, about 108 A;
                ' 300 A and 120 A tap-offs give 420 A.
                TotalAmpTT.Value = dradaRioGlobals.dradaRioACCurrent(UnitT.Text, TotalLoadTT.Value, 3, VoltageT.Value, PFT.Value)
            End If

            ' Only the first failing check is reported. A section total of 25 against a trunk
            ' length of 20 stops here, while an equal length passes on to the current check.
            If BBTotalSectionLength > LengthT.Value Then
                dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Busbar Segregated Length Is More Than Total Length",
                    MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
            ElseIf TotalAmpTT.Value > CurrentRatingTT.Value Then
                dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(3), "Busbar Ampere Rating is not Suitable",
                    MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Information : Important Parameter For Calculation", Nothing, MessageBoxIcon.Information)
            Else
                ' BBSectionLoad starts at the full total and shrinks row by row, so each section
                ' carries only the load at and beyond it. With rows of 40 kW and 20 kW, row 0 uses
                ' 60 kW and row 1 uses 20 kW.
                BBSectionLoad = BBTotalSectionLoad
                Dim BBSectionVoltage As Double = VoltageT.Value


                For g As Integer = 0 To LoadDataGridT.Rows.Count - 1
                    If PoleConfigurationTT.WatermarkText = "P+N" Then
                        BBSectionCurrent = dradaRioGlobals.dradaRioACCurrent(UnitT.Text, BBSectionLoad, Convert.ToDouble(PhaseT.Text), BBSectionVoltage, PFT.Value)
                    Else
                        BBSectionCurrent = dradaRioGlobals.dradaRioACCurrent(UnitT.Text, BBSectionLoad, Convert.ToDouble(PhaseT.Text), BBSectionVoltage, PFT.Value)
                    End If

                    ' The busbar resistance and reactance are scaled by 0.000001, so 50 becomes
                    ' 0.00005. The drop is then multiplied by the row's DistanceGT below, which
                    ' makes the result scale with section length.
                    BBSectionVoltDrop = dradaRioGlobals.dradaRioACVoltageDrop(BBSectionVoltage,
                                                             BBSectionCurrent,
                                                             BusbarResistanceTT.Value * 0.000001,
                                                             PFT.Value,
                                                             BusbarReactanceTT.Value * 0.000001,
                                                             Convert.ToDouble(PhaseT.Text))
                    If PoleConfigurationTT.WatermarkText = "P+N" Then
                        BBSectionVoltDrop = BBSectionVoltDrop * LoadDataGridT.Rows.Item(g).Cells.Item("DistanceGT").Value
                    Else
                        BBSectionVoltDrop = BBSectionVoltDrop * LoadDataGridT.Rows.Item(g).Cells.Item("DistanceGT").Value
                    End If

                    ' This reduces to section voltage divided by supply voltage times 100. For
                    ' example, 392 V against a 400 V supply gives 98.
                    BBSectionVoltageP = 100 - (((VoltageT.Value - BBSectionVoltage) / VoltageT.Value) * 100)
                    ' This reduces to drop divided by section voltage times 100. For example, a 4
                    ' V drop at 392 V gives about 1.02.
                    BBSectionVoltDropP = 100 - (((BBSectionVoltage - BBSectionVoltDrop) / BBSectionVoltage) * 100)

                    ' Results are written straight into the row's own cells, replacing any earlier
                    ' run.
                    LoadDataGridT.Rows.Item(g).Cells.Item("AmpGT").Value = BBSectionCurrent
                    LoadDataGridT.Rows.Item(g).Cells.Item("VoltageVGT").Value = BBSectionVoltage
                    LoadDataGridT.Rows.Item(g).Cells.Item("VoltagePerGT").Value = BBSectionVoltageP
                    LoadDataGridT.Rows.Item(g).Cells.Item("DropVGT").Value = BBSectionVoltDrop
                    LoadDataGridT.Rows.Item(g).Cells.Item("DropPerGT").Value = BBSectionVoltDropP

                    ' BBSectionVoltage is set to the voltage left after this section, so the
                    ' next row's drop starts from the lower value. The input field keeps the
                    ' supply voltage that was entered.
                    BBSectionVoltage = BBSectionVoltage - BBSectionVoltDrop
                    ' Removes this row's load, so the next row carries only the downstream load;
                    ' after the last row it reaches zero.
                    BBSectionLoad = BBSectionLoad - LoadDataGridT.Rows.Item(g).Cells.Item("kWGT").Value

                Next

                ' A finished calculation counts as unsaved, which enables saving, and the view
                ' returns to the first tab.
                Me.TextExtra = "*"
                SavedTabT.Enabled = True
                eDTabControl.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' One flyout serves add, insert and change. Which of its three buttons is visible decides what
    ''' the flyout does.
    ''' </summary>
    Private Sub eDADDBS_Click(sender As Object, e As EventArgs) Handles eDADDBS.Click, AddTSB.Click
        AddLoadB.Visible = True
        ChangeLoadB.Visible = False
        InsertLoadB.Visible = False
        eDTapOffLoadFlyout.Show(LocalDataHG)
    End Sub

    Private Sub eDInsertBS_Click(sender As Object, e As EventArgs) Handles eDInsertBS.Click, InsertTSB.Click
        ' Insert needs a selected row other than the first one. Otherwise the click does nothing,
        ' with no message.
        If LoadDataGridT.SelectedRows.Count = 0 OrElse LoadDataGridT.SelectedRows(0).Index = 0 Then

        Else
            AddLoadB.Visible = False
            ChangeLoadB.Visible = False
            InsertLoadB.Visible = True
            eDTapOffLoadFlyout.Show(LocalDataHG)
        End If
    End Sub

    Private Sub eDChangeBS_Click(sender As Object, e As EventArgs) Handles eDChangeBS.Click, ChangeTSB.Click

        ' Change works only when exactly one row is selected. That row's kW and distance are
        ' copied into the input fields so the flyout can edit them.
        If LoadDataGridT.SelectedRows.Count = 1 Then

            LoadT.Value = LoadDataGridT.SelectedRows(0).Cells.Item("kWGT").Value
            DistanceT.Value = LoadDataGridT.SelectedRows(0).Cells.Item("DistanceGT").Value


            AddLoadB.Visible = False
            ChangeLoadB.Visible = True
            InsertLoadB.Visible = False
            eDTapOffLoadFlyout.Show(LocalDataHG)
        End If
    End Sub

End Class
