' Drives the large-motor starting voltage-drop form: it sets up the tabs and the transformer and
' cable picker popups, tracks unsaved edits, runs the calculation and copies inputs and results
' into a data row. On load it fills the fields through eDProjectCalculationRetrieve and only then
' attaches change handlers, so any later edit on the input tab goes through eDFormChanged. That
' marks the form dirty with TextExtra "*" and disables the results and saved tabs until
' ResultB_Click runs again. The calculation checks transformer size, then steps the motor terminal
' voltage upward until the limits are met. FormClosing reads TextExtra and Tag to decide whether
' to ask before closing.
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar

Partial Public Class eDMotorStartingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDMotorStartingF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Large Motor Starting Voltage Drop Calculation" + " (" + dradaRioProjectName + ")"

        ' When opened as a tools shortcut, the saved and retrieve tabs are hidden and a direct
        ' save button is shown; otherwise the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            Me.SavedTabT.Visible = False
            Me.eDSaveProject.Visible = True
            Me.RetrieveTabT.Visible = False
        Else
            Me.SavedTabT.Visible = True
            Me.eDSaveProject.Visible = False
            Me.RetrieveTabT.Visible = True
        End If

        eDTabControl.SelectedIndex = 0

        Me.ProjectNameT.Text = dradaRioProjectName
        Me.DesignByT.Text = eDMainF.eDSBUser.Text
        ' Date.Today is turned into text here using the current culture, and
        ' eDSaveProjectParameters later stores this text as it stands.
        Me.RevisionDateT.Text = Date.Today
        Me.RevisionNoT.SelectedIndex = 0

        ' Fields are filled before eDFormChangedEvents attaches its handlers, so values set here
        ' do not mark the form as modified.
        eDProjectCalculationRetrieve()

        ' The main form's display mode decides whether tabs show only icons or only their tooltip
        ' text; any other mode leaves the designer settings unchanged.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            Me.InputTabT.Text = ""
            Me.RetrieveTabT.Text = ""
            Me.ResultsTabT.Text = ""
            Me.SavedTabT.Text = ""
            Me.ResultB.Text = ""

            Me.InputTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Input.ico")
            Me.RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Retrieve.ico")
            Me.ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Output.ico")
            Me.SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Save.ico")
            Me.ResultB.Image = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            Me.InputTabT.Text = Me.InputTabT.ToolTipBody
            Me.RetrieveTabT.Text = Me.RetrieveTabT.ToolTipBody
            Me.ResultsTabT.Text = Me.ResultsTabT.ToolTipBody
            Me.SavedTabT.Text = Me.SavedTabT.ToolTipBody
            Me.ResultB.Text = Me.ResultB.ToolTipBody
            Me.InputTabT.ImageSmall = Nothing
            Me.RetrieveTabT.ImageSmall = Nothing
            Me.ResultsTabT.ImageSmall = Nothing
            Me.SavedTabT.ImageSmall = Nothing
            Me.ResultB.Image = Nothing
        End If

        Me.SavedDataGridT.Columns.Item("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' Results and saved tabs stay disabled until a calculation succeeds.
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            Me.eDSuperTooltip.Enabled = True
        Else
            Me.eDSuperTooltip.Enabled = False
        End If

        ' Clears the modified flags after retrieval, so a freshly loaded form closes without a
        ' save prompt.
        Me.Tag = ""
        MyBase.TextExtra = ""

        eDFormChangedEvents()

        dradaRioLibraryTableClearFilter()

        '************************SETUP TRANSFORMER PARAMETERS*********************************************
        Me.eDTransformerPopUpF.Controls.Add(Me.TransformerGrid)
        ' The grid is moved into the popup and fills it; the popup title is appended to rather
        ' than replaced.
        Me.TransformerGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTransformerPopUpF.Text = Me.eDTransformerPopUpF.Text + "Select Transformer Configurations"
        Me.eDTransformerPopUpF.eDMaxB.Visible = False
        Me.eDTransformerPopUpF.eDFilterB.Visible = True
        Me.eDTransformerPopUpF.eDSelectB.Visible = True
        Me.eDTransformerPopUpF.eDColumnsB.Visible = True
        AddHandler Me.eDTransformerPopUpF.eDFilterB.Click, AddressOf Me.eDTRClearFilterB_Click
        AddHandler Me.eDTransformerPopUpF.eDSelectB.Click, AddressOf Me.eDTRSelectB_Click

        AddHandler Me.eDTransformerPopUpF.eDColumnNameCM.ItemClicked, AddressOf eDTRItemChecked
        ' Binds the transformer grid to the library's distribution transformer table, then builds
        ' the column show/hide menu from the same table name.
        dradaRioDataGridViewSetup(Me.TransformerGrid, dradaRioLibraryDataSet.Tables("Transformer Data Distribution"))

        dradaRioAddColumnName(Me.TransformerGrid, Me.eDTransformerPopUpF.eDColumnNameCM, "Transformer Data Distribution")

        ' Both grids share one row-header painter.
        AddHandler Me.TransformerGrid.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo
        '*********************************************************************************************
        '************************SETUP CABLE PARAMETERS*********************************************
        Me.eDCablePopUpF.Controls.Add(Me.CableGrid)
        Me.CableGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDCablePopUpF.Text = Me.eDCablePopUpF.Text + "Select Cable Configurations"
        Me.eDCablePopUpF.eDMaxB.Visible = False
        Me.eDCablePopUpF.eDFilterB.Visible = True
        Me.eDCablePopUpF.eDSelectB.Visible = True
        Me.eDCablePopUpF.eDColumnsB.Visible = True
        AddHandler Me.eDCablePopUpF.eDFilterB.Click, AddressOf Me.eDCableClearFilterB_Click
        AddHandler Me.eDCablePopUpF.eDSelectB.Click, AddressOf Me.eDCableSelectB_Click

        AddHandler Me.eDCablePopUpF.eDColumnNameCM.ItemClicked, AddressOf eDCableItemChecked

        AddHandler Me.CableGrid.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo

        Me.Focus()

    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click

        If eDSuperToolTipB.Checked = 1 Then
            Me.eDSuperTooltip.Enabled = True
        Else
            Me.eDSuperTooltip.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The clicked item's text is used as the column name, so menu labels must match the grid's
    ''' column names exactly; a checked item hides its column and an unchecked one shows it.
    ''' </summary>
    Private Sub eDTRItemChecked(ByVal Sender As Object, ByVal e As ToolStripItemClickedEventArgs)
        Dim menuitem As ToolStripMenuItem = e.ClickedItem
        If menuitem.Checked Then
            Me.TransformerGrid.Columns.Item(menuitem.Text).Visible = False
        Else
            Me.TransformerGrid.Columns.Item(menuitem.Text).Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Works the same way as eDTRItemChecked, but for the cable grid's columns.
    ''' </summary>
    Private Sub eDCableItemChecked(ByVal Sender As Object, ByVal e As ToolStripItemClickedEventArgs)
        Dim menuitem As ToolStripMenuItem = e.ClickedItem
        If menuitem.Checked Then
            Me.CableGrid.Columns.Item(menuitem.Text).Visible = False
        Else
            Me.CableGrid.Columns.Item(menuitem.Text).Visible = True
        End If
    End Sub
    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project folder at the topic named after this
        ' form's Name plus ".htm".
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir + "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name + ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes the form through the normal path, so FormClosing still asks about unsaved
        ' changes.
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The calculate button is shown only on the input page; eDFormChanged also re-shows it after
    ''' any edit.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            Me.ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            Me.ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            Me.ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            Me.ResultB.Visible = False
        End If
    End Sub

    Private Sub eDMotorStartingF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' A "*" in TextExtra means edits or a calculation have not been saved. Answering Yes
        ' closes and records "Close Without Saving" in Tag; any other answer cancels the close and
        ' records "Wait for Saving".
        If MyBase.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With nothing pending, Tag is set to "Modified" or "Not Modified" according to
            ' whether it held "Data Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any of the six inputs copies all six values into their mirror fields, so the mirrors always
    ''' match the inputs together; the kVA mirror is set through Text rather than Value.
    ''' </summary>
    Private Sub TRkVAT_ValueChanged(sender As Object, e As EventArgs) Handles TRkVAT.ValueChanged, CableLT.ValueChanged, CableSizeT.ValueChanged, TRBaseLoadT.ValueChanged, MotorkWT.ValueChanged, MotorRatedVT.ValueChanged
        Me.TRkVATT.Text = Me.TRkVAT.Value
        Me.TRBaseLoadTT.Value = Me.TRBaseLoadT.Value
        Me.MotorRatedVTT.Value = Me.MotorRatedVT.Value
        Me.MotorkWTT.Value = Me.MotorkWT.Value
        Me.CableSizeTT.Value = Me.CableSizeT.Value
        Me.CableLTT.Value = Me.CableLT.Value
    End Sub
    Private Sub eDFormChangedEvents()
        ' Each control type gets its own change event; types not listed here never mark the form
        ' as changed. The combo box uses SelectionChangeCommitted, which fires for user picks but
        ' not for values set in code.
        For Each InputTabControl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf InputTabControl Is CheckBox Then
                AddHandler CType(InputTabControl, CheckBox).CheckedChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf InputTabControl Is RadioButton Then
                AddHandler CType(InputTabControl, RadioButton).CheckedChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf InputTabControl Is TextBox Then
                AddHandler CType(InputTabControl, TextBox).TextChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf InputTabControl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(InputTabControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf InputTabControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(InputTabControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf Me.eDFormChanged
            End If
        Next
    End Sub
    ''' <summary>
    ''' Any input edit makes earlier results stale, so both tabs that show them are disabled until
    ''' the next calculation.
    ''' </summary>
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Not Me.ResultB.Visible Then Me.ResultB.Visible = True
        MyBase.TextExtra = "*"
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        Dim eDVoltagei As Double
        Me.SavedTabT.Enabled = False
        Me.ResultsTabT.Enabled = False

        ' Stops before any arithmetic if a listed parameter is empty, so the divisions below do
        ' not see blank inputs.
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed",
                                    New Control() {Me.TypeofMotorT,
                                     Me.TRkVAT,
                                     Me.TRImpT,
                                     Me.MotorStPFT,
                                     Me.CableSizeT,
                                     Me.CableResiT,
                                     Me.CableReactT,
                                     Me.MotorRatedVT,
                                     Me.MotorTVoltPhTT,
                                     Me.MotorTerminalVLimitT,
                                     Me.MotorFLPFT,
                                     Me.MotorkWT,
                                     Me.MotorEffT,
                                     Me.CableLT,
                                     Me.MotorInrushAmpT,
                                     Me.SourceSCMVAT,
                                     Me.BusbarVLimitT,
                                     Me.TRBaseLoadT}) Then Exit Sub

        ' Rated voltage is a line value; dividing by root 3 gives the phase value, e.g. 11 gives
        ' 6.351.
        Me.BusbarRatedVphTT.Value = Me.MotorRatedVT.Value / Math.Sqrt(3)
        ' Full-load current is kVA over root 3 times rated voltage, e.g. 2000 / (1.732 × 11) ≈
        ' 105.
        Me.TRFLAmpTT.Value = Me.TRkVAT.Value / (Math.Sqrt(3) * Me.MotorRatedVT.Value)
        ' Efficiency is a percentage, so it is divided by 100, e.g. 1000 kW at 11, PF 0.85 and 95%
        ' gives 1000 / (19.05 × 0.85 × 0.95) ≈ 65.0.
        Me.MotorFLAmpTT.Value = Me.MotorkWT.Value / (Math.Sqrt(3) * Me.MotorRatedVT.Value * Me.MotorFLPFT.Value * (Me.MotorEffT.Value / 100))
        ' Per-length values are multiplied by length and divided by 1000, e.g. 0.1 × 500 / 1000 =
        ' 0.05.
        Me.CableResiTotalTT.Value = Me.CableResiT.Value * Me.CableLT.Value / 1000
        Me.CableReactTotalTT.Value = Me.CableReactT.Value * Me.CableLT.Value / 1000
        ' Connected load is each kW divided by its PF, summed, e.g. 800/0.8 + 1000/0.85 ≈ 2176,
        ' which fails against a 2000 rating.
        Me.TRConnLoadTT.Value = (Me.TRBaseLoadT.Value / Me.TRBaseLoadPFT.Value) + (Me.MotorkWT.Value / Me.MotorFLPFT.Value)
        ' Percent impedance times voltage squared over kVA/1000, e.g. 0.06 × 121 / 2 = 3.63.
        Me.TRImpOhmTT.Value = ((Me.TRImpT.Value / 100) * Me.MotorRatedVT.Value ^ 2) / (Me.TRkVAT.Value / 1000)
        ' Voltage squared over the source short-circuit MVA, e.g. 121 / 250 = 0.484; it is added
        ' to the transformer value below.
        Me.MotorImpOhmTT.Value = (Me.MotorRatedVT.Value ^ 2) / (Me.SourceSCMVAT.Value)
        ' Base-load current is scaled by 100/90, e.g. 800 / (1.732 × 11 × 0.8) ≈ 52.5 becomes ≈
        ' 58.3.
        Me.TRBaseLoadFLAmpTT.Value = Me.TRBaseLoadT.Value / (Math.Sqrt(3) * Me.MotorRatedVT.Value * Me.TRBaseLoadPFT.Value) * 100 / 90
        Me.TotalImpOhmTT.Value = Me.TRImpOhmTT.Value + Me.MotorImpOhmTT.Value

        ' An inadequate transformer skips the voltage sweep, so the voltage results and tick
        ' images keep whatever values they already held.
        If Me.TRConnLoadTT.Value < Me.TRkVAT.Value Then
            Me.TrSizecheckTT.WatermarkText = "Transformer Rating is Adequate"
        Else
            Me.TrSizecheckTT.WatermarkText = "Transformer Rating is Not Adequate"
            GoTo eDShowResults
        End If

        ' Steps the motor terminal phase voltage in 1-unit increments from 0 up to rated phase
        ' voltage × 1000; the upper bound is taken once at loop start.
        For eDVoltagei = 0 To (Me.BusbarRatedVphTT.Value * 1000)
            Me.MotorTVoltPhTT.Value = eDVoltagei / 1000
            ' Starting current is modelled as inrush multiple × full-load current × V / rated
            ' phase value, so it grows with the trial voltage. The final term, TRBaseLoadFLAmpTT
            ' minus the unscaled base current, equals one ninth of that current, e.g. 58.3 − 52.5
            ' ≈ 5.8.
            Me.BusbarVBeforeMotorStartTT.Value = Math.Sqrt(((eDVoltagei * Me.MotorFLPFT.Value + Me.MotorInrushAmpT.Value *
                                                              Me.MotorFLAmpTT.Value * eDVoltagei * Me.CableResiTotalTT.Value /
                                                              (Me.BusbarRatedVphTT.Value * 1000)) ^ 2 +
                                                             ((eDVoltagei * Me.MotorFLPFSINT.Value + Me.MotorInrushAmpT.Value *
                                                              Me.MotorFLAmpTT.Value * eDVoltagei * (Me.CableReactTotalTT.Value + Me.TotalImpOhmTT.Value) /
                                                              (Me.BusbarRatedVphTT.Value * 1000) +
                                                              Me.TotalImpOhmTT.Value * (Me.TRBaseLoadFLAmpTT.Value -
                                                             (Me.TRBaseLoadT.Value / (Math.Sqrt(3) * Me.MotorRatedVT.Value * Me.TRBaseLoadPFT.Value)))) ^ 2))) / 1000
            ' Busbar phase voltage is the trial voltage plus the drop across the cable only, as
            ' the magnitude of the in-phase and quadrature parts. It relies on MotorFLPFSINT being
            ' kept up to date by MotorFLPFT_ValueChanged.
            Me.BusbarVoltPhTT.Value = Math.Sqrt((eDVoltagei ^ 2) *
                                                                        (
                                                                         (Me.MotorFLPFT.Value + Me.MotorInrushAmpT.Value * Me.MotorFLAmpTT.Value *
                                                                         Me.CableResiTotalTT.Value / (Me.BusbarRatedVphTT.Value * 1000)) ^ 2 +
                                                                         (Me.MotorFLPFSINT.Value + Me.MotorInrushAmpT.Value * Me.MotorFLAmpTT.Value *
                                                                         Me.CableReactTotalTT.Value / (Me.BusbarRatedVphTT.Value * 1000)) ^ 2)) / 1000
            Me.MotorTVoltLineTT.Value = Math.Sqrt(3) * eDVoltagei / 1000
            ' Percent of rated phase voltage, e.g. 5000 against 6351 gives 78.7%, a 21.3% drop.
            Me.MotorTVoltPhPTT.Value = (eDVoltagei / (Me.BusbarRatedVphTT.Value * 1000)) * 100
            Me.MotorTVDPhPTT.Value = 100 - Me.MotorTVoltPhPTT.Value
            Me.BusbarVoltLineTT.Value = Math.Sqrt(3) * Me.BusbarVoltPhTT.Value
            Me.BusbarVoltPhPTT.Value = (Me.BusbarVoltPhTT.Value / Me.BusbarRatedVphTT.Value) * 100
            Me.BusbarVDPhPTT.Value = 100 - Me.BusbarVoltPhPTT.Value
            ' A negative drop means the computed voltage is above rated; that side is marked wrong
            ' and the sweep ends at once.
            If Me.MotorTVDPhPTT.Value < 0 Then
                Me.MotorStVoltL.Values.Image = eDImageList.Images("eDTick-Wrong.ico")
                GoTo eDShowResults
            ElseIf Me.BusbarVDPhPTT.Value < 0 Then
                Me.BusVoltL.Values.Image = eDImageList.Images("eDTick-Wrong.ico")
                GoTo eDShowResults
            ElseIf Me.MotorTVoltPhPTT.Value > Me.MotorTerminalVLimitT.Value And Me.BusbarVoltPhPTT.Value > Me.BusbarVLimitT.Value Then
                Me.MotorStVoltL.Values.Image = eDImageList.Images("eDTick-Right.ico")
                Me.BusVoltL.Values.Image = eDImageList.Images("eDTick-Right.ico")
                GoTo eDShowResults
            End If
        Next

        ' Reached only if the sweep ran to the end without stopping; the last step's values are
        ' then judged against each limit separately.
        If Me.MotorTVoltPhPTT.Value > Me.MotorTerminalVLimitT.Value Then
            Me.MotorStVoltL.Values.Image = eDImageList.Images("eDTick-Right.ico")
        Else
            Me.MotorStVoltL.Values.Image = eDImageList.Images("eDTick-Wrong.ico")
        End If


        If Me.BusbarVoltPhPTT.Value > Me.BusbarVLimitT.Value Then
            Me.BusVoltL.Values.Image = eDImageList.Images("eDTick-Right.ico")
        Else
            Me.BusVoltL.Values.Image = eDImageList.Images("eDTick-Wrong.ico")
        End If

' Every path ends here: the result tabs are enabled, the button is hidden, the form is marked
' unsaved so closing will prompt, and the page at index 1 is selected.
eDShowResults:
        Me.ResultsTabT.Enabled = True
        Me.SavedTabT.Enabled = True
        Me.ResultB.Visible = False
        MyBase.TextExtra = "*"
        Me.eDTabControl.SelectedIndex = 1
    End Sub

    Private Sub MotorFLPFT_ValueChanged(sender As Object, e As EventArgs) Handles MotorFLPFT.ValueChanged
        ' Sine of the power-factor angle, e.g. 0.85 gives √(1 − 0.7225) ≈ 0.527; a factor above 1
        ' gives NaN.
        Me.MotorFLPFSINT.Value = Math.Sqrt((1 - Me.MotorFLPFT.Value ^ 2))
    End Sub


    ''' <summary>
    ''' Writes inputs, derived values and sweep results into the supplied row by column name, so the
    ''' row's table must have every column used here.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)

        ' Stamps the row with the program's version number and date so saved results can be
        ' matched to the version that produced them.
        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate

        eDRow.Item("Project Name") = Me.ProjectNameT.Text
        eDRow.Item("Design ID") = Me.DesignIDT.Text
        eDRow.Item("Revision No") = Me.RevisionNoT.Text
        eDRow.Item("Revision Date") = Me.RevisionDateT.Text
        eDRow.Item("Design By") = Me.DesignByT.Text
        eDRow.Item("Equipment ID") = Me.EquipmentIDT.Text
        eDRow.Item("System S C Level") = Me.SourceSCMVAT.Value
        eDRow.Item("Bus voltage limit") = Me.BusbarVLimitT.Value
        eDRow.Item("Transformer rating") = Me.TRkVAT.Value
        eDRow.Item("Base load on Transformer") = Me.TRBaseLoadT.Value
        eDRow.Item("Transformer Impedance") = Me.TRImpT.Value
        eDRow.Item("Base load PF") = Me.TRBaseLoadPFT.Value
        If Me.HTLTCableT.Checked = 1 Then
            eDRow.Item("HTLTCable") = True
        Else
            eDRow.Item("HTLTCable") = False
        End If
        eDRow.Item("Cable Size") = Me.CableSizeT.Value
        eDRow.Item("Length") = Me.CableLT.Value
        eDRow.Item("Resistance") = Me.CableResiT.Value
        eDRow.Item("Reactance") = Me.CableReactT.Value
        eDRow.Item("Rated Voltage") = Me.MotorRatedVT.Value
        eDRow.Item("Motor kW") = Me.MotorkWT.Value
        eDRow.Item("Motor Type") = Me.TypeofMotorT.Text
        eDRow.Item("Starting PF") = Me.MotorStPFT.Value
        eDRow.Item("PF at FL") = Me.MotorFLPFT.Value
        eDRow.Item("SinThita") = Me.MotorFLPFSINT.Value
        eDRow.Item("Motor Terminal Voltage Limit") = Me.MotorTerminalVLimitT.Value
        eDRow.Item("Efficiency at FL") = Me.MotorEffT.Value
        eDRow.Item("Inrush current") = Me.MotorInrushAmpT.Value

        ' Derived values are copied as they stand from the result fields, so they reflect the last
        ' calculation, or earlier values if the sweep was skipped.
        eDRow.Item("Tr F L Current") = Me.TRFLAmpTT.Value
        eDRow.Item("Tr Base Load F L Current") = Me.TRBaseLoadFLAmpTT.Value
        eDRow.Item("Tr Connected load") = Me.TRConnLoadTT.Value
        eDRow.Item("Tr Impedance") = Me.TRImpOhmTT.Value
        eDRow.Item("Tr Busbar Rated Voltage/Ph") = Me.BusbarRatedVphTT.Value
        ' The adequacy verdict is kept as the watermark text rather than as a value.
        eDRow.Item("TrSizecheckTT") = Me.TrSizecheckTT.WatermarkText
        eDRow.Item("Cable Resistance") = Me.CableResiTotalTT.Value
        eDRow.Item("Cable Reactance") = Me.CableReactTotalTT.Value
        eDRow.Item("Motor F L Current") = Me.MotorFLAmpTT.Value
        eDRow.Item("Motor Impedance") = Me.MotorImpOhmTT.Value
        eDRow.Item("Total Impedance UpTo Motor (Source+TR)") = Me.TotalImpOhmTT.Value
        eDRow.Item("Busbar Voltage Before Motor Start") = Me.BusbarVBeforeMotorStartTT.Value

        eDRow.Item("Busbar Voltage Phase Voltage (kV)") = Me.BusbarVoltPhTT.Value
        eDRow.Item("Busbar Voltage Line Voltage (kV)") = Me.BusbarVoltLineTT.Value
        eDRow.Item("Busbar Voltage Voltage (%)") = Me.BusbarVoltPhPTT.Value
        eDRow.Item("Busbar Voltage Volt Drop (%)") = Me.BusbarVDPhPTT.Value

        eDRow.Item("Motor Terminal Voltage Phase Voltage (kV)") = Me.MotorTVoltPhTT.Value
        eDRow.Item("Motor Terminal Voltage Line Voltage (kV)") = Me.MotorTVoltLineTT.Value
        eDRow.Item("Motor Terminal Voltage Voltage (%)") = Me.MotorTVoltPhPTT.Value
        eDRow.Item("Motor Terminal Voltage Volt Drop (%)") = Me.MotorTVDPhPTT.Value

        eDRow.Item("Remarks") = Me.RemarksT.Text

    End Sub

End Class
