Partial Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarTrunkCalculationF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter
        Me.LoadDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.kWGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
        Me.DistanceGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
        Me.AmpGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
        Me.VoltageVGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
        Me.VoltagePerGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
        Me.DropVGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
        Me.DropPerGT = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
        Me.LoadAddDeleteCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddTSB = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertTSB = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeTSB = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteTSB = New System.Windows.Forms.ToolStripMenuItem
        Me.VoltageT = New DevComponents.Editors.DoubleInput
        Me.LengthT = New DevComponents.Editors.DoubleInput
        Me.PFT = New DevComponents.Editors.DoubleInput
        Me.BusbarResistanceTT = New DevComponents.Editors.DoubleInput
        Me.BusbarImpedanceTT = New DevComponents.Editors.DoubleInput
        Me.BusbarReactanceTT = New DevComponents.Editors.DoubleInput
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.RevisionNoT = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.eDRevisionR0 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR1 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR2 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR3 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR4 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR5 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR6 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR7 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR8 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR9 = New DevComponents.Editors.ComboItem
        Me.eDRevisionR10 = New DevComponents.Editors.ComboItem
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalLoadTT = New DevComponents.Editors.DoubleInput
        Me.TotalAmpTT = New DevComponents.Editors.DoubleInput
        Me.PhaseT = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.eD1Phase = New DevComponents.Editors.ComboItem
        Me.eD3Phase = New DevComponents.Editors.ComboItem
        Me.PhaseConductor = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem40 = New DevComponents.Editors.ComboItem
        Me.ComboItem41 = New DevComponents.Editors.ComboItem
        Me.NeutralConductor = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem36 = New DevComponents.Editors.ComboItem
        Me.ComboItem37 = New DevComponents.Editors.ComboItem
        Me.ComboItem38 = New DevComponents.Editors.ComboItem
        Me.ComboItem39 = New DevComponents.Editors.ComboItem
        Me.IEarthConductor = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem32 = New DevComponents.Editors.ComboItem
        Me.ComboItem33 = New DevComponents.Editors.ComboItem
        Me.ComboItem34 = New DevComponents.Editors.ComboItem
        Me.ComboItem35 = New DevComponents.Editors.ComboItem
        Me.UnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.eDKW = New DevComponents.Editors.ComboItem
        Me.eDHP = New DevComponents.Editors.ComboItem
        Me.eDKVA = New DevComponents.Editors.ComboItem
        Me.eDKVAR = New DevComponents.Editors.ComboItem
        Me.eDAMP = New DevComponents.Editors.ComboItem
        Me.LoadT = New DevComponents.Editors.DoubleInput
        Me.DistanceT = New DevComponents.Editors.DoubleInput
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.eDResultingParametersHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ResultG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LocalDataHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.eDADDBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.eDInsertBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.eDChangeBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.eDDeleteBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.Label61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.BusbarSelectionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.eDSelectBusbarB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.eDBusbarPoleConfigurationHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.eDSelectedBusbarPFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
        Me.eDResultantParametersFlyCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.VoltageRatingTT = New DevComponents.Editors.DoubleInput
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.SupplierTT = New DevComponents.Editors.DoubleInput
        Me.LabelX32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.ShortCktWCTT = New DevComponents.Editors.DoubleInput
        Me.CurrentRatingTT = New DevComponents.Editors.DoubleInput
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.InsulationTT = New DevComponents.Editors.DoubleInput
        Me.PoleConfigurationTT = New DevComponents.Editors.DoubleInput
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.PhaseConductorMaterialTT = New DevComponents.Editors.DoubleInput
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.EEarthConductorTT = New DevComponents.Editors.DoubleInput
        Me.IEarthConductorTT = New DevComponents.Editors.DoubleInput
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.IPRatingTT = New DevComponents.Editors.DoubleInput
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.NeutralConductorTT = New DevComponents.Editors.DoubleInput
        Me.Label65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.EEartCondQuaTT = New DevComponents.Editors.DoubleInput
        Me.Label60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.OverallWidthTT = New DevComponents.Editors.DoubleInput
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.WeightTT = New DevComponents.Editors.DoubleInput
        Me.NeutralCrossSecAreaTT = New DevComponents.Editors.DoubleInput
        Me.PhaseConductorCossAreaTT = New DevComponents.Editors.DoubleInput
        Me.Label54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.EEartCondDimTT = New DevComponents.Editors.DoubleInput
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.IEartCondCossAreaTT = New DevComponents.Editors.DoubleInput
        Me.OverallHeightTT = New DevComponents.Editors.DoubleInput
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.EEartCondCossAreaTT = New DevComponents.Editors.DoubleInput
        Me.eDBusbarPoleConfigurationPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
        Me.eDBusbarPoleConfigurationCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.PoleConfigurationSelected = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.Label47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line
        Me.Label46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.eDPolePanel = New DevComponents.DotNetBar.PanelEx
        Me.Line4 = New DevComponents.DotNetBar.Controls.Line
        Me.Line3 = New DevComponents.DotNetBar.Controls.Line
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line
        Me.PolePanelDisplay = New DevComponents.DotNetBar.PanelEx
        Me.E2 = New DevComponents.DotNetBar.Controls.Line
        Me.N2 = New DevComponents.DotNetBar.Controls.Line
        Me.E1 = New DevComponents.DotNetBar.Controls.Line
        Me.N1 = New DevComponents.DotNetBar.Controls.Line
        Me.B = New DevComponents.DotNetBar.Controls.Line
        Me.Y = New DevComponents.DotNetBar.Controls.Line
        Me.R = New DevComponents.DotNetBar.Controls.Line
        Me.RightPanel = New DevComponents.DotNetBar.PanelEx
        Me.LeftPanel = New DevComponents.DotNetBar.PanelEx
        Me.BottomLine = New DevComponents.DotNetBar.Controls.Line
        Me.TopLine = New DevComponents.DotNetBar.Controls.Line
        Me.Label39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Line17 = New DevComponents.DotNetBar.Controls.Line
        Me.Line19 = New DevComponents.DotNetBar.Controls.Line
        Me.Line18 = New DevComponents.DotNetBar.Controls.Line
        Me.eDTapOffLoadFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
        Me.eDBaseLoadFlyCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.PECNGroungG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.AddLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.InsertLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.ChangeLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.eDSelectBusbarDGT = New eDGridViewFilterControl.eDDataGridViewFilterControl
        Me.eDCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDSelectB = New System.Windows.Forms.ToolStripMenuItem
        Me.eDClearFilterB = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseB = New DevComponents.DotNetBar.ButtonItem
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip
        Me.eDFlyoutPoleConfiguration = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDTapOffLoadFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        Me.eDBusbarParametersFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        CType(Me.LoadDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoadAddDeleteCM.SuspendLayout()
        CType(Me.VoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarResistanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarImpedanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarReactanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalLoadTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalAmpTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.eDResultingParametersHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDResultingParametersHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDResultingParametersHG.SuspendLayout()
        CType(Me.ResultG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultG.Panel.SuspendLayout()
        Me.ResultG.SuspendLayout()
        CType(Me.LocalDataHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalDataHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LocalDataHG.Panel.SuspendLayout()
        Me.LocalDataHG.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.BusbarSelectionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarSelectionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BusbarSelectionG.Panel.SuspendLayout()
        Me.BusbarSelectionG.SuspendLayout()
        CType(Me.eDBusbarPoleConfigurationHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDBusbarPoleConfigurationHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBusbarPoleConfigurationHG.SuspendLayout()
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
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.eDSelectedBusbarPFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDSelectedBusbarPFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDSelectedBusbarPFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDSelectedBusbarPFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDSelectedBusbarPFlyPanel.Panel2.SuspendLayout()
        Me.eDSelectedBusbarPFlyPanel.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.VoltageRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortCktWCTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsulationTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoleConfigurationTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhaseConductorMaterialTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEarthConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IEarthConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IPRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeutralConductorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEartCondQuaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverallWidthTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeightTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeutralCrossSecAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhaseConductorCossAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEartCondDimTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IEartCondCossAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverallHeightTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEartCondCossAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDBusbarPoleConfigurationPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDBusbarPoleConfigurationPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBusbarPoleConfigurationPanel.Panel1.SuspendLayout()
        CType(Me.eDBusbarPoleConfigurationPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBusbarPoleConfigurationPanel.Panel2.SuspendLayout()
        Me.eDBusbarPoleConfigurationPanel.SuspendLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        Me.eDPolePanel.SuspendLayout()
        Me.PolePanelDisplay.SuspendLayout()
        CType(Me.eDTapOffLoadFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTapOffLoadFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTapOffLoadFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDTapOffLoadFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTapOffLoadFlyPanel.Panel2.SuspendLayout()
        Me.eDTapOffLoadFlyPanel.SuspendLayout()
        CType(Me.PECNGroungG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNGroungG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PECNGroungG.Panel.SuspendLayout()
        Me.PECNGroungG.SuspendLayout()
        CType(Me.eDSelectBusbarDGT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCM.SuspendLayout()
        Me.SuspendLayout()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'LoadDataGridT
        '
        Me.LoadDataGridT.AllowUserToAddRows = False
        Me.LoadDataGridT.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LoadDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.LoadDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LoadDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.kWGT, Me.DistanceGT, Me.AmpGT, Me.VoltageVGT, Me.VoltagePerGT, Me.DropVGT, Me.DropPerGT})
        Me.LoadDataGridT.ContextMenuStrip = Me.LoadAddDeleteCM
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LoadDataGridT.DefaultCellStyle = DataGridViewCellStyle2
        Me.LoadDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadDataGridT.EnableHeadersVisualStyles = False
        Me.LoadDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.LoadDataGridT, True)
        Me.LoadDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.LoadDataGridT.Name = "LoadDataGridT"
        Me.LoadDataGridT.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LoadDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.LoadDataGridT.RowHeadersWidth = 20
        Me.LoadDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LoadDataGridT.Size = New System.Drawing.Size(658, 211)
        Me.LoadDataGridT.TabIndex = 0
        '
        'kWGT
        '
        Me.kWGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.kWGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.kWGT.DisplayFormat = "####0.###"
        Me.kWGT.HeaderText = "kW"
        Me.kWGT.Increment = 1
        Me.kWGT.MinimumWidth = 22
        Me.kWGT.MinValue = -1.79
        Me.kWGT.Name = "kWGT"
        Me.kWGT.ReadOnly = True
        Me.kWGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.kWGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.kWGT.Width = 80
        '
        'DistanceGT
        '
        Me.DistanceGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DistanceGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DistanceGT.DisplayFormat = "####0.###"
        Me.DistanceGT.HeaderText = "Distance (Mtr.)"
        Me.DistanceGT.Increment = 1
        Me.DistanceGT.MinimumWidth = 22
        Me.DistanceGT.MinValue = -1.79
        Me.DistanceGT.Name = "DistanceGT"
        Me.DistanceGT.ReadOnly = True
        Me.DistanceGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DistanceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DistanceGT.Width = 80
        '
        'AmpGT
        '
        Me.AmpGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.AmpGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmpGT.DisplayFormat = "####0.###"
        Me.AmpGT.HeaderText = "Amp"
        Me.AmpGT.Increment = 1
        Me.AmpGT.MinimumWidth = 22
        Me.AmpGT.MinValue = -1.79
        Me.AmpGT.Name = "AmpGT"
        Me.AmpGT.ReadOnly = True
        Me.AmpGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AmpGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'VoltageVGT
        '
        Me.VoltageVGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.VoltageVGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageVGT.DisplayFormat = "####0.###"
        Me.VoltageVGT.HeaderText = "Voltage (V)"
        Me.VoltageVGT.Increment = 1
        Me.VoltageVGT.MinimumWidth = 22
        Me.VoltageVGT.MinValue = -1.79
        Me.VoltageVGT.Name = "VoltageVGT"
        Me.VoltageVGT.ReadOnly = True
        Me.VoltageVGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VoltageVGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'VoltagePerGT
        '
        Me.VoltagePerGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.VoltagePerGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltagePerGT.DisplayFormat = "##0.###"
        Me.VoltagePerGT.HeaderText = "Voltage (%)"
        Me.VoltagePerGT.Increment = 1
        Me.VoltagePerGT.MinimumWidth = 22
        Me.VoltagePerGT.MinValue = -1.797
        Me.VoltagePerGT.Name = "VoltagePerGT"
        Me.VoltagePerGT.ReadOnly = True
        Me.VoltagePerGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VoltagePerGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DropVGT
        '
        Me.DropVGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DropVGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DropVGT.DisplayFormat = "##0.#####"
        Me.DropVGT.HeaderText = "Voltage Drop (V)"
        Me.DropVGT.Increment = 1
        Me.DropVGT.MinimumWidth = 22
        Me.DropVGT.MinValue = -1.797
        Me.DropVGT.Name = "DropVGT"
        Me.DropVGT.ReadOnly = True
        Me.DropVGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DropVGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DropPerGT
        '
        Me.DropPerGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DropPerGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DropPerGT.DisplayFormat = "##0.#####"
        Me.DropPerGT.HeaderText = "Voltage Drop (%)"
        Me.DropPerGT.Increment = 1
        Me.DropPerGT.MinimumWidth = 22
        Me.DropPerGT.MinValue = -1.797
        Me.DropPerGT.Name = "DropPerGT"
        Me.DropPerGT.ReadOnly = True
        Me.DropPerGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DropPerGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'LoadAddDeleteCM
        '
        Me.LoadAddDeleteCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LoadAddDeleteCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTSB, Me.InsertTSB, Me.ChangeTSB, Me.DeleteTSB})
        Me.LoadAddDeleteCM.Name = "eDCM"
        Me.LoadAddDeleteCM.Size = New System.Drawing.Size(116, 92)
        '
        'AddTSB
        '
        Me.AddTSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddTSB.Image = CType(resources.GetObject("AddTSB.Image"), System.Drawing.Image)
        Me.AddTSB.Name = "AddTSB"
        Me.AddTSB.Size = New System.Drawing.Size(115, 22)
        Me.AddTSB.Text = "Add"
        '
        'InsertTSB
        '
        Me.InsertTSB.Image = CType(resources.GetObject("InsertTSB.Image"), System.Drawing.Image)
        Me.InsertTSB.Name = "InsertTSB"
        Me.InsertTSB.Size = New System.Drawing.Size(115, 22)
        Me.InsertTSB.Text = "Insert"
        '
        'ChangeTSB
        '
        Me.ChangeTSB.Image = CType(resources.GetObject("ChangeTSB.Image"), System.Drawing.Image)
        Me.ChangeTSB.Name = "ChangeTSB"
        Me.ChangeTSB.Size = New System.Drawing.Size(115, 22)
        Me.ChangeTSB.Text = "Change"
        '
        'DeleteTSB
        '
        Me.DeleteTSB.Image = CType(resources.GetObject("DeleteTSB.Image"), System.Drawing.Image)
        Me.DeleteTSB.Name = "DeleteTSB"
        Me.DeleteTSB.Size = New System.Drawing.Size(115, 22)
        Me.DeleteTSB.Text = "Delete"
        '
        'VoltageT
        '
        Me.VoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltageT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageT.DisplayFormat = "#####0.###"
        Me.VoltageT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Spaces
        Me.VoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.VoltageT, True)
        Me.VoltageT.Increment = 0.001
        Me.VoltageT.Location = New System.Drawing.Point(100, 10)
        Me.VoltageT.MaxValue = 33000
        Me.VoltageT.MinValue = 1
        Me.VoltageT.Name = "VoltageT"
        Me.VoltageT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.VoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Opearting Voltage", "dradaRio", "Range: 1 To 33000", Nothing, CType(resources.GetObject("VoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.LightOrange))
        Me.VoltageT.TabIndex = 5
        Me.VoltageT.Value = 433
        Me.VoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VoltageT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageT.WatermarkText = "Busbar Length"
        '
        'LengthT
        '
        Me.LengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LengthT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LengthT.DisplayFormat = "###0.###"
        Me.LengthT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Spaces
        Me.LengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LengthT, True)
        Me.LengthT.Increment = 0.001
        Me.LengthT.Location = New System.Drawing.Point(530, 40)
        Me.LengthT.MaxValue = 999
        Me.LengthT.MinValue = 1
        Me.LengthT.Name = "LengthT"
        Me.LengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length Of Busbar", "dradaRio", "Range: 1 To 999 Mtr", Nothing, CType(resources.GetObject("LengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.LightOrange))
        Me.LengthT.TabIndex = 8
        Me.LengthT.Value = 50
        Me.LengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LengthT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthT.WatermarkText = "Busbar Length"
        '
        'PFT
        '
        Me.PFT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PFT.DisplayFormat = "#0.###"
        Me.PFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Spaces
        Me.PFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PFT, True)
        Me.PFT.Increment = 0.001
        Me.PFT.Location = New System.Drawing.Point(530, 10)
        Me.PFT.MaxValue = 1
        Me.PFT.MinValue = 0.001
        Me.PFT.Name = "PFT"
        Me.PFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PFT, New DevComponents.DotNetBar.SuperTooltipInfo("Power Factor", "dradaRio", "Range: 0.001 To 1", Nothing, CType(resources.GetObject("PFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.LightOrange))
        Me.PFT.TabIndex = 6
        Me.PFT.Value = 0.8
        Me.PFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFT.WatermarkText = "Busbar Length"
        '
        'BusbarResistanceTT
        '
        Me.BusbarResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarResistanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarResistanceTT.DisplayFormat = "###0.#####"
        Me.BusbarResistanceTT.Enabled = False
        Me.BusbarResistanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Spaces
        Me.BusbarResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarResistanceTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BusbarResistanceTT, True)
        Me.BusbarResistanceTT.Increment = 0.001
        Me.BusbarResistanceTT.Location = New System.Drawing.Point(100, 10)
        Me.BusbarResistanceTT.MaxValue = 999
        Me.BusbarResistanceTT.MinValue = 1
        Me.BusbarResistanceTT.Name = "BusbarResistanceTT"
        Me.BusbarResistanceTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarResistanceTT, New DevComponents.DotNetBar.SuperTooltipInfo("Resistance", "dradaRio", "Range: 1 To 999" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(milli-ohm per meter)", Nothing, CType(resources.GetObject("BusbarResistanceTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.LightOrange))
        Me.BusbarResistanceTT.TabIndex = 389
        Me.BusbarResistanceTT.Value = 10
        Me.BusbarResistanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarResistanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarResistanceTT.WatermarkText = "Busbar Length"
        '
        'BusbarImpedanceTT
        '
        Me.BusbarImpedanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarImpedanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarImpedanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarImpedanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarImpedanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarImpedanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarImpedanceTT.DisplayFormat = "###0.#####"
        Me.BusbarImpedanceTT.Enabled = False
        Me.BusbarImpedanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Spaces
        Me.BusbarImpedanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarImpedanceTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BusbarImpedanceTT, True)
        Me.BusbarImpedanceTT.Increment = 0.001
        Me.BusbarImpedanceTT.Location = New System.Drawing.Point(530, 10)
        Me.BusbarImpedanceTT.MaxValue = 999
        Me.BusbarImpedanceTT.MinValue = 1
        Me.BusbarImpedanceTT.Name = "BusbarImpedanceTT"
        Me.BusbarImpedanceTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarImpedanceTT, New DevComponents.DotNetBar.SuperTooltipInfo("Impedance", "dradaRio", "Range: 1 To 999" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(milli-ohm per meter)", Nothing, CType(resources.GetObject("BusbarImpedanceTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.LightOrange))
        Me.BusbarImpedanceTT.TabIndex = 393
        Me.BusbarImpedanceTT.Value = 10
        Me.BusbarImpedanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarImpedanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarImpedanceTT.WatermarkText = "Busbar Length"
        '
        'BusbarReactanceTT
        '
        Me.BusbarReactanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarReactanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarReactanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarReactanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarReactanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarReactanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarReactanceTT.DisplayFormat = "###0.#####"
        Me.BusbarReactanceTT.Enabled = False
        Me.BusbarReactanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Spaces
        Me.BusbarReactanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarReactanceTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BusbarReactanceTT, True)
        Me.BusbarReactanceTT.Increment = 0.001
        Me.BusbarReactanceTT.Location = New System.Drawing.Point(310, 10)
        Me.BusbarReactanceTT.MaxValue = 999
        Me.BusbarReactanceTT.MinValue = 1
        Me.BusbarReactanceTT.Name = "BusbarReactanceTT"
        Me.BusbarReactanceTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarReactanceTT, New DevComponents.DotNetBar.SuperTooltipInfo("Reactance", "dradaRio", "Range: 1 To 999" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(milli-ohm per meter)", Nothing, CType(resources.GetObject("BusbarReactanceTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.LightOrange))
        Me.BusbarReactanceTT.TabIndex = 391
        Me.BusbarReactanceTT.Value = 10
        Me.BusbarReactanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarReactanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarReactanceTT.WatermarkText = "Busbar Length"
        '
        'EquipmentIDT
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(99, 94)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(550, 22)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(99, 184)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(550, 96)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(99, 64)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(550, 22)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
