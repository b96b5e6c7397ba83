Partial Class eDPanelHeatLoadCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelHeatLoadCalculationF))
        Me.PB = New System.Windows.Forms.PictureBox()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesiredMaximumtemperatureinsidetheenclosureT = New DevComponents.Editors.DoubleInput()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AmbienttemperatureT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TotalPowerDissipatedInsidePanelT = New DevComponents.Editors.DoubleInput()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ConstantforPanelMaterialT = New DevComponents.Editors.DoubleInput()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PanelWidthT = New DevComponents.Editors.DoubleInput()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PanelDepthT = New DevComponents.Editors.DoubleInput()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PanelHeightT = New DevComponents.Editors.DoubleInput()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDCMSelectData = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDSelectB = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDClearFilterB = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevicePowerLossG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDSelectDataBB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DevicePowerLossCalculationGD = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.eDCMAddData = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDAddB = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDDeleteB = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PanelInstallationLocationT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.C8 = New DevComponents.Editors.ComboItem()
        Me.C9 = New DevComponents.Editors.ComboItem()
        Me.PanelInstallationAltitudeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.C11 = New DevComponents.Editors.ComboItem()
        Me.C12 = New DevComponents.Editors.ComboItem()
        Me.C13 = New DevComponents.Editors.ComboItem()
        Me.C14 = New DevComponents.Editors.ComboItem()
        Me.C15 = New DevComponents.Editors.ComboItem()
        Me.PanelPositionT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.C1 = New DevComponents.Editors.ComboItem()
        Me.C2 = New DevComponents.Editors.ComboItem()
        Me.C3 = New DevComponents.Editors.ComboItem()
        Me.C4 = New DevComponents.Editors.ComboItem()
        Me.C5 = New DevComponents.Editors.ComboItem()
        Me.C6 = New DevComponents.Editors.ComboItem()
        Me.C7 = New DevComponents.Editors.ComboItem()
        Me.FanSelectionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ExhaustFanGD = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.NoOfFansRequiredT = New DevComponents.Editors.DoubleInput()
        Me.CalculatedParameterslG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PowerLossCoEfficientforWholePanelTT = New DevComponents.Editors.DoubleInput()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AirflowrateRequiredCFMTT = New DevComponents.Editors.DoubleInput()
        Me.OpenSurfaceAreaPanelTT = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AirflowrateRequiredMtrTT = New DevComponents.Editors.DoubleInput()
        Me.AltitudeCoefficientTT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PanelTemperatureRiseTT = New DevComponents.Editors.DoubleInput()
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer()
        Me.TextBoxItem1 = New DevComponents.DotNetBar.TextBoxItem()
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer2 = New DevComponents.DotNetBar.GalleryContainer()
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.PanelIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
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
        Me.QuantityUnitT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.QuantityT = New DevComponents.Editors.DoubleInput()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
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
        Me.T1TabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDDevicePowerLossFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DeviceHeatLoadGD = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.eDExhaustFanDataCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesiredMaximumtemperatureinsidetheenclosureT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbienttemperatureT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalPowerDissipatedInsidePanelT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConstantforPanelMaterialT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelWidthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDepthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelHeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCMSelectData.SuspendLayout()
        CType(Me.DevicePowerLossG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevicePowerLossG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DevicePowerLossG.Panel.SuspendLayout()
        Me.DevicePowerLossG.SuspendLayout()
        CType(Me.DevicePowerLossCalculationGD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDCMAddData.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.FanSelectionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FanSelectionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FanSelectionG.Panel.SuspendLayout()
        Me.FanSelectionG.SuspendLayout()
        CType(Me.ExhaustFanGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoOfFansRequiredT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedParameterslG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedParameterslG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalculatedParameterslG.Panel.SuspendLayout()
        Me.CalculatedParameterslG.SuspendLayout()
        CType(Me.PowerLossCoEfficientforWholePanelTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirflowrateRequiredCFMTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenSurfaceAreaPanelTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirflowrateRequiredMtrTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AltitudeCoefficientTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelTemperatureRiseTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuantityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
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
        CType(Me.T1TabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T1TabT.SuspendLayout()
        CType(Me.eDDevicePowerLossFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDDevicePowerLossFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDDevicePowerLossFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDDevicePowerLossFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDDevicePowerLossFlyPanel.Panel2.SuspendLayout()
        Me.eDDevicePowerLossFlyPanel.SuspendLayout()
        CType(Me.DeviceHeatLoadGD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PB
        '
        Me.PB.BackColor = System.Drawing.Color.Transparent
        Me.PB.Location = New System.Drawing.Point(240, 10)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(160, 150)
        Me.PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB.TabIndex = 441
        Me.PB.TabStop = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(710, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 440
        Me.Label17.Values.Text = "Watts"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(710, 70)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 18)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 439
        Me.Label32.Values.Text = "°C"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(710, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 438
        Me.Label31.Values.Text = "°C"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(210, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 406
        Me.Label29.Values.Text = "Mtr"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(210, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 18)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 405
        Me.Label23.Values.Text = "Mtr"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(210, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 404
        Me.Label15.Values.Text = "Mtr"
        '
        'DesiredMaximumtemperatureinsidetheenclosureT
        '
        '
        '
        '
        Me.DesiredMaximumtemperatureinsidetheenclosureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DesiredMaximumtemperatureinsidetheenclosureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.DesiredMaximumtemperatureinsidetheenclosureT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DesiredMaximumtemperatureinsidetheenclosureT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesiredMaximumtemperatureinsidetheenclosureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DesiredMaximumtemperatureinsidetheenclosureT.DisplayFormat = "#0.##"
        Me.DesiredMaximumtemperatureinsidetheenclosureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesiredMaximumtemperatureinsidetheenclosureT.ForeColor = System.Drawing.Color.Blue
        Me.DesiredMaximumtemperatureinsidetheenclosureT.Increment = 1.0R
        Me.DesiredMaximumtemperatureinsidetheenclosureT.Location = New System.Drawing.Point(630, 70)
        Me.DesiredMaximumtemperatureinsidetheenclosureT.MaxValue = 90.0R
        Me.DesiredMaximumtemperatureinsidetheenclosureT.MinValue = 0.0R
        Me.DesiredMaximumtemperatureinsidetheenclosureT.Name = "DesiredMaximumtemperatureinsidetheenclosureT"
        Me.DesiredMaximumtemperatureinsidetheenclosureT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DesiredMaximumtemperatureinsidetheenclosureT, New DevComponents.DotNetBar.SuperTooltipInfo("Desired Maximum temperature", "dradaRio", "Range: 0 To 90 Deg. Cent.", Nothing, CType(resources.GetObject("DesiredMaximumtemperatureinsidetheenclosureT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.DesiredMaximumtemperatureinsidetheenclosureT.TabIndex = 8
        Me.DesiredMaximumtemperatureinsidetheenclosureT.Value = 55.0R
        Me.DesiredMaximumtemperatureinsidetheenclosureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesiredMaximumtemperatureinsidetheenclosureT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesiredMaximumtemperatureinsidetheenclosureT.WatermarkText = "Desired Maximum temperature"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(410, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(214, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 390
        Me.Label11.Values.Text = "Max. Temp. Inside Enclosure Allowed"
        '
        'AmbienttemperatureT
        '
        '
        '
        '
        Me.AmbienttemperatureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmbienttemperatureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.AmbienttemperatureT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AmbienttemperatureT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbienttemperatureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbienttemperatureT.DisplayFormat = "##0.##"
        Me.AmbienttemperatureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbienttemperatureT.ForeColor = System.Drawing.Color.Blue
        Me.AmbienttemperatureT.Increment = 1.0R
        Me.AmbienttemperatureT.Location = New System.Drawing.Point(630, 40)
        Me.AmbienttemperatureT.MaxValue = 90.0R
        Me.AmbienttemperatureT.MinValue = 0.0R
        Me.AmbienttemperatureT.Name = "AmbienttemperatureT"
        Me.AmbienttemperatureT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbienttemperatureT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient temperature", "dradaRio", "Range: 0 To 90 Deg. Cent. ", Nothing, CType(resources.GetObject("AmbienttemperatureT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.AmbienttemperatureT.TabIndex = 6
        Me.AmbienttemperatureT.Value = 45.0R
        Me.AmbienttemperatureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbienttemperatureT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbienttemperatureT.WatermarkText = "Ambient temperature"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(410, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(127, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 388
        Me.Label10.Values.Text = "Ambient temperature"
        '
        'TotalPowerDissipatedInsidePanelT
        '
        '
        '
        '
        Me.TotalPowerDissipatedInsidePanelT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalPowerDissipatedInsidePanelT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TotalPowerDissipatedInsidePanelT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TotalPowerDissipatedInsidePanelT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalPowerDissipatedInsidePanelT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalPowerDissipatedInsidePanelT.DisplayFormat = "#####0.##"
        Me.TotalPowerDissipatedInsidePanelT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPowerDissipatedInsidePanelT.ForeColor = System.Drawing.Color.Blue
        Me.TotalPowerDissipatedInsidePanelT.Increment = 1.0R
        Me.TotalPowerDissipatedInsidePanelT.Location = New System.Drawing.Point(630, 10)
        Me.TotalPowerDissipatedInsidePanelT.MaxValue = 100000.0R
        Me.TotalPowerDissipatedInsidePanelT.MinValue = 0.0R
        Me.TotalPowerDissipatedInsidePanelT.Name = "TotalPowerDissipatedInsidePanelT"
        Me.TotalPowerDissipatedInsidePanelT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TotalPowerDissipatedInsidePanelT, New DevComponents.DotNetBar.SuperTooltipInfo("Total Power Dissipated Inside Panel", "dradaRio", "Range : 0 To 100000 Watts", Nothing, CType(resources.GetObject("TotalPowerDissipatedInsidePanelT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.TotalPowerDissipatedInsidePanelT.TabIndex = 4
        Me.TotalPowerDissipatedInsidePanelT.Value = 1.0R
        Me.TotalPowerDissipatedInsidePanelT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalPowerDissipatedInsidePanelT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPowerDissipatedInsidePanelT.WatermarkText = "Total Power Dissipated Inside"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(410, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(206, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 384
        Me.Label8.Values.Text = "Total Power Dissipated Inside Panel"
        '
        'ConstantforPanelMaterialT
        '
        '
        '
        '
        Me.ConstantforPanelMaterialT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ConstantforPanelMaterialT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ConstantforPanelMaterialT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ConstantforPanelMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConstantforPanelMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ConstantforPanelMaterialT.DisplayFormat = "#0.##"
        Me.ConstantforPanelMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantforPanelMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.ConstantforPanelMaterialT.Increment = 1.0R
        Me.ConstantforPanelMaterialT.Location = New System.Drawing.Point(630, 130)
        Me.ConstantforPanelMaterialT.MaxValue = 10.0R
        Me.ConstantforPanelMaterialT.MinValue = 1.0R
        Me.ConstantforPanelMaterialT.Name = "ConstantforPanelMaterialT"
        Me.ConstantforPanelMaterialT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ConstantforPanelMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Constant for Panel Material", "dradaRio", "Range: 3 To 10", Nothing, CType(resources.GetObject("ConstantforPanelMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.ConstantforPanelMaterialT.TabIndex = 12
        Me.ConstantforPanelMaterialT.Value = 5.5R
        Me.ConstantforPanelMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ConstantforPanelMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantforPanelMaterialT.WatermarkText = "Constant for Panel Material"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(410, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 33)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 382
        Me.Label7.Values.Text = "Constant for Panel Material" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Painted Steel Structure)"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 33)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 380
        Me.Label6.Values.Text = "Panel Installation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Altitude"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(410, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 378
        Me.Label5.Values.Text = "Panel Installation Location"
        '
        'PanelWidthT
        '
        '
        '
        '
        Me.PanelWidthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PanelWidthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PanelWidthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PanelWidthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelWidthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PanelWidthT.DisplayFormat = "##0.##"
        Me.PanelWidthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelWidthT.ForeColor = System.Drawing.Color.Blue
        Me.PanelWidthT.Increment = 1.0R
        Me.PanelWidthT.Location = New System.Drawing.Point(130, 70)
        Me.PanelWidthT.MaxValue = 50.0R
        Me.PanelWidthT.MinValue = 0.3R
        Me.PanelWidthT.Name = "PanelWidthT"
        Me.PanelWidthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PanelWidthT, New DevComponents.DotNetBar.SuperTooltipInfo("Panel Width", "dradaRio", "Range : 0.3 To 50 Mtr. ", Nothing, CType(resources.GetObject("PanelWidthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PanelWidthT.TabIndex = 7
        Me.PanelWidthT.Value = 3.0R
        Me.PanelWidthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelWidthT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelWidthT.WatermarkText = "Panel Width"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(10, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 376
        Me.Label4.Values.Text = "Panel Width"
        '
        'PanelDepthT
        '
        '
        '
        '
        Me.PanelDepthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PanelDepthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PanelDepthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PanelDepthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelDepthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PanelDepthT.DisplayFormat = "#0.##"
        Me.PanelDepthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelDepthT.ForeColor = System.Drawing.Color.Blue
        Me.PanelDepthT.Increment = 1.0R
        Me.PanelDepthT.Location = New System.Drawing.Point(130, 40)
        Me.PanelDepthT.MaxValue = 3.0R
        Me.PanelDepthT.MinValue = 0.3R
        Me.PanelDepthT.Name = "PanelDepthT"
        Me.PanelDepthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PanelDepthT, New DevComponents.DotNetBar.SuperTooltipInfo("Panel Depth", "dradaRio", "Range : 0.3 To 3 Mtr. ", Nothing, CType(resources.GetObject("PanelDepthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PanelDepthT.TabIndex = 5
        Me.PanelDepthT.Value = 1.2R
        Me.PanelDepthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelDepthT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelDepthT.WatermarkText = "Panel Depth"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 374
        Me.Label3.Values.Text = "Panel Depth"
        '
        'PanelHeightT
        '
        '
        '
        '
        Me.PanelHeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PanelHeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PanelHeightT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PanelHeightT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelHeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PanelHeightT.DisplayFormat = "#0.##"
        Me.PanelHeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelHeightT.ForeColor = System.Drawing.Color.Blue
        Me.PanelHeightT.Increment = 1.0R
        Me.PanelHeightT.Location = New System.Drawing.Point(130, 10)
        Me.PanelHeightT.MaxValue = 5.0R
        Me.PanelHeightT.MinValue = 0.3R
        Me.PanelHeightT.Name = "PanelHeightT"
        Me.PanelHeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PanelHeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Panel Height", "dradaRio", "Range : 0.3 To 5 Mtr. ", Nothing, CType(resources.GetObject("PanelHeightT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PanelHeightT.TabIndex = 3
        Me.PanelHeightT.Value = 2.1R
        Me.PanelHeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelHeightT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelHeightT.WatermarkText = "Panel Height"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 372
        Me.Label1.Values.Text = "Panel Height"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 252
        Me.Label2.Values.Text = "Panel Position"
        '
        'eDCMSelectData
        '
        Me.eDCMSelectData.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDCMSelectData.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDSelectB, Me.eDClearFilterB})
        Me.eDCMSelectData.Name = "eDCM"
        Me.eDCMSelectData.Size = New System.Drawing.Size(178, 48)
        '
        'eDSelectB
        '
        Me.eDSelectB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDSelectB.Image = CType(resources.GetObject("eDSelectB.Image"), System.Drawing.Image)
        Me.eDSelectB.Name = "eDSelectB"
        Me.eDSelectB.Size = New System.Drawing.Size(177, 22)
        Me.eDSelectB.Text = "&Select Device Data"
        '
        'eDClearFilterB
        '
        Me.eDClearFilterB.Image = CType(resources.GetObject("eDClearFilterB.Image"), System.Drawing.Image)
        Me.eDClearFilterB.Name = "eDClearFilterB"
        Me.eDClearFilterB.Size = New System.Drawing.Size(177, 22)
        Me.eDClearFilterB.Text = "&Clear Filter"
        '
        'DevicePowerLossG
        '
        Me.DevicePowerLossG.AllowButtonSpecToolTips = True
        Me.DevicePowerLossG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDSelectDataBB})
        Me.DevicePowerLossG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSparkle
        Me.DevicePowerLossG.HeaderVisibleSecondary = False
        Me.DevicePowerLossG.Location = New System.Drawing.Point(10, 210)
        Me.DevicePowerLossG.Name = "DevicePowerLossG"
        '
        'DevicePowerLossG.Panel
        '
        Me.DevicePowerLossG.Panel.Controls.Add(Me.DevicePowerLossCalculationGD)
        Me.DevicePowerLossG.Size = New System.Drawing.Size(750, 240)
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.DevicePowerLossG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevicePowerLossG.TabIndex = 2
        Me.DevicePowerLossG.Tag = ""
        Me.DevicePowerLossG.ValuesPrimary.Heading = "Device Power Loss"
        Me.DevicePowerLossG.ValuesPrimary.Image = Nothing
        Me.DevicePowerLossG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDSelectDataBB
        '
        Me.eDSelectDataBB.Image = CType(resources.GetObject("eDSelectDataBB.Image"), System.Drawing.Image)
        Me.eDSelectDataBB.Text = "Select Data"
        Me.eDSelectDataBB.ToolTipBody = "Press Here To Select / Change"
        Me.eDSelectDataBB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSelectDataBB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.eDSelectDataBB.ToolTipTitle = "dradaRio"
        Me.eDSelectDataBB.UniqueName = "40AD3D15E9FC4545BFB9A1DD92BF66E9"
        '
        'DevicePowerLossCalculationGD
        '
        Me.DevicePowerLossCalculationGD.AllowUserToAddRows = False
        Me.DevicePowerLossCalculationGD.AllowUserToOrderColumns = True
        Me.DevicePowerLossCalculationGD.AllowUserToResizeRows = False
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DevicePowerLossCalculationGD.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.DevicePowerLossCalculationGD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DevicePowerLossCalculationGD.ContextMenuStrip = Me.eDCMAddData
        Me.DevicePowerLossCalculationGD.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.AutoSuggest
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DevicePowerLossCalculationGD.DefaultCellStyle = DataGridViewCellStyle32
        Me.DevicePowerLossCalculationGD.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.WrapYearsMonths
        Me.DevicePowerLossCalculationGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DevicePowerLossCalculationGD.EnableHeadersVisualStyles = False
        Me.DevicePowerLossCalculationGD.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DevicePowerLossCalculationGD.Location = New System.Drawing.Point(0, 0)
        Me.DevicePowerLossCalculationGD.MultiSelect = False
        Me.DevicePowerLossCalculationGD.Name = "DevicePowerLossCalculationGD"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DevicePowerLossCalculationGD.RowHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DevicePowerLossCalculationGD.RowHeadersWidth = 40
        Me.DevicePowerLossCalculationGD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DevicePowerLossCalculationGD.Size = New System.Drawing.Size(748, 211)
        Me.DevicePowerLossCalculationGD.TabIndex = 1
        '
        'eDCMAddData
        '
        Me.eDCMAddData.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDCMAddData.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDAddB, Me.eDDeleteB})
        Me.eDCMAddData.Name = "eDCM"
        Me.eDCMAddData.Size = New System.Drawing.Size(166, 48)
        '
        'eDAddB
        '
        Me.eDAddB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDAddB.Image = CType(resources.GetObject("eDAddB.Image"), System.Drawing.Image)
        Me.eDAddB.Name = "eDAddB"
        Me.eDAddB.Size = New System.Drawing.Size(165, 22)
        Me.eDAddB.Text = "&Add Device Data"
        '
        'eDDeleteB
        '
        Me.eDDeleteB.Image = CType(resources.GetObject("eDDeleteB.Image"), System.Drawing.Image)
        Me.eDDeleteB.Name = "eDDeleteB"
        Me.eDDeleteB.Size = New System.Drawing.Size(165, 22)
        Me.eDDeleteB.Text = "&Delete Data"
        '
        'InputsG
        '
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSparkle
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.PanelInstallationLocationT)
        Me.InputsG.Panel.Controls.Add(Me.PanelInstallationAltitudeT)
        Me.InputsG.Panel.Controls.Add(Me.PanelPositionT)
        Me.InputsG.Panel.Controls.Add(Me.PB)
        Me.InputsG.Panel.Controls.Add(Me.Label1)
        Me.InputsG.Panel.Controls.Add(Me.Label17)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.Label32)
        Me.InputsG.Panel.Controls.Add(Me.Label31)
        Me.InputsG.Panel.Controls.Add(Me.PanelHeightT)
        Me.InputsG.Panel.Controls.Add(Me.Label29)
        Me.InputsG.Panel.Controls.Add(Me.Label3)
        Me.InputsG.Panel.Controls.Add(Me.Label23)
        Me.InputsG.Panel.Controls.Add(Me.PanelDepthT)
        Me.InputsG.Panel.Controls.Add(Me.Label15)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.DesiredMaximumtemperatureinsidetheenclosureT)
        Me.InputsG.Panel.Controls.Add(Me.PanelWidthT)
        Me.InputsG.Panel.Controls.Add(Me.Label11)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.AmbienttemperatureT)
        Me.InputsG.Panel.Controls.Add(Me.Label10)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.TotalPowerDissipatedInsidePanelT)
        Me.InputsG.Panel.Controls.Add(Me.Label8)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Panel.Controls.Add(Me.ConstantforPanelMaterialT)
        Me.InputsG.Size = New System.Drawing.Size(750, 190)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.InputsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.InputsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.TabIndex = 1
        Me.InputsG.Tag = ""
        Me.InputsG.ValuesPrimary.Heading = "Inputs"
        Me.InputsG.ValuesPrimary.Image = Nothing
        Me.InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'PanelInstallationLocationT
        '
        Me.PanelInstallationLocationT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PanelInstallationLocationT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PanelInstallationLocationT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PanelInstallationLocationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelInstallationLocationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PanelInstallationLocationT.DisplayMember = "Text"
        Me.PanelInstallationLocationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PanelInstallationLocationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PanelInstallationLocationT.DropDownWidth = 150
        Me.PanelInstallationLocationT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PanelInstallationLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelInstallationLocationT.ForeColor = System.Drawing.Color.Blue
        Me.PanelInstallationLocationT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PanelInstallationLocationT, True)
        Me.PanelInstallationLocationT.ItemHeight = 16
        Me.PanelInstallationLocationT.Items.AddRange(New Object() {Me.C8, Me.C9})
        Me.PanelInstallationLocationT.Location = New System.Drawing.Point(630, 100)
        Me.PanelInstallationLocationT.Name = "PanelInstallationLocationT"
        Me.PanelInstallationLocationT.Size = New System.Drawing.Size(80, 22)
        Me.PanelInstallationLocationT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PanelInstallationLocationT, New DevComponents.DotNetBar.SuperTooltipInfo("Panel Installation Location", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PanelInstallationLocationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PanelInstallationLocationT.TabIndex = 10
        Me.PanelInstallationLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelInstallationLocationT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelInstallationLocationT.WatermarkText = "Panel Installation Location"
        '
        'C8
        '
        Me.C8.Text = "Indoor"
        '
        'C9
        '
        Me.C9.Text = "Outdoor"
        '
        'PanelInstallationAltitudeT
        '
        Me.PanelInstallationAltitudeT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PanelInstallationAltitudeT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PanelInstallationAltitudeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PanelInstallationAltitudeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelInstallationAltitudeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PanelInstallationAltitudeT.DisplayMember = "Text"
        Me.PanelInstallationAltitudeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PanelInstallationAltitudeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PanelInstallationAltitudeT.DropDownWidth = 150
        Me.PanelInstallationAltitudeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PanelInstallationAltitudeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelInstallationAltitudeT.ForeColor = System.Drawing.Color.Blue
        Me.PanelInstallationAltitudeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PanelInstallationAltitudeT, True)
        Me.PanelInstallationAltitudeT.ItemHeight = 16
        Me.PanelInstallationAltitudeT.Items.AddRange(New Object() {Me.C11, Me.C12, Me.C13, Me.C14, Me.C15})
        Me.PanelInstallationAltitudeT.Location = New System.Drawing.Point(130, 130)
        Me.PanelInstallationAltitudeT.Name = "PanelInstallationAltitudeT"
        Me.PanelInstallationAltitudeT.Size = New System.Drawing.Size(80, 22)
        Me.PanelInstallationAltitudeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PanelInstallationAltitudeT, New DevComponents.DotNetBar.SuperTooltipInfo("Panel Installation Altitude", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PanelInstallationAltitudeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PanelInstallationAltitudeT.TabIndex = 11
        Me.PanelInstallationAltitudeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelInstallationAltitudeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelInstallationAltitudeT.WatermarkText = "Panel Installation Altitude"
        '
        'C11
        '
        Me.C11.Text = "0 to 100"
        '
        'C12
        '
        Me.C12.Text = "101 to 250"
        '
        'C13
        '
        Me.C13.Text = "251 to 500"
        '
        'C14
        '
        Me.C14.Text = "501 to 750"
        '
        'C15
        '
        Me.C15.Text = "751 to 1000"
        '
        'PanelPositionT
        '
        Me.PanelPositionT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PanelPositionT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PanelPositionT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PanelPositionT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelPositionT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PanelPositionT.DisplayMember = "Text"
        Me.PanelPositionT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PanelPositionT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PanelPositionT.DropDownWidth = 150
        Me.PanelPositionT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PanelPositionT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelPositionT.ForeColor = System.Drawing.Color.Blue
        Me.PanelPositionT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PanelPositionT, True)
        Me.PanelPositionT.ItemHeight = 16
        Me.PanelPositionT.Items.AddRange(New Object() {Me.C1, Me.C2, Me.C3, Me.C4, Me.C5, Me.C6, Me.C7})
        Me.PanelPositionT.Location = New System.Drawing.Point(130, 100)
        Me.PanelPositionT.Name = "PanelPositionT"
        Me.PanelPositionT.Size = New System.Drawing.Size(80, 22)
        Me.PanelPositionT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PanelPositionT, New DevComponents.DotNetBar.SuperTooltipInfo("Panel Position With Refrence To  Nearest Object / Wall", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PanelPositionT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PanelPositionT.TabIndex = 9
        Me.PanelPositionT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelPositionT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelPositionT.WatermarkText = "Panel Position"
        '
        'C1
        '
        Me.C1.Text = "Accessible On All Sides"
        '
        'C2
        '
        Me.C2.Text = "Placed Against A Wall"
        '
        'C3
        '
        Me.C3.Text = "End Of A Row Of Enclosures"
        '
        'C4
        '
        Me.C4.Text = "End Of A Row Of Enclosures With Back Against The Wall"
        '
        'C5
        '
        Me.C5.Text = "Intermediate In A Row Of Enclosures"
        '
        'C6
        '
        Me.C6.Text = "Intermediate In A Row Of Enclosures With The Back Against The Wall"
        '
        'C7
        '
        Me.C7.Text = "Intermediate In A Row Of Enclosures Back Against The Wall With Top Par" & _
            "t Covered"
        '
        'FanSelectionG
        '
        Me.FanSelectionG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSparkle
        Me.FanSelectionG.HeaderVisibleSecondary = False
        Me.FanSelectionG.Location = New System.Drawing.Point(10, 160)
        Me.FanSelectionG.Name = "FanSelectionG"
        '
        'FanSelectionG.Panel
        '
        Me.FanSelectionG.Panel.Controls.Add(Me.Label16)
        Me.FanSelectionG.Panel.Controls.Add(Me.ExhaustFanGD)
        Me.FanSelectionG.Panel.Controls.Add(Me.NoOfFansRequiredT)
        Me.FanSelectionG.Size = New System.Drawing.Size(750, 290)
        Me.FanSelectionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.FanSelectionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.FanSelectionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.FanSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.FanSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.FanSelectionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FanSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.FanSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.FanSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FanSelectionG.TabIndex = 588
        Me.FanSelectionG.Tag = ""
        Me.FanSelectionG.ValuesPrimary.Heading = "Fan Selection"
        Me.FanSelectionG.ValuesPrimary.Image = Nothing
        Me.FanSelectionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(250, 240)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(127, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 432
        Me.Label16.Values.Text = "No. Of Fans Required"
        '
        'ExhaustFanGD
        '
        Me.ExhaustFanGD.AllowUserToAddRows = False
        Me.ExhaustFanGD.AllowUserToDeleteRows = False
        Me.ExhaustFanGD.AllowUserToResizeColumns = False
        Me.ExhaustFanGD.AllowUserToResizeRows = False
        Me.ExhaustFanGD.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExhaustFanGD.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.ExhaustFanGD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExhaustFanGD.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.Empty
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ExhaustFanGD.DefaultCellStyle = DataGridViewCellStyle35
        Me.ExhaustFanGD.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.WrapYearsMonths
        Me.ExhaustFanGD.EnableHeadersVisualStyles = False
        Me.ExhaustFanGD.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.ExhaustFanGD.Location = New System.Drawing.Point(10, 10)
        Me.ExhaustFanGD.MultiSelect = False
        Me.ExhaustFanGD.Name = "ExhaustFanGD"
        Me.ExhaustFanGD.ReadOnly = True
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExhaustFanGD.RowHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.ExhaustFanGD.RowHeadersWidth = 40
        Me.ExhaustFanGD.RowTemplate.Height = 20
        Me.ExhaustFanGD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ExhaustFanGD.Size = New System.Drawing.Size(730, 220)
        Me.ExhaustFanGD.TabIndex = 464
        '
        'NoOfFansRequiredT
        '
        '
        '
        '
        Me.NoOfFansRequiredT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfFansRequiredT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.NoOfFansRequiredT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfFansRequiredT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfFansRequiredT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfFansRequiredT.DisplayFormat = "#######0.##"
        Me.NoOfFansRequiredT.Enabled = False
        Me.NoOfFansRequiredT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfFansRequiredT.Increment = 1.0R
        Me.NoOfFansRequiredT.Location = New System.Drawing.Point(390, 240)
        Me.NoOfFansRequiredT.Name = "NoOfFansRequiredT"
        Me.NoOfFansRequiredT.Size = New System.Drawing.Size(80, 22)
        Me.NoOfFansRequiredT.TabIndex = 433
        Me.NoOfFansRequiredT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoOfFansRequiredT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfFansRequiredT.WatermarkText = "No. Of Fans Required"
        '
        'CalculatedParameterslG
        '
        Me.CalculatedParameterslG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSparkle
        Me.CalculatedParameterslG.HeaderVisibleSecondary = False
        Me.CalculatedParameterslG.Location = New System.Drawing.Point(10, 10)
        Me.CalculatedParameterslG.Name = "CalculatedParameterslG"
        '
        'CalculatedParameterslG.Panel
        '
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label25)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label9)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label30)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label28)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label27)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.PowerLossCoEfficientforWholePanelTT)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label26)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label13)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.AirflowrateRequiredCFMTT)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.OpenSurfaceAreaPanelTT)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label14)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label20)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.AirflowrateRequiredMtrTT)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.AltitudeCoefficientTT)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label12)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.Label22)
        Me.CalculatedParameterslG.Panel.Controls.Add(Me.PanelTemperatureRiseTT)
        Me.CalculatedParameterslG.Size = New System.Drawing.Size(750, 140)
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedParameterslG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedParameterslG.TabIndex = 587
        Me.CalculatedParameterslG.Tag = ""
        Me.CalculatedParameterslG.ValuesPrimary.Heading = "Calculated Parameters"
        Me.CalculatedParameterslG.ValuesPrimary.Image = Nothing
        Me.CalculatedParameterslG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(690, 90)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 437
        Me.Label25.Values.Text = "°C"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 33)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 414
        Me.Label9.Values.Text = "Power Loss Co-Efficient For " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enclosure"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(280, 50)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 436
        Me.Label30.Values.Text = "Mtr²"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(280, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 403
        Me.Label28.Values.Text = "Watts/Mtr²"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(690, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 429
        Me.Label27.Values.Text = "CFM"
        '
        'PowerLossCoEfficientforWholePanelTT
        '
        '
        '
        '
        Me.PowerLossCoEfficientforWholePanelTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PowerLossCoEfficientforWholePanelTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PowerLossCoEfficientforWholePanelTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PowerLossCoEfficientforWholePanelTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PowerLossCoEfficientforWholePanelTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PowerLossCoEfficientforWholePanelTT.DisplayFormat = "#######0.##"
        Me.PowerLossCoEfficientforWholePanelTT.Enabled = False
        Me.PowerLossCoEfficientforWholePanelTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerLossCoEfficientforWholePanelTT.Increment = 1.0R
        Me.PowerLossCoEfficientforWholePanelTT.Location = New System.Drawing.Point(200, 10)
        Me.PowerLossCoEfficientforWholePanelTT.Name = "PowerLossCoEfficientforWholePanelTT"
        Me.PowerLossCoEfficientforWholePanelTT.Size = New System.Drawing.Size(80, 22)
        Me.PowerLossCoEfficientforWholePanelTT.TabIndex = 415
        Me.PowerLossCoEfficientforWholePanelTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PowerLossCoEfficientforWholePanelTT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerLossCoEfficientforWholePanelTT.WatermarkText = "Power Loss Co-Efficient For Enclosure"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(690, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(52, 18)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.TabIndex = 428
        Me.Label26.Values.Text = "Mtr³/Hr"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(163, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 416
        Me.Label13.Values.Text = "Open Surface Area Of Panel"
        '
        'AirflowrateRequiredCFMTT
        '
        '
        '
        '
        Me.AirflowrateRequiredCFMTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AirflowrateRequiredCFMTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.AirflowrateRequiredCFMTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AirflowrateRequiredCFMTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AirflowrateRequiredCFMTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AirflowrateRequiredCFMTT.DisplayFormat = "#######0.##"
        Me.AirflowrateRequiredCFMTT.Enabled = False
        Me.AirflowrateRequiredCFMTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirflowrateRequiredCFMTT.Increment = 1.0R
        Me.AirflowrateRequiredCFMTT.Location = New System.Drawing.Point(610, 50)
        Me.AirflowrateRequiredCFMTT.Name = "AirflowrateRequiredCFMTT"
        Me.AirflowrateRequiredCFMTT.Size = New System.Drawing.Size(80, 22)
        Me.AirflowrateRequiredCFMTT.TabIndex = 425
        Me.AirflowrateRequiredCFMTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AirflowrateRequiredCFMTT.WatermarkText = "Air flow rate Required (CFM)"
        '
        'OpenSurfaceAreaPanelTT
        '
        '
        '
        '
        Me.OpenSurfaceAreaPanelTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OpenSurfaceAreaPanelTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.OpenSurfaceAreaPanelTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OpenSurfaceAreaPanelTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpenSurfaceAreaPanelTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OpenSurfaceAreaPanelTT.DisplayFormat = "#######0.##"
        Me.OpenSurfaceAreaPanelTT.Enabled = False
        Me.OpenSurfaceAreaPanelTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSurfaceAreaPanelTT.Increment = 1.0R
        Me.OpenSurfaceAreaPanelTT.Location = New System.Drawing.Point(200, 50)
        Me.OpenSurfaceAreaPanelTT.Name = "OpenSurfaceAreaPanelTT"
        Me.OpenSurfaceAreaPanelTT.Size = New System.Drawing.Size(80, 22)
        Me.OpenSurfaceAreaPanelTT.TabIndex = 417
        Me.OpenSurfaceAreaPanelTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OpenSurfaceAreaPanelTT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSurfaceAreaPanelTT.WatermarkText = "Open Surface Area Of Panel"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(450, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(135, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 424
        Me.Label14.Values.Text = "Air Flow Rate Required"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(10, 90)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(134, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 418
        Me.Label20.Values.Text = "Co-efficient Of Altitude"
        '
        'AirflowrateRequiredMtrTT
        '
        '
        '
        '
        Me.AirflowrateRequiredMtrTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AirflowrateRequiredMtrTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.AirflowrateRequiredMtrTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AirflowrateRequiredMtrTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AirflowrateRequiredMtrTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AirflowrateRequiredMtrTT.DisplayFormat = "#######0.##"
        Me.AirflowrateRequiredMtrTT.Enabled = False
        Me.AirflowrateRequiredMtrTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirflowrateRequiredMtrTT.Increment = 1.0R
        Me.AirflowrateRequiredMtrTT.Location = New System.Drawing.Point(610, 10)
        Me.AirflowrateRequiredMtrTT.Name = "AirflowrateRequiredMtrTT"
        Me.AirflowrateRequiredMtrTT.Size = New System.Drawing.Size(80, 22)
        Me.AirflowrateRequiredMtrTT.TabIndex = 423
        Me.AirflowrateRequiredMtrTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AirflowrateRequiredMtrTT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirflowrateRequiredMtrTT.WatermarkText = "Air flow rate Required (Mtr3/Hr)"
        '
        'AltitudeCoefficientTT
        '
        '
        '
        '
        Me.AltitudeCoefficientTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AltitudeCoefficientTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.AltitudeCoefficientTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AltitudeCoefficientTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AltitudeCoefficientTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AltitudeCoefficientTT.DisplayFormat = "#######0.##"
        Me.AltitudeCoefficientTT.Enabled = False
        Me.AltitudeCoefficientTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltitudeCoefficientTT.Increment = 1.0R
        Me.AltitudeCoefficientTT.Location = New System.Drawing.Point(200, 90)
        Me.AltitudeCoefficientTT.Name = "AltitudeCoefficientTT"
        Me.AltitudeCoefficientTT.Size = New System.Drawing.Size(80, 22)
        Me.AltitudeCoefficientTT.TabIndex = 419
        Me.AltitudeCoefficientTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AltitudeCoefficientTT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltitudeCoefficientTT.WatermarkText = "Co-efficient Of Altitude"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(450, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(135, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 422
        Me.Label12.Values.Text = "Air Flow Rate Required"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(450, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(141, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 420
        Me.Label22.Values.Text = "Panel Temperature Rise"
        '
        'PanelTemperatureRiseTT
        '
        '
        '
        '
        Me.PanelTemperatureRiseTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PanelTemperatureRiseTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PanelTemperatureRiseTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PanelTemperatureRiseTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelTemperatureRiseTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PanelTemperatureRiseTT.DisplayFormat = "#######0.##"
        Me.PanelTemperatureRiseTT.Enabled = False
        Me.PanelTemperatureRiseTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTemperatureRiseTT.Increment = 1.0R
        Me.PanelTemperatureRiseTT.Location = New System.Drawing.Point(610, 90)
        Me.PanelTemperatureRiseTT.Name = "PanelTemperatureRiseTT"
        Me.PanelTemperatureRiseTT.Size = New System.Drawing.Size(80, 22)
        Me.PanelTemperatureRiseTT.TabIndex = 421
        Me.PanelTemperatureRiseTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelTemperatureRiseTT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTemperatureRiseTT.WatermarkText = "Power Loss Co-Efficient for "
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
        'TextBoxItem1
        '
        Me.TextBoxItem1.Name = "TextBoxItem1"
        Me.TextBoxItem1.Text = "TextBoxItem1"
        Me.TextBoxItem1.WatermarkColor = System.Drawing.Color.DarkGray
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
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
        '
        'PanelIDT
        '
        '
        '
        '
        Me.PanelIDT.Border.Class = "TextBoxBorder"
        Me.PanelIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PanelIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PanelIDT, True)
        Me.PanelIDT.Location = New System.Drawing.Point(100, 100)
        Me.PanelIDT.Name = "PanelIDT"
        Me.PanelIDT.PreventEnterBeep = True
        Me.PanelIDT.Size = New System.Drawing.Size(640, 23)
        Me.PanelIDT.TabIndex = 428
        Me.PanelIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PanelIDT.WatermarkText = "Panel ID"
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
        Me.RemarksT.Size = New System.Drawing.Size(640, 100)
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
        Me.DesignIDT.Size = New System.Drawing.Size(640, 23)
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
        '
        '
        '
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
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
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
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle38
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(748, 413)
        Me.SavedDataGridT.TabIndex = 2
        '
        'ProjectName
        '
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionNo
        '
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionDate
        '
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'QuantityUnitT
        '
        Me.QuantityUnitT.Border.Class = "TextBoxBorder"
        Me.QuantityUnitT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QuantityUnitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuantityUnitT.Enabled = False
        Me.QuantityUnitT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.QuantityUnitT, True)
        Me.QuantityUnitT.Location = New System.Drawing.Point(150, 5)
        Me.QuantityUnitT.Name = "QuantityUnitT"
        Me.QuantityUnitT.PreventEnterBeep = True
        Me.QuantityUnitT.ReadOnly = True
        Me.QuantityUnitT.Size = New System.Drawing.Size(70, 21)
        Me.QuantityUnitT.TabIndex = 464
        Me.QuantityUnitT.Text = "No"
        Me.QuantityUnitT.WatermarkColor = System.Drawing.Color.Blue
        Me.QuantityUnitT.WatermarkText = "Unit"
        '
        'QuantityT
        '
        '
        '
        '
        Me.QuantityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.QuantityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.QuantityT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.QuantityT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QuantityT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuantityT.DisplayFormat = "0"
        Me.QuantityT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.QuantityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.QuantityT, True)
        Me.QuantityT.Increment = 1.0R
        Me.QuantityT.Location = New System.Drawing.Point(80, 5)
        Me.QuantityT.MaxValue = 999.0R
        Me.QuantityT.MinValue = 0.0R
        Me.QuantityT.Name = "QuantityT"
        Me.QuantityT.Size = New System.Drawing.Size(50, 21)
        Me.eDSuperTooltip.SetSuperTooltip(Me.QuantityT, New DevComponents.DotNetBar.SuperTooltipInfo("Feeder Quantity", "dradaRio", "Range: 0 To 999", Nothing, CType(resources.GetObject("QuantityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.QuantityT.TabIndex = 382
        Me.QuantityT.Value = 1.0R
        Me.QuantityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.QuantityT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityT.WatermarkText = "Quantity"
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMDI
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.T1TabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(819, 462)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.DevicePowerLossG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(769, 460)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.FanSelectionG)
        Me.ResultsTabT.Controls.Add(Me.CalculatedParameterslG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(769, 460)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(769, 460)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextDescription = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipImage = CType(resources.GetObject("SavedTabT.ToolTipImage"), System.Drawing.Image)
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSparkle
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.PanelIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(750, 440)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.TabIndex = 614
        Me.ProjectDetailsG.Tag = ""
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        Me.ProjectDetailsG.ValuesSecondary.Heading = ""
        '
        'SaveB
        '
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "93E3B6E887C34CC352A2BD58BB1E09EF"
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(640, 23)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(90, 20)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 424
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(62, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(61, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "Panel ID"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(640, 23)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(69, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(70, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(80, 20)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 430
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(92, 20)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 432
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.ImageSmall = CType(resources.GetObject("RetrieveTabT.ImageSmall"), System.Drawing.Image)
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(769, 460)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipImage = CType(resources.GetObject("RetrieveTabT.ToolTipImage"), System.Drawing.Image)
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSparkle
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(750, 440)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.TabIndex = 575
        Me.StoredCalculationG.Tag = ""
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        Me.StoredCalculationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'OpenB
        '
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipImage = CType(resources.GetObject("OpenB.ToolTipImage"), System.Drawing.Image)
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'T1TabT
        '
        Me.T1TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T1TabT.Controls.Add(Me.eDDevicePowerLossFlyPanel)
        Me.T1TabT.Flags = 65534
        Me.T1TabT.LastVisibleSet = True
        Me.T1TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T1TabT.Name = "T1TabT"
        Me.T1TabT.Size = New System.Drawing.Size(769, 460)
        Me.T1TabT.Text = "1"
        Me.T1TabT.ToolTipTitle = "Page ToolTip"
        Me.T1TabT.UniqueName = "F6999A0E393345E34F8087A4456A9022"
        Me.T1TabT.Visible = False
        '
        'eDDevicePowerLossFlyPanel
        '
        Me.eDDevicePowerLossFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDDevicePowerLossFlyPanel.IsSplitterFixed = True
        Me.eDDevicePowerLossFlyPanel.Location = New System.Drawing.Point(9, 11)
        Me.eDDevicePowerLossFlyPanel.Name = "eDDevicePowerLossFlyPanel"
        Me.eDDevicePowerLossFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDDevicePowerLossFlyPanel.Panel1
        '
        Me.eDDevicePowerLossFlyPanel.Panel1.Controls.Add(Me.QuantityUnitT)
        Me.eDDevicePowerLossFlyPanel.Panel1.Controls.Add(Me.Label19)
        Me.eDDevicePowerLossFlyPanel.Panel1.Controls.Add(Me.QuantityT)
        Me.eDDevicePowerLossFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDDevicePowerLossFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDDevicePowerLossFlyPanel.Panel2
        '
        Me.eDDevicePowerLossFlyPanel.Panel2.Controls.Add(Me.DeviceHeatLoadGD)
        Me.eDDevicePowerLossFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDDevicePowerLossFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDDevicePowerLossFlyPanel.Size = New System.Drawing.Size(750, 320)
        Me.eDDevicePowerLossFlyPanel.SplitterDistance = 30
        Me.eDDevicePowerLossFlyPanel.SplitterWidth = 0
        Me.eDDevicePowerLossFlyPanel.TabIndex = 627
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(10, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 381
        Me.Label19.Values.Text = "Quantity"
        '
        'DeviceHeatLoadGD
        '
        Me.DeviceHeatLoadGD.AllowUserToAddRows = False
        Me.DeviceHeatLoadGD.AllowUserToDeleteRows = False
        Me.DeviceHeatLoadGD.AllowUserToResizeColumns = False
        Me.DeviceHeatLoadGD.AllowUserToResizeRows = False
        Me.DeviceHeatLoadGD.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DeviceHeatLoadGD.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.DeviceHeatLoadGD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeviceHeatLoadGD.ContextMenuStrip = Me.eDCMSelectData
        Me.DeviceHeatLoadGD.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.Empty
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DeviceHeatLoadGD.DefaultCellStyle = DataGridViewCellStyle41
        Me.DeviceHeatLoadGD.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.WrapYearsMonths
        Me.DeviceHeatLoadGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeviceHeatLoadGD.EnableHeadersVisualStyles = False
        Me.DeviceHeatLoadGD.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DeviceHeatLoadGD.Location = New System.Drawing.Point(0, 0)
        Me.DeviceHeatLoadGD.MultiSelect = False
        Me.DeviceHeatLoadGD.Name = "DeviceHeatLoadGD"
        Me.DeviceHeatLoadGD.ReadOnly = True
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DeviceHeatLoadGD.RowHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.DeviceHeatLoadGD.RowHeadersWidth = 40
        Me.DeviceHeatLoadGD.RowTemplate.Height = 20
        Me.DeviceHeatLoadGD.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DeviceHeatLoadGD.Size = New System.Drawing.Size(750, 290)
        Me.DeviceHeatLoadGD.TabIndex = 463
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDImageList
        '
        Me.eDImageList.ImageStream = CType(resources.GetObject("eDImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImageList.Images.SetKeyName(0, "Panel Installation Option-1.jpg")
        Me.eDImageList.Images.SetKeyName(1, "Panel Installation Option-2.jpg")
        Me.eDImageList.Images.SetKeyName(2, "Panel Installation Option-3.jpg")
        Me.eDImageList.Images.SetKeyName(3, "Panel Installation Option-4.jpg")
        Me.eDImageList.Images.SetKeyName(4, "Panel Installation Option-5.jpg")
        Me.eDImageList.Images.SetKeyName(5, "Panel Installation Option-6.jpg")
        Me.eDImageList.Images.SetKeyName(6, "Panel Installation Option-7.jpg")
        '
        'eDExhaustFanDataCM
        '
        Me.eDExhaustFanDataCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDExhaustFanDataCM.Name = "eDExhaustFanDataCM"
        Me.eDExhaustFanDataCM.Size = New System.Drawing.Size(61, 4)
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "4655D0F88B3D4880C189B937B20110BC"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "7B590597ECE244AFA2AADB7238F1E81C"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "1452567AF3054166D4B23CEF5C93F73C"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LargeBoldTitle
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "6BAB8270DAA5455F25844CDD715B7C73"
        Me.eDSaveProject.Visible = False
        '
        'eDPanelHeatLoadCalculationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(819, 462)
        Me.Controls.Add(Me.eDTabControl)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDPanelHeatLoadCalculationF"
        Me.ShowInTaskbar = False
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "Panel Heat Load Calculation"
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesiredMaximumtemperatureinsidetheenclosureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbienttemperatureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalPowerDissipatedInsidePanelT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConstantforPanelMaterialT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelWidthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDepthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelHeightT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCMSelectData.ResumeLayout(False)
        CType(Me.DevicePowerLossG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DevicePowerLossG.Panel.ResumeLayout(False)
        CType(Me.DevicePowerLossG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DevicePowerLossG.ResumeLayout(False)
        CType(Me.DevicePowerLossCalculationGD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCMAddData.ResumeLayout(False)
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        CType(Me.FanSelectionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FanSelectionG.Panel.ResumeLayout(False)
        Me.FanSelectionG.Panel.PerformLayout()
        CType(Me.FanSelectionG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FanSelectionG.ResumeLayout(False)
        CType(Me.ExhaustFanGD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfFansRequiredT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedParameterslG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedParameterslG.Panel.ResumeLayout(False)
        Me.CalculatedParameterslG.Panel.PerformLayout()
        CType(Me.CalculatedParameterslG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedParameterslG.ResumeLayout(False)
        CType(Me.PowerLossCoEfficientforWholePanelTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirflowrateRequiredCFMTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenSurfaceAreaPanelTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirflowrateRequiredMtrTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltitudeCoefficientTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelTemperatureRiseTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuantityT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.PerformLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.T1TabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T1TabT.ResumeLayout(False)
        CType(Me.eDDevicePowerLossFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDDevicePowerLossFlyPanel.Panel1.ResumeLayout(False)
        Me.eDDevicePowerLossFlyPanel.Panel1.PerformLayout()
        CType(Me.eDDevicePowerLossFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDDevicePowerLossFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDDevicePowerLossFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDDevicePowerLossFlyPanel.ResumeLayout(False)
        CType(Me.DeviceHeatLoadGD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
