' Collects diesel generator set parameters on an input tab, works out hourly, monthly and yearly
' running costs and the cost per unit generated, and copies inputs and results to and from a
' DataRow by column name. Load lays out the tabs from main-form settings and fills project
' defaults, calls eDProjectCalculationRetrieve, and only then attaches change tracking. From that
' point any edit on the input tab sets TextExtra to "*" and locks the Results and Saved tabs until
' ResultB recalculates. FormClosing reads TextExtra and Tag to decide whether to ask before
' closing and which Tag value to leave behind. The save and open mappings mirror each other, so a
' column renamed in one must be renamed in the other.
Partial Public Class eDDGCostManagerF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Order matters here: every programmatic value set in this handler happens before
    ''' eDFormChangedEvents attaches the change handlers, so loading defaults does not mark the form
    ''' as modified.
    ''' </summary>
    Private Sub eDDGCostManagerF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - DG Cost Manager (" & dradaRioGlobals.dradaRioProjectName & ")"

        'Checking From Where This Form Has Been Started
        If My.Forms.eDMainF.AccessibleName = "Tools ShortCut" Then
            ' The main form's AccessibleName acts as a launch flag; when it is "Tools ShortCut"
            ' the Saved and Retrieve tabs are hidden and eDSaveProject is shown instead, otherwise
            ' the reverse.
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If

        'Selecting The First Tab
        eDTabControl.SelectedIndex = 0

        'Getting The Project Data
        ProjectNameT.Text = dradaRioProjectName
        ' The designer name is copied from the user shown in the main form's status bar.
        DesignByT.Text = My.Forms.eDMainF.eDSBUser.Text
        ' Date.Today is converted to text in the current culture's format, and the save routine
        ' stores this text as it stands.
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        ' Runs before change tracking is attached, so whatever it loads does not count as a user
        ' edit.
        eDProjectCalculationRetrieve()

        'seting the Image and Text Use In Tab Based On The User Selection
        If My.Forms.eDMainF.eDTabControlTextT.Text = "Icon" Then
            ' "Icon" mode clears captions and uses the main form's tab images; any value other
            ' than "Icon" or "Text" leaves the designer captions and images untouched.
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = My.Forms.eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf My.Forms.eDMainF.eDTabControlTextT.Text = "Text" Then
            ' "Text" mode reuses each control's tooltip body as its caption and removes the
            ' images.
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

        'Formating The GRID COLUMN
        SavedDataGridT.Columns.Item("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        'Disable Result Tab
        ResultsTabT.Enabled = False

        'Saved Disabled
        SavedTabT.Enabled = False

        'Checking the Tooltip Check Status
        If My.Forms.eDMainF.eDKRGBShowToolTip.Checked Then
            ' The form starts with the main form's global tooltip setting; eDSuperToolTipB can
            ' change it later for this form only.
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        'Setting The Duty Factor
        DGsetDutyT.SelectedIndex = 0

        'Set To Origional Form Calculation Pending
        Me.Tag = ""
        ' A blank Tag and blank TextExtra mean no pending edits, so closing straight away ends
        ' with Tag "Not Modified".
        Me.TextExtra = ""

        'Form Has Complete Load And User Change Value Occur Shall Be Tracked
        eDFormChangedEvents()

        'Set Focus On Form
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Turns the super tooltip on or off for this form according to the toggle button's checked
    ''' state.
    ''' </summary>
    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = 1 Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the support help file from the default project folder at a topic named after this
        ' form, e.g. "eDDGCostManagerF.htm"; the owner is read late-bound from the sender.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes the form through the normal Close path, so the unsaved-changes prompt in
        ' FormClosing still applies.
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only on the input page; a page with any other name leaves
        ' its visibility as it is.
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

    Private Sub eDDGCostManagerF_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' TextExtra is "*" after any edit and also after a successful calculation, so results that
        ' have been calculated but not saved still trigger the prompt. Answering Yes lets the
        ' close continue with Tag "Close Without Saving". Any other answer cancels the close and
        ' sets Tag "Wait for Saving".
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no unsaved marker, a Tag of "Data Modified" is reported as "Modified" and any
            ' other Tag as "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Widens the drop-down list to fit its longest item. For example, a DropDownWidth of 100 with
    ''' items measuring 80 and 130, and more items than MaxDropDownItems with a 17 pixel scroll bar,
    ''' becomes 147. The width never shrinks below its current value.
    ''' </summary>
    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles DGsetDutyT.DropDown
        dradaRioComboBox = CType(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font
        ' Room for the scroll bar is added only when the list holds more items than it can show
        ' without scrolling.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)

        For index As Integer = 0 To dradaRioComboBox.Items.Count - 1
            ' MeasureString returns a fractional width, which CInt rounds to whole pixels before
            ' the scroll bar allowance is added.
            dradaRioComboNewWidth = CInt((dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(index).ToString(), dradaRioComboFont).Width)) + dradaRioComboVScrollWidth
            If (dradaRioComboWdth < dradaRioComboNewWidth) Then
                dradaRioComboWdth = dradaRioComboNewWidth
            End If
        Next

        ' The Graphics object from CreateGraphics is disposed here because it is created again on
        ' every drop-down.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = CInt(dradaRioComboWdth)
    End Sub

    ''' <summary>
    ''' Attaches eDFormChanged to the change event that fits each control type returned for
    ''' InputTabT. Controls of other types are not tracked. Combo boxes use
    ''' SelectionChangeCommitted, so only a selection the user commits counts. Running this a second
    ''' time would attach the handlers twice.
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
    ''' Any input change makes the shown results stale: it marks the form unsaved, locks the Results
    ''' and Saved tabs, and brings back the calculate button in case it was hidden.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If
        Me.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    ''' <summary>
    ''' Both output tabs stay locked unless every listed input passes the validity check; if the
    ''' check fails, nothing is calculated and the old results stay locked.
    ''' </summary>
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        'Disable Save Tab
        SavedTabT.Enabled = False

        'Disable Result Tab
        ResultsTabT.Enabled = False

        'Checking for Valid User Input
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", SumpcapacityT, SpFuelConsumptionT, ServiceperiodT, LubOilCostT, ManDayCostT, FanHpT, EngineModelT, EngineMakeT, DieselCostT, DGSetModelT, DGsetDutyT, DGSetCapacitykWeT, DGSetCapacitykVAT, AvgOpHoursperyearT, AverageOperatingLoadT, AvgConsumrableCostT, AlternatorEfficiencyT) Then

            'Calculating Unit Generated / Hour
            If DGsetDutyT.Text = "Prime" Then
                ' Prime duty uses the full loaded output and any other duty takes 88% of it. For
                ' example, 500 kWe at 75% load gives 375 per hour for Prime and 330 otherwise.
                UnitGeneratedPerHourTT.Value = DGSetCapacitykWeT.Value * AverageOperatingLoadT.Value / 100
            Else
                UnitGeneratedPerHourTT.Value = DGSetCapacitykWeT.Value * AverageOperatingLoadT.Value / 100 * 0.88
            End If
            ' Yearly units are hourly units times operating hours per year, e.g. 375 × 2000 =
            ' 750000.
            UnitGeneratedPerYearTT.Value = UnitGeneratedPerHourTT.Value * AvgOpHoursperyearT.Value
            ' Electrical output is divided by the alternator efficiency percentage, divided by
            ' 0.746, and the fan HP is added before scaling by specific fuel consumption over 840.
            ' For example, 375 at 93% gives 403.2, then 540.5, plus a 10 HP fan gives 550.5, and
            ' with a consumption of 160 that is 88080 / 840 ≈ 104.9 per hour.
            PerHourDieselCosnumptionTT.Value = (UnitGeneratedPerHourTT.Value / AlternatorEfficiencyT.Value * 100 / 0.746 + FanHpT.Value) * SpFuelConsumptionT.Value / 840
            ' Continuing the example, 375 / 104.9 ≈ 3.57 units per litre of diesel.
            UnitGeneratedPerLtrDieselTT.Value = UnitGeneratedPerHourTT.Value / PerHourDieselCosnumptionTT.Value
            PerHourDieselCostTT.Value = PerHourDieselCosnumptionTT.Value * DieselCostT.Value
            ' The cost of one full sump refill is spread over the hours between services, e.g. 50
            ' × 200 / 250 = 40 per hour.
            PerHourLubOilCostTT.Value = SumpcapacityT.Value * LubOilCostT.Value / ServiceperiodT.Value
            ' Consumables and labour for one service are spread over the same service period, in
            ' the same way as the lubricating oil.
            PerHourServiceCostTT.Value = (AvgConsumrableCostT.Value + ManDayCostT.Value) / ServiceperiodT.Value
            ' Monthly figures are the yearly operating hours divided evenly across 12 months; the
            ' yearly figures below use the full yearly hours.
            PerMonthDieselCosnumptionTT.Value = PerHourDieselCosnumptionTT.Value * AvgOpHoursperyearT.Value / 12
            PerMonthDieselCostTT.Value = PerMonthDieselCosnumptionTT.Value * DieselCostT.Value
            PerMonthLubOilCostTT.Value = PerHourLubOilCostTT.Value * (AvgOpHoursperyearT.Value / 12)
            PerMonthServiceCostTT.Value = PerHourServiceCostTT.Value * (AvgOpHoursperyearT.Value / 12)
            PerYearDieselCosnumptionTT.Value = PerHourDieselCosnumptionTT.Value * AvgOpHoursperyearT.Value
            PerYearDieselCostTT.Value = PerYearDieselCosnumptionTT.Value * DieselCostT.Value
            PerYearLubOilCostTT.Value = PerHourLubOilCostTT.Value * AvgOpHoursperyearT.Value
            PerYearServiceCostTT.Value = PerHourServiceCostTT.Value * AvgOpHoursperyearT.Value
            ' Each period total adds diesel, lubricating oil and service costs for that period
            ' only.
            PerYearTotalAverageOpCostTT.Value = PerYearDieselCostTT.Value + PerYearLubOilCostTT.Value + PerYearServiceCostTT.Value
            PerMonthTotalAverageOpCostTT.Value = PerMonthDieselCostTT.Value + PerMonthLubOilCostTT.Value + PerMonthServiceCostTT.Value
            PerHourTotalAverageOpCostTT.Value = PerHourDieselCostTT.Value + PerHourLubOilCostTT.Value + PerHourServiceCostTT.Value
            ' Cost per unit is the hourly total divided by hourly units generated, and so does not
            ' depend on operating hours.
            OperatingCostPerUnitTT.Value = PerHourTotalAverageOpCostTT.Value / UnitGeneratedPerHourTT.Value
            ' New results count as unsaved, so closing now will prompt. The output tabs are
            ' unlocked and the tab control moves to page index 1.
            Me.TextExtra = "*"
            ResultsTabT.Enabled = True
            SavedTabT.Enabled = True
            eDTabControl.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Writes the version stamp, every input and every result into the row by exact column name.
    ''' The names must match the table schema letter for letter, including spellings such as
    ''' "Cosnumption" and the double space in "Operating Cost  / Unit". Revision Date is stored as
    ''' the text shown in the control.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        eDRow.Item("VNo") = dradaRioVersionNo
        eDRow.Item("VDate") = dradaRioVersionDate
        eDRow.Item("Project Name") = ProjectNameT.Text
        eDRow.Item("Design ID") = DesignIDT.Text
        eDRow.Item("Revision No") = RevisionNoT.Text
        eDRow.Item("Revision Date") = RevisionDateT.Text
        eDRow.Item("Design By") = DesignByT.Text
        eDRow.Item("Equipment ID") = EquipmentIDT.Text
        eDRow.Item("DG Set Model") = DGSetModelT.Text
        eDRow.Item("Engine Make") = EngineMakeT.Text
        eDRow.Item("Engine Model") = EngineModelT.Text
        eDRow.Item("DG Set Capacity (kVA)") = DGSetCapacitykVAT.Value
        eDRow.Item("DG Set Capacity (kWe)") = DGSetCapacitykWeT.Value
        eDRow.Item("DG set Duty") = DGsetDutyT.Text
        eDRow.Item("Sp Fuel Consumption") = SpFuelConsumptionT.Value
        eDRow.Item("Average Operating Load") = AverageOperatingLoadT.Value
        eDRow.Item("Alternator Efficiency") = AlternatorEfficiencyT.Value
        eDRow.Item("Diesel Cost (Rs/Ltr)") = DieselCostT.Value
        eDRow.Item("Average Op Hours / Year") = AvgOpHoursperyearT.Value
        eDRow.Item("Fan HP (Radiator Type)") = FanHpT.Value
        eDRow.Item("Service Period (Every)") = ServiceperiodT.Value
        eDRow.Item("Lub Oil Cost (Rs/Ltr)") = LubOilCostT.Value
        eDRow.Item("Man-Day Cost/Service") = ManDayCostT.Value
        eDRow.Item("Lub Oil Sump Capacity") = SumpcapacityT.Value
        eDRow.Item("Average Cosummable Cost") = AvgConsumrableCostT.Value
        eDRow.Item("Unit Generated / Hour (kWH)") = UnitGeneratedPerHourTT.Value
        eDRow.Item("Unit Generated / Year (kWH)") = UnitGeneratedPerYearTT.Value
        eDRow.Item("Unit Generated / Ltr of Diesel") = UnitGeneratedPerLtrDieselTT.Value
        eDRow.Item("Per Hour Diesel Cosnumption (Ltr)") = PerHourDieselCosnumptionTT.Value
        eDRow.Item("Per Hour Cost of Diesel (Rs)") = PerHourDieselCostTT.Value
        eDRow.Item("Per Hour Lub Oil Cost (Rs)") = PerHourLubOilCostTT.Value
        eDRow.Item("Per Hour Service Cost (Rs)") = PerHourServiceCostTT.Value
        eDRow.Item("Per Hour Total Average Op Cost (Rs)") = PerHourTotalAverageOpCostTT.Value
        eDRow.Item("Per Month Diesel Cosnumption (Ltr)") = PerMonthDieselCosnumptionTT.Value
        eDRow.Item("Per Month Cost of Diesel (Rs)") = PerMonthDieselCostTT.Value
        eDRow.Item("Per Month Lub Oil Cost (Rs)") = PerMonthLubOilCostTT.Value
        eDRow.Item("Per Month Service Cost (Rs)") = PerMonthServiceCostTT.Value
        eDRow.Item("Per Month Total Average Op Cost (Rs)") = PerMonthTotalAverageOpCostTT.Value
        eDRow.Item("Per Year Diesel Cosnumption (Ltr)") = PerYearDieselCosnumptionTT.Value
        eDRow.Item("Per Year Cost of Diesel (Rs)") = PerYearDieselCostTT.Value
        eDRow.Item("Per Year Lub Oil Cost (Rs)") = PerYearLubOilCostTT.Value
        eDRow.Item("Per Year Service Cost (Rs)") = PerYearServiceCostTT.Value
        eDRow.Item("Per Year Total Average Op Cost (Rs)") = PerYearTotalAverageOpCostTT.Value
        eDRow.Item("Operating Cost  / Unit") = OperatingCostPerUnitTT.Value
        eDRow.Item("Remarks") = RemarksT.Text
    End Sub

    ''' <summary>
    ''' Reverses eDSaveProjectParameters using the same column names, relying on implicit conversion
    ''' from the row values. VNo and VDate are not read back. Only Remarks is checked for a null
    ''' value, so the other columns are expected to hold values. If this runs after change tracking
    ''' is attached, any tracked control whose change event fires on assignment will mark the form
    ''' unsaved.
    ''' </summary>
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ProjectNameT.Text = eDRow.Item("Project Name")
        DesignIDT.Text = eDRow.Item("Design ID")
        RevisionNoT.Text = eDRow.Item("Revision No")
        RevisionDateT.Text = eDRow.Item("Revision Date")
        DesignByT.Text = eDRow.Item("Design By")
        EquipmentIDT.Text = eDRow.Item("Equipment ID")
        DGSetModelT.Text = eDRow.Item("DG Set Model")
        EngineMakeT.Text = eDRow.Item("Engine Make")
        EngineModelT.Text = eDRow.Item("Engine Model")
        DGSetCapacitykWeT.Value = eDRow.Item("DG Set Capacity (kWe)")
        DGSetCapacitykVAT.Value = eDRow.Item("DG Set Capacity (kVA)")
        ' Duty is restored as text, so a saved value that is not in the combo list can still show
        ' and is then used by the Prime test at the next calculation.
        DGsetDutyT.Text = eDRow.Item("DG set Duty")
        SpFuelConsumptionT.Value = eDRow.Item("Sp Fuel Consumption")
        AverageOperatingLoadT.Value = eDRow.Item("Average Operating Load")
        AlternatorEfficiencyT.Value = eDRow.Item("Alternator Efficiency")
        DieselCostT.Value = eDRow.Item("Diesel Cost (Rs/Ltr)")
        AvgOpHoursperyearT.Value = eDRow.Item("Average Op Hours / Year")
        FanHpT.Value = eDRow.Item("Fan HP (Radiator Type)")
        ServiceperiodT.Value = eDRow.Item("Service Period (Every)")
        LubOilCostT.Value = eDRow.Item("Lub Oil Cost (Rs/Ltr)")
        ManDayCostT.Value = eDRow.Item("Man-Day Cost/Service")
        SumpcapacityT.Value = eDRow.Item("Lub Oil Sump Capacity")
        AvgConsumrableCostT.Value = eDRow.Item("Average Cosummable Cost")
        UnitGeneratedPerHourTT.Value = eDRow.Item("Unit Generated / Hour (kWH)")
        UnitGeneratedPerYearTT.Value = eDRow.Item("Unit Generated / Year (kWH)")
        UnitGeneratedPerLtrDieselTT.Value = eDRow.Item("Unit Generated / Ltr of Diesel")
        PerHourDieselCosnumptionTT.Value = eDRow.Item("Per Hour Diesel Cosnumption (Ltr)")
        PerHourDieselCostTT.Value = eDRow.Item("Per Hour Cost of Diesel (Rs)")
        PerHourLubOilCostTT.Value = eDRow.Item("Per Hour Lub Oil Cost (Rs)")
        PerHourServiceCostTT.Value = eDRow.Item("Per Hour Service Cost (Rs)")
        PerHourTotalAverageOpCostTT.Value = eDRow.Item("Per Hour Total Average Op Cost (Rs)")
        PerMonthDieselCosnumptionTT.Value = eDRow.Item("Per Month Diesel Cosnumption (Ltr)")
        PerMonthDieselCostTT.Value = eDRow.Item("Per Month Cost of Diesel (Rs)")
        PerMonthLubOilCostTT.Value = eDRow.Item("Per Month Lub Oil Cost (Rs)")
        PerMonthServiceCostTT.Value = eDRow.Item("Per Month Service Cost (Rs)")
        PerMonthTotalAverageOpCostTT.Value = eDRow.Item("Per Month Total Average Op Cost (Rs)")
        PerYearDieselCosnumptionTT.Value = eDRow.Item("Per Year Diesel Cosnumption (Ltr)")
        PerYearDieselCostTT.Value = eDRow.Item("Per Year Cost of Diesel (Rs)")
        PerYearLubOilCostTT.Value = eDRow.Item("Per Year Lub Oil Cost (Rs)")
        PerYearServiceCostTT.Value = eDRow.Item("Per Year Service Cost (Rs)")
        PerYearTotalAverageOpCostTT.Value = eDRow.Item("Per Year Total Average Op Cost (Rs)")
        OperatingCostPerUnitTT.Value = eDRow.Item("Operating Cost  / Unit")
        ' The empty Then branch keeps whatever RemarksT already holds when the stored remark is
        ' null.
        If IsNothing(eDRow.Item("Remarks")) OrElse IsDBNull(eDRow.Item("Remarks")) Then
        Else
            RemarksT.Text = eDRow.Item("Remarks")
        End If
    End Sub
End Class
