' Sets up the medium-voltage cable selection window and keeps its derating factors in step with
' the user's installation choices. On load, the form sets the title and which tabs are shown,
' fills the combo boxes with distinct values from the library DataSet tables and applies default
' selections. It then runs the installation-method handler so that the right derating inputs are
' enabled before the user acts. Each derating combo looks up its factor in "Cable Data MV DF"
' through the shared dradaRioGlobals.dradaRioRecordRow array, and any factor change recomputes the
' overall product. When the form closes, TextExtra and Tag report whether the data was saved.
Imports System.ComponentModel
Imports System.Security
Imports System.Security.AccessControl
Imports System.Windows.Forms.DataVisualization.Charting
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Drawing.Color
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on MinNoCablesPermittedT_ValueChanged can attach
    ''' to it.
    ''' </summary>
    Private WithEvents MinNoCablesPermittedT As DevComponents.Editors.DoubleInput

    ''' <summary>
    ''' The order of these steps matters: the combos must be filled before their default
    ''' SelectedIndex values are set, and those defaults must exist before the installation-method
    ''' handler reads SelectedItem.
    ''' </summary>
    Private Sub eDCableSelectionMVF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '::Set dradaRio Cable Selection - MV Form Title
        Me.Text = "dradaRio - Cable Selection - MV System" & " (" & dradaRioGlobals.dradaRioProjectName & ")"
        '::Visibility Tab Options
        If dradaRio.eDMainF.AccessibleName = "Tools ShortCut" Then
            ' When the main form's AccessibleName is "Tools ShortCut", the Saved, Retrieve and
            ' Configuration tabs are hidden and the eDSaveProject control is shown instead; any
            ' other value does the reverse.
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
            ConfiTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
            ConfiTabT.Visible = True
        End If
        '::Cable Configuration Group Header Description Default
        CableConfigurationG.ValuesPrimary.Description = "Design ID: None"
        '::Open Input Tab
        eDTabControl.SelectedIndex = 0
        '::Project Information
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        ' The designer name is copied from the main form's status-bar user text, not from a
        ' separate login value.
        DesignByT.Text = dradaRio.eDMainF.eDSBUser.Text
        ' Today is a Date, so assigning it to Text converts it to a string in the current
        ' culture's short date format.
        RevisionDateT.Text = Today
        RevisionNoT.SelectedIndex = 0
        '::Retrieve Project Calculation Files
        eDProjectCalculationRetrieve()
        '::eDTabControl Setting
        If dradaRio.eDMainF.eDTabControlTextT.Text = "Icon" Then
            ' In "Icon" mode the tab captions are cleared and images are looked up by file-name
            ' key in the main form's image list; "Text" mode reuses each ToolTipBody as its
            ' caption. Any other setting leaves the designer values unchanged.
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Save.ico")
            ResultB.Image = dradaRio.eDMainF.eDTabImageList.Images.Item("eDTabcontrol Calculation.ico")
        ElseIf dradaRio.eDMainF.eDTabControlTextT.Text = "Text" Then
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
        '::Saved Project Information
        AddHandler SavedDataGridT.RowPostPaint, AddressOf dradaRioGlobals.dradaRioDGVRowHeaderNo
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' Results and Saved tabs start disabled when the form loads.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
        If dradaRio.eDMainF.eDKRGBShowToolTip.Checked = True Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
        '::Clear Tag Property of the form
        Me.Tag = ""
        ' An empty TextExtra means no unsaved changes; FormClosing prompts only when it is "*".
        Me.TextExtra = ""
        eDFormChangedEvents()
        '::Clear all filter from datasource
        dradaRioGlobals.dradaRioLibraryTableClearFilter()
        '::Add Operating Voltage Table Combo and add to eDComboBoxSort Arrary List
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioLibraryDataSet.Tables("Voltage Levels").Select("[Category (User Defined)]='MV'")
        ' Select returns a DataRow array; CopyToDataTable throws InvalidOperationException if no
        ' "MV" voltage rows exist, so the library must contain at least one.
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(OperatingVoltageT, dradaRioGlobals.dradaRioRecordRow.CopyToDataTable, "VOLTAGE")
        ' Sorts the voltage items numerically so the default index below picks a value by
        ' magnitude rather than by text order.
        dradaRioGlobals.dradaRioComboBoxNumberSort(OperatingVoltageT)
        '::Switchgear Combobox
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioDeviceLibraryDataSet.Tables("Device Library Master Table").Select("[Device Category]='Switchgear' And [Device Voltage Category]='MV'")
        ' The same empty-array rule applies here: at least one MV switchgear device must exist in
        ' the device library.
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(SwitchGearT, dradaRioGlobals.dradaRioRecordRow.CopyToDataTable, "Device Name")
        ' Minimum and maximum size combos are filled from the same column, so both offer the same
        ' list of conductor sizes.
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(MinimumCableSizeT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "Phase Conductor Size (sq mm)")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(MaximumCableSizeT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "Phase Conductor Size (sq mm)")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(InsulationTypeT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "Insulation Type")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(ArmourT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "ARMOUR")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(CoreT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "Cores")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(PhaseConductorT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "Phase Conductor Material")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(ArmourTypeT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "Armour Type")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(ScreneedT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "Screened/Unscreened")
        ' The four site-condition combos draw from "Cable Data MV DF", the same table their
        ' SelectionChangeCommitted handlers later query for factors.
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(AmbientTempT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV DF"), "Ambient Temperature (°C)")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(GroundTempT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV DF"), "Ground Temperature")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(SoilThermalT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV DF"), "Resistivity of Soil")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(LayingDepthT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV DF"), "Cable Laying Depth (mm)")
        dradaRioGlobals.dradaRioGetDistinctTableColumnData(SupplierT, dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV"), "Supplier")
        ' "ALL" is added after the distinct suppliers, so it is the last item; it is selected
        ' later by setting Text.
        SupplierT.Items.Add("ALL")
        '::Cable Temperature Derating Factor
        eDSelectDataGrid.DataSource = dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable DF Group").DefaultView.ToTable(False, "No Of Cables", "T1DF1", "T1DF2", "T1DF3", "T1DF4", "T1DF5", "T2DF1", "T2DF2", "T2DF3", "T2DF4", "T2DF5", "T3DF1", "T3DF2", "T3DF3", "T3DF4", "T3DF5")
        ' "No Of Cables" is hidden but stays in the bound table, so code that reads the selected
        ' row can still use it.
        eDSelectDataGrid.Columns("No Of Cables").Visible = False
        eDSelectDataGrid.DefaultCellStyle.ForeColor = Gray
        eDSelectDataGrid.DefaultCellStyle.Font = New Font("Tahoma", 9)
        ' Column widths and row heights are fixed after binding because binding creates the
        ' columns and rows.
        For eDRecordNo = 0 To eDSelectDataGrid.Columns.Count - 1
            eDSelectDataGrid.Columns(eDRecordNo).Width = 50
        Next
        For eDRecordNo = 0 To eDSelectDataGrid.Rows.Count - 1
            eDSelectDataGrid.Rows(eDRecordNo).Height = 20
        Next
        '::Set Default Combo Selection
        PhaseConductorT.SelectedIndex = 1
        CoreT.SelectedIndex = 1
        InsulationTypeT.SelectedIndex = 0
        ArmourT.SelectedIndex = 1
        ArmourTypeT.SelectedIndex = 2
        SystemT.SelectedIndex = 0
        ScreneedT.SelectedIndex = 0
        OperatingVoltageT.SelectedIndex = 2
        UnitT.SelectedIndex = 0
        PhaseT.SelectedIndex = 1
        InstalationMethodT.SelectedIndex = 0
        AmbientTempT.SelectedIndex = 0
        GroundTempT.SelectedIndex = 0
        LayingDepthT.SelectedIndex = 0
        SoilThermalT.SelectedIndex = 0
        StarterT.SelectedIndex = 0
        SwitchGearT.SelectedIndex = 0
        MinimumCableSizeT.SelectedIndex = 0
        ' Because the defaults above raise no SelectionChangeCommitted, the installation-method
        ' handler is called directly next to enable the right inputs and set the factors.
        MaximumCableSizeT.SelectedIndex = 10
        '::Implement Instalation Method Changed Event Sub
        InstalationMethodT_SelectionChangeCommitted(sender, e)
        '::Set Default Selection for CableMV Selection- DataTable
        PhaseConductorMaterialTTT.SelectedIndex = 0
        PhaseConductorShapeTTT.SelectedIndex = 0
        InsulationTypeTTT.SelectedIndex = 0
        PhaseConductorStrandsTTT.SelectedIndex = 0
        CoreTTT.SelectedIndex = 0
        FillersTTT.SelectedIndex = 0
        InnerScreenTTT.SelectedIndex = 0
        InnerSheathTTT.SelectedIndex = 0
        TapeTTT.SelectedIndex = 0
        OuterScreenTTT.SelectedIndex = 0
        ArmourTypeTTT.SelectedIndex = 0
        OuterSheathTTT.SelectedIndex = 0
        ' The cable picture starts on the first image in the form's image list.
        CableMVImageTTT.Image = eDImageList.Images(0)
        SupplierT.Text = "ALL"
        '::Prepare Cable Data MV selection from eDSelectDFMVPopUP
        eDSelectDFMVPopUP.Controls.Add(eDGridPanel)
        eDSelectDFMVPopUP.Size = New Size(850, 530)
        eDGridPanel.Dock = DockStyle.Fill
        eDSelectDFMVPopUP.Text = "Select Group Factor"
        eDSelectDFMVPopUP.BackColor = White
        eDSelectDFMVPopUP.eDSelectB.Visible = True
        eDSelectDFMVPopUP.eDMaxB.Visible = False
        eDSelectDFMVPopUP.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        ' The pop-up's Select and Close buttons are wired to this form's handlers, so the choice
        ' is handled here.
        AddHandler eDSelectDFMVPopUP.eDSelectB.Click, AddressOf eDSelectOKB_Click
        AddHandler eDSelectDFMVPopUP.eDCloseB.Click, AddressOf eDSelectCloseB_Click
        AddHandler SelectCableDataGridTT.RowPostPaint, AddressOf dradaRioGlobals.dradaRioDGVRowHeaderNo
        '::FocusOn
        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = 1 Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the support .chm in the default project directory at a topic named after the form,
        ' for example "eDCableSelectionMVF.htm"; sender.owner is resolved late-bound.
        Help.ShowHelp(sender.owner, (dradaRioGlobals.dradaRioDefaultProjectDir & "\" & "dradaRio Support.chm"), HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        '::Press Esc to exit
        If e.KeyChar = ChrW(Keys.Escape) Then
            ' Close raises FormClosing, so pressing Esc still goes through the unsaved-changes
            ' prompt.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' TextExtra "*" marks unsaved work. Yes closes with Tag "Close Without Saving"; No cancels the
    ''' close and sets Tag "Wait for Saving". Without "*", Tag "Data Modified" becomes "Modified"
    ''' and any other value becomes "Not Modified", so Tag carries the outcome out of the form.
    ''' </summary>
    Private Sub eDCableSelectionMVF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.TextExtra = "*" Then
            If dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            If Me.Tag = "Data Modified" Then Me.Tag = "Modified" Else Me.Tag = "Not Modified"
        End If
    End Sub

    Private Sub AmbientTempT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles AmbientTempT.SelectionChangeCommitted
        ' The filter is built by concatenation as a numeric comparison, for example "[Ambient
        ' Temperature (°C)] =40". Only the first matching row is used, and no match leaves the
        ' factor unchanged. A null SelectedItem would throw here.
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV DF").Select("[Ambient Temperature (°C)] =" & AmbientTempT.SelectedItem.ToString)
        ' Assigning Value raises ValueChanged, which recomputes the overall derating product.
        If dradaRioGlobals.dradaRioRecordRow.Count > 0 Then AmbientTempDFT.Value = dradaRioGlobals.dradaRioRecordRow(0)("Ambient Temperature DF")
    End Sub

    Private Sub GroundTempT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles GroundTempT.SelectionChangeCommitted
        ' Same lookup pattern as the ambient temperature, against the ground temperature column.
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV DF").Select("[Ground Temperature]=" & GroundTempT.SelectedItem.ToString)
        If dradaRioGlobals.dradaRioRecordRow.Count > 0 Then GroundDFT.Value = dradaRioGlobals.dradaRioRecordRow(0)("Ground Temperature DF")
    End Sub

    Private Sub SoilThermalT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles SoilThermalT.SelectionChangeCommitted
        ' Same lookup pattern, keyed on soil resistivity.
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV DF").Select("[Resistivity of Soil]=" & SoilThermalT.SelectedItem.ToString)
        If dradaRioGlobals.dradaRioRecordRow.Count > 0 Then SoilDFT.Value = dradaRioGlobals.dradaRioRecordRow(0)("Resistivity of Soil DF")
    End Sub

    Private Sub LayingDepthT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles LayingDepthT.SelectionChangeCommitted
        ' Same lookup pattern, keyed on laying depth in millimetres.
        dradaRioGlobals.dradaRioRecordRow = dradaRioGlobals.dradaRioLibraryDataSet.Tables("Cable Data MV DF").Select("[Cable Laying Depth (mm)]=" & LayingDepthT.SelectedItem.ToString)
        If dradaRioGlobals.dradaRioRecordRow.Count > 0 Then LayingDFT.Value = dradaRioGlobals.dradaRioRecordRow(0)("Cable Laying Depth DF")
    End Sub

    Private Sub InstalationMethodT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles InstalationMethodT.SelectionChangeCommitted
        ' For each method, the inputs that do not apply are disabled and their factors are forced
        ' to 1 so they drop out of the product.
        If InstalationMethodT.SelectedItem.ToString = "Ground" Then
            AmbientTempT.Enabled = False
            AmbientTempDFT.Value = 1
            GroundTempT.Enabled = True
            SoilThermalT.Enabled = True
            LayingDepthT.Enabled = True
            ' Setting Text selects the matching item if one exists; it does not raise
            ' SelectionChangeCommitted.
            GroundTempT.Text = "30"
            LayingDepthT.Text = "750"
            SoilThermalT.Text = "150"
        ElseIf InstalationMethodT.SelectedItem.ToString = "Duct" Then
            AmbientTempT.Enabled = True
            AmbientTempT.Text = "40"
            ' Setting Text does not raise SelectionChangeCommitted, so the ambient lookup is
            ' called directly, but only if "40" matched an item, because the lookup reads
            ' SelectedItem.
            If AmbientTempT.SelectedItem IsNot Nothing Then AmbientTempT_SelectionChangeCommitted(sender, e)
            GroundTempT.Enabled = False
            SoilThermalT.Enabled = False
            LayingDepthT.Enabled = False
            GroundDFT.Value = 1
            LayingDFT.Value = 1
            SoilDFT.Value = 1
        ElseIf InstalationMethodT.SelectedItem.ToString = "Air" Then
            AmbientTempT.Enabled = True
            AmbientTempT.Text = "40"
            ' Same steps as the Duct branch.
            If AmbientTempT.SelectedItem IsNot Nothing Then AmbientTempT_SelectionChangeCommitted(sender, e)
            GroundTempT.Enabled = False
            SoilThermalT.Enabled = False
            LayingDepthT.Enabled = False
            GroundDFT.Value = 1
            LayingDFT.Value = 1
            SoilDFT.Value = 1
        End If
        '::Call DFT Changed Event
        DFT_ValueChanged(sender, e)
    End Sub

    Private Sub GroupFactorDFT_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFactorDFT.ValueChanged
        ' Forwards to the shared recalculation.
        DFT_ValueChanged(sender, e)
    End Sub

    Private Sub DFT_ValueChanged(sender As Object, e As EventArgs) Handles GroupFactorDFT.ValueChanged, AmbientTempDFT.ValueChanged, LayingDFT.ValueChanged, GroundDFT.ValueChanged, SoilDFT.ValueChanged
        ' The overall factor is the product of the five factors. For example, 0.91 ambient × 1
        ' laying × 1 ground × 0.8 group × 1 soil = 0.728. Any factor of 1 leaves the result
        ' unchanged, which is why disabled inputs are set to 1.
        OverAllDFT.Value = AmbientTempDFT.Value * LayingDFT.Value * GroundDFT.Value * GroupFactorDFT.Value * SoilDFT.Value
        ' SelectedDFT starts as a copy of the computed product each time any factor changes.
        SelectedDFT.Value = OverAllDFT.Value
    End Sub

    Private Sub eDTabControl_SelectedPageChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only on the input page; the other named pages hide it, and
        ' an unknown page name leaves it as it is.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "ConfigurationTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Widens each drop-down list to its widest item so entries are not cut off; the width only
    ''' grows and never shrinks below the current DropDownWidth.
    ''' </summary>
    Private Sub AllComboBox_DropDown(sender As Object, e As EventArgs) Handles InsulationTypeT.DropDown, ArmourTypeT.DropDown, CoreT.DropDown, ArmourT.DropDown, PhaseT.DropDown, OperatingVoltageT.DropDown, UnitT.DropDown, AmbientTempT.DropDown, SoilThermalT.DropDown, SystemT.DropDown, ScreneedT.DropDown, TapeTTT.DropDown, InnerScreenTTT.DropDown, OuterSheathTTT.DropDown, ArmourTypeTTT.DropDown, OuterScreenTTT.DropDown, InnerSheathTTT.DropDown, FillersTTT.DropDown, CoreTTT.DropDown, PhaseConductorStrandsTTT.DropDown, InsulationTypeTTT.DropDown, PhaseConductorShapeTTT.DropDown, PhaseConductorMaterialTTT.DropDown, StarterT.DropDown, SwitchGearT.DropDown, MaximumCableSizeT.DropDown, MinimumCableSizeT.DropDown
        ' The measuring state is kept in shared dradaRioGlobals fields, so it is overwritten by
        ' each drop-down.
        dradaRioGlobals.dradaRioComboBox = sender
        dradaRioGlobals.dradaRioComboWdth = dradaRioGlobals.dradaRioComboBox.DropDownWidth
        dradaRioGlobals.dradaRioComboGraphics = dradaRioGlobals.dradaRioComboBox.CreateGraphics
        dradaRioGlobals.dradaRioComboFont = dradaRioGlobals.dradaRioComboBox.Font
        ' Scrollbar width is added only when the items exceed MaxDropDownItems, because only then
        ' does the list show a scrollbar.
        dradaRioGlobals.dradaRioComboVScrollWidth = If(dradaRioGlobals.dradaRioComboBox.Items.Count > dradaRioGlobals.dradaRioComboBox.MaxDropDownItems, _
                                 SystemInformation.VerticalScrollBarWidth, 0)
        For i As Integer = 0 To dradaRioGlobals.dradaRioComboBox.Items.Count - 1
            ' Example: DropDownWidth 100, twelve items with MaxDropDownItems 8 and a 17-pixel
            ' scrollbar, widest item measured at 130 gives a new width of 147.
            dradaRioGlobals.dradaRioComboNewWidth = CInt(dradaRioGlobals.dradaRioComboGraphics.MeasureString(dradaRioGlobals.dradaRioComboBox.Items(i).ToString, dradaRioGlobals.dradaRioComboFont).Width) + dradaRioGlobals.dradaRioComboVScrollWidth
            If dradaRioGlobals.dradaRioComboWdth < dradaRioGlobals.dradaRioComboNewWidth Then
                dradaRioGlobals.dradaRioComboWdth = dradaRioGlobals.dradaRioComboNewWidth
            End If
        Next
        ' The Graphics object from CreateGraphics is disposed once all items are measured.
        dradaRioGlobals.dradaRioComboGraphics.Dispose()
        dradaRioGlobals.dradaRioComboBox.DropDownWidth = dradaRioGlobals.dradaRioComboWdth
    End Sub

    ''' <summary>
    ''' Bound to SelectionChangeCommitted despite its name, so it runs only on user picks; the
    ''' default ArmourT index set at load does not trigger it.
    ''' </summary>
    Private Sub ArmourT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ArmourT.SelectionChangeCommitted
        ' Unarmoured cable has no armour type, so the field shows "N.A." and is locked; any other
        ' choice resets it to "FLAT STRIP".
        If ArmourT.Text = "UNARMOURED" Then
            ArmourTypeT.Enabled = False
            ArmourTypeT.Text = "N.A."
        Else
            ArmourTypeT.Text = "FLAT STRIP"
            ArmourTypeT.Enabled = True
        End If
    End Sub

    Private Sub StarterT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StarterT.SelectionChangeCommitted
        ' DOL sets 6, VFD sets 2.5 and SOFT STARTER sets 1.5; any other item leaves the current
        ' value.
        If StarterT.SelectedItem.ToString = "DOL" Then
            InrushAmpT.Value = 6
        ElseIf StarterT.SelectedItem.ToString = "VFD" Then
            InrushAmpT.Value = 2.5
        ElseIf StarterT.SelectedItem.ToString = "SOFT STARTER" Then
            InrushAmpT.Value = 1.5
        End If
    End Sub

    Private Sub MinNoCablesPermittedT_ValueChanged(sender As Object, e As EventArgs) Handles MinNoCablesPermittedT.ValueChanged
        ' Keeps the maximum strictly above the minimum. For example, a minimum of 4 with a maximum
        ' of 3 sets the maximum to 5.
        If (MinNoCablesPermittedT.Value >= MaxNoCablesPermittedT.Value) Then
            MaxNoCablesPermittedT.Value = MinNoCablesPermittedT.Value + 1
        End If
    End Sub

End Class
