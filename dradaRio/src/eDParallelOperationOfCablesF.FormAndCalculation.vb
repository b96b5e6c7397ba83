' Computes how a load current divides between two cables run in parallel, and stores and reloads
' those designs in the "Parallel Operation Of Cables" table of the project tools dataset. Load
' fills the combo boxes from library tables, sets up the cable pick pop-up, and wires every input
' control to eDFormChanged. ResultB_Click validates the inputs, computes the sharing and loading
' figures, and unlocks the Saved tab. SaveB_Click writes a new row, or overwrites the row with the
' same Design ID, through eDSaveProjectParameters, then rebuilds the saved grid. TextExtra ("*"
' means unsaved work) and Tag are shared state that FormClosing reads to decide whether to prompt
' and what outcome to leave in Tag.
Partial Public Class eDParallelOperationOfCablesF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Form Load "


    Private Sub eDParallelOperationOfCablesF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The window caption carries the current project name so several open calculation windows
        ' can be told apart.
        Me.Text = "dradaRio - Parallel Operation Of Cables (" & dradaRioGlobals.dradaRioProjectName & ")"

        ' When the main form's AccessibleName is "Tools ShortCut", the Saved and Retrieve tabs are
        ' hidden and eDSaveProject is shown instead; any other value gives the reverse.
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

        ' Fills the saved-designs grid from the dataset before any defaults are set on the input
        ' controls.
        eDProjectCalculationRetrieve()

        ' Tab captions follow the main form's display mode: "Icon" clears the text and sets
        ' images, and "Text" shows each tooltip body with no image. Any other value keeps the
        ' designer captions.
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

        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        ' The Saved tab stays locked until ResultB_Click completes a calculation.
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False

        ' Clears both state markers so a freshly opened form counts as unmodified in FormClosing.
        Me.Tag = ""
        Me.TextExtra = ""

        ' Handlers are wired before the default SelectedIndex assignments below. Combo boxes
        ' report through SelectionChangeCommitted, which fires only on a user's selection, so
        ' those assignments do not mark the form dirty.
        eDFormChangedEvents()

        dradaRioLibraryTableClearFilter()
        ' Only rows whose user-defined category is 'LV' feed the voltage list. CopyToDataTable
        ' throws on an empty row array, so the Voltage Levels table must hold at least one LV row.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Voltage Levels").Select("[Category (User Defined)]='LV'")
        dradaRioGetDistinctTableColumnData(OperatingVoltageT, dradaRioRecordRow.CopyToDataTable, "VOLTAGE")

        dradaRioGetDistinctTableColumnData(CoreT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Cores")
        dradaRioGetDistinctTableColumnData(InsulationTypeT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Insulation Type")
        dradaRioGetDistinctTableColumnData(PhaseConductorT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Phase Conductor Material")

        ' These fixed indexes require each list to hold enough distinct items. For example, index
        ' 5 needs at least six LV voltages, otherwise setting SelectedIndex throws.
        PhaseConductorT.SelectedIndex = 0
        OperatingVoltageT.SelectedIndex = 5
        PhaseT.SelectedIndex = 1
        InstalationMethodT.SelectedIndex = 0
        InsulationTypeT.SelectedIndex = 1
        CoreT.SelectedIndex = 3
        UnitT.SelectedIndex = 0

        ' Adding SelectCableG to the pop-up's Controls moves that group out of this form and into
        ' the pop-up.
        eDPopUpForm.Size = New System.Drawing.Size(680, 300)
        eDPopUpForm.Text = "Select Cable"
        eDPopUpForm.BackColor = Color.White
        eDPopUpForm.eDSelectB.Visible = True
        eDPopUpForm.eDMaxB.Visible = False
        eDPopUpForm.Controls.Add(SelectCableG)
        AddHandler eDPopUpForm.eDCloseB.Click, AddressOf eDCloseB_Click
        AddHandler eDPopUpForm.eDSelectB.Click, AddressOf eDSelectCableB_Click

        ' The pick grid is bound to the full LV cable table. The hidden columns below leave only
        ' the fields needed to choose a cable visible.
        dradaRioDataGridViewSetup(eDSelectDataGrid, dradaRioLibraryDataSet.Tables("Cable Data LV"))
        dradaRioAddColumnName(eDSelectDataGrid, eDPopUpForm.eDColumnNameCM, "Cable Data LV")

        eDSelectDataGrid.ColumnHeadersHeight = 50

        eDSelectDataGrid.Columns("Neutral Conductor Size (sq mm)").Visible = False
        eDSelectDataGrid.Columns("Phase Conductor Material").Visible = False
        eDSelectDataGrid.Columns("Cores").Visible = False
        eDSelectDataGrid.Columns("Insulation Type").Visible = False
        eDSelectDataGrid.Columns("Armour Type").Visible = False
        eDSelectDataGrid.Columns("Short Circuit Withstand Capacity (kA)").Visible = False
        eDSelectDataGrid.Columns("Overall Diameter (mm)").Visible = False
        eDSelectDataGrid.Columns("Overall Weight (kG/Mtr)").Visible = False
        eDSelectDataGrid.Columns("Neutral Conductor DC Resistance (Ohm/Mtr at 20°C)").Visible = False
        eDSelectDataGrid.Columns("Nominal Thickness of Outer Sheath (mm)").Visible = False
        eDSelectDataGrid.Columns("Remarks").Visible = False

        Me.Focus()

    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = 1 Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click

        ' Opens the help topic whose page name matches this form's Name.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")

    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes through the normal Close path, so the unsaved-changes prompt in
        ' FormClosing still applies.
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()
    End Sub

#End Region

#Region "Form Close"

    Private Sub eDParallelOperationOfCablesF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' With unsaved work, answering Yes leaves Tag as "Close Without Saving"; any other answer
        ' cancels the close and sets "Wait for Saving". Without unsaved work, a save made in this
        ' session (Tag "Data Modified") becomes "Modified", and everything else becomes "Not
        ' Modified".
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = System.Windows.Forms.DialogResult.Yes Then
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

#End Region

#Region "Common Controls"

    Private Sub eDTabControl_SelectedPageChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged

        ' The calculate button shows only on the input tab.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then

            ResultB.Visible = False

        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then

            ResultB.Visible = True

        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then

            ResultB.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Widens the opened drop-down to fit its longest item and never narrows it. For example, with
    ''' a current width of 121, items measuring 80 and 130, and more items than MaxDropDownItems
    ''' with a 17-pixel scroll bar, the width becomes 130 + 17 = 147.
    ''' </summary>
    Private Sub AllComboBox_DropDown(sender As Object, e As EventArgs) Handles PhaseConductorT.DropDown, OperatingVoltageT.DropDown, InsulationTypeT.DropDown, CoreT.DropDown, InstalationMethodT.DropDown, UnitT.DropDown, PhaseT.DropDown

        dradaRioComboBox = sender
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If((dradaRioComboBox.Items.Count() > dradaRioComboBox.MaxDropDownItems), SystemInformation.VerticalScrollBarWidth, 0)

        For i As Integer = 0 To dradaRioComboBox.Items.Count() - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(i).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth

            If (dradaRioComboWdth < dradaRioComboNewWidth) Then
                dradaRioComboWdth = dradaRioComboNewWidth
            End If
        Next
        ' The Graphics object from CreateGraphics is released once measuring is finished.
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub

#End Region

#Region "Input Tab Events"
    ''' <summary>
    ''' Only CheckBox, RadioButton, TextBox, DoubleInput and ComboBoxEx children of InputTabT are
    ''' wired; other control types never mark the form changed. Calling this again would attach each
    ''' handler a second time.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        'Apply Changed Event Handler for all controls under given containers with exception being  handles
        Dim dradaRioInputTabCtrls As List(Of Control) = dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
        For Each item As Control In dradaRioInputTabCtrls
            If TypeOf (item) Is CheckBox Then
                AddHandler DirectCast(item, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (item) Is RadioButton Then
                AddHandler DirectCast(item, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (item) Is TextBox Then
                AddHandler DirectCast(item, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf (item) Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(item, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf (item) Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler DirectCast(item, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next

    End Sub

    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Any edit marks the form unsaved and locks the Saved tab again, so results must be
        ' recalculated before they can be stored.
        If ResultB.Visible = False Then ResultB.Visible = True

        Me.TextExtra = "*"
        SavedTabT.Enabled = False

    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        ' Locks saving first, so a validation failure below leaves the save path closed.
        SavedTabT.Enabled = False
        'Input Validity Check
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {OperatingPFT, OperatingLoadT, FullLoadCurrentTT, CB2RatedCurrentT, CB2CablesizeT, CB2CableImpedanceT, CB1RatedCurrentT, CB1CablesizeT, CB1CableImpedanceT}) = False Then Exit Sub

        FullLoadCurrentTT.Value = dradaRioACCurrent(UnitT.Text, OperatingLoadT.Value, Convert.ToDouble(PhaseT.Text), Convert.ToDouble(OperatingVoltageT.Text), OperatingPFT.Value)
        ' Two impedances in parallel combine as Z1*Z2/(Z1+Z2). For example, 0.2 and 0.3 give
        ' 0.06/0.5 = 0.12. Both impedances must be nonzero for this value and the shares below to
        ' be finite.
        OverallIMP = CB1CableImpedanceT.Value * CB2CableImpedanceT.Value / (CB1CableImpedanceT.Value + CB2CableImpedanceT.Value)

        ' Each cable's share is inversely proportional to its impedance: 0.12/0.2 gives 60 % and
        ' 0.12/0.3 gives 40 %, and for positive impedances the two shares always add up to 100 %.
        CB1CurrentSharingPTT.Value = (OverallIMP / CB1CableImpedanceT.Value) * 100
        CB2CurrentSharingPTT.Value = (OverallIMP / CB2CableImpedanceT.Value) * 100
        ' The shares split the full load current: 100 A becomes 60 A and 40 A.
        CB1CurrentSharingAMPTT.Value = (FullLoadCurrentTT.Value * CB1CurrentSharingPTT.Value / 100)
        CB2CurrentSharingAMPTT.Value = (FullLoadCurrentTT.Value * CB2CurrentSharingPTT.Value / 100)
        ' Loading compares a cable's share with its rating, so 60 A on an 80 A cable gives 75 %.
        CB1CableLoadingTT.Value = (CB1CurrentSharingAMPTT.Value / CB1RatedCurrentT.Value) * 100
        CB2CableLoadingTT.Value = (CB2CurrentSharingAMPTT.Value / CB2RatedCurrentT.Value) * 100

        ' Saving is allowed only after a successful calculation. Any later edit locks it again
        ' through eDFormChanged.
        SavedTabT.Enabled = True

        ' A fresh result counts as unsaved, so closing now asks for confirmation, and the view
        ' returns to the input tab.
        Me.TextExtra = "*"
        eDTabControl.SelectedIndex = 0
    End Sub

#End Region

#Region "Input, Save, Open, Select Project Data"
    ''' <summary>
    ''' Writes every input and result into the row. The column names, including the double space in
    ''' "Operating  Load", must match the dataset columns exactly. VNo and VDate stamp the row with
    ''' the program's version values.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As System.Data.DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("From Location") = FromLocationT.Text
        eDRow("To Location") = ToLocationT.Text
        eDRow("Phase Conductor Material") = PhaseConductorT.Text
        eDRow("Operating Voltage") = OperatingVoltageT.Text
        eDRow("Insulation Type") = InsulationTypeT.Text
        eDRow("Core") = CoreT.Text
        eDRow("Operating  Load") = OperatingLoadT.Value
        eDRow("Operating  Load Unit") = UnitT.Text
        eDRow("Installation Method") = InstalationMethodT.Text
        eDRow("Operating PF") = OperatingPFT.Value
        eDRow("Phase") = PhaseT.Text
        eDRow("Full Load Current") = FullLoadCurrentTT.Value
        eDRow("Cable 1 Cable Size") = CB1CablesizeT.Value
        eDRow("Cable 1 Rated Current") = CB1RatedCurrentT.Value
        eDRow("Cable 1 Impedance") = CB1CableImpedanceT.Value
        eDRow("Cable 1 Current Sharing Per") = CB1CurrentSharingPTT.Value
        eDRow("Cable 1 Current Sharing Amp") = CB1CurrentSharingAMPTT.Value
        eDRow("Cable 1 Cable Loading") = CB1CableLoadingTT.Value
        eDRow("Cable 2 Cable Size") = CB2CablesizeT.Value
        eDRow("Cable 2 Rated Current") = CB2RatedCurrentT.Value
        eDRow("Cable 2 Impedance") = CB2CableImpedanceT.Value
        eDRow("Cable 2 Current Sharing Per") = CB2CurrentSharingPTT.Value
        eDRow("Cable 2 Current Sharing Amp") = CB2CurrentSharingAMPTT.Value
        eDRow("Cable 2 Cable Loading") = CB2CableLoadingTT.Value
        eDRow("Remarks") = RemarksT.Text

    End Sub

    ''' <summary>
    ''' Mirrors eDSaveProjectParameters column for column. Only Remarks is checked for DBNull; every
    ''' other column must hold a value that converts to the control's type.
    ''' </summary>
    Private Sub eDOpenProjectParameters(eDRow As System.Data.DataRow)

        ProjectNameT.Text = eDRow("Project Name")
        DesignIDT.Text = eDRow("Design ID")
        RevisionNoT.Text = eDRow("Revision No")
        RevisionDateT.Text = eDRow("Revision Date")
        DesignByT.Text = eDRow("Design By")
        FromLocationT.Text = eDRow("From Location")
        ToLocationT.Text = eDRow("To Location")
        PhaseConductorT.Text = eDRow("Phase Conductor Material")
        OperatingVoltageT.Text = eDRow("Operating Voltage")
        InsulationTypeT.Text = eDRow("Insulation Type")
        CoreT.Text = eDRow("Core")
        OperatingLoadT.Value = eDRow("Operating  Load")
        UnitT.Text = eDRow("Operating  Load Unit")
        InstalationMethodT.Text = eDRow("Installation Method")
        OperatingPFT.Value = eDRow("Operating PF")
        PhaseT.Text = eDRow("Phase")
        FullLoadCurrentTT.Value = eDRow("Full Load Current")
        CB1CablesizeT.Value = eDRow("Cable 1 Cable Size")
        CB1RatedCurrentT.Value = eDRow("Cable 1 Rated Current")
        CB1CableImpedanceT.Value = eDRow("Cable 1 Impedance")
        CB1CurrentSharingPTT.Value = eDRow("Cable 1 Current Sharing Per")
        CB1CurrentSharingAMPTT.Value = eDRow("Cable 1 Current Sharing Amp")
        CB1CableLoadingTT.Value = eDRow("Cable 1 Cable Loading")
        CB2CablesizeT.Value = eDRow("Cable 2 Cable Size")
        CB2RatedCurrentT.Value = eDRow("Cable 2 Rated Current")
        CB2CableImpedanceT.Value = eDRow("Cable 2 Impedance")
        CB2CurrentSharingPTT.Value = eDRow("Cable 2 Current Sharing Per")
        CB2CurrentSharingAMPTT.Value = eDRow("Cable 2 Current Sharing Amp")
        CB2CableLoadingTT.Value = eDRow("Cable 2 Cable Loading")

        ' A DBNull Remarks clears the text, so no earlier design's remarks stay.
        If IsDBNull(eDRow("Remarks")) Then
            RemarksT.Text = ""
        Else
            RemarksT.Text = eDRow("Remarks")
        End If

    End Sub
    ''' <summary>
    ''' Retrieves a list of saved projects from database and inserts it into the saved project datagrid.
    ''' </summary>
    ''' <remarks>This method won't accept any parameters and doesn't return anything.</remarks>
    Private Sub eDProjectCalculationRetrieve() 'Project Data Retrieve Method

        ' The grid is cleared and rebuilt in full on each call, so it always reflects the current
        ' table.
        SavedDataGridT.Rows.Clear()
        'Master Table for project data
        Dim eDSourceTable As DataTable = dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables")

        'Filter out unique Saved project
        eDDataTable = eDSourceTable.DefaultView.ToTable(True, "Design ID", "Project Name", "Revision No", "Revision Date", "From Location", "To Location", "Phase Conductor Material", "Insulation Type")

        'Add software data for retrieve grid
        For i As Integer = 0 To eDDataTable.Rows.Count - 1
            ' Rows come from the distinct projection over eight descriptive columns, so saved rows
            ' that differ only in calculated values appear once. Grid row i mirrors table row i,
            ' and its header shows i + 1.
            SavedDataGridT.Rows.Add()
            SavedDataGridT.Rows(i).HeaderCell.Value = Convert.ToString((i + 1))
            SavedDataGridT.Rows(i).Height = 20
            SavedDataGridT.Rows(i).Cells("ProjectName").Value = eDDataTable.Rows(i).Item("Project Name")
            SavedDataGridT.Rows(i).Cells("DesignID").Value = eDDataTable.Rows(i).Item("Design ID")
            SavedDataGridT.Rows(i).Cells("RevisionNo").Value = eDDataTable.Rows(i).Item("Revision No")
            SavedDataGridT.Rows(i).Cells("RevisionDate").Value = eDDataTable.Rows(i).Item("Revision Date")
            SavedDataGridT.Rows(i).Cells("FromLocation").Value = eDDataTable.Rows(i).Item("From Location")
            SavedDataGridT.Rows(i).Cells("ToLocation").Value = eDDataTable.Rows(i).Item("To Location")
            SavedDataGridT.Rows(i).Cells("PhaseConductorMaterial").Value = eDDataTable.Rows(i).Item("Phase Conductor Material")
            SavedDataGridT.Rows(i).Cells("Insulation").Value = eDDataTable.Rows(i).Item("Insulation Type")

        Next

        ' Only the local reference is dropped; the dataset table itself is not changed.
        eDSourceTable = Nothing

    End Sub
    ''' <summary>
    ''' Saves calculation to parallel operation of cables Data Table of dradaRioProjectToolsDataSet.
    ''' </summary>
    Private Sub SaveB_Click(sender As Object, e As EventArgs) Handles SaveB.Click 'Data Save Event

        'Input Validity Check
        If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Project Details", New Control() {ProjectNameT, DesignIDT, RevisionNoT, RevisionDateT, _
                                                                                                     DesignByT, FromLocationT, ToLocationT}) = False Then Exit Sub

        'If not validitycheck check Design ID duplication
        DesignIDT.Text = DesignIDT.Text.ToUpper

        ' The Design ID is uppercased before the lookup and stored that way. Doubling single
        ' quotes keeps the filter valid, so O'X becomes 'O''X'.
        If dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'").Length > 0 Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Design ID  [" & DesignIDT.Text & "]  Already Exists !!! Overwrite Design?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Overwrite Will Replace Old Calculation", Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                ' On overwrite, only the first matching row is updated, through
                ' dradaRioRecordRow(0) below.
                dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Select("[Design ID]='" & DesignIDT.Text.Replace("'", "''") & "'")

            Else

                ' Declining the overwrite leaves the table, TextExtra and Tag unchanged.
                Exit Sub

            End If

        Else

            ' A new row is added to the table at once and wrapped in an array, so both branches
            ' hand index 0 to eDSaveProjectParameters.
            dradaRioRecordRow = New DataRow() {dradaRioProjectToolsDataSet.Tables("Parallel Operation Of Cables").Rows.Add}

        End If

        eDSaveProjectParameters(dradaRioRecordRow(0))

        ' Clears the unsaved marker and sets Tag to "Data Modified", which FormClosing turns into
        ' "Modified".
        Me.TextExtra = ""
        Me.Tag = "Data Modified"

        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Calculation Saved Successfully !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        ' Rebuilds the saved grid so a new or overwritten design shows at once.
        eDProjectCalculationRetrieve() 'Project Retrieve Method

    End Sub

#End Region

End Class
