Partial Class eDTransformerLossCapitalisationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDTransformerLossCapitalisationF))
        Me.ExpectedLifeT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TransformerRatingT = New DevComponents.Editors.DoubleInput()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadDataGT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.TrIDGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IronLossGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CuLossGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuxLossGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuotedPriceGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CapCostGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoadDetailsCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddLoadTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.InserLoadTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeLoadTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteLoadTSB = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.OperatingHourPerYearT = New DevComponents.Editors.DoubleInput()
        Me.RateofinterestT = New DevComponents.Editors.DoubleInput()
        Me.UnitRateT = New DevComponents.Editors.DoubleInput()
        Me.LoadFactorT = New DevComponents.Editors.DoubleInput()
        Me.CapCostCuLossT = New DevComponents.Editors.DoubleInput()
        Me.CapCostIronLossT = New DevComponents.Editors.DoubleInput()
        Me.CapCostAUXLossT = New DevComponents.Editors.DoubleInput()
        Me.TransformerIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.QuotedPriceT = New DevComponents.Editors.DoubleInput()
        Me.AUXLossT = New DevComponents.Editors.DoubleInput()
        Me.IronLossT = New DevComponents.Editors.DoubleInput()
        Me.CuLossT = New DevComponents.Editors.DoubleInput()
        Me.Factor2T = New DevComponents.Editors.DoubleInput()
        Me.Factor1T = New DevComponents.Editors.DoubleInput()
        Me.AlfT = New DevComponents.Editors.DoubleInput()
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
        Me.LoadDetailsAndSequenceHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertDataBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteBS = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.LoadDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AddLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InsertLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ChangeLoadB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.TRDataGrid = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        CType(Me.ExpectedLifeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransformerRatingT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadDataGT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoadDetailsCM.SuspendLayout()
        CType(Me.OperatingHourPerYearT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateofinterestT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitRateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapCostCuLossT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapCostIronLossT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapCostAUXLossT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuotedPriceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUXLossT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IronLossT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CuLossT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Factor2T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Factor1T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlfT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadDetailsAndSequenceHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadDetailsAndSequenceHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoadDetailsAndSequenceHG.Panel.SuspendLayout()
        Me.LoadDetailsAndSequenceHG.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.LoadDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoadDetailsG.Panel.SuspendLayout()
        Me.LoadDetailsG.SuspendLayout()
        CType(Me.TRDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ExpectedLifeT
        Me.ExpectedLifeT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.ExpectedLifeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ExpectedLifeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ExpectedLifeT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ExpectedLifeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ExpectedLifeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExpectedLifeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ExpectedLifeT.DisplayFormat = "#0"
        Me.ExpectedLifeT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.ExpectedLifeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpectedLifeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ExpectedLifeT, True)
        Me.ExpectedLifeT.Increment = 0.001R
        Me.ExpectedLifeT.Location = New System.Drawing.Point(180, 70)
        Me.ExpectedLifeT.MaxValue = 99.0R
        Me.ExpectedLifeT.MinValue = 1.0R
        Me.ExpectedLifeT.Name = "ExpectedLifeT"
        Me.ExpectedLifeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ExpectedLifeT, New DevComponents.DotNetBar.SuperTooltipInfo("Humidity", "dradaRio", "Range : 1 % To 99%", Nothing, CType(resources.GetObject("ExpectedLifeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ExpectedLifeT.TabIndex = 7
        Me.ExpectedLifeT.Value = 25.0R
        Me.ExpectedLifeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpectedLifeT.WatermarkText = "Humidity"
        'Label12
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(169, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 363
        Me.Label12.Values.Text = "Expected Life of Transformer"
        'TransformerRatingT
        Me.TransformerRatingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TransformerRatingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TransformerRatingT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TransformerRatingT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TransformerRatingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TransformerRatingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TransformerRatingT.DisplayFormat = "#####0.##"
        Me.TransformerRatingT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.TransformerRatingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransformerRatingT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TransformerRatingT, True)
        Me.TransformerRatingT.Increment = 0.001R
        Me.TransformerRatingT.Location = New System.Drawing.Point(180, 10)
        Me.TransformerRatingT.MaxValue = 100000.0R
        Me.TransformerRatingT.MinValue = 1.0R
        Me.TransformerRatingT.Name = "TransformerRatingT"
        Me.TransformerRatingT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TransformerRatingT, New DevComponents.DotNetBar.SuperTooltipInfo("Coupling Efficiency(%)", "dradaRio", "Range : 1 % To 99 %", Nothing, CType(resources.GetObject("TransformerRatingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.TransformerRatingT.TabIndex = 3
        Me.TransformerRatingT.Value = 1250.0R
        Me.TransformerRatingT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransformerRatingT.WatermarkText = "Coupling Efficiency(%)"
        'Label9
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 264
        Me.Label9.Values.Text = "Transformer Rating"
        'LoadDataGT
        Me.LoadDataGT.AllowUserToAddRows = False
        Me.LoadDataGT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LoadDataGT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.LoadDataGT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LoadDataGT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TrIDGT, Me.IronLossGT, Me.CuLossGT, Me.AuxLossGT, Me.QuotedPriceGT, Me.CapCostGT})
        Me.LoadDataGT.ContextMenuStrip = Me.LoadDetailsCM
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LoadDataGT.DefaultCellStyle = DataGridViewCellStyle18
        Me.LoadDataGT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadDataGT.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.LoadDataGT.EnableHeadersVisualStyles = False
        Me.LoadDataGT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.LoadDataGT.Location = New System.Drawing.Point(0, 0)
        Me.LoadDataGT.Name = "LoadDataGT"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LoadDataGT.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.LoadDataGT.RowHeadersWidth = 30
        Me.LoadDataGT.RowTemplate.ErrorText = "No Data"
        Me.LoadDataGT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LoadDataGT.Size = New System.Drawing.Size(578, 241)
        Me.LoadDataGT.TabIndex = 0
        'TrIDGT
        Me.TrIDGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TrIDGT.DefaultCellStyle = DataGridViewCellStyle20
        Me.TrIDGT.HeaderText = "Transformer ID"
        Me.TrIDGT.MinimumWidth = 22
        Me.TrIDGT.Name = "TrIDGT"
        Me.TrIDGT.ReadOnly = True
        Me.TrIDGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TrIDGT.ToolTipText = "Transformer ID"
        Me.TrIDGT.Width = 90
        'IronLossGT
        Me.IronLossGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "######0.###"
        Me.IronLossGT.DefaultCellStyle = DataGridViewCellStyle21
        Me.IronLossGT.HeaderText = "Iron Loss (kW)"
        Me.IronLossGT.MinimumWidth = 22
        Me.IronLossGT.Name = "IronLossGT"
        Me.IronLossGT.ReadOnly = True
        Me.IronLossGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.IronLossGT.ToolTipText = "Iron Loss (kW)"
        Me.IronLossGT.Width = 90
        'CuLossGT
        Me.CuLossGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "######0.###"
        Me.CuLossGT.DefaultCellStyle = DataGridViewCellStyle22
        Me.CuLossGT.HeaderText = "Cu Loss (kW)"
        Me.CuLossGT.MinimumWidth = 22
        Me.CuLossGT.Name = "CuLossGT"
        Me.CuLossGT.ReadOnly = True
        Me.CuLossGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.CuLossGT.ToolTipText = "Cu Loss (kW)"
        Me.CuLossGT.Width = 90
        'AuxLossGT
        Me.AuxLossGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Format = "######0.###"
        Me.AuxLossGT.DefaultCellStyle = DataGridViewCellStyle23
        Me.AuxLossGT.HeaderText = "Aux. Loss (kW)"
        Me.AuxLossGT.MinimumWidth = 22
        Me.AuxLossGT.Name = "AuxLossGT"
        Me.AuxLossGT.ReadOnly = True
        Me.AuxLossGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.AuxLossGT.ToolTipText = "Aux. Loss (kW)"
        Me.AuxLossGT.Width = 90
        'QuotedPriceGT
        Me.QuotedPriceGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Format = "######0.###"
        Me.QuotedPriceGT.DefaultCellStyle = DataGridViewCellStyle24
        Me.QuotedPriceGT.HeaderText = "Quoted Price (Rs.)"
        Me.QuotedPriceGT.Name = "QuotedPriceGT"
        Me.QuotedPriceGT.ToolTipText = "Quoted Price (Rs.)"
        Me.QuotedPriceGT.Width = 90
        'CapCostGT
        Me.CapCostGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Format = "#####0.###"
        DataGridViewCellStyle25.NullValue = ""
        Me.CapCostGT.DefaultCellStyle = DataGridViewCellStyle25
        Me.CapCostGT.HeaderText = "Capitalised Cost (Rs.)"
        Me.CapCostGT.Name = "CapCostGT"
        Me.CapCostGT.ReadOnly = True
        Me.CapCostGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CapCostGT.ToolTipText = "Capitalised Cost (Rs.)"
        'LoadDetailsCM
        Me.LoadDetailsCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LoadDetailsCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddLoadTSB, Me.InserLoadTSB, Me.ChangeLoadTSB, Me.DeleteLoadTSB})
        Me.LoadDetailsCM.Name = "LoadDetailsCM"
        Me.LoadDetailsCM.Size = New System.Drawing.Size(116, 92)
        'AddLoadTSB
        Me.AddLoadTSB.Image = CType(resources.GetObject("AddLoadTSB.Image"), System.Drawing.Image)
        Me.AddLoadTSB.Name = "AddLoadTSB"
        Me.AddLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.AddLoadTSB.Text = "Add"
        'InserLoadTSB
        Me.InserLoadTSB.Image = CType(resources.GetObject("InserLoadTSB.Image"), System.Drawing.Image)
        Me.InserLoadTSB.Name = "InserLoadTSB"
        Me.InserLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.InserLoadTSB.Text = "Insert"
        'ChangeLoadTSB
        Me.ChangeLoadTSB.Image = CType(resources.GetObject("ChangeLoadTSB.Image"), System.Drawing.Image)
        Me.ChangeLoadTSB.Name = "ChangeLoadTSB"
        Me.ChangeLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.ChangeLoadTSB.Text = "Change"
        'DeleteLoadTSB
        Me.DeleteLoadTSB.Image = CType(resources.GetObject("DeleteLoadTSB.Image"), System.Drawing.Image)
        Me.DeleteLoadTSB.Name = "DeleteLoadTSB"
        Me.DeleteLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.DeleteLoadTSB.Text = "Delete"
        'eDHighlighter
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
        'OperatingHourPerYearT
        Me.OperatingHourPerYearT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OperatingHourPerYearT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OperatingHourPerYearT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OperatingHourPerYearT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OperatingHourPerYearT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatingHourPerYearT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OperatingHourPerYearT.DisplayFormat = "###0"
        Me.OperatingHourPerYearT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.OperatingHourPerYearT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingHourPerYearT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OperatingHourPerYearT, True)
        Me.OperatingHourPerYearT.Increment = 1.0R
        Me.OperatingHourPerYearT.Location = New System.Drawing.Point(180, 40)
        Me.OperatingHourPerYearT.MaxValue = 8760.0R
        Me.OperatingHourPerYearT.MinValue = 1.0R
        Me.OperatingHourPerYearT.Name = "OperatingHourPerYearT"
        Me.OperatingHourPerYearT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OperatingHourPerYearT, New DevComponents.DotNetBar.SuperTooltipInfo("Fan HP", "dradaRio", "Message", Nothing, CType(resources.GetObject("OperatingHourPerYearT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.OperatingHourPerYearT.TabIndex = 5
        Me.OperatingHourPerYearT.Value = 8400.0R
        Me.OperatingHourPerYearT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OperatingHourPerYearT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingHourPerYearT.WatermarkText = "Fan HP"
        'RateofinterestT
        Me.RateofinterestT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RateofinterestT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RateofinterestT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RateofinterestT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RateofinterestT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RateofinterestT.DisplayFormat = "##0.##"
        Me.RateofinterestT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.RateofinterestT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateofinterestT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RateofinterestT, True)
        Me.RateofinterestT.Increment = 0.001R
        Me.RateofinterestT.Location = New System.Drawing.Point(440, 40)
        Me.RateofinterestT.MaxValue = 999.0R
        Me.RateofinterestT.MinValue = 1.0R
        Me.RateofinterestT.Name = "RateofinterestT"
        Me.RateofinterestT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RateofinterestT, New DevComponents.DotNetBar.SuperTooltipInfo("Fan HP", "dradaRio", "Message", Nothing, CType(resources.GetObject("RateofinterestT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.RateofinterestT.TabIndex = 6
        Me.RateofinterestT.Value = 12.0R
        Me.RateofinterestT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RateofinterestT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateofinterestT.WatermarkText = "Fan HP"
        'UnitRateT
        Me.UnitRateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.UnitRateT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.UnitRateT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitRateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitRateT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitRateT.DisplayFormat = "#0.##"
        Me.UnitRateT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.UnitRateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitRateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.UnitRateT, True)
        Me.UnitRateT.Increment = 0.001R
        Me.UnitRateT.Location = New System.Drawing.Point(440, 10)
        Me.UnitRateT.MaxValue = 99.99R
        Me.UnitRateT.MinValue = 0.01R
        Me.UnitRateT.Name = "UnitRateT"
        Me.UnitRateT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.UnitRateT, New DevComponents.DotNetBar.SuperTooltipInfo("Coupling Efficiency(%)", "dradaRio", "Range : 1 % To 99 %", Nothing, CType(resources.GetObject("UnitRateT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.UnitRateT.TabIndex = 4
        Me.UnitRateT.Value = 5.75R
        Me.UnitRateT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitRateT.WatermarkText = "Coupling Efficiency(%)"
        'LoadFactorT
        Me.LoadFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadFactorT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LoadFactorT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadFactorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LoadFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadFactorT.DisplayFormat = "#0.##"
        Me.LoadFactorT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.LoadFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LoadFactorT, True)
        Me.LoadFactorT.Increment = 0.001R
        Me.LoadFactorT.Location = New System.Drawing.Point(440, 70)
        Me.LoadFactorT.MaxValue = 99.99R
        Me.LoadFactorT.MinValue = 1.0R
        Me.LoadFactorT.Name = "LoadFactorT"
        Me.LoadFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LoadFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Humidity", "dradaRio", "Range : 1 % To 99%", Nothing, CType(resources.GetObject("LoadFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.LoadFactorT.TabIndex = 8
        Me.LoadFactorT.Value = 50.0R
        Me.LoadFactorT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorT.WatermarkText = "Humidity"
        'CapCostCuLossT
        Me.CapCostCuLossT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapCostCuLossT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapCostCuLossT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CapCostCuLossT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CapCostCuLossT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CapCostCuLossT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapCostCuLossT.DisplayFormat = "######0.##"
        Me.CapCostCuLossT.Enabled = False
        Me.CapCostCuLossT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.CapCostCuLossT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapCostCuLossT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CapCostCuLossT, True)
        Me.CapCostCuLossT.Increment = 0.001R
        Me.CapCostCuLossT.Location = New System.Drawing.Point(270, 140)
        Me.CapCostCuLossT.MaxValue = 9999999.0R
        Me.CapCostCuLossT.MinValue = 1.0R
        Me.CapCostCuLossT.Name = "CapCostCuLossT"
        Me.CapCostCuLossT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CapCostCuLossT, New DevComponents.DotNetBar.SuperTooltipInfo("Fan HP", "dradaRio", "Message", Nothing, CType(resources.GetObject("CapCostCuLossT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.CapCostCuLossT.TabIndex = 647
        Me.CapCostCuLossT.Value = 1.0R
        Me.CapCostCuLossT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CapCostCuLossT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapCostCuLossT.WatermarkText = "Fan HP"
        'CapCostIronLossT
        Me.CapCostIronLossT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapCostIronLossT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapCostIronLossT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CapCostIronLossT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CapCostIronLossT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CapCostIronLossT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapCostIronLossT.DisplayFormat = "######0.##"
        Me.CapCostIronLossT.Enabled = False
        Me.CapCostIronLossT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.CapCostIronLossT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapCostIronLossT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CapCostIronLossT, True)
        Me.CapCostIronLossT.Increment = 0.001R
        Me.CapCostIronLossT.Location = New System.Drawing.Point(270, 110)
        Me.CapCostIronLossT.MaxValue = 9999999.0R
        Me.CapCostIronLossT.MinValue = 1.0R
        Me.CapCostIronLossT.Name = "CapCostIronLossT"
        Me.CapCostIronLossT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CapCostIronLossT, New DevComponents.DotNetBar.SuperTooltipInfo("Coupling Efficiency(%)", "dradaRio", "Range : 1 % To 99 %", Nothing, CType(resources.GetObject("CapCostIronLossT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.CapCostIronLossT.TabIndex = 643
        Me.CapCostIronLossT.Value = 1.0R
        Me.CapCostIronLossT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapCostIronLossT.WatermarkText = "Coupling Efficiency(%)"
        'CapCostAUXLossT
        Me.CapCostAUXLossT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.CapCostAUXLossT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapCostAUXLossT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapCostAUXLossT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CapCostAUXLossT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CapCostAUXLossT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CapCostAUXLossT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapCostAUXLossT.DisplayFormat = "######0.##"
        Me.CapCostAUXLossT.Enabled = False
        Me.CapCostAUXLossT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.CapCostAUXLossT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapCostAUXLossT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CapCostAUXLossT, True)
        Me.CapCostAUXLossT.Increment = 0.001R
        Me.CapCostAUXLossT.Location = New System.Drawing.Point(270, 170)
        Me.CapCostAUXLossT.MaxValue = 9999999.0R
        Me.CapCostAUXLossT.MinValue = 1.0R
        Me.CapCostAUXLossT.Name = "CapCostAUXLossT"
        Me.CapCostAUXLossT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CapCostAUXLossT, New DevComponents.DotNetBar.SuperTooltipInfo("Humidity", "dradaRio", "Range : 1 % To 99%", Nothing, CType(resources.GetObject("CapCostAUXLossT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.CapCostAUXLossT.TabIndex = 645
        Me.CapCostAUXLossT.Value = 1.0R
        Me.CapCostAUXLossT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapCostAUXLossT.WatermarkText = "Humidity"
        'TransformerIDT
        Me.TransformerIDT.Border.Class = "TextBoxBorder"
        Me.TransformerIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TransformerIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransformerIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TransformerIDT, True)
        Me.TransformerIDT.Location = New System.Drawing.Point(110, 10)
        Me.TransformerIDT.Name = "TransformerIDT"
        Me.TransformerIDT.PreventEnterBeep = True
        Me.TransformerIDT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TransformerIDT, New DevComponents.DotNetBar.SuperTooltipInfo("Load Name", "dradaRio", "Message", Nothing, CType(resources.GetObject("TransformerIDT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.TransformerIDT.TabIndex = 9
        Me.TransformerIDT.Text = "TR1"
        Me.TransformerIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TransformerIDT.WatermarkText = "Transformer ID"
        'QuotedPriceT
        Me.QuotedPriceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.QuotedPriceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QuotedPriceT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.QuotedPriceT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QuotedPriceT.DisplayFormat = "#######0.##"
        Me.QuotedPriceT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.QuotedPriceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuotedPriceT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.QuotedPriceT, True)
        Me.QuotedPriceT.Increment = 0.001R
        Me.QuotedPriceT.Location = New System.Drawing.Point(300, 40)
        Me.QuotedPriceT.MaxValue = 50000000.0R
        Me.QuotedPriceT.MinValue = 0.0R
        Me.QuotedPriceT.Name = "QuotedPriceT"
        Me.QuotedPriceT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.QuotedPriceT, New DevComponents.DotNetBar.SuperTooltipInfo("Run PF", "dradaRio", "Range : 0 To 0.99", Nothing, CType(resources.GetObject("QuotedPriceT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.QuotedPriceT.TabIndex = 13
        Me.QuotedPriceT.Value = 100000.0R
        Me.QuotedPriceT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuotedPriceT.WatermarkText = "Quoted Price"
        'AUXLossT
        Me.AUXLossT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AUXLossT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AUXLossT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AUXLossT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AUXLossT.DisplayFormat = "#######0.##"
        Me.AUXLossT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.AUXLossT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXLossT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AUXLossT, True)
        Me.AUXLossT.Increment = 0.001R
        Me.AUXLossT.Location = New System.Drawing.Point(110, 40)
        Me.AUXLossT.MaxValue = 100000.0R
        Me.AUXLossT.MinValue = 0.0R
        Me.AUXLossT.Name = "AUXLossT"
        Me.AUXLossT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AUXLossT, New DevComponents.DotNetBar.SuperTooltipInfo("Run PF", "dradaRio", "Range : 0 To 0.99", Nothing, CType(resources.GetObject("AUXLossT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.AUXLossT.TabIndex = 12
        Me.AUXLossT.Value = 1.0R
        Me.AUXLossT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUXLossT.WatermarkText = "Quoted Price"
        'IronLossT
        Me.IronLossT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IronLossT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IronLossT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IronLossT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IronLossT.DisplayFormat = "#######0.##"
        Me.IronLossT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.IronLossT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IronLossT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.IronLossT, True)
        Me.IronLossT.Increment = 0.001R
        Me.IronLossT.Location = New System.Drawing.Point(300, 10)
        Me.IronLossT.MaxValue = 100000.0R
        Me.IronLossT.MinValue = 0.0R
        Me.IronLossT.Name = "IronLossT"
        Me.IronLossT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.IronLossT, New DevComponents.DotNetBar.SuperTooltipInfo("Run PF", "dradaRio", "Range : 0 To 0.99", Nothing, CType(resources.GetObject("IronLossT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.IronLossT.TabIndex = 10
        Me.IronLossT.Value = 1.0R
        Me.IronLossT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IronLossT.WatermarkText = "Quoted Price"
        'CuLossT
        Me.CuLossT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CuLossT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CuLossT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CuLossT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CuLossT.DisplayFormat = "#######0.##"
        Me.CuLossT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.CuLossT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CuLossT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CuLossT, True)
        Me.CuLossT.Increment = 0.001R
        Me.CuLossT.Location = New System.Drawing.Point(470, 10)
        Me.CuLossT.MaxValue = 500000.0R
        Me.CuLossT.MinValue = 0.0R
        Me.CuLossT.Name = "CuLossT"
        Me.CuLossT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CuLossT, New DevComponents.DotNetBar.SuperTooltipInfo("Run PF", "dradaRio", "Range : 0 To 0.99", Nothing, CType(resources.GetObject("CuLossT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.CuLossT.TabIndex = 11
        Me.CuLossT.Value = 5.0R
        Me.CuLossT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CuLossT.WatermarkText = "Quoted Price"
        'Factor2T
        Me.Factor2T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Factor2T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Factor2T.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Factor2T.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Factor2T.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Factor2T.DisabledForeColor = System.Drawing.Color.Blue
        Me.Factor2T.DisplayFormat = "######0.##"
        Me.Factor2T.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.Factor2T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Factor2T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.Factor2T, True)
        Me.Factor2T.Increment = 0.001R
        Me.Factor2T.Location = New System.Drawing.Point(410, 140)
        Me.Factor2T.MaxValue = 9999999.0R
        Me.Factor2T.MinValue = 0.0001R
        Me.Factor2T.Name = "Factor2T"
        Me.Factor2T.Size = New System.Drawing.Size(50, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.Factor2T, New DevComponents.DotNetBar.SuperTooltipInfo("Fan HP", "dradaRio", "Message", Nothing, CType(resources.GetObject("Factor2T.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.Factor2T.TabIndex = 655
        Me.Factor2T.Value = 1.0R
        Me.Factor2T.Visible = False
        Me.Factor2T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.Factor2T.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Factor2T.WatermarkText = "Fan HP"
        'Factor1T
        Me.Factor1T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Factor1T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Factor1T.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Factor1T.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Factor1T.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Factor1T.DisabledForeColor = System.Drawing.Color.Blue
        Me.Factor1T.DisplayFormat = "######0.##"
        Me.Factor1T.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.Factor1T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Factor1T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.Factor1T, True)
        Me.Factor1T.Increment = 0.001R
        Me.Factor1T.Location = New System.Drawing.Point(410, 110)
        Me.Factor1T.MaxValue = 9999999.0R
        Me.Factor1T.MinValue = 0.0001R
        Me.Factor1T.Name = "Factor1T"
        Me.Factor1T.Size = New System.Drawing.Size(50, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.Factor1T, New DevComponents.DotNetBar.SuperTooltipInfo("Coupling Efficiency(%)", "dradaRio", "Range : 1 % To 99 %", Nothing, CType(resources.GetObject("Factor1T.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.Factor1T.TabIndex = 653
        Me.Factor1T.Value = 1.0R
        Me.Factor1T.Visible = False
        Me.Factor1T.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Factor1T.WatermarkText = "Coupling Efficiency(%)"
        'AlfT
        Me.AlfT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.AlfT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AlfT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AlfT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AlfT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AlfT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AlfT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AlfT.DisplayFormat = "######0.##"
        Me.AlfT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.AlfT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlfT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AlfT, True)
        Me.AlfT.Increment = 0.001R
        Me.AlfT.Location = New System.Drawing.Point(410, 170)
        Me.AlfT.MaxValue = 9999999.0R
        Me.AlfT.MinValue = 0.0001R
        Me.AlfT.Name = "AlfT"
        Me.AlfT.Size = New System.Drawing.Size(50, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AlfT, New DevComponents.DotNetBar.SuperTooltipInfo("Humidity", "dradaRio", "Range : 1 % To 99%", Nothing, CType(resources.GetObject("AlfT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.AlfT.TabIndex = 654
        Me.AlfT.Value = 1.0R
        Me.AlfT.Visible = False
        Me.AlfT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlfT.WatermarkText = "Humidity"
        'EquipmentIDT
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(470, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        'RemarksT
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
        Me.RemarksT.Size = New System.Drawing.Size(470, 100)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        'DesignIDT
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(470, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        'RevisionDateT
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
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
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
        'RevisionNoT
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
        'eDRevisionR0
        Me.eDRevisionR0.Text = "R0"
        'eDRevisionR1
        Me.eDRevisionR1.Text = "R1"
        'eDRevisionR2
        Me.eDRevisionR2.Text = "R2"
        'eDRevisionR3
        Me.eDRevisionR3.Text = "R3"
        'eDRevisionR4
        Me.eDRevisionR4.Text = "R4"
        'eDRevisionR5
        Me.eDRevisionR5.Text = "R5"
        'eDRevisionR6
        Me.eDRevisionR6.Text = "R6"
        'eDRevisionR7
        Me.eDRevisionR7.Text = "R7"
        'eDRevisionR8
        Me.eDRevisionR8.Text = "R8"
        'eDRevisionR9
        Me.eDRevisionR9.Text = "R9"
        'eDRevisionR10
        Me.eDRevisionR10.Text = "R10"
        'SavedDataGridT
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle27
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(578, 473)
        Me.SavedDataGridT.TabIndex = 2
        'ProjectName
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DesignID
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'RevisionNo
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'RevisionDate
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'LoadDetailsAndSequenceHG
        Me.LoadDetailsAndSequenceHG.AllowButtonSpecToolTips = True
        Me.LoadDetailsAndSequenceHG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddDataBS, Me.InsertDataBS, Me.ChangeBS, Me.DeleteBS})
        Me.LoadDetailsAndSequenceHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.LoadDetailsAndSequenceHG.HeaderVisibleSecondary = False
        Me.LoadDetailsAndSequenceHG.Location = New System.Drawing.Point(10, 240)
        Me.LoadDetailsAndSequenceHG.Name = "LoadDetailsAndSequenceHG"
        'LoadDetailsAndSequenceHG.Panel
        Me.LoadDetailsAndSequenceHG.Panel.Controls.Add(Me.KryptonLabel13)
        Me.LoadDetailsAndSequenceHG.Panel.Controls.Add(Me.LoadDataGT)
        Me.LoadDetailsAndSequenceHG.Size = New System.Drawing.Size(580, 270)
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.LoadDetailsAndSequenceHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDetailsAndSequenceHG.TabIndex = 2
        Me.LoadDetailsAndSequenceHG.Tag = ""
        Me.LoadDetailsAndSequenceHG.ValuesPrimary.Heading = "Load Details And Sequence"
        Me.LoadDetailsAndSequenceHG.ValuesPrimary.Image = Nothing
        Me.LoadDetailsAndSequenceHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        'AddDataBS
        Me.AddDataBS.Image = CType(resources.GetObject("AddDataBS.Image"), System.Drawing.Image)
        Me.AddDataBS.Text = "Add"
        Me.AddDataBS.ToolTipBody = "Add Load Details"
        Me.AddDataBS.ToolTipImage = CType(resources.GetObject("AddDataBS.ToolTipImage"), System.Drawing.Image)
        Me.AddDataBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.AddDataBS.ToolTipTitle = "dradaRio"
        Me.AddDataBS.UniqueName = "02FEB238965E4AFBD1AA0C7659AFA162"
        'InsertDataBS
        Me.InsertDataBS.Image = CType(resources.GetObject("InsertDataBS.Image"), System.Drawing.Image)
        Me.InsertDataBS.Text = "Insert"
        Me.InsertDataBS.ToolTipBody = "Insert Load Details"
        Me.InsertDataBS.ToolTipImage = CType(resources.GetObject("InsertDataBS.ToolTipImage"), System.Drawing.Image)
        Me.InsertDataBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InsertDataBS.ToolTipTitle = "dradaRio"
        Me.InsertDataBS.UniqueName = "B348E389F2D84F07B5A0D2DD5DA5D588"
        'ChangeBS
        Me.ChangeBS.Image = CType(resources.GetObject("ChangeBS.Image"), System.Drawing.Image)
        Me.ChangeBS.Text = "Change"
        Me.ChangeBS.ToolTipBody = "Change Load Details"
        Me.ChangeBS.ToolTipImage = CType(resources.GetObject("ChangeBS.ToolTipImage"), System.Drawing.Image)
        Me.ChangeBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ChangeBS.ToolTipTitle = "dradaRio"
        Me.ChangeBS.UniqueName = "3DCB6F0EB3C74A7ACD8B632F75C4FF72"
        'DeleteBS
        Me.DeleteBS.Image = CType(resources.GetObject("DeleteBS.Image"), System.Drawing.Image)
        Me.DeleteBS.Text = "Delete"
        Me.DeleteBS.ToolTipBody = "Delete Load Details"
        Me.DeleteBS.ToolTipImage = CType(resources.GetObject("DeleteBS.ToolTipImage"), System.Drawing.Image)
        Me.DeleteBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteBS.ToolTipTitle = "dradaRio"
        Me.DeleteBS.UniqueName = "DA2C9AC1B12344A5E6BCB231AB84EA19"
        'KryptonLabel13
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(200, 100)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(169, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Transparent
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 656
        Me.KryptonLabel13.Values.Text = "Capitalized Cost  of Iron Loss"
        Me.KryptonLabel13.Visible = False
        'InputsG
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        'InputsG.Panel
        Me.InputsG.Panel.Controls.Add(Me.Factor2T)
        Me.InputsG.Panel.Controls.Add(Me.Factor1T)
        Me.InputsG.Panel.Controls.Add(Me.AlfT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel25)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel24)
        Me.InputsG.Panel.Controls.Add(Me.CapCostCuLossT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel26)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel27)
        Me.InputsG.Panel.Controls.Add(Me.CapCostIronLossT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel28)
        Me.InputsG.Panel.Controls.Add(Me.CapCostAUXLossT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel9)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.InputsG.Panel.Controls.Add(Me.RateofinterestT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.InputsG.Panel.Controls.Add(Me.UnitRateT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.InputsG.Panel.Controls.Add(Me.LoadFactorT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.InputsG.Panel.Controls.Add(Me.OperatingHourPerYearT)
        Me.InputsG.Panel.Controls.Add(Me.Label12)
        Me.InputsG.Panel.Controls.Add(Me.Label1)
        Me.InputsG.Panel.Controls.Add(Me.TransformerRatingT)
        Me.InputsG.Panel.Controls.Add(Me.Label9)
        Me.InputsG.Panel.Controls.Add(Me.ExpectedLifeT)
        Me.InputsG.Size = New System.Drawing.Size(580, 220)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.InputsG.ValuesPrimary.Heading = "Transformer Configuration"
        Me.InputsG.ValuesPrimary.Image = Nothing
        Me.InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        'KryptonLabel3
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel3.Location = New System.Drawing.Point(520, 70)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 652
        Me.KryptonLabel3.Values.Text = "%"
        'KryptonLabel25
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel25.Location = New System.Drawing.Point(350, 170)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(46, 18)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 651
        Me.KryptonLabel25.Values.Text = "Rs/kW"
        'KryptonLabel12
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel12.Location = New System.Drawing.Point(350, 140)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(46, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 650
        Me.KryptonLabel12.Values.Text = "Rs/kW"
        'KryptonLabel24
        Me.KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel24.Location = New System.Drawing.Point(350, 110)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(46, 18)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 649
        Me.KryptonLabel24.Values.Text = "Rs/kW"
        'KryptonLabel26
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel26.Location = New System.Drawing.Point(100, 170)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(169, 18)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 644
        Me.KryptonLabel26.Values.Text = "Capitalized Cost  of AUX Loss"
        'KryptonLabel27
        Me.KryptonLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel27.Location = New System.Drawing.Point(100, 140)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(162, 18)
        Me.KryptonLabel27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 646
        Me.KryptonLabel27.Values.Text = "Capitalized Cost  of CU Loss"
        'KryptonLabel28
        Me.KryptonLabel28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel28.Location = New System.Drawing.Point(100, 110)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(169, 18)
        Me.KryptonLabel28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.TabIndex = 642
        Me.KryptonLabel28.Values.Text = "Capitalized Cost  of Iron Loss"
        'KryptonLabel9
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel9.Location = New System.Drawing.Point(520, 40)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 641
        Me.KryptonLabel9.Values.Text = "%"
        'KryptonLabel2
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel2.Location = New System.Drawing.Point(520, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(54, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 640
        Me.KryptonLabel2.Values.Text = "Rs/kWH"
        'KryptonLabel6
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(320, 70)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 635
        Me.KryptonLabel6.Values.Text = "Load Factor"
        'KryptonLabel7
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(320, 40)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(96, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 637
        Me.KryptonLabel7.Values.Text = "Rate of Interest"
        'KryptonLabel8
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(320, 10)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(111, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 633
        Me.KryptonLabel8.Values.Text = "Electricity Charges"
        'KryptonLabel5
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel5.Location = New System.Drawing.Point(260, 10)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 632
        Me.KryptonLabel5.Values.Text = "kVA"
        'KryptonLabel4
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel4.Location = New System.Drawing.Point(260, 70)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(41, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 631
        Me.KryptonLabel4.Values.Text = "Years"
        'Label1
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 382
        Me.Label1.Values.Text = "Operating Hours/Year"
        'eDTabControl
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
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundCustom1
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(650, 519)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        'ResultB
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = CType(resources.GetObject("ResultB.ToolTipImage"), System.Drawing.Image)
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        'InputTabT
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.LoadDetailsG)
        Me.InputTabT.Controls.Add(Me.LoadDetailsAndSequenceHG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(600, 517)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        'LoadDetailsG
        Me.LoadDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddLoadB, Me.InsertLoadB, Me.ChangeLoadB})
        Me.LoadDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.LoadDetailsG.HeaderVisibleSecondary = False
        Me.LoadDetailsG.Location = New System.Drawing.Point(611, 12)
        Me.LoadDetailsG.Name = "LoadDetailsG"
        'LoadDetailsG.Panel
        Me.LoadDetailsG.Panel.Controls.Add(Me.TRDataGrid)
        Me.LoadDetailsG.Panel.Controls.Add(Me.CuLossT)
        Me.LoadDetailsG.Panel.Controls.Add(Me.IronLossT)
        Me.LoadDetailsG.Panel.Controls.Add(Me.AUXLossT)
        Me.LoadDetailsG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.LoadDetailsG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.LoadDetailsG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.LoadDetailsG.Panel.Controls.Add(Me.Label13)
        Me.LoadDetailsG.Panel.Controls.Add(Me.Label19)
        Me.LoadDetailsG.Panel.Controls.Add(Me.Label15)
        Me.LoadDetailsG.Panel.Controls.Add(Me.Label18)
        Me.LoadDetailsG.Panel.Controls.Add(Me.QuotedPriceT)
        Me.LoadDetailsG.Panel.Controls.Add(Me.Label20)
        Me.LoadDetailsG.Panel.Controls.Add(Me.TransformerIDT)
        Me.LoadDetailsG.Size = New System.Drawing.Size(590, 310)
        Me.LoadDetailsG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.LoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDetailsG.TabIndex = 627
        Me.LoadDetailsG.Tag = ""
        Me.LoadDetailsG.ValuesPrimary.Heading = "Load Details"
        Me.LoadDetailsG.ValuesPrimary.Image = Nothing
        Me.LoadDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        'AddLoadB
        Me.AddLoadB.Image = CType(resources.GetObject("AddLoadB.Image"), System.Drawing.Image)
        Me.AddLoadB.ToolTipBody = "Add Load Details"
        Me.AddLoadB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.AddLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.AddLoadB.ToolTipTitle = "dradaRio"
        Me.AddLoadB.UniqueName = "FD8C569BC5264DB71FA72CAF10109152"
        'InsertLoadB
        Me.InsertLoadB.Image = CType(resources.GetObject("InsertLoadB.Image"), System.Drawing.Image)
        Me.InsertLoadB.ToolTipBody = "Insert Load Details"
        Me.InsertLoadB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.InsertLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InsertLoadB.ToolTipTitle = "dradaRio"
        Me.InsertLoadB.UniqueName = "907B491FE640427B18A7F342949E3747"
        'ChangeLoadB
        Me.ChangeLoadB.Image = CType(resources.GetObject("ChangeLoadB.Image"), System.Drawing.Image)
        Me.ChangeLoadB.ToolTipBody = "Change Load Details"
        Me.ChangeLoadB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ChangeLoadB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ChangeLoadB.ToolTipTitle = "dradaRio"
        Me.ChangeLoadB.UniqueName = "88DB0532D42141339B80639AAC46E03F"
        'TRDataGrid
        Me.TRDataGrid.AllowUserToAddRows = False
        Me.TRDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TRDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TRDataGrid.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.SortingFiltering
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TRDataGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.TRDataGrid.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.Everything
        Me.TRDataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.TRDataGrid.EnableHeadersVisualStyles = False
        Me.TRDataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TRDataGrid.Location = New System.Drawing.Point(10, 70)
        Me.TRDataGrid.Name = "TRDataGrid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.TRDataGrid.RowHeadersWidth = 20
        Me.TRDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TRDataGrid.Size = New System.Drawing.Size(570, 210)
        Me.TRDataGrid.TabIndex = 634
        'KryptonLabel11
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel11.Location = New System.Drawing.Point(190, 40)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(36, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 630
        Me.KryptonLabel11.Values.Text = "Watt"
        'KryptonLabel1
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel1.Location = New System.Drawing.Point(550, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(36, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 629
        Me.KryptonLabel1.Values.Text = "Watt"
        'KryptonLabel10
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel10.Location = New System.Drawing.Point(380, 10)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(36, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 628
        Me.KryptonLabel10.Values.Text = "Watt"
        'Label13
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 373
        Me.Label13.Values.Text = "Transformer ID"
        'Label19
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(220, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 381
        Me.Label19.Values.Text = "Quoted Price"
        'Label15
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(220, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 375
        Me.Label15.Values.Text = "Iron Loss"
        'Label18
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(10, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 379
        Me.Label18.Values.Text = "AUX. Loss"
        'Label20
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(410, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 383
        Me.Label20.Values.Text = "Cu Loss"
        'SavedTabT
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(600, 517)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextDescription = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipImage = CType(resources.GetObject("SavedTabT.ToolTipImage"), System.Drawing.Image)
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        'ProjectDetailsG
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        'ProjectDetailsG.Panel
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
        Me.ProjectDetailsG.Size = New System.Drawing.Size(580, 500)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        'SaveB
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipImage = CType(resources.GetObject("SaveB.ToolTipImage"), System.Drawing.Image)
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "93E3B6E887C34CC352A2BD58BB1E09EF"
        'ProjectNameT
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
        Me.ProjectNameT.Size = New System.Drawing.Size(470, 23)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        'eDKLProjectName
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(90, 20)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 424
        Me.eDKLProjectName.Values.Text = "Project Name "
        'eDKLRemarks
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(62, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
        'eDKLEquipmentID
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(92, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        'DesignByT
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
        Me.DesignByT.Size = New System.Drawing.Size(470, 23)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        'eDKLDesignedID
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(69, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
        'eDKLDesignedBy
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(70, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        'eDKLRevisionNo
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(80, 20)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 430
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        'eDKLRevisionDate
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(92, 20)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 432
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        'RetrieveTabT
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.ImageSmall = CType(resources.GetObject("RetrieveTabT.ImageSmall"), System.Drawing.Image)
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(600, 517)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipImage = CType(resources.GetObject("RetrieveTabT.ToolTipImage"), System.Drawing.Image)
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        'StoredCalculationG
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        'StoredCalculationG.Panel
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(580, 500)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        'OpenB
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipImage = CType(resources.GetObject("OpenB.ToolTipImage"), System.Drawing.Image)
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        'ReportB
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        'DeleteB
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        'CreateCopyB
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        'eDSuperTooltip
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        'eDSuperToolTipB
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "48AA0C3B883A4424BFB02C83C95B7A20"
        'eDSupportB
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = CType(resources.GetObject("eDSupportB.ToolTipImage"), System.Drawing.Image)
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "798003A4EF1644457AAE7DB4E0225FCA"
        'eDOpenProject
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "DE5934FA6A44411AABA104964EFE58B4"
        'eDSaveProject
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "7F70B0C67056484053B0886E14AF11F5"
        Me.eDSaveProject.Visible = False
        'eDTransformerLossCapitalisationF
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(650, 519)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDTransformerLossCapitalisationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "dradaRio - Transformer Losses Capitalisation (CBIP)"
        CType(Me.ExpectedLifeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransformerRatingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadDataGT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsCM.ResumeLayout(False)
        CType(Me.OperatingHourPerYearT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateofinterestT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitRateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadFactorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapCostCuLossT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapCostIronLossT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapCostAUXLossT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuotedPriceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUXLossT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IronLossT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CuLossT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Factor2T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Factor1T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlfT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadDetailsAndSequenceHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsAndSequenceHG.Panel.ResumeLayout(False)
        Me.LoadDetailsAndSequenceHG.Panel.PerformLayout()
        CType(Me.LoadDetailsAndSequenceHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsAndSequenceHG.ResumeLayout(False)
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.LoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsG.Panel.ResumeLayout(False)
        Me.LoadDetailsG.Panel.PerformLayout()
        CType(Me.LoadDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadDetailsG.ResumeLayout(False)
        CType(Me.TRDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub
End Class
