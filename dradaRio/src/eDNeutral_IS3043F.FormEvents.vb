' Event handlers for a Krypton form that sizes a protective earthing neutral conductor to IS 3043.
' On load it reads the neutral-current records from the shared project dataset, sets up the tabs
' and tooltips from the main form's settings, and fills the project fields and the saved
' calculations. It then hosts SCCurrentHG in the pop-up form and picks default combo entries,
' calling their commit handlers by hand so that dependent fields are filled before
' eDFormChangedEvents runs. Each toggle button swaps its image and heading, enables or disables a
' related input, then sets TextExtra to "*" and disables SavedTabT. FormClosing uses that "*" to
' decide whether to ask before closing, and records the outcome in Tag.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports Newtonsoft
Imports Newtonsoft.Json

Partial Public Class eDNeutral_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDNeutral_IS3043F_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The filter matches the column against the string 'True', and the matching rows are
        ' stored in a shared global for other code to read.
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Neutral Earthing Conductor Sizing IS:3043").Select("[Is Neutral Current]='True'")

        Me.Text = "dradaRio - Protective Earthing Neutral (PEN) Conductor Sizing (IS 3043:2018) (" + dradaRioProjectName + ")"
        eDL1.Text = "Neutral Current"
        eDL2.Text = "Short Circuit Clearing Time"

        ShortCircuitCurrentT.ButtonCustom.Visible = True
        ShortCircuitCurrentT.Focus()
        eDMainF.eDFlyOut.TargetControl = ShortCircuitCurrentT
        eDMainF.eDFlyTextHeader.Text = "Calculate Neutral Current"
        eDMainF.eDFlyTextBody.Text = "Press Calculation Button"
        ' The fly-out is anchored to the short-circuit current box and tells the user to press its
        ' calculation button.
        eDMainF.eDFlyOut.Show(ShortCircuitCurrentT)
        ' *********************************************************
        ' Set up Tabs for data entry, Input Project data, Tab 1
        ' ********************************************************* 
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False ' set saved tab to invisible
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False ' set retrieve tab to invisible
        Else
            SavedTabT.Visible = True ' set saved tab to visible
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If
        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        ' Runs after the default project name, designer, date and revision are placed in their
        ' fields.
        eDProjectCalculationRetrieve() ' Retrieves all previously saved information


        ' Any other setting leaves tab captions and images as the designer set them.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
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

        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' SavedTabT stays disabled after load even when it is visible; each toggle handler below
        ' disables it again on change.
        SavedTabT.Enabled = False

        ' *********************************************************                                                  
        ' When load Show the tool tips in Menu Items                                          
        ' ********************************************************* 
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        '*********************************************************
        'Sets text to Blank when form is loading
        '*********************************************************
        Me.Tag = ""
        ' Clearing both markers means any later "*" comes from an edit made after loading, which
        ' FormClosing then treats as unsaved.
        Me.TextExtra = ""

        ' *********************************************************                                                  
        ' sort the tables in the database in the order of Shape
        ' this connects to the datagridviewfilter control
        ' ********************************************************* 
        dradaRioLibraryDataSet.Tables("ES Earthing Data").DefaultView.Sort = "Conductor Shape, Cross Section Area (sq mm)"
        ' Called before the distinct conductor shapes are gathered, which fill PECShapeT in the
        ' sort order set just above.
        dradaRioLibraryTableClearFilter()
        dradaRioGetDistinctTableColumnData(PECShapeT, dradaRioLibraryDataSet.Tables("ES Earthing Data"), "Conductor Shape")

        ' The pop-up setup runs on every load, and += appends this caption to whatever title the
        ' pop-up already has.
        eDPopUpForm.Controls.Add(SCCurrentHG) ' add SCCurrentHG as a control to the eDPopUpForm
        eDPopUpForm.eDMaxB.Visible = False ' set max box to invisible
        SCCurrentHG.Dock = DockStyle.Fill ' add dock style so it fills the frame.
        eDPopUpForm.Text += "Transformer Neutral Current Calculations" ' add text to the title bar
        eDPopUpForm.Size = New Size(550, 200) ' set size of the pop-up form
        eDPopUpForm.MaximizeBox = False ' set max box to invisible 
        eDPopUpForm.FormBorderStyle = FormBorderStyle.FixedSingle ' set the border

        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the handlers
        ' below are called directly to fill dependent fields from these defaults.
        OperatingAreaT.SelectedIndex = 1
        MethodOfInstallationT.SelectedIndex = 0
        TypeofJointT.SelectedIndex = 0
        PECShapeT.SelectedIndex = 0
        NeutralLoadOnT.SelectedIndex = 1
        PECMaterialT.SelectedIndex = 0

        Call OperatingAreaT_SelectionChangeCommitted(sender, e)
        Call PECMaterialT_SelectionChangeCommitted(sender, e)
        Call InsulatingMaterialT_SelectionChangeCommitted(sender, e)
        Call MethodOfinstallationT_SelectionChangeCommitted(sender, e)

        ' Index 2 requires at least three distinct conductor shapes in the library table, or
        ' setting it throws.
        PECShapeT.SelectedIndex = 2
        Call PECShapeT_SelectionChangeCommitted(sender, e)
        '*****************************
        eDFormChangedEvents()
        Me.Focus()

    End Sub
    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub
    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' The help topic is the form's Name plus ".htm", inside the support .chm in the default
        ' project directory; sender is late-bound to reach its owner.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub
    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Handle the KeyPress event and close the form.
        If e.KeyChar = ChrW(Keys.Escape) Then Me.Close()
    End Sub
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' ResultB is shown only on the input tab; a page with any other name leaves its visibility
        ' unchanged.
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
    Private Sub eDNeutral_IS3043F_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A "*" means unsaved edits, so the user is asked. Yes closes and tags the form "Close
        ' Without Saving"; No cancels the close and tags it "Wait for Saving".
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no pending edits, an earlier "Data Modified" tag is reported as "Modified", and
            ' any other tag as "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub
    Private Sub eDAutoCB_Click(sender As Object, e As EventArgs) Handles eDAutoB.Click
        ' In the unchecked state the tick image is shown, the manual size box PECSizeTT is
        ' disabled and the heading reads AUTO; the checked state enables manual entry.
        If eDAutoB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDAutoB.Image = eDMainF.eDCheckImageList.Images.Item("eDTick-Right.ico")
            PECSizeTT.Enabled = False
            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Else
            eDAutoB.Image = eDMainF.eDCheckImageList.Images.Item("eDTick-Wrong.ico")
            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (MANUAL)"
            PECSizeTT.Enabled = True
        End If
        ' Any toggle counts as an unsaved edit, which is picked up by FormClosing.
        SavedTabT.Enabled = False
        Me.TextExtra = "*"
    End Sub
    Private Sub eDPhaseConductor_Click(sender As Object, e As EventArgs) Handles eDPhaseConductorB.Click
        ' Unchecked means the PEC and phase material are the same, which enables the phase
        ' cross-section input; checked disables it.
        If eDPhaseConductorB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDPhaseConductorB.Image = eDMainF.eDCheckImageList.Images.Item("eDTick-Right.ico")
            PhaseConductorConditionG.ValuesPrimary.Heading = "PEC Material = Phase Material"
            PhaseConductorCossSectionT.Enabled = True
        Else
            eDPhaseConductorB.Image = eDMainF.eDCheckImageList.Images.Item("eDTick-Wrong.ico")
            PhaseConductorConditionG.ValuesPrimary.Heading = "PEC Material ≠ Phase Material"
            PhaseConductorCossSectionT.Enabled = False
        End If
        SavedTabT.Enabled = False
        Me.TextExtra = "*"
    End Sub
    Private Sub eDCorrosionProtection_Click(sender As Object, e As EventArgs) Handles eDCorrosionProtectionB.Click
        ' Unchecked means the conductor is protected against corrosion, so no corrosion allowance
        ' is entered; checked enables the allowance box.
        If eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDCorrosionProtectionB.Image = eDMainF.eDCheckImageList.Images.Item("eDTick-Right.ico")
            CorrosionConditionG.ValuesPrimary.Heading = "PEC Protected Against Corrosion"
            CorrosionAllowanceT.Enabled = False
        Else
            eDCorrosionProtectionB.Image = eDMainF.eDCheckImageList.Images.Item("eDTick-Wrong.ico")
            CorrosionConditionG.ValuesPrimary.Heading = "PEC Not Protected Against Corrosion"
            CorrosionAllowanceT.Enabled = True
        End If
        SavedTabT.Enabled = False
        Me.TextExtra = "*"
    End Sub
End Class
