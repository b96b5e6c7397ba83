Partial Class eDBusbarSelectionF
	Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarSelectionF))
		Me.TextBoxItem1 = New DevComponents.DotNetBar.TextBoxItem()
		Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer()
		Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer()
		Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
		Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
		Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
		Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer()
		Me.GalleryContainer2 = New DevComponents.DotNetBar.GalleryContainer()
		Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
		Me.OperatingVoltageT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.OperatingLoadT = New DevComponents.Editors.DoubleInput()
		Me.OperatingPFT = New DevComponents.Editors.DoubleInput()
		Me.UnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.ComboItem1 = New DevComponents.Editors.ComboItem()
		Me.ComboItem2 = New DevComponents.Editors.ComboItem()
		Me.ComboItem3 = New DevComponents.Editors.ComboItem()
		Me.ComboItem4 = New DevComponents.Editors.ComboItem()
		Me.ComboItem5 = New DevComponents.Editors.ComboItem()
		Me.PhaseT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.TripTimeT = New DevComponents.Editors.DoubleInput()
		Me.SCCurrentT = New DevComponents.Editors.DoubleInput()
		Me.MotorEfficiencyT = New DevComponents.Editors.DoubleInput()
		Me.StartingVoltageDropLimitT = New DevComponents.Editors.DoubleInput()
		Me.InrushCurrentT = New DevComponents.Editors.DoubleInput()
		Me.LoadFactorT = New DevComponents.Editors.DoubleInput()
		Me.StarterT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.ComboItem6 = New DevComponents.Editors.ComboItem()
		Me.ComboItem7 = New DevComponents.Editors.ComboItem()
		Me.ComboItem8 = New DevComponents.Editors.ComboItem()
		Me.ComboItem9 = New DevComponents.Editors.ComboItem()
		Me.StartingPFT = New DevComponents.Editors.DoubleInput()
		Me.NominalVoltageDropLimitT = New DevComponents.Editors.DoubleInput()
		Me.BusbarLengthT = New DevComponents.Editors.DoubleInput()
		Me.AmbientTempT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.DeratingFactorT = New DevComponents.Editors.DoubleInput()
		Me.ToLocationT = New DevComponents.DotNetBar.Controls.TextBoxX()
		Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
		Me.FromLocationT = New DevComponents.DotNetBar.Controls.TextBoxX()
		Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
		Me.RevisionNoT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.ComboItem12 = New DevComponents.Editors.ComboItem()
		Me.ComboItem13 = New DevComponents.Editors.ComboItem()
		Me.ComboItem14 = New DevComponents.Editors.ComboItem()
		Me.ComboItem15 = New DevComponents.Editors.ComboItem()
		Me.ComboItem16 = New DevComponents.Editors.ComboItem()
		Me.ComboItem17 = New DevComponents.Editors.ComboItem()
		Me.ComboItem18 = New DevComponents.Editors.ComboItem()
		Me.ComboItem19 = New DevComponents.Editors.ComboItem()
		Me.ComboItem20 = New DevComponents.Editors.ComboItem()
		Me.ComboItem21 = New DevComponents.Editors.ComboItem()
		Me.ComboItem22 = New DevComponents.Editors.ComboItem()
		Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
		Me.FinalTempT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.InsulationT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.PoleConfigurationT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.PhaseConductorMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.SwitchGearDFT = New DevComponents.Editors.DoubleInput()
		Me.SwitchGearT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.THDT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
		Me.ThdDFT = New DevComponents.Editors.DoubleInput()
		Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
		Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
		Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
		Me.eDHarmonicsLoadDetailsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.eDPDConfigurastonHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.BusbarConfigurationsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.eDSelectBusbarConfigurationB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.CurrentCarringCapacityG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.ShortCircuitRatingG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.MotorisedLoadGP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.MotorisedCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.NominalVoltageDropG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.InstallationConditionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
		Me.eDResultingParametersHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.CalculatedPanel = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.OverallDeratedCurrentTT = New DevComponents.Editors.DoubleInput()
		Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.ActualSCCurrentTT = New DevComponents.Editors.DoubleInput()
		Me.TempDeratedCurrentTT = New DevComponents.Editors.DoubleInput()
		Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.FullLoadCurrentTT = New DevComponents.Editors.DoubleInput()
		Me.StartingCurrentTT = New DevComponents.Editors.DoubleInput()
		Me.LabelX1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.LabelX34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.LabelX2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.HarmonicDeratedCurrentTT = New DevComponents.Editors.DoubleInput()
		Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.LabelX4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.LabelX3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.ResultantParametersG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.ProtectiveSwitchgearRatingTT = New DevComponents.Editors.DoubleInput()
		Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.SupplierTT = New DevComponents.Editors.DoubleInput()
		Me.LabelX22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.StartingVoltageDropTT = New DevComponents.Editors.DoubleInput()
		Me.LabelX6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.PhaseConductorDimenTT = New DevComponents.Editors.DoubleInput()
		Me.LabelX33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.NoOfPhaseConductorTT = New DevComponents.Editors.DoubleInput()
		Me.NominalVoltageDropTT = New DevComponents.Editors.DoubleInput()
		Me.LabelX32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.CurrentRatingTT = New DevComponents.Editors.DoubleInput()
		Me.LabelX20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.LabelX21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.SelectBusbarGP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.eDSelectBusbarDGTT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
		Me.eDGridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
		Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
		Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.LabelX16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
		Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
		Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
		Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.FromLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.ToLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.PhaseCoductorMaterial = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.Insulation = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.T1TabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
		Me.eDBusbarParametersFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
		Me.eDResultantParametersFlyCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
		Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.LabelX17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.VoltageRatingTT = New DevComponents.Editors.DoubleInput()
		Me.Label48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.InsulationTT = New DevComponents.Editors.DoubleInput()
		Me.PoleConfigurationTT = New DevComponents.Editors.DoubleInput()
		Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.PhaseConductorMaterialTT = New DevComponents.Editors.DoubleInput()
		Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.EEarthConductorTT = New DevComponents.Editors.DoubleInput()
		Me.IEarthConductorTT = New DevComponents.Editors.DoubleInput()
		Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.IPRatingTT = New DevComponents.Editors.DoubleInput()
		Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.NeutralConductorTT = New DevComponents.Editors.DoubleInput()
		Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.LabelX19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.EEartCondQuaTT = New DevComponents.Editors.DoubleInput()
		Me.Label60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.LabelX8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.BusbarImpedanceTT = New DevComponents.Editors.DoubleInput()
		Me.OverallWidthTT = New DevComponents.Editors.DoubleInput()
		Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.WeightTT = New DevComponents.Editors.DoubleInput()
		Me.NeutralCrossSecAreaTT = New DevComponents.Editors.DoubleInput()
		Me.ShortCktWCTT = New DevComponents.Editors.DoubleInput()
		Me.BusbarReactanceTT = New DevComponents.Editors.DoubleInput()
		Me.PhaseConductorCossAreaTT = New DevComponents.Editors.DoubleInput()
		Me.Label54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.EEartCondDimTT = New DevComponents.Editors.DoubleInput()
		Me.LabelX7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.IEartCondCossAreaTT = New DevComponents.Editors.DoubleInput()
		Me.OverallHeightTT = New DevComponents.Editors.DoubleInput()
		Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.BusbarResistanceTT = New DevComponents.Editors.DoubleInput()
		Me.EEartCondCossAreaTT = New DevComponents.Editors.DoubleInput()
		Me.T2TabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
		Me.eDProtectedDeviceFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
		Me.eDProtectedDeviceFlyOutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
		Me.eDFlyHeaderText = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.ProtectiveDeviceConfigurationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.SwitchgearCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.eDHarmonicFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
		Me.eDHarmonicFlyoutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
		Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.HarmnicsLoadDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
		Me.HarmonicsCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
		Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
		Me.eDSelectBusbarDGT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
		Me.eDCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.eDSelectB = New System.Windows.Forms.ToolStripMenuItem()
		Me.eDClearFilterB = New System.Windows.Forms.ToolStripMenuItem()
		Me.eDBusbarParametersFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
		Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
		Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
		Me.KryptonContextMenuItems2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
		Me.KryptonContextMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
		Me.KryptonContextMenuLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuLinkLabel()
		Me.KryptonContextMenuHeading1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
		Me.eDHarmonicFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
		Me.eDProtectedDeviceFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
		Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
		Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
		Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
		Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
		CType(Me.OperatingLoadT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OperatingPFT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TripTimeT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SCCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MotorEfficiencyT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StartingVoltageDropLimitT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InrushCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StartingPFT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NominalVoltageDropLimitT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BusbarLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DeratingFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SwitchGearDFT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ThdDFT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDTabControl.SuspendLayout()
		CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.InputTabT.SuspendLayout()
		CType(Me.eDHarmonicsLoadDetailsHG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.eDHarmonicsLoadDetailsHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDHarmonicsLoadDetailsHG.SuspendLayout()
		CType(Me.eDPDConfigurastonHG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.eDPDConfigurastonHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDPDConfigurastonHG.SuspendLayout()
		CType(Me.BusbarConfigurationsG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BusbarConfigurationsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.BusbarConfigurationsG.SuspendLayout()
		CType(Me.CurrentCarringCapacityG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CurrentCarringCapacityG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.CurrentCarringCapacityG.Panel.SuspendLayout()
		Me.CurrentCarringCapacityG.SuspendLayout()
		CType(Me.ShortCircuitRatingG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ShortCircuitRatingG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ShortCircuitRatingG.Panel.SuspendLayout()
		Me.ShortCircuitRatingG.SuspendLayout()
		CType(Me.MotorisedLoadGP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MotorisedLoadGP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MotorisedLoadGP.Panel.SuspendLayout()
		Me.MotorisedLoadGP.SuspendLayout()
		CType(Me.NominalVoltageDropG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NominalVoltageDropG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.NominalVoltageDropG.Panel.SuspendLayout()
		Me.NominalVoltageDropG.SuspendLayout()
		CType(Me.InstallationConditionG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InstallationConditionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.InstallationConditionG.Panel.SuspendLayout()
		Me.InstallationConditionG.SuspendLayout()
		CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ResultsTabT.SuspendLayout()
		CType(Me.eDResultingParametersHG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.eDResultingParametersHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDResultingParametersHG.SuspendLayout()
		CType(Me.CalculatedPanel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CalculatedPanel.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.CalculatedPanel.Panel.SuspendLayout()
		Me.CalculatedPanel.SuspendLayout()
		CType(Me.OverallDeratedCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ActualSCCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TempDeratedCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.FullLoadCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StartingCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HarmonicDeratedCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ResultantParametersG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ResultantParametersG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ResultantParametersG.Panel.SuspendLayout()
		Me.ResultantParametersG.SuspendLayout()
		CType(Me.ProtectiveSwitchgearRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SupplierTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StartingVoltageDropTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PhaseConductorDimenTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NoOfPhaseConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NominalVoltageDropTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CurrentRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SelectBusbarGP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SelectBusbarGP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SelectBusbarGP.Panel.SuspendLayout()
		Me.SelectBusbarGP.SuspendLayout()
		CType(Me.eDSelectBusbarDGTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SavedTabT.SuspendLayout()
		CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ProjectDetailsG.Panel.SuspendLayout()
		Me.ProjectDetailsG.SuspendLayout()
		CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.RetrieveTabT.SuspendLayout()
		CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StoredCalculationG.Panel.SuspendLayout()
		Me.StoredCalculationG.SuspendLayout()
		CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.T1TabT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.T1TabT.SuspendLayout()
		CType(Me.eDBusbarParametersFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.eDBusbarParametersFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDBusbarParametersFlyPanel.Panel1.SuspendLayout()
		CType(Me.eDBusbarParametersFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDBusbarParametersFlyPanel.Panel2.SuspendLayout()
		Me.eDBusbarParametersFlyPanel.SuspendLayout()
		CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonHeaderGroup1.Panel.SuspendLayout()
		Me.KryptonHeaderGroup1.SuspendLayout()
		CType(Me.VoltageRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InsulationTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PoleConfigurationTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PhaseConductorMaterialTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EEarthConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IEarthConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IPRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NeutralConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EEartCondQuaTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BusbarImpedanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OverallWidthTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.WeightTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NeutralCrossSecAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ShortCktWCTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BusbarReactanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PhaseConductorCossAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EEartCondDimTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IEartCondCossAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OverallHeightTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BusbarResistanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EEartCondCossAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.T2TabT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.T2TabT.SuspendLayout()
		CType(Me.eDProtectedDeviceFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.eDProtectedDeviceFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDProtectedDeviceFlyPanel.Panel1.SuspendLayout()
		CType(Me.eDProtectedDeviceFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDProtectedDeviceFlyPanel.Panel2.SuspendLayout()
		Me.eDProtectedDeviceFlyPanel.SuspendLayout()
		CType(Me.ProtectiveDeviceConfigurationG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ProtectiveDeviceConfigurationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ProtectiveDeviceConfigurationG.Panel.SuspendLayout()
		Me.ProtectiveDeviceConfigurationG.SuspendLayout()
		CType(Me.eDHarmonicFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.eDHarmonicFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDHarmonicFlyPanel.Panel1.SuspendLayout()
		CType(Me.eDHarmonicFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDHarmonicFlyPanel.Panel2.SuspendLayout()
		Me.eDHarmonicFlyPanel.SuspendLayout()
		CType(Me.HarmnicsLoadDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HarmnicsLoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.HarmnicsLoadDetailsG.Panel.SuspendLayout()
		Me.HarmnicsLoadDetailsG.SuspendLayout()
		CType(Me.eDSelectBusbarDGT, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.eDCM.SuspendLayout()
		Me.SuspendLayout()
		'
		'TextBoxItem1
		'
		Me.TextBoxItem1.Name = "TextBoxItem1"
		Me.TextBoxItem1.Text = "TextBoxItem1"
		Me.TextBoxItem1.WatermarkColor = System.Drawing.Color.DarkGray
		'
		'ItemContainer6
		'
		Me.ItemContainer6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer6.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
		Me.ItemContainer6.Name = "ItemContainer6"
		Me.ItemContainer6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TextBoxItem1})
		Me.ItemContainer6.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		'
		'ItemContainer5
		'
		Me.ItemContainer5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer5.Name = "ItemContainer5"
		Me.ItemContainer5.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer5.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		'
		'ItemContainer4
		'
		Me.ItemContainer4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer4.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
		Me.ItemContainer4.Name = "ItemContainer4"
		Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer5})
		Me.ItemContainer4.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		'
		'ItemContainer3
		'
		Me.ItemContainer3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
		Me.ItemContainer3.Name = "ItemContainer3"
		Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer4})
		Me.ItemContainer3.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		'
		'ItemContainer2
		'
		Me.ItemContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer2.Name = "ItemContainer2"
		Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer3})
		Me.ItemContainer2.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.ItemContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		'
		'GalleryContainer1
		'
		Me.GalleryContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GalleryContainer1.EnableGalleryPopup = False
		Me.GalleryContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
		Me.GalleryContainer1.MinimumSize = New System.Drawing.Size(150, 200)
		Me.GalleryContainer1.MultiLine = False
		Me.GalleryContainer1.Name = "GalleryContainer1"
		Me.GalleryContainer1.PopupUsesStandardScrollbars = False
		Me.GalleryContainer1.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GalleryContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		'
		'GalleryContainer2
		'
		Me.GalleryContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GalleryContainer2.EnableGalleryPopup = False
		Me.GalleryContainer2.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
		Me.GalleryContainer2.MinimumSize = New System.Drawing.Size(150, 200)
		Me.GalleryContainer2.MultiLine = False
		Me.GalleryContainer2.Name = "GalleryContainer2"
		Me.GalleryContainer2.PopupUsesStandardScrollbars = False
		Me.GalleryContainer2.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GalleryContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		'
		'eDHighlighter
		'
		Me.eDHighlighter.ContainerControl = Me
		Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
		'
		'OperatingVoltageT
		'
		Me.OperatingVoltageT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
		Me.OperatingVoltageT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.OperatingVoltageT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.OperatingVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.OperatingVoltageT.DisabledForeColor = System.Drawing.Color.Blue
		Me.OperatingVoltageT.DisplayMember = "Text"
		Me.OperatingVoltageT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
		Me.OperatingVoltageT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.OperatingVoltageT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
		Me.OperatingVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OperatingVoltageT.ForeColor = System.Drawing.Color.Blue
		Me.OperatingVoltageT.FormatString = "N0"
		Me.OperatingVoltageT.FormattingEnabled = True
		Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingVoltageT, True)
		Me.OperatingVoltageT.ItemHeight = 16
		Me.OperatingVoltageT.Location = New System.Drawing.Point(130, 40)
		Me.OperatingVoltageT.Name = "OperatingVoltageT"
		Me.OperatingVoltageT.Size = New System.Drawing.Size(80, 22)
		Me.OperatingVoltageT.Sorted = True
		Me.OperatingVoltageT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
		Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage", "dradaRio", "Message", Nothing, CType(resources.GetObject("OperatingVoltageT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
		Me.OperatingVoltageT.TabIndex = 13
		Me.OperatingVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
		Me.OperatingVoltageT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OperatingVoltageT.WatermarkText = "Operating Voltage"
		'
		'OperatingLoadT
		'
		'
		'
		'
		Me.OperatingLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
		Me.OperatingLoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.OperatingLoadT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
		Me.OperatingLoadT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.OperatingLoadT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.OperatingLoadT.DisabledForeColor = System.Drawing.Color.Blue
		Me.OperatingLoadT.DisplayFormat = "######0.##"
		Me.OperatingLoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OperatingLoadT.ForeColor = System.Drawing.Color.Blue
		Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingLoadT, True)
		Me.OperatingLoadT.Increment = 1.0R
		Me.OperatingLoadT.Location = New System.Drawing.Point(130, 10)
		Me.OperatingLoadT.MaxValue = 100000R
		Me.OperatingLoadT.MinValue = 1.0R
		Me.OperatingLoadT.Name = "OperatingLoadT"
		Me.OperatingLoadT.Size = New System.Drawing.Size(80, 22)
		Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingLoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating  Load", "dradaRio", "Range : 1 To 100000", Nothing, CType(resources.GetObject("OperatingLoadT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
		Me.OperatingLoadT.TabIndex = 9
		Me.OperatingLoadT.Value = 1000R
		Me.OperatingLoadT.WatermarkColor = System.Drawing.Color.DarkGray
		Me.OperatingLoadT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OperatingLoadT.WatermarkText = "Operating  Load"
		'
		'OperatingPFT
		'
		'
		'
		'
		Me.OperatingPFT.BackgroundStyle.Class = "DateTimeInputBackground"
		Me.OperatingPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.OperatingPFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
		Me.OperatingPFT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.OperatingPFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.OperatingPFT.DisabledForeColor = System.Drawing.Color.Blue
		Me.OperatingPFT.DisplayFormat = "0.###"
		Me.OperatingPFT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
		Me.OperatingPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OperatingPFT.ForeColor = System.Drawing.Color.Blue
		Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingPFT, True)
		Me.OperatingPFT.Increment = 0.001R
		Me.OperatingPFT.Location = New System.Drawing.Point(640, 10)
		Me.OperatingPFT.MaxValue = 1.0R
		Me.OperatingPFT.MinValue = 0.001R
		Me.OperatingPFT.Name = "OperatingPFT"
		Me.OperatingPFT.Size = New System.Drawing.Size(80, 22)
		Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Power Factor", "dradaRio", "Range: 0.001 To 1", Nothing, CType(resources.GetObject("OperatingPFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
		Me.OperatingPFT.TabIndex = 12
		Me.OperatingPFT.Value = 0.8R
		Me.OperatingPFT.WatermarkColor = System.Drawing.Color.DarkGray
		Me.OperatingPFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OperatingPFT.WatermarkText = "Operating PF"
		'
		'UnitT
		'
		Me.UnitT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
		Me.UnitT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.UnitT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UnitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.UnitT.DisabledForeColor = System.Drawing.Color.Blue
		Me.UnitT.DisplayMember = "Text"
		Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
		Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.UnitT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
		Me.UnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UnitT.ForeColor = System.Drawing.Color.Blue
		Me.UnitT.FormattingEnabled = True
		Me.eDHighlighter.SetHighlightOnFocus(Me.UnitT, True)
		Me.UnitT.ItemHeight = 16
		Me.UnitT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
		Me.UnitT.Location = New System.Drawing.Point(210, 10)
		Me.UnitT.Name = "UnitT"
		Me.UnitT.Size = New System.Drawing.Size(60, 22)
		Me.UnitT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
		Me.eDSuperTooltip.SetSuperTooltip(Me.UnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating  Load Unit", "dradaRio", "Message", Nothing, CType(resources.GetObject("UnitT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
		Me.UnitT.TabIndex = 10
		Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
		Me.UnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UnitT.WatermarkText = "Unit"
		'
		'ComboItem1
		'
		Me.ComboItem1.Text = "KW"
		'
		'ComboItem2
		'
		Me.ComboItem2.Text = "HP"
		'
		'ComboItem3
		'
		Me.ComboItem3.Text = "KVA"
		'
		'ComboItem4
		'
		Me.ComboItem4.Text = "KVAR"
		'
		'ComboItem5
		'
		Me.ComboItem5.Text = "AMP"
		'
		'PhaseT
		'
		Me.PhaseT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
		Me.PhaseT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.PhaseT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PhaseT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PhaseT.DisabledForeColor = System.Drawing.Color.Blue
		Me.PhaseT.DisplayMember = "Text"
		Me.PhaseT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
		Me.PhaseT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.PhaseT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
		Me.PhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PhaseT.ForeColor = System.Drawing.Color.Blue
		Me.PhaseT.FormatString = "N0"
		Me.PhaseT.FormattingEnabled = True
		Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseT, True)
		Me.PhaseT.ItemHeight = 16
		Me.PhaseT.Location = New System.Drawing.Point(400, 10)
		Me.PhaseT.Name = "PhaseT"
		Me.PhaseT.Size = New System.Drawing.Size(80, 22)
		Me.PhaseT.Sorted = True
		Me.PhaseT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
		Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase", "dradaRio", "Message", Nothing, CType(resources.GetObject("PhaseT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
		Me.PhaseT.TabIndex = 11
		Me.PhaseT.WatermarkColor = System.Drawing.Color.DarkGray
		Me.PhaseT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PhaseT.WatermarkText = "Phase"
		'
		'TripTimeT
		'
		'
		'
		'
		Me.TripTimeT.BackgroundStyle.Class = "DateTimeInputBackground"
		Me.TripTimeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.TripTimeT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
		Me.TripTimeT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TripTimeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.TripTimeT.DisabledForeColor = System.Drawing.Color.Blue
		Me.TripTimeT.DisplayFormat = "0.###"
		Me.TripTimeT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
		Me.TripTimeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TripTimeT.ForeColor = System.Drawing.Color.Blue
		Me.eDHighlighter.SetHighlightOnFocus(Me.TripTimeT, True)
		Me.TripTimeT.Increment = 0.001R
		Me.TripTimeT.Location = New System.Drawing.Point(260, 10)
		Me.TripTimeT.MaxValue = 3.0R
		Me.TripTimeT.MinValue = 0.001R
		Me.TripTimeT.Name = "TripTimeT"
		Me.TripTimeT.Size = New System.Drawing.Size(60, 22)
		Me.eDSuperTooltip.SetSuperTooltip(Me.TripTimeT, New DevComponents.DotNetBar.SuperTooltipInfo("Trip Time", "dradaRio", "Range: 0.001 To 3", Nothing, CType(resources.GetObject("TripTimeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
		Me.TripTimeT.TabIndex = 17
		Me.TripTimeT.Value = 1.0R
		Me.TripTimeT.WatermarkColor = System.Drawing.Color.DarkGray
		Me.TripTimeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TripTimeT.WatermarkText = "Trip Time"
		'
		'SCCurrentT
		'
		'
		'
		'
		Me.SCCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
		Me.SCCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.SCCurrentT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
		Me.SCCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SCCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.SCCurrentT.DisabledForeColor = System.Drawing.Color.Blue
		Me.SCCurrentT.DisplayFormat = "###0.###"
		Me.SCCurrentT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
		Me.SCCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SCCurrentT.ForeColor = System.Drawing.Color.Blue
		Me.eDHighlighter.SetHighlightOnFocus(Me.SCCurrentT, True)
		Me.SCCurrentT.Increment = 0.001R
		Me.SCCurrentT.Location = New System.Drawing.Point(100, 10)
		Me.SCCurrentT.MaxValue = 200R
		Me.SCCurrentT.MinValue = 0.001R
		Me.SCCurrentT.Name = "SCCurrentT"
		Me.SCCurrentT.Size = New System.Drawing.Size(60, 22)
		Me.eDSuperTooltip.SetSuperTooltip(Me.SCCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Current", "dradaRio", "Range: 0.001 To 200", Nothing, CType(resources.GetObject("SCCurrentT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
		Me.SCCurrentT.TabIndex = 16
		Me.SCCurrentT.Value = 5.0R
		Me.SCCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
		Me.SCCurrentT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SCCurrentT.WatermarkText = "S. C. Current"
		'
		'MotorEfficiencyT
		'
		'
		'
		'
		Me.MotorEfficiencyT.BackgroundStyle.Class = "DateTimeInputBackground"
		Me.MotorEfficiencyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.MotorEfficiencyT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
		Me.MotorEfficiencyT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MotorEfficiencyT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.MotorEfficiencyT.DisabledForeColor = System.Drawing.Color.Blue
		Me.MotorEfficiencyT.DisplayFormat = "##0.##"
		Me.MotorEfficiencyT.Enabled = False
		Me.MotorEfficiencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MotorEfficiencyT.ForeColor = System.Drawing.Color.Blue
		Me.eDHighlighter.SetHighlightOnFocus(Me.MotorEfficiencyT, True)
		Me.MotorEfficiencyT.Increment = 1.0R
		Me.MotorEfficiencyT.Location = New System.Drawing.Point(130, 10)
		Me.MotorEfficiencyT.MaxValue = 99.99R
		Me.MotorEfficiencyT.MinValue = 1.0R
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
		Me.InitializeComponentPart8()
	End Sub

End Class
