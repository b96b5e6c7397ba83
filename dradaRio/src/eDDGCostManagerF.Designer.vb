Partial Public Class eDDGCostManagerF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDGCostManagerF))
        Me.EngineMakeT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DGsetDutyT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.DGSetCapacitykWeT = New DevComponents.Editors.DoubleInput()
        Me.DGSetCapacitykVAT = New DevComponents.Editors.DoubleInput()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FanHpT = New DevComponents.Editors.DoubleInput()
        Me.AlternatorEfficiencyT = New DevComponents.Editors.DoubleInput()
        Me.ServiceperiodT = New DevComponents.Editors.DoubleInput()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AvgConsumrableCostT = New DevComponents.Editors.DoubleInput()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SumpcapacityT = New DevComponents.Editors.DoubleInput()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SpFuelConsumptionT = New DevComponents.Editors.DoubleInput()
        Me.ManDayCostT = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LubOilCostT = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DieselCostT = New DevComponents.Editors.DoubleInput()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AverageOperatingLoadT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AvgOpHoursperyearT = New DevComponents.Editors.DoubleInput()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingCostG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Line8 = New DevComponents.DotNetBar.Controls.Line()
        Me.Label53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OperatingCostPerUnitTT = New DevComponents.Editors.DoubleInput()
        Me.Label46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PerHourDieselCosnumptionTT = New DevComponents.Editors.DoubleInput()
        Me.Label45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line9 = New DevComponents.DotNetBar.Controls.Line()
        Me.PerHourDieselCostTT = New DevComponents.Editors.DoubleInput()
        Me.Line7 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line6 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line5 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line4 = New DevComponents.DotNetBar.Controls.Line()
        Me.Label48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line3 = New DevComponents.DotNetBar.Controls.Line()
        Me.PerHourLubOilCostTT = New DevComponents.Editors.DoubleInput()
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line()
        Me.Label50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.PerHourServiceCostTT = New DevComponents.Editors.DoubleInput()
        Me.Label54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PerHourTotalAverageOpCostTT = New DevComponents.Editors.DoubleInput()
        Me.PerMonthDieselCosnumptionTT = New DevComponents.Editors.DoubleInput()
        Me.PerMonthDieselCostTT = New DevComponents.Editors.DoubleInput()
        Me.PerMonthLubOilCostTT = New DevComponents.Editors.DoubleInput()
        Me.Label47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PerMonthServiceCostTT = New DevComponents.Editors.DoubleInput()
        Me.PerYearTotalAverageOpCostTT = New DevComponents.Editors.DoubleInput()
        Me.PerMonthTotalAverageOpCostTT = New DevComponents.Editors.DoubleInput()
        Me.PerYearServiceCostTT = New DevComponents.Editors.DoubleInput()
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PerYearLubOilCostTT = New DevComponents.Editors.DoubleInput()
        Me.PerYearDieselCosnumptionTT = New DevComponents.Editors.DoubleInput()
        Me.PerYearDieselCostTT = New DevComponents.Editors.DoubleInput()
        Me.PowerGenerationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.UnitGeneratedPerLtrDieselTT = New DevComponents.Editors.DoubleInput()
        Me.Label39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.UnitGeneratedPerYearTT = New DevComponents.Editors.DoubleInput()
        Me.UnitGeneratedPerHourTT = New DevComponents.Editors.DoubleInput()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.DGSetModelT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EngineModelT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TechnicalDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.GeneralG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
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
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.DGSetCapacitykWeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGSetCapacitykVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FanHpT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlternatorEfficiencyT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceperiodT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AvgConsumrableCostT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SumpcapacityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpFuelConsumptionT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManDayCostT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LubOilCostT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DieselCostT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AverageOperatingLoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AvgOpHoursperyearT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingCostG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatingCostG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OperatingCostG.Panel.SuspendLayout()
        Me.OperatingCostG.SuspendLayout()
        CType(Me.OperatingCostPerUnitTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerHourDieselCosnumptionTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerHourDieselCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerHourLubOilCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerHourServiceCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerHourTotalAverageOpCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerMonthDieselCosnumptionTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerMonthDieselCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerMonthLubOilCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerMonthServiceCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerYearTotalAverageOpCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerMonthTotalAverageOpCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerYearServiceCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerYearLubOilCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerYearDieselCosnumptionTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerYearDieselCostTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerGenerationG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerGenerationG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PowerGenerationG.Panel.SuspendLayout()
        Me.PowerGenerationG.SuspendLayout()
        CType(Me.UnitGeneratedPerLtrDieselTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitGeneratedPerYearTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitGeneratedPerHourTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechnicalDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechnicalDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TechnicalDetailsG.Panel.SuspendLayout()
        Me.TechnicalDetailsG.SuspendLayout()
        CType(Me.GeneralG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneralG.Panel.SuspendLayout()
        Me.GeneralG.SuspendLayout()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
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
        Me.SuspendLayout()
        '
        'EngineMakeT
        '
        Me.EngineMakeT.Border.Class = "TextBoxBorder"
        Me.EngineMakeT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EngineMakeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EngineMakeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EngineMakeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EngineMakeT, True)
        Me.EngineMakeT.Location = New System.Drawing.Point(140, 40)
        Me.EngineMakeT.Name = "EngineMakeT"
        Me.EngineMakeT.PreventEnterBeep = True
        Me.EngineMakeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.EngineMakeT, New DevComponents.DotNetBar.SuperTooltipInfo("Engine Make", "dradaRio", "Message", Nothing, CType(resources.GetObject("EngineMakeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.EngineMakeT.TabIndex = 5
        Me.EngineMakeT.Text = "Cummins"
        Me.EngineMakeT.WatermarkText = "Engine Make"
        '
        'DGsetDutyT
        '
        Me.DGsetDutyT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DGsetDutyT.DisplayMember = "Text"
        Me.DGsetDutyT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DGsetDutyT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DGsetDutyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGsetDutyT.ForeColor = System.Drawing.Color.Blue
        Me.DGsetDutyT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.DGsetDutyT, True)
        Me.DGsetDutyT.ItemHeight = 17
        Me.DGsetDutyT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.DGsetDutyT.Location = New System.Drawing.Point(440, 70)
        Me.DGsetDutyT.Name = "DGsetDutyT"
        Me.DGsetDutyT.Size = New System.Drawing.Size(80, 23)
        Me.DGsetDutyT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.DGsetDutyT, New DevComponents.DotNetBar.SuperTooltipInfo("DG set Duty", "dradaRio", "Message", Nothing, CType(resources.GetObject("DGsetDutyT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.DGsetDutyT.TabIndex = 8
        Me.DGsetDutyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DGsetDutyT.WatermarkText = "DG set Duty"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Prime"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Continuous"
        '
        'DGSetCapacitykWeT
        '
        '
        '
        '
        Me.DGSetCapacitykWeT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGSetCapacitykWeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DGSetCapacitykWeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DGSetCapacitykWeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DGSetCapacitykWeT.DisplayFormat = "###0.##"
        Me.DGSetCapacitykWeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGSetCapacitykWeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DGSetCapacitykWeT, True)
        Me.DGSetCapacitykWeT.Increment = 1.0R
        Me.DGSetCapacitykWeT.Location = New System.Drawing.Point(440, 40)
        Me.DGSetCapacitykWeT.MaxValue = 5000.0R
        Me.DGSetCapacitykWeT.MinValue = 1.0R
        Me.DGSetCapacitykWeT.Name = "DGSetCapacitykWeT"
        Me.DGSetCapacitykWeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DGSetCapacitykWeT, New DevComponents.DotNetBar.SuperTooltipInfo("DG Set Capacity (kWe)", "dradaRio", "Range : 1 kWe To  5000 kWe", Nothing, CType(resources.GetObject("DGSetCapacitykWeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.DGSetCapacitykWeT.TabIndex = 6
        Me.DGSetCapacitykWeT.Value = 400.0R
        Me.DGSetCapacitykWeT.WatermarkText = "DG Set Capacity(kWe)"
        '
        'DGSetCapacitykVAT
        '
        '
        '
        '
        Me.DGSetCapacitykVAT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGSetCapacitykVAT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DGSetCapacitykVAT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DGSetCapacitykVAT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DGSetCapacitykVAT.DisplayFormat = "###0.##"
        Me.DGSetCapacitykVAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGSetCapacitykVAT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DGSetCapacitykVAT, True)
        Me.DGSetCapacitykVAT.Increment = 1.0R
        Me.DGSetCapacitykVAT.Location = New System.Drawing.Point(440, 10)
        Me.DGSetCapacitykVAT.MaxValue = 5000.0R
        Me.DGSetCapacitykVAT.MinValue = 1.0R
        Me.DGSetCapacitykVAT.Name = "DGSetCapacitykVAT"
        Me.DGSetCapacitykVAT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DGSetCapacitykVAT, New DevComponents.DotNetBar.SuperTooltipInfo("DG Set Capacity (kVA)", "dradaRio", "Range : 1  kVA To 5000 kVA", Nothing, CType(resources.GetObject("DGSetCapacitykVAT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.DGSetCapacitykVAT.TabIndex = 4
        Me.DGSetCapacitykVAT.Value = 500.0R
        Me.DGSetCapacitykVAT.WatermarkText = "DG Set Capacity(kVA)"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(280, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 292
        Me.Label6.Values.Text = "DG set Duty"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 289
        Me.Label11.Values.Text = "Engine Make"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(280, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(98, 18)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 271
        Me.Label32.Values.Text = "DG Set Capacity"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(280, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 258
        Me.Label5.Values.Text = "DG Set Capacity"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 254
        Me.Label3.Values.Text = "Engine Model"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 252
        Me.Label2.Values.Text = "DG Set Model"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(520, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 409
        Me.Label34.Values.Text = "HP"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(220, 70)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(23, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 408
        Me.Label33.Values.Text = "%"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(350, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 407
        Me.Label31.Values.Text = "Hrs"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(520, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 33)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 406
        Me.Label30.Values.Text = "Rs/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Service"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(520, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(25, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 405
        Me.Label29.Values.Text = "Ltr"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(220, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 33)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 403
        Me.Label27.Values.Text = "Grms/BHP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/Hr"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(220, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 33)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 401
        Me.Label25.Values.Text = "Rs/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ManDay"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(220, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 400
        Me.Label24.Values.Text = "Rs/Ltr"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(520, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 18)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 399
        Me.Label23.Values.Text = "Rs"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(220, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 398
        Me.Label22.Values.Text = "%"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(520, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 397
        Me.Label21.Values.Text = "Hrs"
        '
        'FanHpT
        '
        '
        '
        '
        Me.FanHpT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FanHpT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FanHpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FanHpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FanHpT.DisplayFormat = "#0.##"
        Me.FanHpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FanHpT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FanHpT, True)
        Me.FanHpT.Increment = 1.0R
        Me.FanHpT.Location = New System.Drawing.Point(440, 70)
        Me.FanHpT.MaxValue = 50.0R
        Me.FanHpT.MinValue = 1.0R
        Me.FanHpT.Name = "FanHpT"
        Me.FanHpT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FanHpT, New DevComponents.DotNetBar.SuperTooltipInfo("Fan HP (Radiator Type Only)", "dradaRio", "Range : 1 HP To 50 HP", Nothing, CType(resources.GetObject("FanHpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.FanHpT.TabIndex = 22
        Me.FanHpT.Value = 10.0R
        Me.FanHpT.WatermarkText = "Fan HP(Radiator Type Only)"
        '
        'AlternatorEfficiencyT
        '
        '
        '
        '
        Me.AlternatorEfficiencyT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AlternatorEfficiencyT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AlternatorEfficiencyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AlternatorEfficiencyT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AlternatorEfficiencyT.DisplayFormat = "#0.##"
        Me.AlternatorEfficiencyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlternatorEfficiencyT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AlternatorEfficiencyT, True)
        Me.AlternatorEfficiencyT.Increment = 1.0R
        Me.AlternatorEfficiencyT.Location = New System.Drawing.Point(140, 70)
        Me.AlternatorEfficiencyT.MaxValue = 99.0R
        Me.AlternatorEfficiencyT.MinValue = 0.1R
        Me.AlternatorEfficiencyT.Name = "AlternatorEfficiencyT"
        Me.AlternatorEfficiencyT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AlternatorEfficiencyT, New DevComponents.DotNetBar.SuperTooltipInfo("Alternator Efficiency", "dradaRio", "Range : 0.1 % To 99 %", Nothing, CType(resources.GetObject("AlternatorEfficiencyT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.AlternatorEfficiencyT.TabIndex = 20
        Me.AlternatorEfficiencyT.Value = 95.0R
        Me.AlternatorEfficiencyT.WatermarkText = "Alternator Efficiency"
        '
        'ServiceperiodT
        '
        '
        '
        '
        Me.ServiceperiodT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ServiceperiodT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ServiceperiodT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ServiceperiodT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ServiceperiodT.DisplayFormat = "###0.##"
        Me.ServiceperiodT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceperiodT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ServiceperiodT, True)
        Me.ServiceperiodT.Increment = 1.0R
        Me.ServiceperiodT.Location = New System.Drawing.Point(270, 10)
        Me.ServiceperiodT.MaxValue = 8760.0R
        Me.ServiceperiodT.MinValue = 1.0R
        Me.ServiceperiodT.Name = "ServiceperiodT"
        Me.ServiceperiodT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ServiceperiodT, New DevComponents.DotNetBar.SuperTooltipInfo("Service Period (Every)", "dradaRio", "Range : 1 Hrs. To 8760 Hrs.", Nothing, CType(resources.GetObject("ServiceperiodT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.ServiceperiodT.TabIndex = 18
        Me.ServiceperiodT.Value = 500.0R
        Me.ServiceperiodT.WatermarkText = "Service Period(Every)"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(130, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(131, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 392
        Me.Label19.Values.Text = "Service Period (Every)"
        '
        'AvgConsumrableCostT
        '
        '
        '
        '
        Me.AvgConsumrableCostT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AvgConsumrableCostT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AvgConsumrableCostT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AvgConsumrableCostT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AvgConsumrableCostT.DisplayFormat = "#####0.##"
        Me.AvgConsumrableCostT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgConsumrableCostT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AvgConsumrableCostT, True)
        Me.AvgConsumrableCostT.Increment = 1.0R
        Me.AvgConsumrableCostT.Location = New System.Drawing.Point(440, 70)
        Me.AvgConsumrableCostT.MaxValue = 100000.0R
        Me.AvgConsumrableCostT.MinValue = 1.0R
        Me.AvgConsumrableCostT.Name = "AvgConsumrableCostT"
        Me.AvgConsumrableCostT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AvgConsumrableCostT, New DevComponents.DotNetBar.SuperTooltipInfo("Average Cosumerable Cost", "dradaRio", "Range : 1 Rs./Ser. To 100000 Rs./Ser.", Nothing, CType(resources.GetObject("AvgConsumrableCostT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.AvgConsumrableCostT.TabIndex = 16
        Me.AvgConsumrableCostT.Value = 2000.0R
        Me.AvgConsumrableCostT.WatermarkText = "Average Cosumerable Cost"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(280, 70)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(156, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 390
        Me.Label18.Values.Text = "Average Cosummable Cost"
        '
        'SumpcapacityT
        '
        '
        '
        '
        Me.SumpcapacityT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SumpcapacityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SumpcapacityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SumpcapacityT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SumpcapacityT.DisplayFormat = "##0.##"
        Me.SumpcapacityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumpcapacityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SumpcapacityT, True)
        Me.SumpcapacityT.Increment = 1.0R
        Me.SumpcapacityT.Location = New System.Drawing.Point(440, 40)
        Me.SumpcapacityT.MaxValue = 1000.0R
        Me.SumpcapacityT.MinValue = 1.0R
        Me.SumpcapacityT.Name = "SumpcapacityT"
        Me.SumpcapacityT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SumpcapacityT, New DevComponents.DotNetBar.SuperTooltipInfo("Sump Capacity", "dradaRio", "Range : 1 Ltr. To 1000 Ltr.", Nothing, CType(resources.GetObject("SumpcapacityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SumpcapacityT.TabIndex = 14
        Me.SumpcapacityT.Value = 50.0R
        Me.SumpcapacityT.WatermarkText = "Sump Capacity"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(280, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(147, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 388
        Me.Label17.Values.Text = "Sump Capacity (Lub. Oil)"
        '
        'SpFuelConsumptionT
        '
        '
        '
        '
        Me.SpFuelConsumptionT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SpFuelConsumptionT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SpFuelConsumptionT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SpFuelConsumptionT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpFuelConsumptionT.DisplayFormat = "##0.##"
        Me.SpFuelConsumptionT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpFuelConsumptionT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SpFuelConsumptionT, True)
        Me.SpFuelConsumptionT.Increment = 1.0R
        Me.SpFuelConsumptionT.Location = New System.Drawing.Point(140, 10)
        Me.SpFuelConsumptionT.MaxValue = 500.0R
        Me.SpFuelConsumptionT.MinValue = 0.1R
        Me.SpFuelConsumptionT.Name = "SpFuelConsumptionT"
        Me.SpFuelConsumptionT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SpFuelConsumptionT, New DevComponents.DotNetBar.SuperTooltipInfo("Sp. Fuel Consumption For Load Factor", "dradaRio", "Range : 0.1 Grms/BHP/Hrs. To 500 Grms/BHP/Hrs.", Nothing, CType(resources.GetObject("SpFuelConsumptionT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SpFuelConsumptionT.TabIndex = 10
        Me.SpFuelConsumptionT.Value = 150.0R
        Me.SpFuelConsumptionT.WatermarkText = "Sp. Fuel Consumption For Load Factor"
        '
        'ManDayCostT
        '
        '
        '
        '
        Me.ManDayCostT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ManDayCostT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ManDayCostT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ManDayCostT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ManDayCostT.DisplayFormat = "####0.##"
        Me.ManDayCostT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManDayCostT.ForeColor = System.Drawing.Color.Blue
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
