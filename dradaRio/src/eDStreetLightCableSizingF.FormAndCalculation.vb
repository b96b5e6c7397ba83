' A form for sizing street-lighting cable by voltage drop. On load it sets up the tabs from the
' main form's settings, fills a pop-up with the LV cable library grid and hooks every input
' control so that any edit marks the form unsaved ("*" in TextExtra) and disables the Results and
' Saved tabs. ResultB_Click checks the inputs and walks the poles span by span, carrying the
' reduced voltage from one span to the next, and fills PoleDataGridTT with one row per pole. It
' either searches for the largest pole count that stays within a percentage drop limit, or takes
' the pole count from a road length. eDSaveProjectParameters copies the inputs, cable data, totals
' and one grid row into a DataRow. FormClosing reports the outcome through Tag.
Partial Public Class eDStreetLightCableSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDStreetLightCableSizingF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Street Ligtht Cable Sizing ( " & dradaRioProjectName & " )"
        ' In Tools ShortCut mode the Saved and Retrieve tabs are hidden and the direct save button
        ' is shown; otherwise it is the reverse.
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

        eDProjectCalculationRetrieve()

        ' The main form's tab-style setting picks either icon-only or text-only captions; the text
        ' comes from each tab's ToolTipBody.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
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

        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Results and Saved stay disabled until a calculation succeeds in ResultB_Click.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        dradaRioLibraryTableClearFilter()
        ArrangementT.SelectedIndex = 0
        PB1.Image = eDImageList.Images(0)

        ' The cable library grid lives inside the pop-up, which gets select, filter and
        ' column-toggle handlers; eDItemChecked depends on the column menu that
        ' dradaRioAddColumnName fills for this grid.
        dradaRioDataGridViewSetup(CableDataGridT, dradaRioLibraryDataSet.Tables("Cable Data LV"))
        eDSelectCablePopUp.Controls.Add(CableDataGridT)
        eDSelectCablePopUp.Size = New System.Drawing.Size(600, 400)
        eDSelectCablePopUp.FormBorderStyle = FormBorderStyle.Sizable
        eDSelectCablePopUp.eDSelectB.Visible = True
        eDSelectCablePopUp.eDMaxB.Visible = False
        eDSelectCablePopUp.eDFilterB.Visible = True
        eDSelectCablePopUp.eDColumnsB.Visible = True
        AddHandler eDSelectCablePopUp.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked
        AddHandler eDSelectCablePopUp.eDSelectB.Click, AddressOf eDSelectB_Click
        AddHandler eDSelectCablePopUp.eDFilterB.Click, AddressOf eDFilterB_Click

        CableDataGridT.Dock = DockStyle.Fill
        dradaRioAddColumnName(CableDataGridT, eDSelectCablePopUp.eDColumnNameCM, "Cable Data LV")
        AddHandler PoleDataGridTT.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo

        PreLoadT.Value = 0

        ' Tag and TextExtra are cleared only after every control above has been given its starting
        ' value.
        Me.Tag = ""
        Me.TextExtra = ""

        ' The change handlers are attached last, so the values set during load do not mark the
        ' form as unsaved.
        eDFormChangedEvents()
        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        ' Tooltips are enabled when the button reads Unchecked at click time and disabled
        ' otherwise.
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the support help file at the topic named after this form, for example
        ' eDStreetLightCableSizingF.htm.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Closing this way still passes through FormClosing, so unsaved work still triggers the
        ' prompt.
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()
    End Sub

    ''' <summary>
    ''' The clicked item's text is used as the column name. A checked item hides that column and an
    ''' unchecked one shows it.
    ''' </summary>
    Private Sub eDItemChecked(ByVal Sender As Object, ByVal e As ToolStripItemClickedEventArgs)
        Dim eDMI As ToolStripMenuItem = e.ClickedItem
        If eDMI.Checked = True Then
            CableDataGridT.Columns(eDMI.Text).Visible = False
        Else
            CableDataGridT.Columns(eDMI.Text).Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The calculate button is shown only on the input tab.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged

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
    ''' TextExtra "*" means unsaved results or inputs. Answering Yes lets the form close with Tag
    ''' "Close Without Saving"; any other answer cancels the close and leaves Tag "Wait for Saving".
    ''' With nothing unsaved, a Tag of "Data Modified" becomes "Modified" and anything else becomes
    ''' "Not Modified".
    ''' </summary>
    Private Sub eDStreetLightCableSizingF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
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

    Private Sub ArrangementT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ArrangementT.SelectionChangeCommitted
        ' The old picture is disposed before a new one is assigned. The image list indices 0 to 4
        ' follow the five arrangement names in order.
        PB1.Image.Dispose()
        Select Case ArrangementT.SelectedItem.ToString

            Case "Single sided"
                PB1.Image = eDImageList.Images(0)
            Case "Opposite"
                PB1.Image = eDImageList.Images(1)
            Case "Staggered"
                PB1.Image = eDImageList.Images(2)
            Case "Central Verge"
                PB1.Image = eDImageList.Images(3)
            Case "Central Staggered"
                PB1.Image = eDImageList.Images(4)
        End Select
    End Sub

    ''' <summary>
    ''' Only check boxes, radio buttons, text boxes, DoubleInputs and ComboBoxExs under the input
    ''' tab are tracked; edits in any other control type do not mark the form changed.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each c As Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf c Is CheckBox Then
                AddHandler CType(c, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf c Is RadioButton Then
                AddHandler CType(c, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf c Is TextBox Then
                AddHandler CType(c, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf c Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(c, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf c Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(c, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any tracked edit makes earlier results stale, so both result tabs are disabled until the
    ''' next calculation.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        Me.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click

        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False

        ' These inputs must all have values; the cable resistance and reactance are covered
        ' instead by the cable-selection check below.
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {VoltDropForRoadLengthTT, VoltageT, SpanT, RoadLengthForVoltageDropTT, PreLoadT, PowerFactorT, FixtureWattT, FittingTypeT, ChockLossT}) = False Then
            Exit Sub
        End If

        If CableSelectionG.ValuesPrimary.Description = "[Cable Not Selected]" Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Cable Configuration From Library", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Select From Library", Nothing, MessageBoxIcon.Asterisk)
        Else
            Dim i As Double
            ' The grid is rebuilt from scratch on every calculation.
            PoleDataGridTT.Rows.Clear()
            TOTALPOLES = 1
            GVOLTAGE = VoltageT.Value

            ' Search mode: for each candidate count N, starting at 1, the whole run of N spans is
            ' simulated. When the final drop percentage exceeds the limit, the search stops and
            ' TOTALPOLES - 1, the last count that passed, is kept. If a single pole already
            ' exceeds the limit, the count is 0 and the grid is left empty.
            If RoadLengthForVoltDropRB.Checked = True Then
                Do
                    TotalPoleTT.Value = TOTALPOLES
                    ' The load of one fitting is the lamp wattage plus the choke loss, for example
                    ' 250 + 25 = 275 W.
                    FittingWattsTT.Value = FixtureWattT.Value + ChockLossT.Value
                    FittingAmpTT.Value = dradaRioACCurrent("KW", FittingWattsTT.Value / 1000, 1, VoltageT.Value, PowerFactorT.Value)
                    TotalLoadTT.Value = PreLoadT.Value + (TotalPoleTT.Value * FittingWattsTT.Value / 1000)
                    TotalAmpTT.Value = dradaRioACCurrent("KW", TotalLoadTT.Value, 1, VoltageT.Value, PowerFactorT.Value)
                    GVOLTAGE = VoltageT.Value
                    For i = 1 To TotalPoleTT.Value
                        ' The span ending at pole i carries every fitting from pole i to the end
                        ' of the run, plus the full preload. With 5 poles at 0.275 kW and no
                        ' preload, span 1 carries 1.375 kW and span 5 carries 0.275 kW.
                        GKW = ((TotalPoleTT.Value - i + 1) * FittingWattsTT.Value / 1000) + PreLoadT.Value
                        GCURRENT = dradaRioACCurrent("KW", GKW, 1, GVOLTAGE, PowerFactorT.Value)
                        ' Resistance and reactance are divided by 1000 and the result is
                        ' multiplied by the span length. The voltage passed in is the already
                        ' reduced voltage, so the drops compound along the run.
                        GVOLTDROP = dradaRioACVoltageDrop(GVOLTAGE, GCURRENT, (CableResistanceT.Value / 1000), PowerFactorT.Value, (CableReactanceT.Value / 1000), 1) * SpanT.Value
                        GVOLTAGE = GVOLTAGE - GVOLTDROP
                        GSPAN = SpanT.Value * i
                        GVOLTAGEP = GVOLTAGE / VoltageT.Value * 100
                        GVOLTDROPP = (VoltageT.Value - GVOLTAGE) / VoltageT.Value * 100
                    Next i
                    If GVOLTDROPP > RoadLengthForVoltageDropTT.Value Then
                        Exit Do
                    End If
                    TOTALPOLES = TOTALPOLES + 1
                Loop
                TotalPoleTT.Value = TOTALPOLES - 1
            ElseIf VoltageDropRoadLengthRB.Checked = True Then
                ' Length mode: the road length times 1000, divided by the span, is rounded up. For
                ' example, 1.2 and a 35 m span give 1200 / 35 = 34.29, so 35 poles.
                TotalPoleTT.Value = Math.Ceiling(VoltDropForRoadLengthTT.Value * 1000 / SpanT.Value)
            End If

            FittingWattsTT.Value = FixtureWattT.Value + ChockLossT.Value
            FittingAmpTT.Value = dradaRioACCurrent("KW", FittingWattsTT.Value / 1000, 1, VoltageT.Value, PowerFactorT.Value)
            TotalLoadTT.Value = PreLoadT.Value + (TotalPoleTT.Value * FittingWattsTT.Value / 1000)
            ' The total current is worked out directly as kW*1000/(V*PF) rather than through
            ' dradaRioACCurrent. For example, 8.75 kW at 230 V and PF 0.9 gives 8750 / 207 = 42.27
            ' A.
            TotalAmpTT.Value = (TotalLoadTT.Value * 1000) / (VoltageT.Value * PowerFactorT.Value)
            GVOLTAGE = VoltageT.Value

            ' This is the same span walk as the search loop, run once for the final pole count,
            ' and it also records each pole in the grid.
            For i = 1 To TotalPoleTT.Value
                GKW = ((TotalPoleTT.Value - i + 1) * FittingWattsTT.Value / 1000) + PreLoadT.Value
                GCURRENT = dradaRioACCurrent("KW", GKW, 1, GVOLTAGE, PowerFactorT.Value)
                GVOLTDROP = dradaRioACVoltageDrop(GVOLTAGE, GCURRENT, (CableResistanceT.Value / 1000), PowerFactorT.Value, (CableReactanceT.Value / 1000), 1) * SpanT.Value
                GVOLTAGE = GVOLTAGE - GVOLTDROP
                GSPAN = SpanT.Value * i
                GVOLTAGEP = GVOLTAGE / VoltageT.Value * 100
                ' Both percentages are measured against the sending voltage. For example, 230 V
                ' falling to 220.8 V gives 96% remaining and a 4% drop.
                GVOLTDROPP = (VoltageT.Value - GVOLTAGE) / VoltageT.Value * 100

                PoleDataGridTT.Rows.Add()
                PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("PoleNoGT").Value = i
                PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("DistanceGT").Value = GSPAN
                PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("kWGT").Value = GKW
                PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("AmpGT").Value = GCURRENT
                PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("VoltageVGT").Value = GVOLTAGE
                PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("VoltagePerGT").Value = GVOLTAGEP
                PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("DropVGT").Value = GVOLTDROP
                PoleDataGridTT.Rows(PoleDataGridTT.Rows.Count - 1).Cells("DropPerGT").Value = GVOLTDROPP
            Next i
            ' Fresh results are not yet saved, so the form counts as modified until it is saved.
            Me.TextExtra = "*"

            SavedTabT.Enabled = True
            ResultsTabT.Enabled = True
            ' Index 1 is taken to be the Results tab, which has just been enabled.
            eDTabControl.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Each call writes a full copy of the project inputs, cable data and totals, plus row eDI of
    ''' the pole grid. Storing a whole calculation therefore needs one DataRow per pole row, and eDI
    ''' must be a valid index into PoleDataGridTT.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow, eDI As Integer)

        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text
        eDRow("Voltage") = VoltageT.Value
        eDRow("PF") = PowerFactorT.Value
        eDRow("Arrangement") = ArrangementT.Text
        eDRow("Fitting Type") = FittingTypeT.Text
        eDRow("Fitting Watts(i/p)") = FixtureWattT.Value
        eDRow("Chock Loss") = ChockLossT.Value
        eDRow("Span") = SpanT.Value
        eDRow("PreLoad") = PreLoadT.Value

        ' The mode radio buttons are stored as two separate booleans next to their numeric inputs,
        ' so a reload can restore both the mode and the values.
        If VoltageDropRoadLengthRB.Checked = True Then
            eDRow("Voltage Drop For Road Length Status") = True
        Else
            eDRow("Voltage Drop For Road Length Status") = False
        End If
        eDRow("Find Voltage Drop For Road Length") = VoltDropForRoadLengthTT.Value
        If RoadLengthForVoltDropRB.Checked = True Then
            eDRow("Road Lenght For Voltage Drop Status") = True
        Else
            eDRow("Road Lenght For Voltage Drop Status") = False
        End If
        eDRow("Road Lenght For Voltage Drop") = RoadLengthForVoltageDropTT.Value

        eDRow("Cable Size") = CableSizeT
        eDRow("Cable Material") = CableMaterialT
        eDRow("Cable Type") = CableTypeT
        eDRow("Cable Core") = CableCoreT
        eDRow("Cable Armoured") = CableArmouredT
        eDRow("Cable Voltage") = CableVoltageT
        eDRow("Cable Resistance") = CableResistanceT.Value
        eDRow("Cable Reactance") = CableReactanceT.Value
        eDRow("Cable Impedance") = CableImpedanceT.Value

        ' These totals are the values from the last ResultB_Click, which are only current while
        ' the form is not marked as changed since that calculation.
        eDRow("Total Pole") = TotalPoleTT.Value
        eDRow("Total Load") = TotalLoadTT.Value
        eDRow("Total Amp") = TotalAmpTT.Value
        eDRow("Fitting Watts") = FittingWattsTT.Value
        eDRow("Fitting Amp") = FittingAmpTT.Value

        eDRow("Grid Pole No") = PoleDataGridTT.Rows(eDI).Cells("PoleNoGT").Value
        eDRow("Grid Distance") = PoleDataGridTT.Rows(eDI).Cells("DistanceGT").Value
        eDRow("Grid kW") = PoleDataGridTT.Rows(eDI).Cells("kWGT").Value
        eDRow("Grid Amp") = PoleDataGridTT.Rows(eDI).Cells("AmpGT").Value
        eDRow("Grid Voltage(V)") = PoleDataGridTT.Rows(eDI).Cells("VoltageVGT").Value
        eDRow("Grid Voltage (%)") = PoleDataGridTT.Rows(eDI).Cells("VoltagePerGT").Value
        eDRow("Grid Drop (V)") = PoleDataGridTT.Rows(eDI).Cells("DropVGT").Value
        eDRow("Grid Drop (%)") = PoleDataGridTT.Rows(eDI).Cells("DropPerGT").Value
        eDRow("Remarks") = RemarksT.Text

    End Sub

End Class
