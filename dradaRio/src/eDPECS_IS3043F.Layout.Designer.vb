' Layout of the protective earthing conductor form: the same inputs, results and saved-calculation pages as
' its neutral earthing sibling (eDNeutral_IS3043F), without the transformer neutral-current pop-up that only the sibling has.
Partial Class eDPECS_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPECS_IS3043F))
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
        Me.SelectContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SCCurentTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeutralCurrentTM = New System.Windows.Forms.ToolStripMenuItem()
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPECS_IS3043F))
        Me.SavedDataGridT.TabIndex = 2
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'PECSizeTT
        '
        Me.PECSizeTT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.PECSizeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECSizeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECSizeTT.DisplayMember = "Text"
        Me.PECSizeTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECSizeTT.DropDownHeight = 150
        Me.PECSizeTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECSizeTT.Enabled = False
        Me.PECSizeTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECSizeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECSizeTT.ForeColor = System.Drawing.Color.Blue
        Me.PECSizeTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECSizeTT, True)
        Me.PECSizeTT.IntegralHeight = False
        Me.PECSizeTT.ItemHeight = 17
        Me.PECSizeTT.Location = New System.Drawing.Point(160, 40)
        Me.PECSizeTT.Name = "PECSizeTT"
        Me.PECSizeTT.Size = New System.Drawing.Size(140, 23)
        Me.PECSizeTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PECSizeTT.TabIndex = 653
        Me.PECSizeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECSizeTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECSizeTT.WatermarkText = "Select PEC Size"
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        'ShortCircuitCurrentT
        '
        '
        '
        '
        Me.ShortCircuitCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShortCircuitCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ShortCircuitCurrentT.ButtonCustom.Image = CType(resources.GetObject("ShortCircuitCurrentT.ButtonCustom.Image"), System.Drawing.Image)
        Me.ShortCircuitCurrentT.ButtonCustom.Visible = True
        '
        '
        '
        Me.ShortCircuitCurrentT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ShortCircuitCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.ShortCircuitCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShortCircuitCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShortCircuitCurrentT.DisplayFormat = "###0.##"
        Me.ShortCircuitCurrentT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ShortCircuitCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ShortCircuitCurrentT, True)
        Me.ShortCircuitCurrentT.Increment = 0.001R
        Me.ShortCircuitCurrentT.Location = New System.Drawing.Point(190, 160)
        Me.ShortCircuitCurrentT.MaxValue = 999.0R
        Me.ShortCircuitCurrentT.MinValue = 0.001R
        Me.ShortCircuitCurrentT.Name = "ShortCircuitCurrentT"
        Me.ShortCircuitCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ShortCircuitCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Short Circuit Current", "dradaRio", "Range: 0.001 To 999 kA", Nothing, CType(resources.GetObject("ShortCircuitCurrentT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ShortCircuitCurrentT.TabIndex = 7
        Me.ShortCircuitCurrentT.Value = 10.0R
        '
        '
        '
        Me.ShortCircuitCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShortCircuitCurrentT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitCurrentT.WatermarkText = "Short Circuit Current"
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        '
        'eDTabControl.Bar
        '
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = CType(3, ComponentFactory.Krypton.Navigator.BarItemSizing)
        '
        'eDTabControl.Button
        '
        Me.eDTabControl.Button.ButtonDisplayLogic = CType(0, ComponentFactory.Krypton.Navigator.ButtonDisplayLogic)
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = CType(0, ComponentFactory.Krypton.Navigator.CloseButtonAction)
        Me.eDTabControl.Button.CloseButtonDisplay = CType(0, ComponentFactory.Krypton.Navigator.ButtonDisplay)
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = CType(4, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(699, 432)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = CType(2, ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation)
        Me.ResultB.Style = CType(1, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.CorrosionConditionG)
        Me.InputTabT.Controls.Add(Me.PhaseConductorConditionG)
        Me.InputTabT.Controls.Add(Me.ProtectiveEarthingConductorSelectionG)
        Me.InputTabT.Controls.Add(Me.CalculatedParameterG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(649, 430)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'CorrosionConditionG
        '
        Me.CorrosionConditionG.AllowButtonSpecToolTips = True
        Me.CorrosionConditionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDCorrosionProtectionB})
        Me.CorrosionConditionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.CorrosionConditionG.HeaderVisibleSecondary = False
        Me.CorrosionConditionG.Location = New System.Drawing.Point(10, 350)
        Me.CorrosionConditionG.Name = "CorrosionConditionG"
        '
        'CorrosionConditionG.Panel
        '
        Me.CorrosionConditionG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.CorrosionConditionG.Panel.Controls.Add(Me.CorrosionAllowanceT)
        Me.CorrosionConditionG.Panel.Controls.Add(Me.Label36)
        Me.CorrosionConditionG.Size = New System.Drawing.Size(310, 70)
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)             Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CorrosionConditionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorrosionConditionG.TabIndex = 646
        Me.CorrosionConditionG.Tag = ""
        Me.CorrosionConditionG.ValuesPrimary.Heading = "PEC Not Protected Against Corrosion"
        Me.CorrosionConditionG.ValuesPrimary.Image = Nothing
        Me.CorrosionConditionG.ValuesSecondary.Heading = ""
        '
        'eDCorrosionProtectionB
        '
        Me.eDCorrosionProtectionB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDCorrosionProtectionB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDCorrosionProtectionB.Image = CType(resources.GetObject("eDCorrosionProtectionB.Image"), System.Drawing.Image)
        Me.eDCorrosionProtectionB.ToolTipBody = "Click If PEC Is Protected Against Corrosion"
        Me.eDCorrosionProtectionB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDCorrosionProtectionB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDCorrosionProtectionB.ToolTipTitle = "dradaRio"
        Me.eDCorrosionProtectionB.UniqueName = "D631DD200FBF403977AAFA6CDBF84886"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(121, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 643
        Me.KryptonLabel1.Values.Text = "Corrosion Allowance"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(270, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 421
        Me.Label36.Values.Text = "%"
        '
        'PhaseConductorConditionG
        '
        Me.PhaseConductorConditionG.AllowButtonSpecToolTips = True
        Me.PhaseConductorConditionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDPhaseConductorB})
        Me.PhaseConductorConditionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.PhaseConductorConditionG.HeaderVisibleSecondary = False
        Me.PhaseConductorConditionG.Location = New System.Drawing.Point(330, 10)
        Me.PhaseConductorConditionG.Name = "PhaseConductorConditionG"
        '
        'PhaseConductorConditionG.Panel
        '
        Me.PhaseConductorConditionG.Panel.Controls.Add(Me.Label37)
        Me.PhaseConductorConditionG.Panel.Controls.Add(Me.PhaseConductorCossSectionT)
        Me.PhaseConductorConditionG.Panel.Controls.Add(Me.Label38)
        Me.PhaseConductorConditionG.Size = New System.Drawing.Size(310, 80)
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)             Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PhaseConductorConditionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorConditionG.TabIndex = 645
        Me.PhaseConductorConditionG.Tag = ""
        Me.PhaseConductorConditionG.ValuesPrimary.Heading = "PEC Material ≠ Phase Material"
        Me.PhaseConductorConditionG.ValuesPrimary.Image = Nothing
        Me.PhaseConductorConditionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDPhaseConductorB
        '
        Me.eDPhaseConductorB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDPhaseConductorB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDPhaseConductorB.Image = CType(resources.GetObject("eDPhaseConductorB.Image"), System.Drawing.Image)
        Me.eDPhaseConductorB.ToolTipBody = "Click If PEC Material Is Same As Phase Conductor Material "
        Me.eDPhaseConductorB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDPhaseConductorB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDPhaseConductorB.ToolTipTitle = "dradaRio"
        Me.eDPhaseConductorB.UniqueName = "D631DD200FBF403977AAFA6CDBF84886"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(10, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(136, 33)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 426
        Me.Label37.Values.Text = "Phase Conductor Cross " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Section Area"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(240, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 412
        Me.Label38.Values.Text = "mm²"
        '
        'ProtectiveEarthingConductorSelectionG
        '
        Me.ProtectiveEarthingConductorSelectionG.AllowButtonSpecToolTips = True
        Me.ProtectiveEarthingConductorSelectionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDAutoB})
        Me.ProtectiveEarthingConductorSelectionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ProtectiveEarthingConductorSelectionG.HeaderVisibleSecondary = False
        Me.ProtectiveEarthingConductorSelectionG.Location = New System.Drawing.Point(330, 240)
        Me.ProtectiveEarthingConductorSelectionG.Name = "ProtectiveEarthingConductorSelectionG"
        '
        'ProtectiveEarthingConductorSelectionG.Panel
        '
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel25)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECMinimumAreaTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECSizeTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel26)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.KryptonLabel27)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.Label2)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECQtyTT)
        Me.ProtectiveEarthingConductorSelectionG.Panel.Controls.Add(Me.PECAreaTT)
        Me.ProtectiveEarthingConductorSelectionG.Size = New System.Drawing.Size(310, 180)
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)             Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProtectiveEarthingConductorSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveEarthingConductorSelectionG.TabIndex = 644
        Me.ProtectiveEarthingConductorSelectionG.Tag = ""
        Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Me.ProtectiveEarthingConductorSelectionG.ValuesPrimary.Image = Nothing
        Me.ProtectiveEarthingConductorSelectionG.ValuesSecondary.Heading = ""
        '
        'eDAutoB
        '
        Me.eDAutoB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDAutoB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDAutoB.Image = CType(resources.GetObject("eDAutoB.Image"), System.Drawing.Image)
        Me.eDAutoB.ToolTipBody = "Auto/Manual Selection"
        Me.eDAutoB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDAutoB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.eDAutoB.ToolTipTitle = "dradaRio"
        Me.eDAutoB.UniqueName = "3B0121E8523547C180A22718898D6291"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel25.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(94, 18)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 413
        Me.KryptonLabel25.Values.Text = "Select PEC Size"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(9, 4)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(136, 33)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 386
        Me.KryptonLabel3.Values.Text = "Min. Cross Secton Area" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required"
        '
        'PECMinimumAreaTT
        '
        '
        '
        '
        Me.PECMinimumAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECMinimumAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECMinimumAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECMinimumAreaTT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.PECMinimumAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECMinimumAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECMinimumAreaTT.DisplayFormat = "#######0.##"
        Me.PECMinimumAreaTT.Enabled = False
        Me.PECMinimumAreaTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PECMinimumAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMinimumAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.PECMinimumAreaTT.Increment = 0.001R
        Me.PECMinimumAreaTT.Location = New System.Drawing.Point(159, 4)
        Me.PECMinimumAreaTT.MaxValue = 99999999.0R
        Me.PECMinimumAreaTT.MinValue = 0R
        Me.PECMinimumAreaTT.Name = "PECMinimumAreaTT"
        Me.PECMinimumAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.PECMinimumAreaTT.TabIndex = 384
        Me.PECMinimumAreaTT.Value = 16.0R
        '
        '
        '
        Me.PECMinimumAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECMinimumAreaTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECMinimumAreaTT.WatermarkText = "Cross Section Area Required"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel2.Location = New System.Drawing.Point(239, 4)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 385
        Me.KryptonLabel2.Values.Text = "mm²"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel26.Location = New System.Drawing.Point(10, 80)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(129, 18)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 415
        Me.KryptonLabel26.Values.Text = "No. Of PEC In Parallel"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel27.Location = New System.Drawing.Point(10, 120)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(137, 18)
        Me.KryptonLabel27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 414
        Me.KryptonLabel27.Values.Text = "PEC Cross Section Area"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(240, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 382
        Me.Label2.Values.Text = "mm²"
        '
        'PECQtyTT
        '
        '
        '
        '
        Me.PECQtyTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECQtyTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECQtyTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECQtyTT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.PECQtyTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECQtyTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECQtyTT.DisplayFormat = "#######0.##"
        Me.PECQtyTT.Enabled = False
        Me.PECQtyTT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PECQtyTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECQtyTT.ForeColor = System.Drawing.Color.Blue
        Me.PECQtyTT.Increment = 1.0R
        Me.PECQtyTT.Location = New System.Drawing.Point(160, 80)
        Me.PECQtyTT.MaxValue = 99.0R
        Me.PECQtyTT.MinValue = 0R
        Me.PECQtyTT.Name = "PECQtyTT"
        Me.PECQtyTT.Size = New System.Drawing.Size(80, 22)
        Me.PECQtyTT.TabIndex = 17
        '
        '
        '
        Me.PECQtyTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECQtyTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECQtyTT.WatermarkText = "No. Of PEC In Parallel"
        '
        'PECAreaTT
        '
        '
        '
        '
        Me.PECAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECAreaTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECAreaTT.Cursor = System.Windows.Forms.Cursors.IBeam
        '
        '
        '
        Me.PECAreaTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECAreaTT.DisplayFormat = "#######0.##"
        Me.PECAreaTT.Enabled = False

    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPECS_IS3043F))
        Me.PECAreaTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.PECAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.PECAreaTT.Increment = 0.001R
        Me.PECAreaTT.Location = New System.Drawing.Point(160, 120)
        Me.PECAreaTT.MaxValue = 99999999.0R
        Me.PECAreaTT.MinValue = 0.0R
        Me.PECAreaTT.Name = "PECAreaTT"
        Me.PECAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.PECAreaTT.TabIndex = 20
        Me.PECAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECAreaTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaTT.WatermarkText = "PEC Cross Section Area"
        '
        'CalculatedParameterG
        '
        Me.CalculatedParameterG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.CalculatedParameterG.HeaderVisibleSecondary = False
        Me.CalculatedParameterG.Location = New System.Drawing.Point(330, 100)
        Me.CalculatedParameterG.Name = "CalculatedParameterG"
        '
        'CalculatedParameterG.Panel
        '
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label1)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label3)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.CurrentDensityTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label19)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.PECAreaReqdTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.KFactorTT)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label12)
        Me.CalculatedParameterG.Panel.Controls.Add(Me.Label13)
        Me.CalculatedParameterG.Size = New System.Drawing.Size(310, 130)
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)             Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedParameterG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedParameterG.TabIndex = 642
        Me.CalculatedParameterG.Tag = ""
        Me.CalculatedParameterG.ValuesPrimary.Heading = "Calculated Parameter"
        Me.CalculatedParameterG.ValuesPrimary.Image = Nothing
        Me.CalculatedParameterG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 381
        Me.Label1.Values.Text = "Current Density"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(240, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 383
        Me.Label3.Values.Text = "Amp/mm²"
        '
        'CurrentDensityTT
        '
        Me.CurrentDensityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentDensityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentDensityTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentDensityTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CurrentDensityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentDensityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentDensityTT.DisplayFormat = "#######0.##"
        Me.CurrentDensityTT.Enabled = False
        Me.CurrentDensityTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.CurrentDensityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDensityTT.ForeColor = System.Drawing.Color.Blue
        Me.CurrentDensityTT.Increment = 0.001R
        Me.CurrentDensityTT.Location = New System.Drawing.Point(160, 40)
        Me.CurrentDensityTT.MaxValue = 999.0R
        Me.CurrentDensityTT.MinValue = 0.0R
        Me.CurrentDensityTT.Name = "CurrentDensityTT"
        Me.CurrentDensityTT.Size = New System.Drawing.Size(80, 22)
        Me.CurrentDensityTT.TabIndex = 15
        Me.CurrentDensityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CurrentDensityTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDensityTT.WatermarkText = "Current Density"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(10, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 371
        Me.Label19.Values.Text = "K Factor"
        '
        'PECAreaReqdTT
        '
        Me.PECAreaReqdTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECAreaReqdTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECAreaReqdTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PECAreaReqdTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECAreaReqdTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECAreaReqdTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECAreaReqdTT.DisplayFormat = "#######0.##"
        Me.PECAreaReqdTT.Enabled = False
        Me.PECAreaReqdTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.PECAreaReqdTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaReqdTT.ForeColor = System.Drawing.Color.Blue
        Me.PECAreaReqdTT.Increment = 0.001R
        Me.PECAreaReqdTT.Location = New System.Drawing.Point(160, 70)
        Me.PECAreaReqdTT.MaxValue = 99999999.0R
        Me.PECAreaReqdTT.MinValue = 0.0R
        Me.PECAreaReqdTT.Name = "PECAreaReqdTT"
        Me.PECAreaReqdTT.Size = New System.Drawing.Size(80, 22)
        Me.PECAreaReqdTT.TabIndex = 16
        Me.PECAreaReqdTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECAreaReqdTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECAreaReqdTT.WatermarkText = "Cross Section Area Required"
        '
        'KFactorTT
        '
        Me.KFactorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KFactorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KFactorTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KFactorTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KFactorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KFactorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.KFactorTT.DisplayFormat = "#######0.##"
        Me.KFactorTT.Enabled = False
        Me.KFactorTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.KFactorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KFactorTT.ForeColor = System.Drawing.Color.Blue
        Me.KFactorTT.Increment = 0.001R
        Me.KFactorTT.Location = New System.Drawing.Point(160, 10)
        Me.KFactorTT.MaxValue = 999.0R
        Me.KFactorTT.MinValue = 0.0R
        Me.KFactorTT.Name = "KFactorTT"
        Me.KFactorTT.Size = New System.Drawing.Size(80, 22)
        Me.KFactorTT.TabIndex = 14
        Me.KFactorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.KFactorTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KFactorTT.WatermarkText = "K Factor"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(240, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 372
        Me.Label12.Values.Text = "mm²"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 33)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 374
        Me.Label13.Values.Text = "Cross Section Area" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required"
        '
        'InputsG
        '
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.ShortCircuitCurrentT)
        Me.InputsG.Panel.Controls.Add(Me.Label28)
        Me.InputsG.Panel.Controls.Add(Me.Label25)
        Me.InputsG.Panel.Controls.Add(Me.Label18)
        Me.InputsG.Panel.Controls.Add(Me.PECShapeT)
        Me.InputsG.Panel.Controls.Add(Me.OperatingAreaT)
        Me.InputsG.Panel.Controls.Add(Me.MethodOfInstallationT)
        Me.InputsG.Panel.Controls.Add(Me.PECMaterialT)
        Me.InputsG.Panel.Controls.Add(Me.InsulatingMaterialT)
        Me.InputsG.Panel.Controls.Add(Me.TypeofJointT)
        Me.InputsG.Panel.Controls.Add(Me.InitialTemperatureT)
        Me.InputsG.Panel.Controls.Add(Me.Label24)
        Me.InputsG.Panel.Controls.Add(Me.FinalTemperatureT)
        Me.InputsG.Panel.Controls.Add(Me.Label22)
        Me.InputsG.Panel.Controls.Add(Me.Label16)
        Me.InputsG.Panel.Controls.Add(Me.Label10)
        Me.InputsG.Panel.Controls.Add(Me.ShortCircuitClearingTimeT)
        Me.InputsG.Panel.Controls.Add(Me.eDL1)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.Label21)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.eDL2)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Size = New System.Drawing.Size(310, 330)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)             Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(270, 250)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 407
        Me.Label28.Values.Text = "°C"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(270, 220)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 404
        Me.Label25.Values.Text = "°C"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(10, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 371
        Me.Label18.Values.Text = "Operating Area"
        '
        'PECShapeT
        '
        Me.PECShapeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECShapeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECShapeT.DisplayMember = "Text"
        Me.PECShapeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECShapeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECShapeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECShapeT.ForeColor = System.Drawing.Color.Blue
        Me.PECShapeT.FormattingEnabled = True
        Me.PECShapeT.ItemHeight = 16
        Me.PECShapeT.Location = New System.Drawing.Point(190, 280)
        Me.PECShapeT.Name = "PECShapeT"
        Me.PECShapeT.Size = New System.Drawing.Size(110, 22)
        Me.PECShapeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PECShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Shape", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECShapeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PECShapeT.TabIndex = 11
        Me.PECShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECShapeT.WatermarkText = "PEC Shape"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(270, 190)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 403
        Me.Label24.Values.Text = "Sec"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(10, 280)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 399
        Me.Label22.Values.Text = "PEC Shape"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(10, 250)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 397
        Me.Label16.Values.Text = "Final Temperature"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 220)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 395
        Me.Label10.Values.Text = "Initial Temperature"
        '
        'eDL1
        '
        Me.eDL1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL1.ForeColor = System.Drawing.Color.Maroon
        Me.eDL1.Location = New System.Drawing.Point(10, 160)
        Me.eDL1.Name = "eDL1"
        Me.eDL1.Size = New System.Drawing.Size(122, 18)
        Me.eDL1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL1.TabIndex = 385
        Me.eDL1.Values.Text = "Short Circuit Current"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(10, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 373
        Me.Label4.Values.Text = "Method Of Installation"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(270, 160)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 383
        Me.Label21.Values.Text = "kA"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 375
        Me.Label5.Values.Text = "PEC Material"
        '
        'eDL2
        '
        Me.eDL2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL2.ForeColor = System.Drawing.Color.Maroon
        Me.eDL2.Location = New System.Drawing.Point(10, 190)
        Me.eDL2.Name = "eDL2"
        Me.eDL2.Size = New System.Drawing.Size(157, 18)
        Me.eDL2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDL2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDL2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDL2.TabIndex = 380
        Me.eDL2.Values.Text = "Short Circuit Clearing Time"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 377
        Me.Label6.Values.Text = "Insulating Material"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 378
        Me.Label7.Values.Text = "Type of Joint"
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
        Me.SavedTabT.Size = New System.Drawing.Size(649, 430)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextDescription = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipImage = CType(resources.GetObject("SavedTabT.ToolTipImage"), System.Drawing.Image)
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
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
        Me.ProjectDetailsG.Size = New System.Drawing.Size(630, 410)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)             Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.SaveB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "93E3B6E887C34CC352A2BD58BB1E09EF"
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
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
        Me.ProjectNameT.Size = New System.Drawing.Size(520, 23)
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
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(92, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(520, 23)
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
        Me.RetrieveTabT.Size = New System.Drawing.Size(649, 430)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipImage = CType(resources.GetObject("RetrieveTabT.ToolTipImage"), System.Drawing.Image)
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(11, 9)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(629, 411)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)             Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPECS_IS3043F))
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "97E4D0DB05D68AF01DC99C3C8CF02905"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "8972A70E15DF9C840FEBEED758A9B861"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "9A92B6A6047F02B786FBAC1E0E8F54AF"
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        'SelectContextMenu
        '
        Me.SelectContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SelectContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SCCurentTM, Me.NeutralCurrentTM})
        Me.SelectContextMenu.Name = "SelectContextMenu"
        Me.SelectContextMenu.Size = New System.Drawing.Size(181, 48)
        '
        'SCCurentTM
        '
        Me.SCCurentTM.Name = "SCCurentTM"
        Me.SCCurentTM.Size = New System.Drawing.Size(180, 22)
        Me.SCCurentTM.Text = "Short Circuit Current"
        '
        'NeutralCurrentTM
        '
        Me.NeutralCurrentTM.Name = "NeutralCurrentTM"
        Me.NeutralCurrentTM.Size = New System.Drawing.Size(180, 22)
        Me.NeutralCurrentTM.Text = "Neutral Current"
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        '
        'eDISFlyout
        '
        Me.eDISFlyout.DropShadow = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Project Name"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Design ID"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Revision No"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Revision Date"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2010)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "50E06CE6B85A7BA5D555A48BFD264AA4"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "C351D488561F7BDD048F8B39CB27B3DB"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "D23AB3BADF4615C7DEC1268877253002"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "29E406902AD33F72471ACC0B1642EAB6"
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSaveProject.Visible = False
        '
        'eDPECS_IS3043F
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(699, 432)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDPECS_IS3043F"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dradaRio - Neutral Earthing Conductor Sizing IS:3043"
        CType(Me.InitialTemperatureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalTemperatureT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrosionAllowanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorCossSectionT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortCircuitClearingTimeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortCircuitCurrentT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.CorrosionConditionG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorrosionConditionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CorrosionConditionG.Panel.ResumeLayout(False)
        Me.CorrosionConditionG.ResumeLayout(False)
        CType(Me.PhaseConductorConditionG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseConductorConditionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PhaseConductorConditionG.Panel.ResumeLayout(False)
        Me.PhaseConductorConditionG.ResumeLayout(False)
        CType(Me.ProtectiveEarthingConductorSelectionG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProtectiveEarthingConductorSelectionG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProtectiveEarthingConductorSelectionG.Panel.ResumeLayout(False)
        Me.ProtectiveEarthingConductorSelectionG.ResumeLayout(False)
        CType(Me.PECMinimumAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECQtyTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECAreaTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedParameterG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedParameterG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculatedParameterG.Panel.ResumeLayout(False)
        Me.CalculatedParameterG.ResumeLayout(False)
        CType(Me.CurrentDensityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PECAreaReqdTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KFactorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.ResumeLayout(False)
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        Me.StoredCalculationG.ResumeLayout(False)
        Me.SelectContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
