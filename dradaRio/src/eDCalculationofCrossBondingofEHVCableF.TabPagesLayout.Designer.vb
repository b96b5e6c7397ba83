Partial Class eDCalculationofCrossBondingofEHVCableF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Layout of the EHV cross-bonding form: cable, installation and bonding inputs on the input page,
    'the induced sheath voltages on the results page, the sizing sheet, save and retrieve pages, and
    'the EHV cable library grid that the form moves into its pop-up.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCalculationofCrossBondingofEHVCableF))
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SystemVoltageT = New DevComponents.Editors.DoubleInput()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableSizeT = New DevComponents.Editors.DoubleInput()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InsulationT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableCoreT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableOverallDiaT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableSheathThicknessT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDSelectEHVConfigurationB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadCurrentT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableRunT = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableLayingArrangementT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PhaseSpacingT = New DevComponents.Editors.DoubleInput()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableLayingLengthT = New DevComponents.Editors.DoubleInput()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DrumLengthT = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BondingAtT = New DevComponents.Editors.DoubleInput()
        Me.BondingAtUnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FactorT = New DevComponents.Editors.DoubleInput()
        Me.InstallationDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDPB = New System.Windows.Forms.PictureBox()
        Me.eDShowInViewer = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SheathDiaTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InducedSheathVoltagePerMtrTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InducedSheathVoltagePerKmtrTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableLayingLength1TT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalInducedSheathVoltageTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalInducedSheathVoltageFactorTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InducedSheathVoltageAtMidPointTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableLayingLength2TT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OutputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDSpreadSheet = New unvell.ReoGrid.ReoGridControl()
        Me.ExportExcelB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.OpenEnlargeViewB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDSpreadSheetContainer = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDSelectEHVDGT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.TextBoxItem1 = New DevComponents.DotNetBar.TextBoxItem()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer()
        Me.GalleryContainer2 = New DevComponents.DotNetBar.GalleryContainer()
        Me.ProjectP = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RevisionNoT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDRevisionR0 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR1 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR2 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR3 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR4 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR5 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR6 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR7 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR8 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR9 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR10 = New DevComponents.Editors.ComboItem()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SizingTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDInstallTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eD1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        Me.InstallationDetailsG.Panel.SuspendLayout()
        Me.InstallationDetailsG.SuspendLayout()
        Me.eDP.Panel.SuspendLayout()
        Me.eDP.SuspendLayout()
        Me.OutputsG.Panel.SuspendLayout()
        Me.OutputsG.SuspendLayout()
        Me.eDSpreadSheetContainer.Panel.SuspendLayout()
        Me.eDSpreadSheetContainer.SuspendLayout()
        Me.ProjectDetailsG.Panel.SuspendLayout()
        Me.ProjectDetailsG.SuspendLayout()
        Me.StoredCalculationG.Panel.SuspendLayout()
        Me.StoredCalculationG.SuspendLayout()
        Me.InputTabT.SuspendLayout()
        Me.ResultsTabT.SuspendLayout()
        Me.SizingTabT.SuspendLayout()
        Me.eDInstallTabT.SuspendLayout()
        Me.eD1.SuspendLayout()
        Me.SavedTabT.SuspendLayout()
        Me.RetrieveTabT.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.TabIndex = 701
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.Values.Text = "System Voltage"
        '
        'SystemVoltageT
        '
        Me.SystemVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SystemVoltageT.DisplayFormat = "#####0.###"
        Me.SystemVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.SystemVoltageT.Increment = 1.0R
        Me.SystemVoltageT.Location = New System.Drawing.Point(170, 10)
        Me.SystemVoltageT.Name = "SystemVoltageT"
        Me.SystemVoltageT.Size = New System.Drawing.Size(110, 22)
        Me.SystemVoltageT.MaxValue = 1000R
        Me.SystemVoltageT.MinValue = 0.1R
        Me.SystemVoltageT.TabIndex = 702
        Me.SystemVoltageT.Value = 220R
        Me.SystemVoltageT.WatermarkText = "System Voltage"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(285, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.TabIndex = 703
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.Values.Text = "kV"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(350, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.TabIndex = 704
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.Values.Text = "Cable Size"
        '
        'CableSizeT
        '
        Me.CableSizeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableSizeT.DisplayFormat = "#####0.###"
        Me.CableSizeT.ForeColor = System.Drawing.Color.Blue
        Me.CableSizeT.Increment = 1.0R
        Me.CableSizeT.Location = New System.Drawing.Point(500, 10)
        Me.CableSizeT.Name = "CableSizeT"
        Me.CableSizeT.Size = New System.Drawing.Size(110, 22)
        Me.CableSizeT.MaxValue = 5000R
        Me.CableSizeT.MinValue = 1R
        Me.CableSizeT.TabIndex = 705
        Me.CableSizeT.Value = 1000R
        Me.CableSizeT.WatermarkText = "Cable Size"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(615, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 20)
        Me.Label4.TabIndex = 706
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.Values.Text = "sq mm"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.TabIndex = 707
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.Values.Text = "Insulation"
        '
        'InsulationT
        '
        Me.InsulationT.Border.Class = "TextBoxBorder"
        Me.InsulationT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationT.Location = New System.Drawing.Point(170, 40)
        Me.InsulationT.Name = "InsulationT"
        Me.InsulationT.Size = New System.Drawing.Size(110, 23)
        Me.InsulationT.TabIndex = 708
        Me.InsulationT.WatermarkText = "Insulation"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(350, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.TabIndex = 709
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.Values.Text = "Cable Core"
        '
        'CableCoreT
        '
        Me.CableCoreT.Border.Class = "TextBoxBorder"
        Me.CableCoreT.ForeColor = System.Drawing.Color.Blue
        Me.CableCoreT.Location = New System.Drawing.Point(500, 40)
        Me.CableCoreT.Name = "CableCoreT"
        Me.CableCoreT.Size = New System.Drawing.Size(110, 23)
        Me.CableCoreT.TabIndex = 710
        Me.CableCoreT.WatermarkText = "Cable Core"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 20)
        Me.Label7.TabIndex = 711
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.Values.Text = "Overall Diameter"
        '
        'CableOverallDiaT
        '
        Me.CableOverallDiaT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableOverallDiaT.DisplayFormat = "#####0.###"
        Me.CableOverallDiaT.ForeColor = System.Drawing.Color.Blue
        Me.CableOverallDiaT.Increment = 1.0R
        Me.CableOverallDiaT.Location = New System.Drawing.Point(170, 70)
        Me.CableOverallDiaT.Name = "CableOverallDiaT"
        Me.CableOverallDiaT.Size = New System.Drawing.Size(110, 22)
        Me.CableOverallDiaT.MaxValue = 1000R
        Me.CableOverallDiaT.MinValue = 1R
        Me.CableOverallDiaT.TabIndex = 712
        Me.CableOverallDiaT.Value = 120R
        Me.CableOverallDiaT.WatermarkText = "Overall Diameter"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(285, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.TabIndex = 713
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.Values.Text = "mm"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(350, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 20)
        Me.Label9.TabIndex = 714
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.Values.Text = "Sheath Thickness"
        '
        'CableSheathThicknessT
        '
        Me.CableSheathThicknessT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableSheathThicknessT.DisplayFormat = "#####0.###"
        Me.CableSheathThicknessT.ForeColor = System.Drawing.Color.Blue
        Me.CableSheathThicknessT.Increment = 1.0R
        Me.CableSheathThicknessT.Location = New System.Drawing.Point(500, 70)
        Me.CableSheathThicknessT.Name = "CableSheathThicknessT"
        Me.CableSheathThicknessT.Size = New System.Drawing.Size(110, 22)
        Me.CableSheathThicknessT.MaxValue = 100R
        Me.CableSheathThicknessT.MinValue = 0.01R
        Me.CableSheathThicknessT.TabIndex = 715
        Me.CableSheathThicknessT.Value = 3R
        Me.CableSheathThicknessT.WatermarkText = "Sheath Thickness"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(615, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 20)
        Me.Label10.TabIndex = 716
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.Values.Text = "mm"
        '
        'eDSelectEHVConfigurationB
        '
        Me.eDSelectEHVConfigurationB.Text = "Select Cable"
        Me.eDSelectEHVConfigurationB.ToolTipBody = "Select EHV Cable From Library"
        Me.eDSelectEHVConfigurationB.ToolTipTitle = "dradaRio"
        Me.eDSelectEHVConfigurationB.UniqueName = "335497524CF9461620808DF9EFC202D9"
        '
        'InputsG
        '
        Me.InputsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDSelectEHVConfigurationB})
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        Me.InputsG.Size = New System.Drawing.Size(690, 130)
        Me.InputsG.Panel.Controls.Add(Me.Label1)
        Me.InputsG.Panel.Controls.Add(Me.SystemVoltageT)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.Label3)
        Me.InputsG.Panel.Controls.Add(Me.CableSizeT)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.InsulationT)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.CableCoreT)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Panel.Controls.Add(Me.CableOverallDiaT)
        Me.InputsG.Panel.Controls.Add(Me.Label8)
        Me.InputsG.Panel.Controls.Add(Me.Label9)
        Me.InputsG.Panel.Controls.Add(Me.CableSheathThicknessT)
        Me.InputsG.Panel.Controls.Add(Me.Label10)
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.TabIndex = 717
        Me.InputsG.ValuesPrimary.Heading = "EHV Cable"
        Me.InputsG.ValuesPrimary.Description = "[Not Selected]"
        Me.InputsG.ValuesPrimary.Image = Nothing
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 20)
        Me.Label11.TabIndex = 718
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.Values.Text = "Load Current"
        '
        'LoadCurrentT
        '
        Me.LoadCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadCurrentT.DisplayFormat = "#####0.###"
        Me.LoadCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.LoadCurrentT.Increment = 1.0R
        Me.LoadCurrentT.Location = New System.Drawing.Point(170, 10)
        Me.LoadCurrentT.Name = "LoadCurrentT"
        Me.LoadCurrentT.Size = New System.Drawing.Size(110, 22)
        Me.LoadCurrentT.MaxValue = 100000R
        Me.LoadCurrentT.MinValue = 1R
        Me.LoadCurrentT.TabIndex = 719
        Me.LoadCurrentT.Value = 1000R
        Me.LoadCurrentT.WatermarkText = "Load Current"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(285, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 20)
        Me.Label12.TabIndex = 720
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.Values.Text = "Amp"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 20)
        Me.Label13.TabIndex = 721
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.Values.Text = "Cable Runs"
        '
        'CableRunT
        '
        Me.CableRunT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableRunT.DisplayFormat = "#####0"
        Me.CableRunT.ForeColor = System.Drawing.Color.Blue
        Me.CableRunT.Increment = 1.0R
        Me.CableRunT.Location = New System.Drawing.Point(500, 10)
        Me.CableRunT.Name = "CableRunT"
        Me.CableRunT.Size = New System.Drawing.Size(110, 22)
        Me.CableRunT.MaxValue = 100R
        Me.CableRunT.MinValue = 1R
        Me.CableRunT.TabIndex = 722
        Me.CableRunT.Value = 1R
        Me.CableRunT.WatermarkText = "Cable Runs"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 20)
        Me.Label14.TabIndex = 723
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.Values.Text = "Laying Arrangement"
        '
        'CableLayingArrangementT
        '
        Me.CableLayingArrangementT.DisplayMember = "Text"
        Me.CableLayingArrangementT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CableLayingArrangementT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CableLayingArrangementT.ForeColor = System.Drawing.Color.Blue
        Me.CableLayingArrangementT.FormattingEnabled = True
        Me.CableLayingArrangementT.ItemHeight = 17
        Me.CableLayingArrangementT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.CableLayingArrangementT.Location = New System.Drawing.Point(170, 40)
        Me.CableLayingArrangementT.Name = "CableLayingArrangementT"
        Me.CableLayingArrangementT.Size = New System.Drawing.Size(110, 23)
        Me.CableLayingArrangementT.TabIndex = 724
        Me.CableLayingArrangementT.WatermarkText = "Laying Arrangement"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Flat"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Trefoil"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(350, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 20)
        Me.Label15.TabIndex = 725
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.Values.Text = "Phase Spacing"
        '
        'PhaseSpacingT
        '
        Me.PhaseSpacingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseSpacingT.DisplayFormat = "#####0.###"
        Me.PhaseSpacingT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseSpacingT.Increment = 1.0R
        Me.PhaseSpacingT.Location = New System.Drawing.Point(500, 40)
        Me.PhaseSpacingT.Name = "PhaseSpacingT"
        Me.PhaseSpacingT.Size = New System.Drawing.Size(110, 22)
        Me.PhaseSpacingT.MaxValue = 10000R
        Me.PhaseSpacingT.MinValue = 1R
        Me.PhaseSpacingT.TabIndex = 726
        Me.PhaseSpacingT.Value = 300R
        Me.PhaseSpacingT.WatermarkText = "Phase Spacing"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(615, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 20)
        Me.Label16.TabIndex = 727
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.Values.Text = "mm"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(150, 20)
        Me.Label17.TabIndex = 728
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.Values.Text = "Cable Laying Length"
        '
        'CableLayingLengthT
        '
        Me.CableLayingLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableLayingLengthT.DisplayFormat = "#####0.###"
        Me.CableLayingLengthT.ForeColor = System.Drawing.Color.Blue
        Me.CableLayingLengthT.Increment = 1.0R
        Me.CableLayingLengthT.Location = New System.Drawing.Point(170, 70)
        Me.CableLayingLengthT.Name = "CableLayingLengthT"
        Me.CableLayingLengthT.Size = New System.Drawing.Size(110, 22)
        Me.CableLayingLengthT.MaxValue = 1000000R
        Me.CableLayingLengthT.MinValue = 1R
        Me.CableLayingLengthT.TabIndex = 729
        Me.CableLayingLengthT.Value = 2000R
        Me.CableLayingLengthT.WatermarkText = "Cable Laying Length"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(285, 70)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 20)
        Me.Label18.TabIndex = 730
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.Values.Text = "Mtr"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(350, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 20)
        Me.Label19.TabIndex = 731
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.Values.Text = "Drum Length"
        '
        'DrumLengthT
        '
        Me.DrumLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DrumLengthT.DisplayFormat = "#####0.###"
        Me.DrumLengthT.ForeColor = System.Drawing.Color.Blue
        Me.DrumLengthT.Increment = 1.0R
        Me.DrumLengthT.Location = New System.Drawing.Point(500, 70)
        Me.DrumLengthT.Name = "DrumLengthT"
        Me.DrumLengthT.Size = New System.Drawing.Size(110, 22)
        Me.DrumLengthT.MaxValue = 100000R
        Me.DrumLengthT.MinValue = 1R
        Me.DrumLengthT.TabIndex = 732
        Me.DrumLengthT.Value = 500R
        Me.DrumLengthT.WatermarkText = "Drum Length"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(615, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 20)
        Me.Label20.TabIndex = 733
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.Values.Text = "Mtr"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 100)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(150, 20)
        Me.Label21.TabIndex = 734
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label21.Values.Text = "Bonding At"
        '
        'BondingAtT
        '
        Me.BondingAtT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BondingAtT.DisplayFormat = "#####0.###"
        Me.BondingAtT.ForeColor = System.Drawing.Color.Blue
        Me.BondingAtT.Increment = 1.0R
        Me.BondingAtT.Location = New System.Drawing.Point(170, 100)
        Me.BondingAtT.Name = "BondingAtT"
        Me.BondingAtT.Size = New System.Drawing.Size(110, 22)
        Me.BondingAtT.MaxValue = 100R
        Me.BondingAtT.MinValue = 0.01R
        Me.BondingAtT.TabIndex = 735
        Me.BondingAtT.Value = 50R
        Me.BondingAtT.WatermarkText = "Bonding At"
        '
        'BondingAtUnitT
        '
        Me.BondingAtUnitT.DisplayMember = "Text"
        Me.BondingAtUnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BondingAtUnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BondingAtUnitT.ForeColor = System.Drawing.Color.Blue
        Me.BondingAtUnitT.FormattingEnabled = True
        Me.BondingAtUnitT.ItemHeight = 17
        Me.BondingAtUnitT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4})
        Me.BondingAtUnitT.Location = New System.Drawing.Point(285, 100)
        Me.BondingAtUnitT.Name = "BondingAtUnitT"
        Me.BondingAtUnitT.Size = New System.Drawing.Size(60, 23)
        Me.BondingAtUnitT.TabIndex = 736
        Me.BondingAtUnitT.WatermarkText = "Unit"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "%"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Mtr"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(350, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 20)
        Me.Label22.TabIndex = 737
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.Values.Text = "Factor"
        '
        'FactorT
        '
        Me.FactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FactorT.DisplayFormat = "#####0.###"
        Me.FactorT.ForeColor = System.Drawing.Color.Blue
        Me.FactorT.Increment = 1.0R
        Me.FactorT.Location = New System.Drawing.Point(500, 100)
        Me.FactorT.Name = "FactorT"
        Me.FactorT.Size = New System.Drawing.Size(110, 22)
        Me.FactorT.MaxValue = 100R
        Me.FactorT.MinValue = 0.01R
        Me.FactorT.TabIndex = 738
        Me.FactorT.Value = 1R
        Me.FactorT.WatermarkText = "Factor"
        '
        'InstallationDetailsG
        '
        Me.InstallationDetailsG.HeaderVisibleSecondary = False
        Me.InstallationDetailsG.Location = New System.Drawing.Point(10, 150)
        Me.InstallationDetailsG.Name = "InstallationDetailsG"
        Me.InstallationDetailsG.Size = New System.Drawing.Size(690, 160)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label11)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.LoadCurrentT)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label12)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label13)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.CableRunT)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label14)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.CableLayingArrangementT)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label15)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.PhaseSpacingT)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label16)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label17)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.CableLayingLengthT)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label18)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label19)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.DrumLengthT)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label20)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label21)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.BondingAtT)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.BondingAtUnitT)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.Label22)
        Me.InstallationDetailsG.Panel.Controls.Add(Me.FactorT)
        Me.InstallationDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InstallationDetailsG.TabIndex = 739
        Me.InstallationDetailsG.ValuesPrimary.Heading = "Installation Details"
        Me.InstallationDetailsG.ValuesPrimary.Image = Nothing
        '
        'eDPB
        '
        Me.eDPB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPB.Name = "eDPB"
        Me.eDPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.eDPB.TabStop = False
        '
        'eDShowInViewer
        '
        Me.eDShowInViewer.Text = "View"
        Me.eDShowInViewer.ToolTipBody = "Show In Image Viewer"
        Me.eDShowInViewer.ToolTipTitle = "dradaRio"
        Me.eDShowInViewer.UniqueName = "1428C24E152FAC1E7DA4EE99AF77C13F"
        '
        'eDP
        '
        Me.eDP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDShowInViewer})
        Me.eDP.HeaderVisibleSecondary = False
        Me.eDP.Location = New System.Drawing.Point(10, 320)
        Me.eDP.Name = "eDP"
        Me.eDP.Size = New System.Drawing.Size(690, 230)
        Me.eDP.Panel.Controls.Add(Me.eDPB)
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDP.TabIndex = 740
        Me.eDP.ValuesPrimary.Heading = "Cross Bonding"
        Me.eDP.ValuesPrimary.Image = Nothing
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(150, 20)
        Me.Label23.TabIndex = 741
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.Values.Text = "Sheath Diameter"
        '
        'SheathDiaTT
        '
        Me.SheathDiaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SheathDiaTT.DisplayFormat = "#####0.###"
        Me.SheathDiaTT.ForeColor = System.Drawing.Color.Blue
        Me.SheathDiaTT.Increment = 1.0R
        Me.SheathDiaTT.Location = New System.Drawing.Point(170, 10)
        Me.SheathDiaTT.Name = "SheathDiaTT"
        Me.SheathDiaTT.Size = New System.Drawing.Size(110, 22)
        Me.SheathDiaTT.MaxValue = 1000000000.0R
        Me.SheathDiaTT.MinValue = -1000000000.0R
        Me.SheathDiaTT.ReadOnly = True
        Me.SheathDiaTT.TabIndex = 742
        Me.SheathDiaTT.WatermarkText = "Sheath Diameter"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(285, 10)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(40, 20)
        Me.LabelX1.TabIndex = 743
        Me.LabelX1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX1.Values.Text = "mm"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(350, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 20)
        Me.Label24.TabIndex = 744
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.Values.Text = "Induced Voltage"
        '
        'InducedSheathVoltagePerMtrTT
        '
        Me.InducedSheathVoltagePerMtrTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InducedSheathVoltagePerMtrTT.DisplayFormat = "#####0.######"
        Me.InducedSheathVoltagePerMtrTT.ForeColor = System.Drawing.Color.Blue
        Me.InducedSheathVoltagePerMtrTT.Increment = 1.0R
        Me.InducedSheathVoltagePerMtrTT.Location = New System.Drawing.Point(500, 10)
        Me.InducedSheathVoltagePerMtrTT.Name = "InducedSheathVoltagePerMtrTT"
        Me.InducedSheathVoltagePerMtrTT.Size = New System.Drawing.Size(110, 22)
        Me.InducedSheathVoltagePerMtrTT.MaxValue = 1000000000.0R
        Me.InducedSheathVoltagePerMtrTT.MinValue = -1000000000.0R
        Me.InducedSheathVoltagePerMtrTT.ReadOnly = True
        Me.InducedSheathVoltagePerMtrTT.TabIndex = 745
        Me.InducedSheathVoltagePerMtrTT.WatermarkText = "Induced Voltage"
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(615, 10)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(50, 20)
        Me.LabelX2.TabIndex = 746
        Me.LabelX2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX2.Values.Text = "V/Mtr"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(150, 20)
        Me.Label25.TabIndex = 747
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.Values.Text = "Induced Voltage"
        '
        'InducedSheathVoltagePerKmtrTT
        '
        Me.InducedSheathVoltagePerKmtrTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InducedSheathVoltagePerKmtrTT.DisplayFormat = "#####0.###"
        Me.InducedSheathVoltagePerKmtrTT.ForeColor = System.Drawing.Color.Blue
        Me.InducedSheathVoltagePerKmtrTT.Increment = 1.0R
        Me.InducedSheathVoltagePerKmtrTT.Location = New System.Drawing.Point(170, 40)
        Me.InducedSheathVoltagePerKmtrTT.Name = "InducedSheathVoltagePerKmtrTT"
        Me.InducedSheathVoltagePerKmtrTT.Size = New System.Drawing.Size(110, 22)
        Me.InducedSheathVoltagePerKmtrTT.MaxValue = 1000000000.0R
        Me.InducedSheathVoltagePerKmtrTT.MinValue = -1000000000.0R
        Me.InducedSheathVoltagePerKmtrTT.ReadOnly = True
        Me.InducedSheathVoltagePerKmtrTT.TabIndex = 748
        Me.InducedSheathVoltagePerKmtrTT.WatermarkText = "Induced Voltage"
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(285, 40)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(40, 20)
        Me.LabelX3.TabIndex = 749
        Me.LabelX3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX3.Values.Text = "V/km"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(350, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(150, 20)
        Me.Label26.TabIndex = 750
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label26.Values.Text = "Laying Length"
        '
        'CableLayingLength1TT
        '
        Me.CableLayingLength1TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableLayingLength1TT.DisplayFormat = "#####0.###"
        Me.CableLayingLength1TT.ForeColor = System.Drawing.Color.Blue
        Me.CableLayingLength1TT.Increment = 1.0R
        Me.CableLayingLength1TT.Location = New System.Drawing.Point(500, 40)
        Me.CableLayingLength1TT.Name = "CableLayingLength1TT"
        Me.CableLayingLength1TT.Size = New System.Drawing.Size(110, 22)
        Me.CableLayingLength1TT.MaxValue = 1000000000.0R
        Me.CableLayingLength1TT.MinValue = 0R
        Me.CableLayingLength1TT.ReadOnly = True
        Me.CableLayingLength1TT.TabIndex = 751
        Me.CableLayingLength1TT.WatermarkText = "Laying Length"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(615, 40)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel1.TabIndex = 752
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Values.Text = "Mtr"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(150, 20)
        Me.Label27.TabIndex = 753
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label27.Values.Text = "Total Induced Voltage"
        '
        'TotalInducedSheathVoltageTT
        '
        Me.TotalInducedSheathVoltageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalInducedSheathVoltageTT.DisplayFormat = "#####0.###"
        Me.TotalInducedSheathVoltageTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalInducedSheathVoltageTT.Increment = 1.0R
        Me.TotalInducedSheathVoltageTT.Location = New System.Drawing.Point(170, 70)
        Me.TotalInducedSheathVoltageTT.Name = "TotalInducedSheathVoltageTT"
        Me.TotalInducedSheathVoltageTT.Size = New System.Drawing.Size(110, 22)
        Me.TotalInducedSheathVoltageTT.MaxValue = 1000000000.0R
        Me.TotalInducedSheathVoltageTT.MinValue = -1000000000.0R
        Me.TotalInducedSheathVoltageTT.ReadOnly = True
        Me.TotalInducedSheathVoltageTT.TabIndex = 754
        Me.TotalInducedSheathVoltageTT.WatermarkText = "Total Induced Voltage"
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(285, 70)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(40, 20)
        Me.LabelX4.TabIndex = 755
        Me.LabelX4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX4.Values.Text = "Volt"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(350, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(150, 20)
        Me.Label28.TabIndex = 756
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label28.Values.Text = "With Factor"
        '
        'TotalInducedSheathVoltageFactorTT
        '
        Me.TotalInducedSheathVoltageFactorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalInducedSheathVoltageFactorTT.DisplayFormat = "#####0.###"
        Me.TotalInducedSheathVoltageFactorTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalInducedSheathVoltageFactorTT.Increment = 1.0R
        Me.TotalInducedSheathVoltageFactorTT.Location = New System.Drawing.Point(500, 70)
        Me.TotalInducedSheathVoltageFactorTT.Name = "TotalInducedSheathVoltageFactorTT"
        Me.TotalInducedSheathVoltageFactorTT.Size = New System.Drawing.Size(110, 22)
        Me.TotalInducedSheathVoltageFactorTT.MaxValue = 1000000000.0R
        Me.TotalInducedSheathVoltageFactorTT.MinValue = -1000000000.0R
        Me.TotalInducedSheathVoltageFactorTT.ReadOnly = True
        Me.TotalInducedSheathVoltageFactorTT.TabIndex = 757
        Me.TotalInducedSheathVoltageFactorTT.WatermarkText = "With Factor"
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(615, 70)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(40, 20)
        Me.LabelX5.TabIndex = 758
        Me.LabelX5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX5.Values.Text = "Volt"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(10, 100)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 20)
        Me.Label29.TabIndex = 759
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label29.Values.Text = "At Bonding Point"
        '
        'InducedSheathVoltageAtMidPointTT
        '
        Me.InducedSheathVoltageAtMidPointTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InducedSheathVoltageAtMidPointTT.DisplayFormat = "#####0.###"
        Me.InducedSheathVoltageAtMidPointTT.ForeColor = System.Drawing.Color.Blue
        Me.InducedSheathVoltageAtMidPointTT.Increment = 1.0R
        Me.InducedSheathVoltageAtMidPointTT.Location = New System.Drawing.Point(170, 100)
        Me.InducedSheathVoltageAtMidPointTT.Name = "InducedSheathVoltageAtMidPointTT"
        Me.InducedSheathVoltageAtMidPointTT.Size = New System.Drawing.Size(110, 22)
        Me.InducedSheathVoltageAtMidPointTT.MaxValue = 1000000000.0R
        Me.InducedSheathVoltageAtMidPointTT.MinValue = -1000000000.0R
        Me.InducedSheathVoltageAtMidPointTT.ReadOnly = True
        Me.InducedSheathVoltageAtMidPointTT.TabIndex = 760
        Me.InducedSheathVoltageAtMidPointTT.WatermarkText = "At Bonding Point"
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(285, 100)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(40, 20)
        Me.LabelX6.TabIndex = 761
        Me.LabelX6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX6.Values.Text = "Volt"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(350, 100)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(150, 20)
        Me.Label77.TabIndex = 762
        Me.Label77.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label77.Values.Text = "Laying Length"
        '
        'CableLayingLength2TT
        '
        Me.CableLayingLength2TT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableLayingLength2TT.DisplayFormat = "#####0.###"
        Me.CableLayingLength2TT.ForeColor = System.Drawing.Color.Blue
        Me.CableLayingLength2TT.Increment = 1.0R
        Me.CableLayingLength2TT.Location = New System.Drawing.Point(500, 100)
        Me.CableLayingLength2TT.Name = "CableLayingLength2TT"
        Me.CableLayingLength2TT.Size = New System.Drawing.Size(110, 22)
        Me.CableLayingLength2TT.MaxValue = 1000000000.0R
        Me.CableLayingLength2TT.MinValue = 0R
        Me.CableLayingLength2TT.ReadOnly = True
        Me.CableLayingLength2TT.TabIndex = 763
        Me.CableLayingLength2TT.WatermarkText = "Laying Length"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(615, 100)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel2.TabIndex = 764
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Values.Text = "Mtr"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(10, 20)
        Me.KryptonLabel3.TabIndex = 765
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Values.Text = ""
        Me.KryptonLabel3.Visible = False
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(10, 20)
        Me.KryptonLabel4.TabIndex = 766
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Values.Text = ""
        Me.KryptonLabel4.Visible = False
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(10, 20)
        Me.KryptonLabel5.TabIndex = 767
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Values.Text = ""
        Me.KryptonLabel5.Visible = False
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(10, 20)
        Me.KryptonLabel6.TabIndex = 768
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Values.Text = ""
        Me.KryptonLabel6.Visible = False
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(10, 20)
        Me.KryptonLabel7.TabIndex = 769
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Values.Text = ""
        Me.KryptonLabel7.Visible = False
        '
        'OutputsG
        '
        Me.OutputsG.HeaderVisibleSecondary = False
        Me.OutputsG.Location = New System.Drawing.Point(10, 10)
        Me.OutputsG.Name = "OutputsG"
        Me.OutputsG.Size = New System.Drawing.Size(690, 170)
        Me.OutputsG.Panel.Controls.Add(Me.Label23)
        Me.OutputsG.Panel.Controls.Add(Me.SheathDiaTT)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX1)
        Me.OutputsG.Panel.Controls.Add(Me.Label24)
        Me.OutputsG.Panel.Controls.Add(Me.InducedSheathVoltagePerMtrTT)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX2)
        Me.OutputsG.Panel.Controls.Add(Me.Label25)
        Me.OutputsG.Panel.Controls.Add(Me.InducedSheathVoltagePerKmtrTT)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX3)
        Me.OutputsG.Panel.Controls.Add(Me.Label26)
        Me.OutputsG.Panel.Controls.Add(Me.CableLayingLength1TT)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.OutputsG.Panel.Controls.Add(Me.Label27)
        Me.OutputsG.Panel.Controls.Add(Me.TotalInducedSheathVoltageTT)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX4)
        Me.OutputsG.Panel.Controls.Add(Me.Label28)
        Me.OutputsG.Panel.Controls.Add(Me.TotalInducedSheathVoltageFactorTT)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX5)
        Me.OutputsG.Panel.Controls.Add(Me.Label29)
        Me.OutputsG.Panel.Controls.Add(Me.InducedSheathVoltageAtMidPointTT)
        Me.OutputsG.Panel.Controls.Add(Me.LabelX6)
        Me.OutputsG.Panel.Controls.Add(Me.Label77)
        Me.OutputsG.Panel.Controls.Add(Me.CableLayingLength2TT)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.OutputsG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.OutputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OutputsG.TabIndex = 770
        Me.OutputsG.ValuesPrimary.Heading = "Induced Sheath Voltage"
        Me.OutputsG.ValuesPrimary.Image = Nothing
        '
        'eDSpreadSheet
        '
        Me.eDSpreadSheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSpreadSheet.Name = "eDSpreadSheet"
        Me.eDSpreadSheet.TabIndex = 771
        '
        'ExportExcelB
        '
        Me.ExportExcelB.Image = CType(resources.GetObject("ExportExcelB.Image"), System.Drawing.Image)
        Me.ExportExcelB.ToolTipBody = "Export To Excel"
        Me.ExportExcelB.ToolTipTitle = "dradaRio"
        Me.ExportExcelB.UniqueName = "BADCCB1201D3929A30C7C9BB80459923"
        '
        'OpenEnlargeViewB
        '
        Me.OpenEnlargeViewB.Image = CType(resources.GetObject("OpenEnlargeViewB.Image"), System.Drawing.Image)
        Me.OpenEnlargeViewB.ToolTipBody = "Open Enlarged View"
        Me.OpenEnlargeViewB.ToolTipTitle = "dradaRio"
        Me.OpenEnlargeViewB.UniqueName = "9DA4C601108FF63907E8E3EF9190B14C"
        '
        'eDSpreadSheetContainer
        '
        Me.eDSpreadSheetContainer.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ExportExcelB, Me.OpenEnlargeViewB})
        Me.eDSpreadSheetContainer.HeaderVisibleSecondary = False
        Me.eDSpreadSheetContainer.Location = New System.Drawing.Point(10, 10)
        Me.eDSpreadSheetContainer.Name = "eDSpreadSheetContainer"
        Me.eDSpreadSheetContainer.Size = New System.Drawing.Size(690, 540)
        Me.eDSpreadSheetContainer.Panel.Controls.Add(Me.eDSpreadSheet)
        Me.eDSpreadSheetContainer.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDSpreadSheetContainer.TabIndex = 772
        Me.eDSpreadSheetContainer.ValuesPrimary.Heading = "EHV Cable Sizing"
        Me.eDSpreadSheetContainer.ValuesPrimary.Image = Nothing
        '
        'eDSelectEHVDGT
        '
        Me.eDSelectEHVDGT.AllowUserToAddRows = False
        Me.eDSelectEHVDGT.AllowUserToDeleteRows = False
        Me.eDSelectEHVDGT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSelectEHVDGT.MultiSelect = False
        Me.eDSelectEHVDGT.Name = "eDSelectEHVDGT"
        Me.eDSelectEHVDGT.ReadOnly = True
        Me.eDSelectEHVDGT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDSelectEHVDGT.TabIndex = 773
        '
        'ProjectNameT
        '
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.Location = New System.Drawing.Point(110, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.Size = New System.Drawing.Size(570, 23)
        Me.ProjectNameT.TabIndex = 774
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(95, 20)
        Me.eDKLProjectName.TabIndex = 775
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Values.Text = "Project"
        '
        'DesignByT
        '
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(110, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.Size = New System.Drawing.Size(570, 23)
        Me.DesignByT.TabIndex = 776
        Me.DesignByT.WatermarkText = "Designed By"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(95, 20)
        Me.eDKLDesignedBy.TabIndex = 777
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Values.Text = "Designed By"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.DesignIDT.Location = New System.Drawing.Point(110, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.Size = New System.Drawing.Size(570, 23)
        Me.DesignIDT.TabIndex = 778
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(95, 20)
        Me.eDKLDesignedID.TabIndex = 779
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'EquipmentIDT
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.EquipmentIDT.Location = New System.Drawing.Point(110, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.Size = New System.Drawing.Size(570, 23)
        Me.EquipmentIDT.TabIndex = 780
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(95, 20)
        Me.eDKLEquipmentID.TabIndex = 781
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.RevisionNoT.ItemHeight = 17
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(110, 130)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionNoT.TabIndex = 782
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'eDRevisionR0
        '
        Me.eDRevisionR0.Text = "R0"
        '
        'eDRevisionR1
        '
        Me.eDRevisionR1.Text = "R1"
        '
        'eDRevisionR2
        '
        Me.eDRevisionR2.Text = "R2"
        '
        'eDRevisionR3
        '
        Me.eDRevisionR3.Text = "R3"
        '
        'eDRevisionR4
        '
        Me.eDRevisionR4.Text = "R4"
        '
        'eDRevisionR5
        '
        Me.eDRevisionR5.Text = "R5"
        '
        'eDRevisionR6
        '
        Me.eDRevisionR6.Text = "R6"
        '
        'eDRevisionR7
        '
        Me.eDRevisionR7.Text = "R7"
        '
        'eDRevisionR8
        '
        Me.eDRevisionR8.Text = "R8"
        '
        'eDRevisionR9
        '
        Me.eDRevisionR9.Text = "R9"
        '
        'eDRevisionR10
        '
        Me.eDRevisionR10.Text = "R10"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(95, 20)
        Me.eDKLRevisionNo.TabIndex = 783
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionDateT.Location = New System.Drawing.Point(110, 160)
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.TabIndex = 784
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(95, 20)
        Me.eDKLRevisionDate.TabIndex = 785
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.RemarksT.Location = New System.Drawing.Point(110, 190)
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.Size = New System.Drawing.Size(570, 23)
        Me.RemarksT.TabIndex = 786
        Me.RemarksT.WatermarkText = "Remarks"
        Me.RemarksT.Multiline = True
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(95, 20)
        Me.eDKLRemarks.TabIndex = 787
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'SaveB
        '
        Me.SaveB.Text = "Save"
        Me.SaveB.ToolTipBody = "Save Calculation"
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "B4CDA42B13419734E1CF861BE4C63BC1"
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        Me.ProjectDetailsG.Size = New System.Drawing.Size(690, 540)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.TabIndex = 788
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        '
        'OpenB
        '
        Me.OpenB.Text = "Open"
        Me.OpenB.ToolTipBody = "Open Calculation"
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "3D13B028EDACDD4D0AE96CBC21D66CD3"
        '
        'ReportB
        '
        Me.ReportB.Text = "Report"
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "8D1AA9D81567C88EF615E975030192C4"
        '
        'DeleteB
        '
        Me.DeleteB.Text = "Delete"
        Me.DeleteB.ToolTipBody = "Delete Calculation"
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "4FB3EDD9C6715D1A9D2213E838C2EA89"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Text = "Copy"
        Me.CreateCopyB.ToolTipBody = "Create Copy Of Calculation"
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "27DD700F9B1910D58E7A2B3F000AEC5F"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.TabIndex = 789
        '
        'ProjectName
        '
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        '
        'RevisionNo
        '
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        '
        'RevisionDate
        '
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        Me.StoredCalculationG.Size = New System.Drawing.Size(690, 540)
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.TabIndex = 790
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        '
        'InputTabT
        '
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.InstallationDetailsG)
        Me.InputTabT.Controls.Add(Me.eDP)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(710, 560)
        Me.InputTabT.Text = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "F037E271C613387A41A3A86BC63E7899"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.Controls.Add(Me.OutputsG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(710, 560)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "90710C3A933F4A896AE585B07DF9E938"
        '
        'SizingTabT
        '
        Me.SizingTabT.Controls.Add(Me.eDSpreadSheetContainer)
        Me.SizingTabT.Flags = 65534
        Me.SizingTabT.ImageSmall = CType(resources.GetObject("SizingTabT.ImageSmall"), System.Drawing.Image)
        Me.SizingTabT.LastVisibleSet = True
        Me.SizingTabT.Name = "SizingTabT"
        Me.SizingTabT.Size = New System.Drawing.Size(710, 560)
        Me.SizingTabT.Text = ""
        Me.SizingTabT.ToolTipBody = "EHV Cable Sizing"
        Me.SizingTabT.ToolTipTitle = "dradaRio"
        Me.SizingTabT.UniqueName = "60E9756B66A302E058032A73AFA81D7F"
        '
        'eDInstallTabT
        '
        Me.eDInstallTabT.Flags = 65534
        Me.eDInstallTabT.LastVisibleSet = True
        Me.eDInstallTabT.Name = "eDInstallTabT"
        Me.eDInstallTabT.Size = New System.Drawing.Size(710, 560)
        Me.eDInstallTabT.Text = ""
        Me.eDInstallTabT.ToolTipBody = "Installation"
        Me.eDInstallTabT.ToolTipTitle = "dradaRio"
        Me.eDInstallTabT.UniqueName = "4CEC2BE25F163E815F17421CBD228D94"
        '
        'eD1
        '
        Me.eD1.Controls.Add(Me.eDSelectEHVDGT)
        Me.eD1.Flags = 65534
        Me.eD1.LastVisibleSet = True
        Me.eD1.Name = "eD1"
        Me.eD1.Size = New System.Drawing.Size(710, 560)
        Me.eD1.Text = ""
        Me.eD1.ToolTipBody = "Select EHV Cable"
        Me.eD1.ToolTipTitle = "dradaRio"
        Me.eD1.UniqueName = "48824BAED4DA8EB3E94D37244163DA2E"
        Me.eD1.Visible = False
        '
        'SavedTabT
        '
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(710, 560)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "32AC7A1FAF0402F5BAA9A11F087D1B2A"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(710, 560)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "046B99E4D82F51ECD893F6C23A0ACCD8"
        '
        'eDTabControl
        '
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.SizingTabT, Me.eD1})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(900, 640)
        Me.eDTabControl.TabIndex = 791
        '
        'ResultB
        '
        Me.ResultB.Text = "Result"
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "B7E72A217EDE8D4DBE855F29DB2E0916"
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Show Tooltips"
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "4D202D35777EF3CD1EAF308D5D9FB083"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Support"
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "8C4CE4A27145446CF4066F8EFF50E547"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Scratch Work"
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "41B0C18C66B61A3682E58A29AB34428A"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Scratch Work"
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "62B1763F0D7B53EE819968A932EB5AA4"
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        '
        'eDCalculationofCrossBondingofEHVCableF
        '
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSuperToolTipB, Me.eDSupportB, Me.eDSaveProject, Me.eDOpenProject})
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.Controls.Add(Me.eDTabControl)
        Me.Name = "eDCalculationofCrossBondingofEHVCableF"
        Me.Text = "Cable Selection - EHV System IEC:60287"
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        Me.InstallationDetailsG.Panel.ResumeLayout(False)
        Me.InstallationDetailsG.ResumeLayout(False)
        Me.eDP.Panel.ResumeLayout(False)
        Me.eDP.ResumeLayout(False)
        Me.OutputsG.Panel.ResumeLayout(False)
        Me.OutputsG.ResumeLayout(False)
        Me.eDSpreadSheetContainer.Panel.ResumeLayout(False)
        Me.eDSpreadSheetContainer.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.ResumeLayout(False)
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        Me.StoredCalculationG.ResumeLayout(False)
        Me.InputTabT.ResumeLayout(False)
        Me.ResultsTabT.ResumeLayout(False)
        Me.SizingTabT.ResumeLayout(False)
        Me.eDInstallTabT.ResumeLayout(False)
        Me.eD1.ResumeLayout(False)
        Me.SavedTabT.ResumeLayout(False)
        Me.RetrieveTabT.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
