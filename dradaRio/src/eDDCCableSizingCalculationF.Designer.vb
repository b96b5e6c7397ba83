Partial Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDCCableSizingCalculationF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.TripTimeT = New DevComponents.Editors.DoubleInput()
        Me.SCCurrentT = New DevComponents.Editors.DoubleInput()
        Me.InstalationMethodT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDAir = New DevComponents.Editors.ComboItem()
        Me.eDOnSurface = New DevComponents.Editors.ComboItem()
        Me.FinalCableTempT = New DevComponents.Editors.DoubleInput()
        Me.XTempT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.OperatingVoltageT = New DevComponents.Editors.DoubleInput()
        Me.OperatingLoadT = New DevComponents.Editors.DoubleInput()
        Me.NominalVoltageDropLimitT = New DevComponents.Editors.DoubleInput()
        Me.CableLengthT = New DevComponents.Editors.DoubleInput()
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
        Me.UnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.kWT = New DevComponents.Editors.ComboItem()
        Me.WT = New DevComponents.Editors.ComboItem()
        Me.AmpT = New DevComponents.Editors.ComboItem()
        Me.CoreT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.T1C = New DevComponents.Editors.ComboItem()
        Me.T2C = New DevComponents.Editors.ComboItem()
        Me.T3C = New DevComponents.Editors.ComboItem()
        Me.InsulationTypeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.CableConfigurationsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDLibraryDataB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDCustomDataB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDCableDataB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ShortCircuitRatingG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DeratingFactorG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CurrentCarringCapacityG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NominalVoltageDropG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.CableParametersG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SCCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PowerLossTT = New DevComponents.Editors.DoubleInput()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CableSizeTT = New DevComponents.Editors.DoubleInput()
        Me.VoltageDropPTT = New DevComponents.Editors.DoubleInput()
        Me.VoltageDropTT = New DevComponents.Editors.DoubleInput()
        Me.DCCurrentTT = New DevComponents.Editors.DoubleInput()
        Me.PowerLossPTT = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResistanceAtFinalTT = New DevComponents.Editors.DoubleInput()
        Me.NoOfCableTT = New DevComponents.Editors.DoubleInput()
        Me.SelectCableHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.MoreParaBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDDCCableDataGDTT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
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
        Me.CompareTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ExportExcelB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDSpreadSheet = New unvell.ReoGrid.ReoGridControl()
        Me.T1TabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDCableParametersFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDCalculatedParametersFlyoutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CalculatedHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.DCVoltageRatingTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResistanceTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CapacitanceTT = New DevComponents.Editors.DoubleInput()
        Me.SupplierTT = New DevComponents.Editors.DoubleInput()
        Me.CurrentRatingAirTT = New DevComponents.Editors.DoubleInput()
        Me.OverallDiameterTT = New DevComponents.Editors.DoubleInput()
        Me.ACVoltageRatingTT = New DevComponents.Editors.DoubleInput()
        Me.ArmourTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel80 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel81 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel82 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InsulationTypeTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CoreTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SCWithstandCapacityTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label97 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label86 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ConductorMaterialTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label122 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label87 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OverallWeightTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ImpedanceTT = New DevComponents.Editors.DoubleInput()
        Me.Label88 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResistanceAt20TT = New DevComponents.Editors.DoubleInput()
        Me.LabelX25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label90 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ReactanceTT = New DevComponents.Editors.DoubleInput()
        Me.ArmourTypeTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LabelX27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label95 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CurrentRatingSurfaceTT = New DevComponents.Editors.DoubleInput()
        Me.LabelX18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ConductorSizeTT = New DevComponents.Editors.DoubleInput()
        Me.eDDCCableDataGDT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.TripTimeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalCableTempT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingLoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NominalVoltageDropLimitT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.CableConfigurationsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableConfigurationsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CableConfigurationsG.Panel.SuspendLayout()
        Me.CableConfigurationsG.SuspendLayout()
        CType(Me.ShortCircuitRatingG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortCircuitRatingG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShortCircuitRatingG.Panel.SuspendLayout()
        Me.ShortCircuitRatingG.SuspendLayout()
        CType(Me.DeratingFactorG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeratingFactorG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DeratingFactorG.Panel.SuspendLayout()
        Me.DeratingFactorG.SuspendLayout()
        CType(Me.CurrentCarringCapacityG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentCarringCapacityG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CurrentCarringCapacityG.Panel.SuspendLayout()
        Me.CurrentCarringCapacityG.SuspendLayout()
        CType(Me.NominalVoltageDropG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NominalVoltageDropG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NominalVoltageDropG.Panel.SuspendLayout()
        Me.NominalVoltageDropG.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.CableParametersG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableParametersG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CableParametersG.Panel.SuspendLayout()
        Me.CableParametersG.SuspendLayout()
        CType(Me.SCCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerLossTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CableSizeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoltageDropPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoltageDropTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCCurrentTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerLossPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResistanceAtFinalTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoOfCableTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectCableHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectCableHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectCableHG.Panel.SuspendLayout()
        Me.SelectCableHG.SuspendLayout()
        CType(Me.eDDCCableDataGDTT, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.CompareTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompareTabT.SuspendLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        CType(Me.T1TabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T1TabT.SuspendLayout()
        CType(Me.eDCableParametersFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDCableParametersFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCableParametersFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDCableParametersFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCableParametersFlyPanel.Panel2.SuspendLayout()
        Me.eDCableParametersFlyPanel.SuspendLayout()
        CType(Me.CalculatedHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalculatedHG.Panel.SuspendLayout()
        Me.CalculatedHG.SuspendLayout()
        CType(Me.DCVoltageRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResistanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapacitanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentRatingAirTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverallDiameterTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACVoltageRatingTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArmourTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsulationTypeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoreTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCWithstandCapacityTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConductorMaterialTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverallWeightTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpedanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResistanceAt20TT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReactanceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArmourTypeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentRatingSurfaceTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConductorSizeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDDCCableDataGDT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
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
        Me.TripTimeT.DisplayFormat = "##0.###"
        Me.TripTimeT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Character
        Me.TripTimeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripTimeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TripTimeT, True)
        Me.TripTimeT.Increment = 0.001R
        Me.TripTimeT.Location = New System.Drawing.Point(360, 10)
        Me.TripTimeT.MaxValue = 3.0R
        Me.TripTimeT.MinValue = 0R
        Me.TripTimeT.Name = "TripTimeT"
        Me.TripTimeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TripTimeT, New DevComponents.DotNetBar.SuperTooltipInfo("Trip Time", "dradaRio", "Range: 0 To 3", Nothing, CType(resources.GetObject("TripTimeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.TripTimeT.TabIndex = 13
        Me.TripTimeT.Value = 0.01R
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
        Me.SCCurrentT.DisplayFormat = "###0.##"
        Me.SCCurrentT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Character
        Me.SCCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SCCurrentT, True)
        Me.SCCurrentT.Increment = 0.001R
        Me.SCCurrentT.Location = New System.Drawing.Point(130, 10)
        Me.SCCurrentT.MaxValue = 200.0R
        Me.SCCurrentT.MinValue = 0R
        Me.SCCurrentT.Name = "SCCurrentT"
        Me.SCCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SCCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Current", "dradaRio", "Range: 1 To 200", Nothing, CType(resources.GetObject("SCCurrentT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.SCCurrentT.TabIndex = 12
        Me.SCCurrentT.Value = 1.0R
        Me.SCCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SCCurrentT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentT.WatermarkText = "S. C. Current"
        '
        'InstalationMethodT
        '
        Me.InstalationMethodT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InstalationMethodT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InstalationMethodT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InstalationMethodT.DisplayMember = "Text"
        Me.InstalationMethodT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InstalationMethodT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InstalationMethodT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InstalationMethodT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstalationMethodT.ForeColor = System.Drawing.Color.Blue
        Me.InstalationMethodT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InstalationMethodT, True)
        Me.InstalationMethodT.ItemHeight = 16
        Me.InstalationMethodT.Items.AddRange(New Object() {Me.eDAir, Me.eDOnSurface})
        Me.InstalationMethodT.Location = New System.Drawing.Point(130, 10)
        Me.InstalationMethodT.Name = "InstalationMethodT"
        Me.InstalationMethodT.Size = New System.Drawing.Size(80, 22)
        Me.InstalationMethodT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.InstalationMethodT, New DevComponents.DotNetBar.SuperTooltipInfo("Installation Method", "dradaRio", "Message", Nothing, CType(resources.GetObject("InstalationMethodT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.InstalationMethodT.TabIndex = 10
        Me.InstalationMethodT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InstalationMethodT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstalationMethodT.WatermarkText = "Air"
        '
        'eDAir
        '
        Me.eDAir.Text = "Air"
        '
        'eDOnSurface
        '
        Me.eDOnSurface.Text = "On Surface"
        '
        'FinalCableTempT
        '
        '
        '
        '
        Me.FinalCableTempT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FinalCableTempT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FinalCableTempT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FinalCableTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FinalCableTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FinalCableTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FinalCableTempT.DisplayFormat = "####0"
        Me.FinalCableTempT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Character
        Me.FinalCableTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalCableTempT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FinalCableTempT, True)
        Me.FinalCableTempT.Increment = 1.0R
        Me.FinalCableTempT.Location = New System.Drawing.Point(360, 10)
        Me.FinalCableTempT.MaxValue = 150.0R
        Me.FinalCableTempT.MinValue = 0R
        Me.FinalCableTempT.Name = "FinalCableTempT"
        Me.FinalCableTempT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FinalCableTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Final Cable Temp", "dradaRio", "e.g." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70 °C for PVC or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "85 °C for XLPE or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Based on Installation Condition", Nothing, CType(resources.GetObject("FinalCableTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.FinalCableTempT.TabIndex = 355
        Me.FinalCableTempT.Value = 70.0R
        Me.FinalCableTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FinalCableTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalCableTempT.WatermarkText = "Final Cable Temp"
        '
        'XTempT
        '
        Me.XTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.XTempT.DisplayMember = "Text"
        Me.XTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.XTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.XTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.XTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XTempT.ForeColor = System.Drawing.Color.Blue
        Me.XTempT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.XTempT, True)
        Me.XTempT.ItemHeight = 16
        Me.XTempT.Location = New System.Drawing.Point(210, 30)
        Me.XTempT.Name = "XTempT"
        Me.XTempT.Size = New System.Drawing.Size(80, 22)
        Me.XTempT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.XTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Final Cable Temp", "dradaRio", "e.g." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70 °C for PVC or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "85 °C for XLPE or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Based on Installation Condition", Nothing, CType(resources.GetObject("XTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.XTempT.TabIndex = 11
        Me.XTempT.Visible = False
        Me.XTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.XTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XTempT.WatermarkText = "45"
        '
        'OperatingVoltageT
        '
        '
        '
        '
        Me.OperatingVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingVoltageT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OperatingVoltageT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OperatingVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatingVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingVoltageT.DisplayFormat = "####0.##"
        Me.OperatingVoltageT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Character
        Me.OperatingVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingVoltageT, True)
        Me.OperatingVoltageT.Increment = 0.001R
        Me.OperatingVoltageT.Location = New System.Drawing.Point(130, 10)
        Me.OperatingVoltageT.MaxValue = 2500.0R
        Me.OperatingVoltageT.MinValue = 0.01R
        Me.OperatingVoltageT.Name = "OperatingVoltageT"
        Me.OperatingVoltageT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage", "dradaRio", "Range: 0.01 To 2500", Nothing, CType(resources.GetObject("OperatingVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.OperatingVoltageT.TabIndex = 6
        Me.OperatingVoltageT.Value = 100.0R
        Me.OperatingVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingVoltageT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingVoltageT.WatermarkText = "Nominal Voltage Drop Limit"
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
        Me.OperatingLoadT.DisplayFormat = "#####0.##"
        Me.OperatingLoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingLoadT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingLoadT, True)
        Me.OperatingLoadT.Increment = 1.0R
        Me.OperatingLoadT.Location = New System.Drawing.Point(360, 10)
        Me.OperatingLoadT.MaxValue = 100000.0R
        Me.OperatingLoadT.MinValue = 1R
        Me.OperatingLoadT.Name = "OperatingLoadT"
        Me.OperatingLoadT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingLoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating  Load", "dradaRio", "Range: 1 To 100000", Nothing, CType(resources.GetObject("OperatingLoadT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.OperatingLoadT.TabIndex = 7
        Me.OperatingLoadT.Value = 10.0R
        Me.OperatingLoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingLoadT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingLoadT.WatermarkText = "Operating  Load"
        '
        'NominalVoltageDropLimitT
        '
        '
        '
        '
        Me.NominalVoltageDropLimitT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NominalVoltageDropLimitT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NominalVoltageDropLimitT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NominalVoltageDropLimitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NominalVoltageDropLimitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NominalVoltageDropLimitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropLimitT.DisplayFormat = "##0.##"
        Me.NominalVoltageDropLimitT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Character
        Me.NominalVoltageDropLimitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropLimitT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NominalVoltageDropLimitT, True)
        Me.NominalVoltageDropLimitT.Increment = 0.001R
        Me.NominalVoltageDropLimitT.Location = New System.Drawing.Point(130, 10)
        Me.NominalVoltageDropLimitT.MaxValue = 99.0R
        Me.NominalVoltageDropLimitT.MinValue = 0R
        Me.NominalVoltageDropLimitT.Name = "NominalVoltageDropLimitT"
        Me.NominalVoltageDropLimitT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NominalVoltageDropLimitT, New DevComponents.DotNetBar.SuperTooltipInfo("Nominal Voltage Drop Limit", "dradaRio", "Range: 0 To 25", Nothing, CType(resources.GetObject("NominalVoltageDropLimitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.NominalVoltageDropLimitT.TabIndex = 8
        Me.NominalVoltageDropLimitT.Value = 5.0R
        Me.NominalVoltageDropLimitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NominalVoltageDropLimitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropLimitT.WatermarkText = "Nominal Voltage Drop Limit"
        '
        'CableLengthT
        '
        '
        '
        '
        Me.CableLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableLengthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableLengthT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CableLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CableLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CableLengthT.DisplayFormat = "####0.##"
        Me.CableLengthT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Character
        Me.CableLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CableLengthT, True)
        Me.CableLengthT.Increment = 0.001R
        Me.CableLengthT.Location = New System.Drawing.Point(360, 10)
        Me.CableLengthT.MaxValue = 9999.0R
        Me.CableLengthT.MinValue = 1R
        Me.CableLengthT.Name = "CableLengthT"
        Me.CableLengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CableLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Cable Length", "dradaRio", "Range: 1 To 9999", Nothing, CType(resources.GetObject("CableLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.CableLengthT.TabIndex = 9
        Me.CableLengthT.Value = 100.0R
        Me.CableLengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CableLengthT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableLengthT.WatermarkText = "Cable Length"
        '
        'EquipmentIDT
        '
        '
        '
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(400, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
        '
        '
        '
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(400, 100)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
        '
        '
        '
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(400, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionDateT
        '
        '
        '
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 18
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 24)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 430
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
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
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle2
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
