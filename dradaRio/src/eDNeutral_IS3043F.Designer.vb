Partial Class eDNeutral_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

  <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDNeutral_IS3043F))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.OperatingAreaT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDNonHazardousNonBurial = New DevComponents.Editors.ComboItem()
        Me.eDNonHazardousBurial = New DevComponents.Editors.ComboItem()
        Me.eDHazardousNonBurial = New DevComponents.Editors.ComboItem()
        Me.eDHazardousBurial = New DevComponents.Editors.ComboItem()
        Me.MethodOfInstallationT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDBareConductor = New DevComponents.Editors.ComboItem()
        Me.eDBareConductorTouchingCable = New DevComponents.Editors.ComboItem()
        Me.eDInsuPECNotInCable = New DevComponents.Editors.ComboItem()
        Me.eDInsuPECInCable = New DevComponents.Editors.ComboItem()
        Me.PECMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDSTEEL = New DevComponents.Editors.ComboItem()
        Me.eDAL = New DevComponents.Editors.ComboItem()
        Me.eDCU = New DevComponents.Editors.ComboItem()
        Me.InsulatingMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDPVC = New DevComponents.Editors.ComboItem()
        Me.eDXLPE = New DevComponents.Editors.ComboItem()
        Me.eDRubber = New DevComponents.Editors.ComboItem()
        Me.TypeofJointT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.eDWeldedT = New DevComponents.Editors.ComboItem()
        Me.eDBoltedT = New DevComponents.Editors.ComboItem()
        Me.InitialTemperatureT = New DevComponents.Editors.DoubleInput()
        Me.FinalTemperatureT = New DevComponents.Editors.DoubleInput()
        Me.CorrosionAllowanceT = New DevComponents.Editors.DoubleInput()
        Me.PhaseConductorCossSectionT = New DevComponents.Editors.DoubleInput()
        Me.ShortCircuitClearingTimeT = New DevComponents.Editors.DoubleInput()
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
        Me.PECSizeTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.UnbalancedAllowedT = New DevComponents.Editors.DoubleInput()
        Me.NeutralCurrentT = New DevComponents.Editors.DoubleInput()
        Me.NeutralLoadOnT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.SCCurrentT = New DevComponents.Editors.DoubleInput()
        Me.PrimaryvoltageT = New DevComponents.Editors.DoubleInput()
        Me.SecondaryvoltageT = New DevComponents.Editors.DoubleInput()
        Me.TrkVARatingT = New DevComponents.Editors.DoubleInput()
        Me.PercentageimpedanceT = New DevComponents.Editors.DoubleInput()
        Me.ShortCircuitCurrentT = New DevComponents.Editors.DoubleInput()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.CorrosionConditionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDCorrosionProtectionB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PhaseConductorConditionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDPhaseConductorB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ProtectiveEarthingConductorSelectionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDAutoB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECMinimumAreaTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECQtyTT = New DevComponents.Editors.DoubleInput()
        Me.PECAreaTT = New DevComponents.Editors.DoubleInput()
        Me.CalculatedParameterG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CurrentDensityTT = New DevComponents.Editors.DoubleInput()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECAreaReqdTT = New DevComponents.Editors.DoubleInput()
        Me.KFactorTT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PECShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDL2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eD1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.SCCurrentHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.CalculateBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SelectBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SelectContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SCCurentTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeutralCurrentTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKL11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDISFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.InitialTemperatureT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalTemperatureT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorrosionAllowanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhaseConductorCossSectionT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortCircuitClearingTimeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnbalancedAllowedT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeutralCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimaryvoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondaryvoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrkVARatingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PercentageimpedanceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortCircuitCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.CorrosionConditionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorrosionConditionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CorrosionConditionG.Panel.SuspendLayout()
        Me.CorrosionConditionG.SuspendLayout()
        CType(Me.PhaseConductorConditionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhaseConductorConditionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PhaseConductorConditionG.Panel.SuspendLayout()
        Me.PhaseConductorConditionG.SuspendLayout()
        CType(Me.ProtectiveEarthingConductorSelectionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProtectiveEarthingConductorSelectionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProtectiveEarthingConductorSelectionG.Panel.SuspendLayout()
        Me.ProtectiveEarthingConductorSelectionG.SuspendLayout()
        CType(Me.PECMinimumAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECQtyTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedParameterG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedParameterG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalculatedParameterG.Panel.SuspendLayout()
        Me.CalculatedParameterG.SuspendLayout()
        CType(Me.CurrentDensityTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECAreaReqdTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KFactorTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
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
        CType(Me.eD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eD1.SuspendLayout()
        CType(Me.SCCurrentHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCCurrentHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCCurrentHG.Panel.SuspendLayout()
        Me.SCCurrentHG.SuspendLayout()
        Me.SelectContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Blue
        '
        'OperatingAreaT
        '
        Me.OperatingAreaT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OperatingAreaT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatingAreaT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingAreaT.DisplayMember = "Text"
        Me.OperatingAreaT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OperatingAreaT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OperatingAreaT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.OperatingAreaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingAreaT.ForeColor = System.Drawing.Color.Blue
        Me.OperatingAreaT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingAreaT, True)
        Me.OperatingAreaT.ItemHeight = 16
        Me.OperatingAreaT.Items.AddRange(New Object() {Me.eDNonHazardousNonBurial, Me.eDNonHazardousBurial, Me.eDHazardousNonBurial, Me.eDHazardousBurial})
        Me.OperatingAreaT.Location = New System.Drawing.Point(190, 10)
        Me.OperatingAreaT.Name = "OperatingAreaT"
        Me.OperatingAreaT.Size = New System.Drawing.Size(110, 22)
        Me.OperatingAreaT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingAreaT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Area", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("OperatingAreaT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.OperatingAreaT.TabIndex = 2
        Me.OperatingAreaT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingAreaT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingAreaT.WatermarkText = "Operating Area"
        '
        'eDNonHazardousNonBurial
        '
        Me.eDNonHazardousNonBurial.Text = "Non - Hazardous (Non Burial)"
        '
        'eDNonHazardousBurial
        '
        Me.eDNonHazardousBurial.Text = "Non - Hazardous (Burial)"
        '
        'eDHazardousNonBurial
        '
        Me.eDHazardousNonBurial.Text = "Hazardous (Non Burial)"
        '
        'eDHazardousBurial
        '
        Me.eDHazardousBurial.Text = "Hazardous (Burial)"
        '
        'MethodOfInstallationT
        '
        Me.MethodOfInstallationT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MethodOfInstallationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MethodOfInstallationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MethodOfInstallationT.DisplayMember = "Text"
        Me.MethodOfInstallationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MethodOfInstallationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MethodOfInstallationT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.MethodOfInstallationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MethodOfInstallationT.ForeColor = System.Drawing.Color.Blue
        Me.MethodOfInstallationT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.MethodOfInstallationT, True)
        Me.MethodOfInstallationT.ItemHeight = 16
        Me.MethodOfInstallationT.Items.AddRange(New Object() {Me.eDBareConductor, Me.eDBareConductorTouchingCable, Me.eDInsuPECNotInCable, Me.eDInsuPECInCable})
        Me.MethodOfInstallationT.Location = New System.Drawing.Point(190, 40)
        Me.MethodOfInstallationT.Name = "MethodOfInstallationT"
        Me.MethodOfInstallationT.Size = New System.Drawing.Size(110, 22)
        Me.MethodOfInstallationT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.eDSuperTooltip.SetSuperTooltip(Me.MethodOfInstallationT, New DevComponents.DotNetBar.SuperTooltipInfo("Method Of Installation", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("MethodOfInstallationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.MethodOfInstallationT.TabIndex = 3
        Me.MethodOfInstallationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MethodOfInstallationT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MethodOfInstallationT.WatermarkText = "Method Of Installation"
        '
        'eDBareConductor
        '
        Me.eDBareConductor.Text = "Bare Conductor With No Risk of Fire"
        '
        'eDBareConductorTouchingCable
        '
        Me.eDBareConductorTouchingCable.Text = "Bare Conductor Touching other Insulated Cables"
        '
        'eDInsuPECNotInCable
        '
        Me.eDInsuPECNotInCable.Text = "Insulated Protective Conductor not Incorporated in Cables"
        '
        'eDInsuPECInCable
        '
        Me.eDInsuPECInCable.Text = "Insulated Protective Conductor as a Core in Multicore Cables"
        '
        'PECMaterialT
        '
        Me.PECMaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECMaterialT.DisplayMember = "Text"
        Me.PECMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECMaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.PECMaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECMaterialT, True)
        Me.PECMaterialT.ItemHeight = 16
        Me.PECMaterialT.Items.AddRange(New Object() {Me.eDSTEEL, Me.eDAL, Me.eDCU})
        Me.PECMaterialT.Location = New System.Drawing.Point(190, 70)
        Me.PECMaterialT.Name = "PECMaterialT"
        Me.PECMaterialT.Size = New System.Drawing.Size(110, 22)
        Me.PECMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.PECMaterialT.TabIndex = 4
        Me.PECMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMaterialT.WatermarkText = "PEC Material"
        '
        'eDSTEEL
        '
        Me.eDSTEEL.FontName = "tahoma"
        Me.eDSTEEL.Text = "STEEL"
        '
        'eDAL
        '
        Me.eDAL.FontName = "tahoma"
        Me.eDAL.Text = "AL"
        '
        'eDCU
        '
        Me.eDCU.FontName = "tahoma"
        Me.eDCU.Text = "CU"
        '
        'InsulatingMaterialT
        '
        Me.InsulatingMaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulatingMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulatingMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulatingMaterialT.DisplayMember = "Text"
        Me.InsulatingMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulatingMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulatingMaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulatingMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulatingMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.InsulatingMaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulatingMaterialT, True)
        Me.InsulatingMaterialT.ItemHeight = 16
        Me.InsulatingMaterialT.Items.AddRange(New Object() {Me.eDPVC, Me.eDXLPE, Me.eDRubber})
        Me.InsulatingMaterialT.Location = New System.Drawing.Point(190, 100)
        Me.InsulatingMaterialT.Name = "InsulatingMaterialT"
        Me.InsulatingMaterialT.Size = New System.Drawing.Size(110, 22)
        Me.InsulatingMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulatingMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Insulating Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InsulatingMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.InsulatingMaterialT.TabIndex = 5
        Me.InsulatingMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulatingMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulatingMaterialT.WatermarkText = "Insulating Material"
        '
        'eDPVC
        '
        Me.eDPVC.Text = "PVC"
        '
        'eDXLPE
        '
        Me.eDXLPE.Text = "XLPE/EPR"
        '
        'eDRubber
        '
        Me.eDRubber.Text = "Butyl Rubber"
        '
        'TypeofJointT
        '
        Me.TypeofJointT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TypeofJointT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TypeofJointT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TypeofJointT.DisplayMember = "Text"
        Me.TypeofJointT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TypeofJointT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeofJointT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.TypeofJointT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeofJointT.ForeColor = System.Drawing.Color.Blue
        Me.TypeofJointT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.TypeofJointT, True)
        Me.TypeofJointT.ItemHeight = 16
        Me.TypeofJointT.Items.AddRange(New Object() {Me.eDWeldedT, Me.eDBoltedT})
        Me.TypeofJointT.Location = New System.Drawing.Point(190, 130)
        Me.TypeofJointT.Name = "TypeofJointT"
        Me.TypeofJointT.Size = New System.Drawing.Size(110, 22)
        Me.TypeofJointT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.eDSuperTooltip.SetSuperTooltip(Me.TypeofJointT, New DevComponents.DotNetBar.SuperTooltipInfo("Type of Joint", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("TypeofJointT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.TypeofJointT.TabIndex = 6
        Me.TypeofJointT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TypeofJointT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeofJointT.WatermarkText = "Type of Joint"
        '
        'eDWeldedT
        '
        Me.eDWeldedT.Text = "Welded"
        '
        'eDBoltedT
        '
        Me.eDBoltedT.Text = "Bolted"
        '
        'InitialTemperatureT
        '
        '
        '
        '
        Me.InitialTemperatureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InitialTemperatureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.InitialTemperatureT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InitialTemperatureT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InitialTemperatureT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InitialTemperatureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InitialTemperatureT.DisplayFormat = "###0.##"
        Me.InitialTemperatureT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Centered
        Me.InitialTemperatureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTemperatureT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.InitialTemperatureT, True)
        Me.InitialTemperatureT.Increment = 1.0R
        Me.InitialTemperatureT.Location = New System.Drawing.Point(190, 220)
        Me.InitialTemperatureT.MaxValue = 999.0R
        Me.InitialTemperatureT.MinValue = 1.0R
        Me.InitialTemperatureT.Name = "InitialTemperatureT"
        Me.InitialTemperatureT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InitialTemperatureT, New DevComponents.DotNetBar.SuperTooltipInfo("Initial Temperature", "dradaRio", "Range: Min. Temperature As Displayed In °C", Nothing, CType(resources.GetObject("InitialTemperatureT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.InitialTemperatureT.TabIndex = 9
        Me.InitialTemperatureT.Value = 40.0R
        Me.InitialTemperatureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InitialTemperatureT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTemperatureT.WatermarkText = "Initial Temperature"
        '
        'FinalTemperatureT
        '
        '
        '
        '
        Me.FinalTemperatureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FinalTemperatureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.FinalTemperatureT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FinalTemperatureT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FinalTemperatureT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FinalTemperatureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FinalTemperatureT.DisplayFormat = "###0.##"
        Me.FinalTemperatureT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Centered
        Me.FinalTemperatureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTemperatureT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FinalTemperatureT, True)
        Me.FinalTemperatureT.Increment = 1.0R
        Me.FinalTemperatureT.Location = New System.Drawing.Point(190, 250)
        Me.FinalTemperatureT.MaxValue = 999.0R
        Me.FinalTemperatureT.MinValue = 1.0R
        Me.FinalTemperatureT.Name = "FinalTemperatureT"
        Me.FinalTemperatureT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FinalTemperatureT, New DevComponents.DotNetBar.SuperTooltipInfo("Final Temperature", "dradaRio", "Range: Max. Temperature As Displayed In °C", Nothing, CType(resources.GetObject("FinalTemperatureT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.FinalTemperatureT.TabIndex = 10
        Me.FinalTemperatureT.Value = 500.0R
        Me.FinalTemperatureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FinalTemperatureT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTemperatureT.WatermarkText = "Final Temperature"
        '
        'CorrosionAllowanceT
        '
        '
        '
        '
        Me.CorrosionAllowanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CorrosionAllowanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.CorrosionAllowanceT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CorrosionAllowanceT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CorrosionAllowanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CorrosionAllowanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CorrosionAllowanceT.DisplayFormat = "###0.##"
        Me.CorrosionAllowanceT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Centered
        Me.CorrosionAllowanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionAllowanceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CorrosionAllowanceT, True)
        Me.CorrosionAllowanceT.Increment = 1.0R
        Me.CorrosionAllowanceT.Location = New System.Drawing.Point(190, 10)
        Me.CorrosionAllowanceT.MaxValue = 100.0R
        Me.CorrosionAllowanceT.MinValue = 0R
        Me.CorrosionAllowanceT.Name = "CorrosionAllowanceT"
        Me.CorrosionAllowanceT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CorrosionAllowanceT, New DevComponents.DotNetBar.SuperTooltipInfo("Corrosion Allowance: IS 3043:2018 (Clause 13.6.1-Table 5)", "dradaRio", "", CType(resources.GetObject("CorrosionAllowanceT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("CorrosionAllowanceT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.CorrosionAllowanceT.TabIndex = 12
        Me.CorrosionAllowanceT.Value = 10.0R
        Me.CorrosionAllowanceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CorrosionAllowanceT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionAllowanceT.WatermarkText = "Corrosion Allowance"
        '
        'PhaseConductorCossSectionT
        '
        '
        '
        '
        Me.PhaseConductorCossSectionT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseConductorCossSectionT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PhaseConductorCossSectionT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseConductorCossSectionT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorCossSectionT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorCossSectionT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorCossSectionT.DisplayFormat = "####0.#"
        Me.PhaseConductorCossSectionT.Enabled = False
        Me.PhaseConductorCossSectionT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Centered
        Me.PhaseConductorCossSectionT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorCossSectionT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorCossSectionT, True)
        Me.PhaseConductorCossSectionT.Increment = 1.0R
        Me.PhaseConductorCossSectionT.Location = New System.Drawing.Point(160, 10)
        Me.PhaseConductorCossSectionT.MaxValue = 1000.0R
        Me.PhaseConductorCossSectionT.MinValue = 0.5R
        Me.PhaseConductorCossSectionT.Name = "PhaseConductorCossSectionT"
        Me.PhaseConductorCossSectionT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorCossSectionT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Coss Section", "dradaRio", "Range: 0.5 To 1000 sq.mm.", Nothing, CType(resources.GetObject("PhaseConductorCossSectionT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.PhaseConductorCossSectionT.TabIndex = 13
        Me.PhaseConductorCossSectionT.Value = 4.0R
        Me.PhaseConductorCossSectionT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorCossSectionT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorCossSectionT.WatermarkText = "Phase Conductor Coss Section"
        '
        'ShortCircuitClearingTimeT
        '
        '
        '
        '
        Me.ShortCircuitClearingTimeT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShortCircuitClearingTimeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShortCircuitClearingTimeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ShortCircuitClearingTimeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShortCircuitClearingTimeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShortCircuitClearingTimeT.DisplayFormat = "#0.###"
        Me.ShortCircuitClearingTimeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitClearingTimeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ShortCircuitClearingTimeT, True)
        Me.ShortCircuitClearingTimeT.Increment = 1.0R
        Me.ShortCircuitClearingTimeT.Location = New System.Drawing.Point(190, 190)
        Me.ShortCircuitClearingTimeT.MaxValue = 3.0R
        Me.ShortCircuitClearingTimeT.MinValue = 0.005R
        Me.ShortCircuitClearingTimeT.Name = "ShortCircuitClearingTimeT"
        Me.ShortCircuitClearingTimeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ShortCircuitClearingTimeT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Clearing Time", "dradaRio", "Range: 0.005 To 3 sec", Nothing, CType(resources.GetObject("ShortCircuitClearingTimeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2007Yellow))
        Me.ShortCircuitClearingTimeT.TabIndex = 8
        Me.ShortCircuitClearingTimeT.Value = 1.0R
        Me.ShortCircuitClearingTimeT.WatermarkText = "Short Circuit Clearing Time"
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
        Me.EquipmentIDT.Size = New System.Drawing.Size(520, 23)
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
        Me.RemarksT.Size = New System.Drawing.Size(520, 180)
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
        Me.DesignIDT.Size = New System.Drawing.Size(520, 23)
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
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.CalendarNavigationBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.CalendarNavigationBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle11
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(627, 384)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
