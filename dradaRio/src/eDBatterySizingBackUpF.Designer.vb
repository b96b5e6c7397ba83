Partial Class eDBatterySizingBackUpF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingBackUpF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.AHRatingT = New DevComponents.Editors.DoubleInput()
        Me.VoltageRatingT = New DevComponents.Editors.DoubleInput()
        Me.BatteryDepthofDischargeT = New DevComponents.Editors.DoubleInput()
        Me.BatteryAgeingFactorT = New DevComponents.Editors.DoubleInput()
        Me.BatteryCapacityRatingFactorT = New DevComponents.Editors.DoubleInput()
        Me.InverterDCVoltageT = New DevComponents.Editors.DoubleInput()
        Me.AmbPerOperTempT = New DevComponents.Editors.DoubleInput()
        Me.InverterefficiencyT = New DevComponents.Editors.DoubleInput()
        Me.BackupTimeRequiredT = New DevComponents.Editors.DoubleInput()
        Me.OperatingPowerFactorT = New DevComponents.Editors.DoubleInput()
        Me.BatteryDataGridT = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.DeviceNameGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeviceLoadGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeviceUnitGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeviceVoltageGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DevicePhaseGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DevicePFGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeviceQtyGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeviceTotalWattGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddLoadTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatteryAHTT = New DevComponents.Editors.DoubleInput()
        Me.BatteryParallelTT = New DevComponents.Editors.DoubleInput()
        Me.BatterySeriesTT = New DevComponents.Editors.DoubleInput()
        Me.MaximumDemandTT = New DevComponents.Editors.DoubleInput()
        Me.TempCorrectionFactorTT = New DevComponents.Editors.DoubleInput()
        Me.BackUpVAHTT = New DevComponents.Editors.DoubleInput()
        Me.CurrentDrainTT = New DevComponents.Editors.DoubleInput()
        Me.MinInverterCapacityVATT = New DevComponents.Editors.DoubleInput()
        Me.MinInverterCapacityWTT = New DevComponents.Editors.DoubleInput()
        Me.BatteryIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RevisionNoT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.RevisionDateT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatteryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalBatteriesTT = New DevComponents.Editors.DoubleInput()
        Me.DeviceUnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDWatt = New DevComponents.Editors.ComboItem()
        Me.eDVA = New DevComponents.Editors.ComboItem()
        Me.eDAmp = New DevComponents.Editors.ComboItem()
        Me.DeviceLoadT = New DevComponents.Editors.DoubleInput()
        Me.DeviceQtyT = New DevComponents.Editors.DoubleInput()
        Me.DeviceNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DeviceVoltageT = New DevComponents.Editors.DoubleInput()
        Me.DevicePFT = New DevComponents.Editors.DoubleInput()
        Me.DeviceLoadWattT = New DevComponents.Editors.DoubleInput()
        Me.DevicePhaseT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDPhase3 = New DevComponents.Editors.ComboItem()
        Me.eDPhase1 = New DevComponents.Editors.ComboItem()
        Me.DeviceTotalLoadWattT = New DevComponents.Editors.DoubleInput()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.BatteryConfigurationHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SystemReqHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDP = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDShowInViewer = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDPB = New System.Windows.Forms.PictureBox()
        Me.BatteryAHReqHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MaxDemandHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDNewLoadFlyOutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECNGroungG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CalculateLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDRevisionR10 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR9 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR8 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR7 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR6 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR5 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR4 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR3 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR2 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR1 = New DevComponents.Editors.ComboItem()
        Me.eDRevisionR0 = New DevComponents.Editors.ComboItem()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.AHRatingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoltageRatingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryDepthofDischargeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryAgeingFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryCapacityRatingFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InverterDCVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbPerOperTempT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InverterefficiencyT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupTimeRequiredT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingPowerFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDContextMenu.SuspendLayout()
        CType(Me.BatteryAHTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryParallelTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatterySeriesTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaximumDemandTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempCorrectionFactorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackUpVAHTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentDrainTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinInverterCapacityVATT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinInverterCapacityWTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalBatteriesTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviceLoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviceQtyT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviceVoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevicePFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviceLoadWattT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeviceTotalLoadWattT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.BatteryConfigurationHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryConfigurationHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BatteryConfigurationHG.Panel.SuspendLayout()
        Me.BatteryConfigurationHG.SuspendLayout()
        CType(Me.SystemReqHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemReqHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SystemReqHG.Panel.SuspendLayout()
        Me.SystemReqHG.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.eDP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDP.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDP.Panel.SuspendLayout()
        Me.eDP.SuspendLayout()
        CType(Me.eDPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryAHReqHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryAHReqHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BatteryAHReqHG.Panel.SuspendLayout()
        Me.BatteryAHReqHG.SuspendLayout()
        CType(Me.MaxDemandHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxDemandHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MaxDemandHG.Panel.SuspendLayout()
        Me.MaxDemandHG.SuspendLayout()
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
        CType(Me.eDFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFlyPanel.Panel2.SuspendLayout()
        Me.eDFlyPanel.SuspendLayout()
        CType(Me.PECNGroungG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNGroungG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PECNGroungG.Panel.SuspendLayout()
        Me.PECNGroungG.SuspendLayout()
        Me.SuspendLayout()
        'eDHighlighter
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        'AHRatingT
        Me.AHRatingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AHRatingT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.AHRatingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AHRatingT.DisplayFormat = "###0.##"
        Me.AHRatingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AHRatingT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AHRatingT, True)
        Me.AHRatingT.Increment = 1.0R
        Me.AHRatingT.Location = New System.Drawing.Point(410, 10)
        Me.AHRatingT.MaxValue = 999.0R
        Me.AHRatingT.MinValue = 1.0R
        Me.AHRatingT.Name = "AHRatingT"
        Me.AHRatingT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AHRatingT, New DevComponents.DotNetBar.SuperTooltipInfo("AH Rating", "dradaRio", "Range: 1 To 999 AH", Nothing, CType(resources.GetObject("AHRatingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.AHRatingT.TabIndex = 10
        Me.AHRatingT.Value = 150.0R
        Me.AHRatingT.WatermarkColor = System.Drawing.Color.Red
        Me.AHRatingT.WatermarkText = "Inverter efficiency"
        'VoltageRatingT
        Me.VoltageRatingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageRatingT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.VoltageRatingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageRatingT.DisplayFormat = "###0.##"
        Me.VoltageRatingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageRatingT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.VoltageRatingT, True)
        Me.VoltageRatingT.Increment = 1.0R
        Me.VoltageRatingT.Location = New System.Drawing.Point(140, 10)
        Me.VoltageRatingT.MaxValue = 99.0R
        Me.VoltageRatingT.MinValue = 1.0R
        Me.VoltageRatingT.Name = "VoltageRatingT"
        Me.VoltageRatingT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.VoltageRatingT, New DevComponents.DotNetBar.SuperTooltipInfo("Voltage Rating", "dradaRio", "Range: 1 To 99 Volts", Nothing, CType(resources.GetObject("VoltageRatingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.VoltageRatingT.TabIndex = 9
        Me.VoltageRatingT.Value = 12.0R
        Me.VoltageRatingT.WatermarkColor = System.Drawing.Color.Red
        Me.VoltageRatingT.WatermarkText = "Inverter efficiency"
        'BatteryDepthofDischargeT
        Me.BatteryDepthofDischargeT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BatteryDepthofDischargeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BatteryDepthofDischargeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BatteryDepthofDischargeT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BatteryDepthofDischargeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BatteryDepthofDischargeT.DisplayFormat = "##0.##"
        Me.BatteryDepthofDischargeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryDepthofDischargeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatteryDepthofDischargeT, True)
        Me.BatteryDepthofDischargeT.Increment = 1.0R
        Me.BatteryDepthofDischargeT.Location = New System.Drawing.Point(140, 40)
        Me.BatteryDepthofDischargeT.MaxValue = 100.0R
        Me.BatteryDepthofDischargeT.MinValue = 1.0R
        Me.BatteryDepthofDischargeT.Name = "BatteryDepthofDischargeT"
        Me.BatteryDepthofDischargeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BatteryDepthofDischargeT, New DevComponents.DotNetBar.SuperTooltipInfo("Depth of Discharge", "dradaRio", "Range: 1 To 100 %", Nothing, CType(resources.GetObject("BatteryDepthofDischargeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.BatteryDepthofDischargeT.TabIndex = 12
        Me.BatteryDepthofDischargeT.Value = 80.0R
        Me.BatteryDepthofDischargeT.WatermarkColor = System.Drawing.Color.Red
        Me.BatteryDepthofDischargeT.WatermarkText = "Battery Depth of Discharge"
        'BatteryAgeingFactorT
        Me.BatteryAgeingFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BatteryAgeingFactorT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BatteryAgeingFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BatteryAgeingFactorT.DisplayFormat = "#0.##"
        Me.BatteryAgeingFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryAgeingFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatteryAgeingFactorT, True)
        Me.BatteryAgeingFactorT.Increment = 1.0R
        Me.BatteryAgeingFactorT.Location = New System.Drawing.Point(410, 40)
        Me.BatteryAgeingFactorT.MaxValue = 2.0R
        Me.BatteryAgeingFactorT.MinValue = 1.0R
        Me.BatteryAgeingFactorT.Name = "BatteryAgeingFactorT"
        Me.BatteryAgeingFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BatteryAgeingFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Ageing Factor", "dradaRio", "Range: 1 To 2", Nothing, CType(resources.GetObject("BatteryAgeingFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.BatteryAgeingFactorT.TabIndex = 13
        Me.BatteryAgeingFactorT.Value = 1.2R
        Me.BatteryAgeingFactorT.WatermarkColor = System.Drawing.Color.Red
        Me.BatteryAgeingFactorT.WatermarkText = "Battery Ageing Factor"
        'BatteryCapacityRatingFactorT
        Me.BatteryCapacityRatingFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BatteryCapacityRatingFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BatteryCapacityRatingFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BatteryCapacityRatingFactorT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BatteryCapacityRatingFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BatteryCapacityRatingFactorT.DisplayFormat = "#0.##"
        Me.BatteryCapacityRatingFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryCapacityRatingFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatteryCapacityRatingFactorT, True)
        Me.BatteryCapacityRatingFactorT.Increment = 1.0R
        Me.BatteryCapacityRatingFactorT.Location = New System.Drawing.Point(650, 10)
        Me.BatteryCapacityRatingFactorT.MaxValue = 3.0R
        Me.BatteryCapacityRatingFactorT.MinValue = 1.0R
        Me.BatteryCapacityRatingFactorT.Name = "BatteryCapacityRatingFactorT"
        Me.BatteryCapacityRatingFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BatteryCapacityRatingFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Capacity Rating Factor", "dradaRio", "Range: 1 To 3", Nothing, CType(resources.GetObject("BatteryCapacityRatingFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.BatteryCapacityRatingFactorT.TabIndex = 11
        Me.BatteryCapacityRatingFactorT.Value = 1.1R
        Me.BatteryCapacityRatingFactorT.WatermarkColor = System.Drawing.Color.Red
        Me.BatteryCapacityRatingFactorT.WatermarkText = "Battery Capacity Rating Factor"
        'InverterDCVoltageT
        Me.InverterDCVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.InverterDCVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InverterDCVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InverterDCVoltageT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.InverterDCVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InverterDCVoltageT.DisplayFormat = "###0.##"
        Me.InverterDCVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InverterDCVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.InverterDCVoltageT, True)
        Me.InverterDCVoltageT.Increment = 1.0R
        Me.InverterDCVoltageT.Location = New System.Drawing.Point(650, 10)
        Me.InverterDCVoltageT.MaxValue = 999.0R
        Me.InverterDCVoltageT.MinValue = 1.0R
        Me.InverterDCVoltageT.Name = "InverterDCVoltageT"
        Me.InverterDCVoltageT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InverterDCVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Inverter DC Voltage", "dradaRio", "Range: 1 To 999 Volts", Nothing, CType(resources.GetObject("InverterDCVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.InverterDCVoltageT.TabIndex = 6
        Me.InverterDCVoltageT.Value = 12.0R
        Me.InverterDCVoltageT.WatermarkColor = System.Drawing.Color.Red
        Me.InverterDCVoltageT.WatermarkText = "Inverter DC Voltage"
        'AmbPerOperTempT
        Me.AmbPerOperTempT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmbPerOperTempT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.AmbPerOperTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbPerOperTempT.DisplayFormat = "##0.##"
        Me.AmbPerOperTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbPerOperTempT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AmbPerOperTempT, True)
        Me.AmbPerOperTempT.Increment = 1.0R
        Me.AmbPerOperTempT.Location = New System.Drawing.Point(410, 40)
        Me.AmbPerOperTempT.MaxValue = 99.0R
        Me.AmbPerOperTempT.MinValue = 1.0R
        Me.AmbPerOperTempT.Name = "AmbPerOperTempT"
        Me.AmbPerOperTempT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbPerOperTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Temp", "dradaRio", "Range: 1 To 99 °C", Nothing, CType(resources.GetObject("AmbPerOperTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.AmbPerOperTempT.TabIndex = 8
        Me.AmbPerOperTempT.Value = 45.0R
        Me.AmbPerOperTempT.WatermarkColor = System.Drawing.Color.Red
        Me.AmbPerOperTempT.WatermarkText = "Ambient Temp /Operating Temp"
        'InverterefficiencyT
        Me.InverterefficiencyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InverterefficiencyT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.InverterefficiencyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InverterefficiencyT.DisplayFormat = "#0.##"
        Me.InverterefficiencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InverterefficiencyT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.InverterefficiencyT, True)
        Me.InverterefficiencyT.Increment = 1.0R
        Me.InverterefficiencyT.Location = New System.Drawing.Point(140, 10)
        Me.InverterefficiencyT.MaxValue = 99.0R
        Me.InverterefficiencyT.MinValue = 1.0R
        Me.InverterefficiencyT.Name = "InverterefficiencyT"
        Me.InverterefficiencyT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InverterefficiencyT, New DevComponents.DotNetBar.SuperTooltipInfo("Inverter efficiency", "dradaRio", "Range: 1 To 99.99", Nothing, CType(resources.GetObject("InverterefficiencyT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.InverterefficiencyT.TabIndex = 4
        Me.InverterefficiencyT.Value = 93.0R
        Me.InverterefficiencyT.WatermarkColor = System.Drawing.Color.Red
        Me.InverterefficiencyT.WatermarkText = "Inverter efficiency"
        'BackupTimeRequiredT
        Me.BackupTimeRequiredT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackupTimeRequiredT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BackupTimeRequiredT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BackupTimeRequiredT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BackupTimeRequiredT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BackupTimeRequiredT.DisplayFormat = "##0.###"
        Me.BackupTimeRequiredT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupTimeRequiredT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BackupTimeRequiredT, True)
        Me.BackupTimeRequiredT.Increment = 1.0R
        Me.BackupTimeRequiredT.Location = New System.Drawing.Point(140, 40)
        Me.BackupTimeRequiredT.MaxValue = 50.0R
        Me.BackupTimeRequiredT.MinValue = 0.001R
        Me.BackupTimeRequiredT.Name = "BackupTimeRequiredT"
        Me.BackupTimeRequiredT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BackupTimeRequiredT, New DevComponents.DotNetBar.SuperTooltipInfo("Backup Time Required", "dradaRio", "Range: 0.001 To 50 Hours", Nothing, CType(resources.GetObject("BackupTimeRequiredT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.BackupTimeRequiredT.TabIndex = 7
        Me.BackupTimeRequiredT.Value = 1.0R
        Me.BackupTimeRequiredT.WatermarkColor = System.Drawing.Color.Red
        Me.BackupTimeRequiredT.WatermarkText = "Backup Time Required"
        'OperatingPowerFactorT
        Me.OperatingPowerFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OperatingPowerFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingPowerFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingPowerFactorT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OperatingPowerFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingPowerFactorT.DisplayFormat = "#0.###"
        Me.OperatingPowerFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingPowerFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingPowerFactorT, True)
        Me.OperatingPowerFactorT.Increment = 1.0R
        Me.OperatingPowerFactorT.Location = New System.Drawing.Point(410, 10)
        Me.OperatingPowerFactorT.MaxValue = 1.0R
        Me.OperatingPowerFactorT.MinValue = 0.001R
        Me.OperatingPowerFactorT.Name = "OperatingPowerFactorT"
        Me.OperatingPowerFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingPowerFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating PF of Load", "dradaRio", "Range: 0.001 To 1", Nothing, CType(resources.GetObject("OperatingPowerFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007))
        Me.OperatingPowerFactorT.TabIndex = 5
        Me.OperatingPowerFactorT.Value = 0.99R
        Me.OperatingPowerFactorT.WatermarkColor = System.Drawing.Color.Red
        Me.OperatingPowerFactorT.WatermarkText = "Operating Power Factor"
        'BatteryDataGridT
        Me.BatteryDataGridT.AllowUserToAddRows = False
        Me.BatteryDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BatteryDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.BatteryDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatteryDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DeviceNameGT, Me.DeviceLoadGT, Me.DeviceUnitGT, Me.DeviceVoltageGT, Me.DevicePhaseGT, Me.DevicePFGT, Me.DeviceQtyGT, Me.DeviceTotalWattGT})
        Me.BatteryDataGridT.ContextMenuStrip = Me.eDContextMenu
        Me.BatteryDataGridT.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.NotDefined
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BatteryDataGridT.DefaultCellStyle = DataGridViewCellStyle2
        Me.BatteryDataGridT.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.PerMonth
        Me.BatteryDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BatteryDataGridT.EnableHeadersVisualStyles = False
        Me.BatteryDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatteryDataGridT, True)
        Me.BatteryDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.BatteryDataGridT.Name = "BatteryDataGridT"
        Me.BatteryDataGridT.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BatteryDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.BatteryDataGridT.RowHeadersWidth = 20
        Me.BatteryDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatteryDataGridT.Size = New System.Drawing.Size(768, 271)
        Me.BatteryDataGridT.TabIndex = 0
        'DeviceNameGT
        Me.DeviceNameGT.HeaderText = "Device Name"
        Me.DeviceNameGT.MinimumWidth = 22
        Me.DeviceNameGT.Name = "DeviceNameGT"
        Me.DeviceNameGT.ReadOnly = True
        Me.DeviceNameGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DeviceLoadGT
        Me.DeviceLoadGT.HeaderText = "Load"
        Me.DeviceLoadGT.MinimumWidth = 22
        Me.DeviceLoadGT.Name = "DeviceLoadGT"
        Me.DeviceLoadGT.ReadOnly = True
        Me.DeviceLoadGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DeviceUnitGT
        Me.DeviceUnitGT.HeaderText = "Unit"
        Me.DeviceUnitGT.MinimumWidth = 22
        Me.DeviceUnitGT.Name = "DeviceUnitGT"
        Me.DeviceUnitGT.ReadOnly = True
        Me.DeviceUnitGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DeviceVoltageGT
        Me.DeviceVoltageGT.HeaderText = "Votlage"
        Me.DeviceVoltageGT.MinimumWidth = 22
        Me.DeviceVoltageGT.Name = "DeviceVoltageGT"
        Me.DeviceVoltageGT.ReadOnly = True
        Me.DeviceVoltageGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DevicePhaseGT
        Me.DevicePhaseGT.HeaderText = "Phase"
        Me.DevicePhaseGT.MinimumWidth = 22
        Me.DevicePhaseGT.Name = "DevicePhaseGT"
        Me.DevicePhaseGT.ReadOnly = True
        Me.DevicePhaseGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DevicePFGT
        Me.DevicePFGT.HeaderText = "Power Factor"
        Me.DevicePFGT.MinimumWidth = 22
        Me.DevicePFGT.Name = "DevicePFGT"
        Me.DevicePFGT.ReadOnly = True
        Me.DevicePFGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DeviceQtyGT
        Me.DeviceQtyGT.HeaderText = "Qty"
        Me.DeviceQtyGT.MinimumWidth = 22
        Me.DeviceQtyGT.Name = "DeviceQtyGT"
        Me.DeviceQtyGT.ReadOnly = True
        Me.DeviceQtyGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DeviceTotalWattGT
        Me.DeviceTotalWattGT.HeaderText = "Total (Watt)"
        Me.DeviceTotalWattGT.MinimumWidth = 22
        Me.DeviceTotalWattGT.Name = "DeviceTotalWattGT"
        Me.DeviceTotalWattGT.ReadOnly = True
        Me.DeviceTotalWattGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'eDContextMenu
        Me.eDContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddLoadTSB, Me.InsertTSB, Me.ChangeTSB, Me.DeleteTSB})
        Me.eDContextMenu.Name = "eDContextMenu"
        Me.eDContextMenu.Size = New System.Drawing.Size(116, 92)
        'AddLoadTSB
        Me.AddLoadTSB.Image = CType(resources.GetObject("AddLoadTSB.Image"), System.Drawing.Image)
        Me.AddLoadTSB.Name = "AddLoadTSB"
        Me.AddLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.AddLoadTSB.Text = "Add"
        'InsertTSB
        Me.InsertTSB.Image = CType(resources.GetObject("InsertTSB.Image"), System.Drawing.Image)
        Me.InsertTSB.Name = "InsertTSB"
        Me.InsertTSB.Size = New System.Drawing.Size(115, 22)
        Me.InsertTSB.Text = "Insert"
        'ChangeTSB
        Me.ChangeTSB.Image = CType(resources.GetObject("ChangeTSB.Image"), System.Drawing.Image)
        Me.ChangeTSB.Name = "ChangeTSB"
        Me.ChangeTSB.Size = New System.Drawing.Size(115, 22)
        Me.ChangeTSB.Text = "Change"
        'DeleteTSB
        Me.DeleteTSB.Image = CType(resources.GetObject("DeleteTSB.Image"), System.Drawing.Image)
        Me.DeleteTSB.Name = "DeleteTSB"
        Me.DeleteTSB.Size = New System.Drawing.Size(115, 22)
        Me.DeleteTSB.Text = "Delete"
        'BatteryAHTT
        Me.BatteryAHTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BatteryAHTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BatteryAHTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BatteryAHTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BatteryAHTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BatteryAHTT.DisplayFormat = "#######0.##"
        Me.BatteryAHTT.Enabled = False
        Me.BatteryAHTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryAHTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatteryAHTT, True)
        Me.BatteryAHTT.Increment = 1.0R
        Me.BatteryAHTT.Location = New System.Drawing.Point(630, 40)
        Me.BatteryAHTT.Name = "BatteryAHTT"
        Me.BatteryAHTT.Size = New System.Drawing.Size(90, 23)
        Me.BatteryAHTT.TabIndex = 454
        Me.BatteryAHTT.WatermarkColor = System.Drawing.Color.Red
        Me.BatteryAHTT.WatermarkText = "Battery AH"
        'BatteryParallelTT
        Me.BatteryParallelTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BatteryParallelTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BatteryParallelTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BatteryParallelTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BatteryParallelTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BatteryParallelTT.DisplayFormat = "#######0.####"
        Me.BatteryParallelTT.Enabled = False
        Me.BatteryParallelTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryParallelTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatteryParallelTT, True)
        Me.BatteryParallelTT.Increment = 1.0R
        Me.BatteryParallelTT.Location = New System.Drawing.Point(630, 10)
        Me.BatteryParallelTT.Name = "BatteryParallelTT"
        Me.BatteryParallelTT.Size = New System.Drawing.Size(90, 23)
        Me.BatteryParallelTT.TabIndex = 450
        Me.BatteryParallelTT.WatermarkColor = System.Drawing.Color.Red
        Me.BatteryParallelTT.WatermarkText = "Parallel Batteries"
        'BatterySeriesTT
        Me.BatterySeriesTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BatterySeriesTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BatterySeriesTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BatterySeriesTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BatterySeriesTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BatterySeriesTT.DisplayFormat = "#######0.####"
        Me.BatterySeriesTT.Enabled = False
        Me.BatterySeriesTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatterySeriesTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatterySeriesTT, True)
        Me.BatterySeriesTT.Increment = 1.0R
        Me.BatterySeriesTT.Location = New System.Drawing.Point(280, 10)
        Me.BatterySeriesTT.Name = "BatterySeriesTT"
        Me.BatterySeriesTT.Size = New System.Drawing.Size(90, 23)
        Me.BatterySeriesTT.TabIndex = 326
        Me.BatterySeriesTT.WatermarkColor = System.Drawing.Color.Red
        Me.BatterySeriesTT.WatermarkText = "Series Batteries"
        'MaximumDemandTT
        Me.MaximumDemandTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaximumDemandTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaximumDemandTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaximumDemandTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MaximumDemandTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaximumDemandTT.DisplayFormat = "#######0.####"
        Me.MaximumDemandTT.Enabled = False
        Me.MaximumDemandTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumDemandTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MaximumDemandTT, True)
        Me.MaximumDemandTT.Increment = 1.0R
        Me.MaximumDemandTT.Location = New System.Drawing.Point(440, 10)
        Me.MaximumDemandTT.Name = "MaximumDemandTT"
        Me.MaximumDemandTT.Size = New System.Drawing.Size(90, 23)
        Me.MaximumDemandTT.TabIndex = 458
        Me.MaximumDemandTT.WatermarkColor = System.Drawing.Color.Red
        Me.MaximumDemandTT.WatermarkText = "Maximum Demand"
        'TempCorrectionFactorTT
        Me.TempCorrectionFactorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
