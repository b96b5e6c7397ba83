Imports System.Windows.Forms.DataVisualization.Charting
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'COMPONENT INITIALIZATION
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCapacitorSizingF))
        Me.a = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDCalculationSchemeG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SchemeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.Label64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AvgDemandForMetringT = New DevComponents.Editors.DoubleInput()
        Me.Label48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ReadingInkWhT = New DevComponents.Editors.DoubleInput()
        Me.Label49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesiredPFMetringT = New DevComponents.Editors.DoubleInput()
        Me.ReadingInkVARhT = New DevComponents.Editors.DoubleInput()
        Me.Label50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TRkVAForTransformerT = New DevComponents.Editors.DoubleInput()
        Me.Label56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PerImpForTransformerT = New DevComponents.Editors.DoubleInput()
        Me.DesiredPFT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AvgDemandForLoadT = New DevComponents.Editors.DoubleInput()
        Me.LoadOperatingPFT = New DevComponents.Editors.DoubleInput()
        Me.DeTunedG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.DetunedSeriesFactorCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.Label52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DetuningFactorT = New DevComponents.Editors.DoubleInput()
        Me.CapacitorVoltageRatingT = New DevComponents.Editors.DoubleInput()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingVoltageToleranceT = New DevComponents.Editors.DoubleInput()
        Me.SyatemParametersG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RoundedToT = New DevComponents.Editors.DoubleInput()
        Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingFrequencyT = New DevComponents.Editors.DoubleInput()
        Me.OperatingVoltageT = New DevComponents.Editors.DoubleInput()
        Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ShortCircuitRatingT = New DevComponents.Editors.DoubleInput()
        Me.Label46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CapacitorInputChargingCurrentT = New DevComponents.Editors.DoubleInput()
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ProtectiveDeviceT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.FinalSelectionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CapacitorBankRatingFinalTT = New DevComponents.Editors.DoubleInput()
        Me.InrushCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CapacitorBankInputCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SwitchgearRatingTT = New DevComponents.Editors.DoubleInput()
        Me.SelectionOnDeTunedFilterG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CapacitorVoltageRatingRequiredTT = New DevComponents.Editors.DoubleInput()
        Me.MaxOperatingVoltageTT = New DevComponents.Editors.DoubleInput()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.HarmonicsOrderTT = New DevComponents.Editors.DoubleInput()
        Me.CapaRatingAtRatedVoltageTT = New DevComponents.Editors.DoubleInput()
        Me.CapacitorBankRatingDeTunedTT = New DevComponents.Editors.DoubleInput()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResonanceFrequencyTT = New DevComponents.Editors.DoubleInput()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDOutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.LoadOperatingPFTT = New DevComponents.Editors.DoubleInput()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TanPhi2TT = New DevComponents.Editors.DoubleInput()
        Me.Label63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CapacitorBankRatingBankTT = New DevComponents.Editors.DoubleInput()
        Me.TanPhi1TT = New DevComponents.Editors.DoubleInput()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ForTransformerTabT = New DevComponents.DotNetBar.SuperTabItem()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.EquipmentIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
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
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankRatingRVTT = New DevComponents.Editors.DoubleInput()
        Me.BankQuantityTT = New DevComponents.Editors.DoubleInput()
        Me.BankRatedVTT = New DevComponents.Editors.DoubleInput()
        Me.THDCurrentT = New DevComponents.Editors.DoubleInput()
        Me.eDHarmonicsFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFlyClose = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.eDFlyHeaderText = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDHarmonicsLoadDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.HarmonicsCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.Label81 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label82 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDHarmonicsLoadDetailsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.DemandLoadP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.TrCompensationP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.TariffMeterP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDBankStageFlyoutHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDKP1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDBankStageFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDBankStageFlyPanelCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.StageDetailsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.TotalBankStagesTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OverallBankPReducedTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalBankRatingOVTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BankkVARGTTT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.BankRatingRVGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankRatedVGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankQuantityGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankRatingOVGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankPReducedGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalBankRatingRVTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDHarmonicsFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDBankStageFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.eDCalculationSchemeG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDCalculationSchemeG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCalculationSchemeG.Panel.SuspendLayout()
        Me.eDCalculationSchemeG.SuspendLayout()
        CType(Me.AvgDemandForMetringT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReadingInkWhT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesiredPFMetringT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReadingInkVARhT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRkVAForTransformerT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerImpForTransformerT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesiredPFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AvgDemandForLoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadOperatingPFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeTunedG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeTunedG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DeTunedG.Panel.SuspendLayout()
        Me.DeTunedG.SuspendLayout()
        CType(Me.DetuningFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapacitorVoltageRatingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingVoltageToleranceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyatemParametersG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyatemParametersG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SyatemParametersG.Panel.SuspendLayout()
        Me.SyatemParametersG.SuspendLayout()
        CType(Me.RoundedToT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingFrequencyT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortCircuitRatingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapacitorInputChargingCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalSelectionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalSelectionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FinalSelectionG.Panel.SuspendLayout()
        Me.FinalSelectionG.SuspendLayout()
        CType(Me.CapacitorBankRatingFinalTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InrushCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapacitorBankInputCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwitchgearRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectionOnDeTunedFilterG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectionOnDeTunedFilterG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectionOnDeTunedFilterG.Panel.SuspendLayout()
        Me.SelectionOnDeTunedFilterG.SuspendLayout()
        CType(Me.CapacitorVoltageRatingRequiredTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxOperatingVoltageTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HarmonicsOrderTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapaRatingAtRatedVoltageTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapacitorBankRatingDeTunedTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResonanceFrequencyTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDOutputG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDOutputG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDOutputG.Panel.SuspendLayout()
        Me.eDOutputG.SuspendLayout()
        CType(Me.LoadOperatingPFTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TanPhi2TT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapacitorBankRatingBankTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TanPhi1TT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankRatingRVTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankQuantityTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankRatedVTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.THDCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDHarmonicsFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDHarmonicsFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDHarmonicsFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDHarmonicsFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDHarmonicsFlyPanel.Panel2.SuspendLayout()
        Me.eDHarmonicsFlyPanel.SuspendLayout()
        CType(Me.eDHarmonicsLoadDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDHarmonicsLoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDHarmonicsLoadDetailsG.Panel.SuspendLayout()
        Me.eDHarmonicsLoadDetailsG.SuspendLayout()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.eDHarmonicsLoadDetailsHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDHarmonicsLoadDetailsHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDHarmonicsLoadDetailsHG.SuspendLayout()
        CType(Me.DemandLoadP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemandLoadP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DemandLoadP.Panel.SuspendLayout()
        Me.DemandLoadP.SuspendLayout()
        CType(Me.TrCompensationP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrCompensationP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrCompensationP.Panel.SuspendLayout()
        Me.TrCompensationP.SuspendLayout()
        CType(Me.TariffMeterP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TariffMeterP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TariffMeterP.Panel.SuspendLayout()
        Me.TariffMeterP.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.eDBankStageFlyoutHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDBankStageFlyoutHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBankStageFlyoutHG.SuspendLayout()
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
        CType(Me.eDKP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKP1.SuspendLayout()
        CType(Me.eDBankStageFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDBankStageFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBankStageFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDBankStageFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBankStageFlyPanel.Panel2.SuspendLayout()
        Me.eDBankStageFlyPanel.SuspendLayout()
        CType(Me.StageDetailsHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StageDetailsHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StageDetailsHG.Panel.SuspendLayout()
        Me.StageDetailsHG.SuspendLayout()
        CType(Me.TotalBankStagesTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverallBankPReducedTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalBankRatingOVTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankkVARGTTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalBankRatingRVTT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'a
        '
        Me.a.Location = New System.Drawing.Point(0, 0)
        Me.a.Name = "a"
        Me.a.Size = New System.Drawing.Size(90, 25)
        Me.a.TabIndex = 0
        '
        'eDCalculationSchemeG
        '
        Me.eDCalculationSchemeG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDCalculationSchemeG.HeaderVisibleSecondary = False
        Me.eDCalculationSchemeG.Location = New System.Drawing.Point(10, 10)
        Me.eDCalculationSchemeG.Name = "eDCalculationSchemeG"
        '
        'eDCalculationSchemeG.Panel
        '
        Me.eDCalculationSchemeG.Panel.Controls.Add(Me.SchemeT)
        Me.eDCalculationSchemeG.Panel.Controls.Add(Me.Label64)
        Me.eDCalculationSchemeG.Size = New System.Drawing.Size(360, 60)
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculationSchemeG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculationSchemeG.TabIndex = 1
        Me.eDCalculationSchemeG.Tag = ""
        Me.eDCalculationSchemeG.ValuesPrimary.Heading = "Calculation Scheme"
        Me.eDCalculationSchemeG.ValuesPrimary.Image = Nothing
        Me.eDCalculationSchemeG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SchemeT
        '
        Me.SchemeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SchemeT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.SchemeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SchemeT.DisplayMember = "Text"
        Me.SchemeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SchemeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SchemeT.ForeColor = System.Drawing.Color.Blue
        Me.SchemeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.SchemeT, True)
        Me.SchemeT.ItemHeight = 16
        Me.SchemeT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3})
        Me.SchemeT.Location = New System.Drawing.Point(110, 10)
        Me.SchemeT.Name = "SchemeT"
        Me.SchemeT.Size = New System.Drawing.Size(240, 22)
        Me.SchemeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SchemeT, New DevComponents.DotNetBar.SuperTooltipInfo("Select Scheme", "dradaRio", "Calculation Options:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Based o" & _
                "n Power Demand " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Based on Demand Load With Electricity Board" & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Based on Transformer No-Load Compensations", Nothing, CType(resources.GetObject("SchemeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SchemeT.TabIndex = 7
        Me.SchemeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SchemeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchemeT.WatermarkText = "Calculations For"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Demand Load"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Tariff Billing"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Transformer NoLoad Loss Compensation"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Maroon
        Me.Label64.Location = New System.Drawing.Point(10, 10)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 18)
        Me.Label64.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label64.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.TabIndex = 418
        Me.Label64.Values.Text = "Select Scheme"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(290, 70)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(46, 18)
        Me.Label58.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label58.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.TabIndex = 429
        Me.Label58.Values.Text = "kVARh"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(10, 10)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(104, 18)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.TabIndex = 418
        Me.Label51.Values.Text = "Average Demand"
        '
        'AvgDemandForMetringT
        '
        '
        '
        '
        Me.AvgDemandForMetringT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AvgDemandForMetringT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AvgDemandForMetringT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AvgDemandForMetringT.DisplayFormat = "#####0.##"
        Me.AvgDemandForMetringT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgDemandForMetringT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AvgDemandForMetringT, True)
        Me.AvgDemandForMetringT.Increment = 1.0R
        Me.AvgDemandForMetringT.Location = New System.Drawing.Point(210, 10)
        Me.AvgDemandForMetringT.MaxValue = 999999.0R
        Me.AvgDemandForMetringT.MinValue = 1.0R
        Me.AvgDemandForMetringT.Name = "AvgDemandForMetringT"
        Me.AvgDemandForMetringT.Size = New System.Drawing.Size(80, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AvgDemandForMetringT, New DevComponents.DotNetBar.SuperTooltipInfo("Average Billing Demand", "dradaRio", "Range: 1 To 999999", Nothing, CType(resources.GetObject("AvgDemandForMetringT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.AvgDemandForMetringT.TabIndex = 13
        Me.AvgDemandForMetringT.Value = 100.0R
        Me.AvgDemandForMetringT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AvgDemandForMetringT.WatermarkText = "Average Demand"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Maroon
        Me.Label48.Location = New System.Drawing.Point(10, 40)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(69, 18)
        Me.Label48.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.TabIndex = 423
        Me.Label48.Values.Text = "Desired PF"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(170, 70)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 18)
        Me.Label53.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label53.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.TabIndex = 428
        Me.Label53.Values.Text = "kWh"
        '
        'ReadingInkWhT
        '
        '
        '
        '
        Me.ReadingInkWhT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ReadingInkWhT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ReadingInkWhT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReadingInkWhT.DisplayFormat = "#####0"
        Me.ReadingInkWhT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadingInkWhT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ReadingInkWhT, True)
        Me.ReadingInkWhT.Increment = 1.0R
        Me.ReadingInkWhT.Location = New System.Drawing.Point(90, 70)
        Me.ReadingInkWhT.MaxValue = 99999999.0R
        Me.ReadingInkWhT.MinValue = 1.0R
        Me.ReadingInkWhT.Name = "ReadingInkWhT"
        Me.ReadingInkWhT.Size = New System.Drawing.Size(80, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ReadingInkWhT, New DevComponents.DotNetBar.SuperTooltipInfo("Cyclic Billing Units (kWh)", "dradaRio", "Range: 1 To 999999", Nothing, CType(resources.GetObject("ReadingInkWhT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ReadingInkWhT.TabIndex = 15
        Me.ReadingInkWhT.Value = 100.0R
        Me.ReadingInkWhT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ReadingInkWhT.WatermarkText = "Reading"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(10, 65)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(83, 33)
        Me.Label49.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.TabIndex = 421
        Me.Label49.Values.Text = "Energy Meter " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reading"
        '
        'DesiredPFMetringT
        '
        '
        '
        '
        Me.DesiredPFMetringT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DesiredPFMetringT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DesiredPFMetringT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesiredPFMetringT.DisplayFormat = "#0.####"
        Me.DesiredPFMetringT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesiredPFMetringT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesiredPFMetringT, True)
        Me.DesiredPFMetringT.Increment = 1.0R
        Me.DesiredPFMetringT.Location = New System.Drawing.Point(210, 40)
        Me.DesiredPFMetringT.MaxValue = 1.0R
        Me.DesiredPFMetringT.MinValue = 0.01R
        Me.DesiredPFMetringT.Name = "DesiredPFMetringT"
        Me.DesiredPFMetringT.Size = New System.Drawing.Size(80, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DesiredPFMetringT, New DevComponents.DotNetBar.SuperTooltipInfo("Desired PF To Achieve", "dradaRio", "Range: 0.01 To 1", Nothing, CType(resources.GetObject("DesiredPFMetringT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DesiredPFMetringT.TabIndex = 14
        Me.DesiredPFMetringT.Value = 0.99R
        Me.DesiredPFMetringT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesiredPFMetringT.WatermarkText = "Final PF"
        '
        'ReadingInkVARhT
        '
        '
        '
        '
        Me.ReadingInkVARhT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ReadingInkVARhT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ReadingInkVARhT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReadingInkVARhT.DisplayFormat = "#####0"
        Me.ReadingInkVARhT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadingInkVARhT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ReadingInkVARhT, True)
        Me.ReadingInkVARhT.Increment = 1.0R
        Me.ReadingInkVARhT.Location = New System.Drawing.Point(210, 70)
        Me.ReadingInkVARhT.MaxValue = 99999999.0R
        Me.ReadingInkVARhT.MinValue = 1.0R
        Me.ReadingInkVARhT.Name = "ReadingInkVARhT"
        Me.ReadingInkVARhT.Size = New System.Drawing.Size(80, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ReadingInkVARhT, New DevComponents.DotNetBar.SuperTooltipInfo("Cyclic Billing Units (kWRh)", "dradaRio", "Range: 1 To 999999", Nothing, CType(resources.GetObject("ReadingInkVARhT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ReadingInkVARhT.TabIndex = 16
        Me.ReadingInkVARhT.Value = 80.0R
        Me.ReadingInkVARhT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ReadingInkVARhT.WatermarkText = "Reading"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(290, 10)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 18)
        Me.Label50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.TabIndex = 420
        Me.Label50.Values.Text = "kW"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(290, 40)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(23, 18)
        Me.Label65.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label65.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.TabIndex = 418
        Me.Label65.Values.Text = "%"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Maroon
        Me.Label54.Location = New System.Drawing.Point(10, 10)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(116, 18)
        Me.Label54.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.TabIndex = 411
        Me.Label54.Values.Text = "Transformer Rating"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Maroon
        Me.Label57.Location = New System.Drawing.Point(10, 40)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(87, 18)
        Me.Label57.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.TabIndex = 414
        Me.Label57.Values.Text = "% Impedance"
        '
        'TRkVAForTransformerT
        '
        '
        '
        '
        Me.TRkVAForTransformerT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TRkVAForTransformerT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRkVAForTransformerT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRkVAForTransformerT.DisplayFormat = "######0.##"
        Me.TRkVAForTransformerT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRkVAForTransformerT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TRkVAForTransformerT, True)
        Me.TRkVAForTransformerT.Increment = 1.0R
        Me.TRkVAForTransformerT.Location = New System.Drawing.Point(210, 10)
        Me.TRkVAForTransformerT.MaxValue = 999999.0R
        Me.TRkVAForTransformerT.MinValue = 1.0R
        Me.TRkVAForTransformerT.Name = "TRkVAForTransformerT"
        Me.TRkVAForTransformerT.Size = New System.Drawing.Size(80, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TRkVAForTransformerT, New DevComponents.DotNetBar.SuperTooltipInfo("Transformer kVA Rating", "dradaRio", "Range: 1 To 999999", Nothing, CType(resources.GetObject("TRkVAForTransformerT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.TRkVAForTransformerT.TabIndex = 11
        Me.TRkVAForTransformerT.Value = 100.0R
        Me.TRkVAForTransformerT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TRkVAForTransformerT.WatermarkText = "Average Demand"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(290, 10)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(31, 18)
        Me.Label56.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.TabIndex = 413
        Me.Label56.Values.Text = "kVA"
        '
        'PerImpForTransformerT
        '
        '
        '
        '
        Me.PerImpForTransformerT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PerImpForTransformerT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PerImpForTransformerT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PerImpForTransformerT.DisplayFormat = "#0.##"
        Me.PerImpForTransformerT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerImpForTransformerT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PerImpForTransformerT, True)
        Me.PerImpForTransformerT.Increment = 0.01R
        Me.PerImpForTransformerT.Location = New System.Drawing.Point(210, 40)
        Me.PerImpForTransformerT.MaxValue = 25.0R
        Me.PerImpForTransformerT.MinValue = 0.05R
        Me.PerImpForTransformerT.Name = "PerImpForTransformerT"
        Me.PerImpForTransformerT.Size = New System.Drawing.Size(80, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PerImpForTransformerT, New DevComponents.DotNetBar.SuperTooltipInfo("Transformer % Impedance", "dradaRio", "Range: 0.05 To 25", Nothing, CType(resources.GetObject("PerImpForTransformerT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PerImpForTransformerT.TabIndex = 12
        Me.PerImpForTransformerT.Value = 5.0R
        Me.PerImpForTransformerT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PerImpForTransformerT.WatermarkText = "Initial PF"
        '
        'DesiredPFT
        '
        '
        '
        '
        Me.DesiredPFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DesiredPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesiredPFT.DisplayFormat = "#0.####"
        Me.DesiredPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesiredPFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesiredPFT, True)
        Me.DesiredPFT.Increment = 0.01R
        Me.DesiredPFT.Location = New System.Drawing.Point(210, 70)
        Me.DesiredPFT.MaxValue = 1.0R
        Me.DesiredPFT.MinValue = 0.01R
        Me.DesiredPFT.Name = "DesiredPFT"
        Me.DesiredPFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DesiredPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Desired PF", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0.01 < Value < 1.0", Nothing, CType(resources.GetObject("DesiredPFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DesiredPFT.TabIndex = 10
        Me.DesiredPFT.Value = 0.99R
        Me.DesiredPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesiredPFT.WatermarkText = "Final PF"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 411
        Me.Label10.Values.Text = "Average Demand"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
