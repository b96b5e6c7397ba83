Partial Class eDCostCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCostCalculationF))
        Me.ShapeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.QtyT = New DevComponents.Editors.DoubleInput()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignationT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LengthT = New DevComponents.Editors.DoubleInput()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eMemberDataGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.PECNGroungG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SGAdd = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.SGDelete = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.CostG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.TotalWeightT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.GrossWeightT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.WeightT = New DevComponents.Editors.DoubleInput()
        Me.DensityT = New DevComponents.Editors.DoubleInput()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.SShapeGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMaterialGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SDesignationGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLengthGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SQtyGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SWeightGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SDensityGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SGrossWeightGT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.QtyT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eMemberDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.PECNGroungG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PECNGroungG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PECNGroungG.Panel.SuspendLayout()
        Me.PECNGroungG.SuspendLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.CostG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CostG.Panel.SuspendLayout()
        Me.CostG.SuspendLayout()
        CType(Me.TotalWeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutputG.Panel.SuspendLayout()
        Me.OutputG.SuspendLayout()
        CType(Me.GrossWeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DensityT, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ShapeT
        '
        Me.ShapeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShapeT.DisplayMember = "Text"
        Me.ShapeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ShapeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShapeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ShapeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShapeT.ForeColor = System.Drawing.Color.Blue
        Me.ShapeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ShapeT, True)
        Me.ShapeT.ItemHeight = 17
        Me.ShapeT.Items.AddRange(New Object() {Me.ComboItem15, Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem1, Me.ComboItem2})
        Me.ShapeT.Location = New System.Drawing.Point(110, 10)
        Me.ShapeT.Name = "ShapeT"
        Me.ShapeT.Size = New System.Drawing.Size(80, 23)
        Me.ShapeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.ShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("ShapeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.ShapeT.TabIndex = 1
        Me.ShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShapeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShapeT.WatermarkText = "Shape"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "STRIP"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "WIRE"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "ROD"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "ANGLE"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "BEAM"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "CHANNEL"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(10, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(91, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 403
        Me.Label22.Values.Text = "Material Shape"
        '
        'MaterialT
        '
        Me.MaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaterialT.DisplayMember = "Text"
        Me.MaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.MaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialT.ForeColor = System.Drawing.Color.Blue
        Me.MaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.MaterialT, True)
        Me.MaterialT.ItemHeight = 17
        Me.MaterialT.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem8, Me.ComboItem9})
        Me.MaterialT.Location = New System.Drawing.Point(110, 40)
        Me.MaterialT.Name = "MaterialT"
        Me.MaterialT.Size = New System.Drawing.Size(80, 23)
        Me.MaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.MaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Material", "dradaRio", "Select from List", Nothing, CType(resources.GetObject("MaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.MaterialT.TabIndex = 2
        Me.MaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialT.WatermarkText = "Material"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "STEEL"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "AL"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "CU"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(10, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 402
        Me.Label16.Values.Text = "Material"
        '
        'QtyT
        '
        Me.QtyT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.QtyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QtyT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.QtyT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QtyT.DisplayFormat = "###0.##"
        Me.QtyT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.QtyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.QtyT, True)
        Me.QtyT.Increment = 0.001R
        Me.QtyT.Location = New System.Drawing.Point(110, 130)
        Me.QtyT.MaxValue = 9999.0R
        Me.QtyT.MinValue = 1.0R
        Me.QtyT.Name = "QtyT"
        Me.QtyT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.QtyT, New DevComponents.DotNetBar.SuperTooltipInfo("Rate", "dradaRio", "Range : 1 To 9999", Nothing, CType(resources.GetObject("QtyT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.QtyT.TabIndex = 5
        Me.QtyT.Value = 1.0R
        Me.QtyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.QtyT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyT.WatermarkText = "Quantity"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 374
        Me.Label6.Values.Text = "Quantity"
        '
        'DesignationT
        '
        Me.DesignationT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DesignationT.DisplayMember = "Text"
        Me.DesignationT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DesignationT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DesignationT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.DesignationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignationT.ForeColor = System.Drawing.Color.Blue
        Me.DesignationT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignationT, True)
        Me.DesignationT.ItemHeight = 17
        Me.DesignationT.Location = New System.Drawing.Point(110, 70)
        Me.DesignationT.Name = "DesignationT"
        Me.DesignationT.Size = New System.Drawing.Size(80, 23)
        Me.DesignationT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.DesignationT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("DesignationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.DesignationT.TabIndex = 3
        Me.DesignationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignationT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignationT.WatermarkText = "Designation"
        '
        'LengthT
        '
        Me.LengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LengthT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LengthT.DisplayFormat = "###0.##"
        Me.LengthT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.LengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LengthT, True)
        Me.LengthT.Increment = 0.001R
        Me.LengthT.Location = New System.Drawing.Point(110, 100)
        Me.LengthT.MaxValue = 9999.0R
        Me.LengthT.MinValue = 1.0R
        Me.LengthT.Name = "LengthT"
        Me.LengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length", "dradaRio", "Range : 1 Mtr.  To 9999 Mtr.", Nothing, CType(resources.GetObject("LengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.LengthT.TabIndex = 4
        Me.LengthT.Value = 1.0R
        Me.LengthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LengthT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthT.WatermarkText = "Length"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(190, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 273
        Me.Label1.Values.Text = "Mtr"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 264
        Me.Label9.Values.Text = "Designation"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(10, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 371
        Me.Label4.Values.Text = "Length"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'EquipmentIDT
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(390, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(390, 150)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(390, 23)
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
        Me.RevisionDateT.Size = New System.Drawing.Size(120, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'RevisionNoT
        '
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
        Me.RevisionNoT.Size = New System.Drawing.Size(120, 24)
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(498, 353)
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
        'eMemberDataGrid
        '
        Me.eMemberDataGrid.AllowUserToAddRows = False
        Me.eMemberDataGrid.AllowUserToResizeColumns = False
        Me.eMemberDataGrid.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eMemberDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.eMemberDataGrid.ColumnHeadersHeight = 30
        Me.eMemberDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SShapeGT, Me.SMaterialGT, Me.SDesignationGT, Me.SLengthGT, Me.SQtyGT, Me.SWeightGT, Me.SDensityGT, Me.SGrossWeightGT})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eMemberDataGrid.DefaultCellStyle = DataGridViewCellStyle5
        Me.eMemberDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eMemberDataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eMemberDataGrid.EnableHeadersVisualStyles = False
        Me.eMemberDataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.eMemberDataGrid, True)
        Me.eMemberDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.eMemberDataGrid.MultiSelect = False
        Me.eMemberDataGrid.Name = "eMemberDataGrid"
        Me.eMemberDataGrid.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eMemberDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.eMemberDataGrid.RowHeadersWidth = 20
        Me.eMemberDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eMemberDataGrid.Size = New System.Drawing.Size(498, 149)
        Me.eMemberDataGrid.TabIndex = 387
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
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.TabNonSelected
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(572, 404)
        Me.eDTabControl.TabIndex = 423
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
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.PECNGroungG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.CostG)
        Me.InputTabT.Controls.Add(Me.OutputG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(522, 402)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'PECNGroungG
        '
        Me.PECNGroungG.AllowButtonSpecToolTips = True
        Me.PECNGroungG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SGAdd, Me.SGDelete})
        Me.PECNGroungG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLowProfile
        Me.PECNGroungG.HeaderVisibleSecondary = False
        Me.PECNGroungG.Location = New System.Drawing.Point(11, 212)
        Me.PECNGroungG.Name = "PECNGroungG"
        '
        'PECNGroungG.Panel
        '
        Me.PECNGroungG.Panel.Controls.Add(Me.eMemberDataGrid)
        Me.PECNGroungG.Size = New System.Drawing.Size(500, 178)
        Me.PECNGroungG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PECNGroungG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PECNGroungG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PECNGroungG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNGroungG.TabIndex = 6
        Me.PECNGroungG.Tag = ""
        Me.PECNGroungG.ValuesPrimary.Heading = "Structure Members"
        Me.PECNGroungG.ValuesPrimary.Image = Nothing
        Me.PECNGroungG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SGAdd
        '
        Me.SGAdd.Image = CType(resources.GetObject("SGAdd.Image"), System.Drawing.Image)
        Me.SGAdd.Text = "Add"
        Me.SGAdd.ToolTipBody = "Add PEC (Ground Burial) To Network"
        Me.SGAdd.ToolTipImage = CType(resources.GetObject("SGAdd.ToolTipImage"), System.Drawing.Image)
        Me.SGAdd.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SGAdd.ToolTipTitle = "dradaRio"
        Me.SGAdd.UniqueName = "06C71DD294C24F496C9399CEC196EDB3"
        '
        'SGDelete
        '
        Me.SGDelete.Image = CType(resources.GetObject("SGDelete.Image"), System.Drawing.Image)
        Me.SGDelete.Text = "Delete"
        Me.SGDelete.ToolTipBody = "Delete PEC (Ground Burial) From Network"
        Me.SGDelete.ToolTipImage = CType(resources.GetObject("SGDelete.ToolTipImage"), System.Drawing.Image)
        Me.SGDelete.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SGDelete.ToolTipTitle = "dradaRio"
        Me.SGDelete.UniqueName = "0E53C0FC6CC6434827982BED793DCF8C"
        '
        'InputsG
        '
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLowProfile
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.ShapeT)
        Me.InputsG.Panel.Controls.Add(Me.Label16)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.Label22)
        Me.InputsG.Panel.Controls.Add(Me.DesignationT)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.MaterialT)
        Me.InputsG.Panel.Controls.Add(Me.LengthT)
        Me.InputsG.Panel.Controls.Add(Me.Label9)
        Me.InputsG.Panel.Controls.Add(Me.QtyT)
        Me.InputsG.Panel.Controls.Add(Me.Label1)
        Me.InputsG.Size = New System.Drawing.Size(240, 190)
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
        Me.InputsG.TabIndex = 4
        Me.InputsG.Tag = ""
        Me.InputsG.ValuesPrimary.Heading = "Inputs"
        Me.InputsG.ValuesPrimary.Image = Nothing
        Me.InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'CostG
        '
        Me.CostG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLowProfile
        Me.CostG.HeaderVisibleSecondary = False
        Me.CostG.Location = New System.Drawing.Point(260, 140)
        Me.CostG.Name = "CostG"
        '
        'CostG.Panel
        '
        Me.CostG.Panel.Controls.Add(Me.TotalWeightT)
        Me.CostG.Panel.Controls.Add(Me.Label10)
        Me.CostG.Panel.Controls.Add(Me.Label12)
        Me.CostG.Size = New System.Drawing.Size(250, 60)
        Me.CostG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CostG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CostG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CostG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CostG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CostG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CostG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CostG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostG.TabIndex = 3
        Me.CostG.Tag = ""
        Me.CostG.ValuesPrimary.Heading = "Total Weight"
        Me.CostG.ValuesPrimary.Image = Nothing
        Me.CostG.ValuesSecondary.Heading = ""
        '
        'TotalWeightT
        '
        Me.TotalWeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalWeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalWeightT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TotalWeightT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TotalWeightT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TotalWeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalWeightT.DisplayFormat = "########0.###"
        Me.TotalWeightT.Enabled = False
        Me.TotalWeightT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.TotalWeightT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWeightT.ForeColor = System.Drawing.Color.Blue
        Me.TotalWeightT.Increment = 0.001R
        Me.TotalWeightT.Location = New System.Drawing.Point(90, 10)
        Me.TotalWeightT.MaxValue = 9999999.0R
        Me.TotalWeightT.MinValue = 0.0R
        Me.TotalWeightT.Name = "TotalWeightT"
        Me.TotalWeightT.Size = New System.Drawing.Size(90, 23)
        Me.TotalWeightT.TabIndex = 9
        Me.TotalWeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalWeightT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWeightT.WatermarkText = "Total Weight"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(180, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 372
        Me.Label10.Values.Text = "kG"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 374
        Me.Label12.Values.Text = "Total Weight"
        '
        'OutputG
        '
        Me.OutputG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLowProfile
        Me.OutputG.HeaderVisibleSecondary = False
        Me.OutputG.Location = New System.Drawing.Point(260, 10)
        Me.OutputG.Name = "OutputG"
        '
        'OutputG.Panel
        '
        Me.OutputG.Panel.Controls.Add(Me.GrossWeightT)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.OutputG.Panel.Controls.Add(Me.WeightT)
        Me.OutputG.Panel.Controls.Add(Me.DensityT)
        Me.OutputG.Panel.Controls.Add(Me.Label7)
        Me.OutputG.Panel.Controls.Add(Me.Label14)
        Me.OutputG.Panel.Controls.Add(Me.Label8)
        Me.OutputG.Panel.Controls.Add(Me.Label11)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.OutputG.Size = New System.Drawing.Size(250, 120)
        Me.OutputG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.OutputG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.OutputG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.OutputG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputG.TabIndex = 2
        Me.OutputG.Tag = ""
        Me.OutputG.ValuesPrimary.Heading = "Outputs"
        Me.OutputG.ValuesPrimary.Image = Nothing
        Me.OutputG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'GrossWeightT
        '
        Me.GrossWeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GrossWeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GrossWeightT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.GrossWeightT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GrossWeightT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.GrossWeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GrossWeightT.DisplayFormat = "########0.###"
        Me.GrossWeightT.Enabled = False
        Me.GrossWeightT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.GrossWeightT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossWeightT.ForeColor = System.Drawing.Color.Blue
        Me.GrossWeightT.Increment = 0.001R
        Me.GrossWeightT.Location = New System.Drawing.Point(90, 70)
        Me.GrossWeightT.MaxValue = 99999.0R
        Me.GrossWeightT.MinValue = 0.0R
        Me.GrossWeightT.Name = "GrossWeightT"
        Me.GrossWeightT.Size = New System.Drawing.Size(90, 23)
        Me.GrossWeightT.TabIndex = 11
        Me.GrossWeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GrossWeightT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossWeightT.WatermarkText = "Gross Weight"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel1.Location = New System.Drawing.Point(180, 70)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(25, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 375
        Me.KryptonLabel1.Values.Text = "kG"
        '
        'WeightT
        '
        Me.WeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.WeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WeightT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.WeightT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.WeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.WeightT.DisplayFormat = "########0.###"
        Me.WeightT.Enabled = False
        Me.WeightT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.WeightT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightT.ForeColor = System.Drawing.Color.Blue
        Me.WeightT.Increment = 0.001R
        Me.WeightT.Location = New System.Drawing.Point(89, 38)
        Me.WeightT.MaxValue = 99999.0R
        Me.WeightT.MinValue = 0.0R
        Me.WeightT.Name = "WeightT"
        Me.WeightT.Size = New System.Drawing.Size(90, 23)
        Me.WeightT.TabIndex = 7
        Me.WeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.WeightT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightT.WatermarkText = "Weight"
        '
        'DensityT
        '
        Me.DensityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DensityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DensityT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DensityT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DensityT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DensityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DensityT.DisplayFormat = "########0.###"
        Me.DensityT.Enabled = False
        Me.DensityT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.DensityT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DensityT.ForeColor = System.Drawing.Color.Blue
        Me.DensityT.Increment = 0.001R
        Me.DensityT.Location = New System.Drawing.Point(90, 10)
        Me.DensityT.MaxValue = 99999.0R
        Me.DensityT.MinValue = 0.0R
        Me.DensityT.Name = "DensityT"
        Me.DensityT.Size = New System.Drawing.Size(90, 23)
        Me.DensityT.TabIndex = 6
        Me.DensityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DensityT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DensityT.WatermarkText = "Density"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(180, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 372
        Me.Label7.Values.Text = "kG/Mtr"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(10, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 371
        Me.Label14.Values.Text = "Density"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(10, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 374
        Me.Label8.Values.Text = "Weight"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(180, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 273
        Me.Label11.Values.Text = "kG/Mtr^3"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(83, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 375
        Me.KryptonLabel2.Values.Text = "Gross Weight"
        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(522, 402)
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
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLowProfile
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
        Me.ProjectDetailsG.Size = New System.Drawing.Size(500, 380)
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
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "93E3B6E887C34CC352A2BD58BB1E09EF"
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(390, 23)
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
        Me.DesignByT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(390, 23)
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
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(522, 402)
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
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLowProfile
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(500, 380)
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
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "4D80B59F42C245EF21859D37115E805A"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "900E2ECE3D824DB5E0B2B362CE33B6A3"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "2BEF96E2AFDD46C03B87C240FF23D3B2"
        Me.eDSaveProject.Visible = False
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "AFC47793240A4C49D8852085A8F24BD6"
        '
        'SShapeGT
        '
        Me.SShapeGT.HeaderText = "Shape"
        Me.SShapeGT.MinimumWidth = 22
        Me.SShapeGT.Name = "SShapeGT"
        Me.SShapeGT.ReadOnly = True
        Me.SShapeGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.SShapeGT.Width = 60
        '
        'SMaterialGT
        '
        Me.SMaterialGT.HeaderText = "Material"
        Me.SMaterialGT.MinimumWidth = 22
        Me.SMaterialGT.Name = "SMaterialGT"
        Me.SMaterialGT.ReadOnly = True
        Me.SMaterialGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.SMaterialGT.Width = 60
        '
        'SDesignationGT
        '
        Me.SDesignationGT.HeaderText = "Designation"
        Me.SDesignationGT.MinimumWidth = 22
        Me.SDesignationGT.Name = "SDesignationGT"
        Me.SDesignationGT.ReadOnly = True
        Me.SDesignationGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.SDesignationGT.Width = 80
        '
        'SLengthGT
        '
        Me.SLengthGT.HeaderText = "Length (Mtr)"
        Me.SLengthGT.MinimumWidth = 22
        Me.SLengthGT.Name = "SLengthGT"
        Me.SLengthGT.ReadOnly = True
        Me.SLengthGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.SLengthGT.Width = 60
        '
        'SQtyGT
        '
        Me.SQtyGT.HeaderText = "Qty"
        Me.SQtyGT.MinimumWidth = 22
        Me.SQtyGT.Name = "SQtyGT"
        Me.SQtyGT.ReadOnly = True
        Me.SQtyGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.SQtyGT.Width = 40
        '
        'SWeightGT
        '
        Me.SWeightGT.HeaderText = "Weight (kG/Mtr)"
        Me.SWeightGT.MinimumWidth = 22
        Me.SWeightGT.Name = "SWeightGT"
        Me.SWeightGT.ReadOnly = True
        Me.SWeightGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.SWeightGT.Width = 80
        '
        'SDensityGT
        '
        Me.SDensityGT.HeaderText = "Density"
        Me.SDensityGT.Name = "SDensityGT"
        Me.SDensityGT.ReadOnly = True
        Me.SDensityGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.SDensityGT.Visible = False
        Me.SDensityGT.Width = 5
        '
        'SGrossWeightGT
        '
        Me.SGrossWeightGT.HeaderText = "Gross Weight (kG)"
        Me.SGrossWeightGT.MinimumWidth = 22
        Me.SGrossWeightGT.Name = "SGrossWeightGT"
        Me.SGrossWeightGT.ReadOnly = True
        Me.SGrossWeightGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.SGrossWeightGT.Width = 80
        '
        'eDCostCalculationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(572, 404)
        Me.Controls.Add(Me.eDTabControl)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDCostCalculationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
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
        Me.Text = "Structure Member Estimation (Cable Tray, Supports, Earthing etc)"
        CType(Me.QtyT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eMemberDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.PECNGroungG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PECNGroungG.Panel.ResumeLayout(False)
        CType(Me.PECNGroungG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PECNGroungG.ResumeLayout(False)
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        CType(Me.CostG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CostG.Panel.ResumeLayout(False)
        Me.CostG.Panel.PerformLayout()
        CType(Me.CostG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CostG.ResumeLayout(False)
        CType(Me.TotalWeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.Panel.ResumeLayout(False)
        Me.OutputG.Panel.PerformLayout()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.ResumeLayout(False)
        CType(Me.GrossWeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DensityT, System.ComponentModel.ISupportInitialize).EndInit()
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
