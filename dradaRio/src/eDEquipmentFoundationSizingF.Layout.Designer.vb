Partial Class eDEquipmentFoundationSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDEquipmentFoundationSizingF))
        Me.EquipmenWeightUnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EquipmentWeightT = New DevComponents.Editors.DoubleInput()
        Me.BaseRailLengthT = New DevComponents.Editors.DoubleInput()
        Me.BaseRailUnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.BaseRailWidthT = New DevComponents.Editors.DoubleInput()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NatureofsoilT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.SoilBearingCapaT = New DevComponents.Editors.DoubleInput()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FoundationLengthT = New DevComponents.Editors.DoubleInput()
        Me.FoundationWidthT = New DevComponents.Editors.DoubleInput()
        Me.MinFNDDepthT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MinFoudationDepthUnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.FoundationUnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.DesignPermittedTT = New DevComponents.Editors.DoubleInput()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FoundationDimentionTT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OutputG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FoundationWeightTT = New DevComponents.Editors.DoubleInput()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FoundationWidthFtTT = New DevComponents.Editors.DoubleInput()
        Me.FoundationUnitTT = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FoundationLengthFtTT = New DevComponents.Editors.DoubleInput()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadTT = New DevComponents.Editors.DoubleInput()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MinFoudationDepthUnitTT = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MinFNDDepthRequiredFtTT = New DevComponents.Editors.DoubleInput()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BaseRailWidthFtTT = New DevComponents.Editors.DoubleInput()
        Me.BaseRailUnitTT = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BaseRailLengthFtTT = New DevComponents.Editors.DoubleInput()
        Me.EquipmenWeightUnitTT = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.EquipmentWeightLBSTT = New DevComponents.Editors.DoubleInput()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FoundationDepthTT = New DevComponents.Editors.DoubleInput()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.FoundationTypeT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FoundationWeightT = New DevComponents.Editors.DoubleInput()
        Me.EquipmentNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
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
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.EquipmentWeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseRailLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseRailWidthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoilBearingCapaT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoundationLengthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoundationWidthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinFNDDepthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignPermittedTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoundationDimentionTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutputG.Panel.SuspendLayout()
        Me.OutputG.SuspendLayout()
        CType(Me.FoundationWeightTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoundationWidthFtTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoundationLengthFtTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinFNDDepthRequiredFtTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseRailWidthFtTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseRailLengthFtTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipmentWeightLBSTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoundationDepthTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoundationWeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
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
        Me.SuspendLayout()
        '
        'EquipmenWeightUnitT
        '
        Me.EquipmenWeightUnitT.DisplayMember = "Text"
        Me.EquipmenWeightUnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.EquipmenWeightUnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EquipmenWeightUnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmenWeightUnitT.ForeColor = System.Drawing.Color.Blue
        Me.EquipmenWeightUnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmenWeightUnitT, True)
        Me.EquipmenWeightUnitT.ItemHeight = 17
        Me.EquipmenWeightUnitT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.EquipmenWeightUnitT.Location = New System.Drawing.Point(270, 40)
        Me.EquipmenWeightUnitT.Name = "EquipmenWeightUnitT"
        Me.EquipmenWeightUnitT.Size = New System.Drawing.Size(60, 23)
        Me.EquipmenWeightUnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.EquipmenWeightUnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Weight of Equipment Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("EquipmenWeightUnitT.SuperToolt" & _
                        "ip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.EquipmenWeightUnitT.TabIndex = 3
        Me.EquipmenWeightUnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmenWeightUnitT.WatermarkText = "Unit of Weight of Equipment"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "kG"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "LBS"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(157, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 375
        Me.Label6.Values.Text = "Base Rail Dimension (LxW)"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 374
        Me.Label3.Values.Text = "Equipment Weight"
        '
        'EquipmentWeightT
        '
        '
        '
        '
        Me.EquipmentWeightT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EquipmentWeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EquipmentWeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentWeightT.DisplayFormat = "#####0.##"
        Me.EquipmentWeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentWeightT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentWeightT, True)
        Me.EquipmentWeightT.Increment = 1.0R
        Me.EquipmentWeightT.Location = New System.Drawing.Point(180, 40)
        Me.EquipmentWeightT.MaxValue = 100000.0R
        Me.EquipmentWeightT.MinValue = 100.0R
        Me.EquipmentWeightT.Name = "EquipmentWeightT"
        Me.EquipmentWeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.EquipmentWeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Equipment Weight", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100 < Value < 1000000", Nothing, CType(resources.GetObject("EquipmentWeightT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.EquipmentWeightT.TabIndex = 2
        Me.EquipmentWeightT.Value = 50000.0R
        Me.EquipmentWeightT.WatermarkText = "Weight of Equipment"
        '
        'BaseRailLengthT
        '
        '
        '
        '
        Me.BaseRailLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BaseRailLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BaseRailLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseRailLengthT.DisplayFormat = "##0.##"
        Me.BaseRailLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseRailLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BaseRailLengthT, True)
        Me.BaseRailLengthT.Increment = 1.0R
        Me.BaseRailLengthT.Location = New System.Drawing.Point(180, 70)
        Me.BaseRailLengthT.MaxValue = 10.0R
        Me.BaseRailLengthT.MinValue = 1.0R
        Me.BaseRailLengthT.Name = "BaseRailLengthT"
        Me.BaseRailLengthT.Size = New System.Drawing.Size(30, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BaseRailLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Rail Length", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 < Value < 10", Nothing, CType(resources.GetObject("BaseRailLengthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.BaseRailLengthT.TabIndex = 4
        Me.BaseRailLengthT.Value = 4.0R
        Me.BaseRailLengthT.WatermarkText = "Length of Base Rail"
        '
        'BaseRailUnitT
        '
        Me.BaseRailUnitT.DisplayMember = "Text"
        Me.BaseRailUnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BaseRailUnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BaseRailUnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseRailUnitT.ForeColor = System.Drawing.Color.Blue
        Me.BaseRailUnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.BaseRailUnitT, True)
        Me.BaseRailUnitT.ItemHeight = 17
        Me.BaseRailUnitT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4})
        Me.BaseRailUnitT.Location = New System.Drawing.Point(270, 70)
        Me.BaseRailUnitT.Name = "BaseRailUnitT"
        Me.BaseRailUnitT.Size = New System.Drawing.Size(60, 23)
        Me.BaseRailUnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.BaseRailUnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Length of Base Rail Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("BaseRailUnitT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.BaseRailUnitT.TabIndex = 5
        Me.BaseRailUnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BaseRailUnitT.WatermarkText = "Unit of Length of Base Rail"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Mtr"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Ft"
        '
        'BaseRailWidthT
        '
        '
        '
        '
        Me.BaseRailWidthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BaseRailWidthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BaseRailWidthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseRailWidthT.DisplayFormat = "#0.##"
        Me.BaseRailWidthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseRailWidthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BaseRailWidthT, True)
        Me.BaseRailWidthT.Increment = 1.0R
        Me.BaseRailWidthT.Location = New System.Drawing.Point(230, 70)
        Me.BaseRailWidthT.MaxValue = 10.0R
        Me.BaseRailWidthT.MinValue = 1.0R
        Me.BaseRailWidthT.Name = "BaseRailWidthT"
        Me.BaseRailWidthT.Size = New System.Drawing.Size(30, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BaseRailWidthT, New DevComponents.DotNetBar.SuperTooltipInfo("Rail Width", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 < Value < 10", Nothing, CType(resources.GetObject("BaseRailWidthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.BaseRailWidthT.TabIndex = 6
        Me.BaseRailWidthT.Value = 4.0R
        Me.BaseRailWidthT.WatermarkText = "Width of Base Rail"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 384
        Me.Label2.Values.Text = "Nature of Soil"
        '
        'NatureofsoilT
        '
        Me.NatureofsoilT.DisplayMember = "Text"
        Me.NatureofsoilT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NatureofsoilT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NatureofsoilT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NatureofsoilT.ForeColor = System.Drawing.Color.Blue
        Me.NatureofsoilT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.NatureofsoilT, True)
        Me.NatureofsoilT.ItemHeight = 17
        Me.NatureofsoilT.Items.AddRange(New Object() {Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22})
        Me.NatureofsoilT.Location = New System.Drawing.Point(180, 100)
        Me.NatureofsoilT.Name = "NatureofsoilT"
        Me.NatureofsoilT.Size = New System.Drawing.Size(150, 23)
        Me.NatureofsoilT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.NatureofsoilT, New DevComponents.DotNetBar.SuperTooltipInfo("Soil Characteristics", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("NatureofsoilT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.NatureofsoilT.TabIndex = 8
        Me.NatureofsoilT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NatureofsoilT.WatermarkText = "Nature of Soil"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "HARD CLAY"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "HARD ROCK GRANITE"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "MEDIUM ROCK-SHELL"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "HARDPAN"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "SOFT ROCK"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "GRAVEL & COARSE SAND"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "MEDIUM&COARSE COMPACTED FINE SAND"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "MEDIUM CLAY"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "LOOSE FINE SAND"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "SOFT CLAY"
        '
        'SoilBearingCapaT
        '
        '
        '
        '
        Me.SoilBearingCapaT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SoilBearingCapaT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SoilBearingCapaT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SoilBearingCapaT.DisplayFormat = "#####0.##"
        Me.SoilBearingCapaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoilBearingCapaT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SoilBearingCapaT, True)
        Me.SoilBearingCapaT.Increment = 1.0R
        Me.SoilBearingCapaT.Location = New System.Drawing.Point(180, 130)
        Me.SoilBearingCapaT.MaxValue = 105000.0R
        Me.SoilBearingCapaT.MinValue = 1.0R
        Me.SoilBearingCapaT.Name = "SoilBearingCapaT"
        Me.SoilBearingCapaT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SoilBearingCapaT, New DevComponents.DotNetBar.SuperTooltipInfo("Soil Load Bearing Capacity", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 < Value < 30", Nothing, CType(resources.GetObject("SoilBearingCapaT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SoilBearingCapaT.TabIndex = 9
        Me.SoilBearingCapaT.Value = 3000.0R
        Me.SoilBearingCapaT.WatermarkText = "Soil Bearing Capacity"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(10, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 386
        Me.Label4.Values.Text = "Soil Bearing Capacity"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 389
        Me.Label5.Values.Text = "Foundation Type"
        '
        'FoundationLengthT
        '
        '
        '
        '
        Me.FoundationLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FoundationLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FoundationLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationLengthT.DisplayFormat = "#0.##"
        Me.FoundationLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationLengthT, True)
        Me.FoundationLengthT.Increment = 1.0R
        Me.FoundationLengthT.Location = New System.Drawing.Point(180, 190)
        Me.FoundationLengthT.MaxValue = 10.0R
        Me.FoundationLengthT.MinValue = 1.0R
        Me.FoundationLengthT.Name = "FoundationLengthT"
        Me.FoundationLengthT.Size = New System.Drawing.Size(30, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FoundationLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Foundation Length", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 < Value < 10", Nothing, CType(resources.GetObject("FoundationLengthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.FoundationLengthT.TabIndex = 11
        Me.FoundationLengthT.Value = 4.0R
        Me.FoundationLengthT.WatermarkText = "Foudation : Length"
        '
        'FoundationWidthT
        '
        '
        '
        '
        Me.FoundationWidthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FoundationWidthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FoundationWidthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationWidthT.DisplayFormat = "#0.##"
        Me.FoundationWidthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationWidthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationWidthT, True)
        Me.FoundationWidthT.Increment = 1.0R
        Me.FoundationWidthT.Location = New System.Drawing.Point(230, 190)
        Me.FoundationWidthT.MaxValue = 10.0R
        Me.FoundationWidthT.MinValue = 1.0R
        Me.FoundationWidthT.Name = "FoundationWidthT"
        Me.FoundationWidthT.Size = New System.Drawing.Size(30, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FoundationWidthT, New DevComponents.DotNetBar.SuperTooltipInfo("Foundation Width", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 < Value < 10", Nothing, CType(resources.GetObject("FoundationWidthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.FoundationWidthT.TabIndex = 13
        Me.FoundationWidthT.Value = 4.2R
        Me.FoundationWidthT.WatermarkText = "Foudation : Width"
        '
        'MinFNDDepthT
        '
        '
        '
        '
        Me.MinFNDDepthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinFNDDepthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MinFNDDepthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MinFNDDepthT.DisplayFormat = "###0.##"
        Me.MinFNDDepthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinFNDDepthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MinFNDDepthT, True)
        Me.MinFNDDepthT.Increment = 1.0R
        Me.MinFNDDepthT.Location = New System.Drawing.Point(180, 220)
        Me.MinFNDDepthT.MaxValue = 1000.0R
        Me.MinFNDDepthT.MinValue = 1.0R
        Me.MinFNDDepthT.Name = "MinFNDDepthT"
        Me.MinFNDDepthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MinFNDDepthT, New DevComponents.DotNetBar.SuperTooltipInfo("Minimum Depth of Foundation", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 < Value < 1000", Nothing, CType(resources.GetObject("MinFNDDepthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MinFNDDepthT.TabIndex = 15
        Me.MinFNDDepthT.Value = 3.0R
        Me.MinFNDDepthT.WatermarkText = "Min. Foudation Depth"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 220)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 396
        Me.Label10.Values.Text = "Min. Foundation Depth"
        '
        'MinFoudationDepthUnitT
        '
        Me.MinFoudationDepthUnitT.DisplayMember = "Text"
        Me.MinFoudationDepthUnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MinFoudationDepthUnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MinFoudationDepthUnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinFoudationDepthUnitT.ForeColor = System.Drawing.Color.Blue
        Me.MinFoudationDepthUnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.MinFoudationDepthUnitT, True)
        Me.MinFoudationDepthUnitT.ItemHeight = 17
        Me.MinFoudationDepthUnitT.Items.AddRange(New Object() {Me.ComboItem11, Me.ComboItem12})
        Me.MinFoudationDepthUnitT.Location = New System.Drawing.Point(270, 220)
        Me.MinFoudationDepthUnitT.Name = "MinFoudationDepthUnitT"
        Me.MinFoudationDepthUnitT.Size = New System.Drawing.Size(60, 23)
        Me.MinFoudationDepthUnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.MinFoudationDepthUnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Min. Foundation Depth Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("MinFoudationDepthUnitT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MinFoudationDepthUnitT.TabIndex = 16
        Me.MinFoudationDepthUnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MinFoudationDepthUnitT.WatermarkText = "Unit of Min. Foudation Depth"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "inch"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "cm"
        '
        'FoundationUnitT
        '
        Me.FoundationUnitT.DisplayMember = "Text"
        Me.FoundationUnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FoundationUnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FoundationUnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationUnitT.ForeColor = System.Drawing.Color.Blue
        Me.FoundationUnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationUnitT, True)
        Me.FoundationUnitT.ItemHeight = 17
        Me.FoundationUnitT.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem8})
        Me.FoundationUnitT.Location = New System.Drawing.Point(270, 190)
        Me.FoundationUnitT.Name = "FoundationUnitT"
        Me.FoundationUnitT.Size = New System.Drawing.Size(60, 23)
        Me.FoundationUnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.FoundationUnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Foundation Length Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("FoundationUnitT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.FoundationUnitT.TabIndex = 12
        Me.FoundationUnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FoundationUnitT.WatermarkText = "Unit of Foudation : Length"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Mtr"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Ft"
        '
        'DesignPermittedTT
        '
        '
        '
        '
        Me.DesignPermittedTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DesignPermittedTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DesignPermittedTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignPermittedTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DesignPermittedTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DesignPermittedTT.DisplayFormat = "#######0.##"
        Me.DesignPermittedTT.Enabled = False
        Me.DesignPermittedTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignPermittedTT.Increment = 1.0R
        Me.DesignPermittedTT.Location = New System.Drawing.Point(180, 250)
        Me.DesignPermittedTT.MaxValue = 1.0E+308R
        Me.DesignPermittedTT.MinValue = 0.0R
        Me.DesignPermittedTT.Name = "DesignPermittedTT"
        Me.DesignPermittedTT.Size = New System.Drawing.Size(150, 22)
        Me.DesignPermittedTT.TabIndex = 402
        Me.DesignPermittedTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.DesignPermittedTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 250)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 401
        Me.Label11.Values.Text = "Design Suggestion"
        '
        'FoundationDimentionTT
        '
        '
        '
        '
        Me.FoundationDimentionTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FoundationDimentionTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FoundationDimentionTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationDimentionTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.FoundationDimentionTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FoundationDimentionTT.DisplayFormat = "#######0.##"
        Me.FoundationDimentionTT.Enabled = False
        Me.FoundationDimentionTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationDimentionTT.Increment = 1.0R
        Me.FoundationDimentionTT.Location = New System.Drawing.Point(180, 220)
        Me.FoundationDimentionTT.MaxValue = 1.0E+308R
        Me.FoundationDimentionTT.MinValue = 0.0R
        Me.FoundationDimentionTT.Name = "FoundationDimentionTT"
        Me.FoundationDimentionTT.Size = New System.Drawing.Size(150, 22)
        Me.FoundationDimentionTT.TabIndex = 404
        Me.FoundationDimentionTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.FoundationDimentionTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 220)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(132, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 403
        Me.Label12.Values.Text = "Foundation Dimension"
        '
        'OutputG
        '
        Me.OutputG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.OutputG.HeaderVisibleSecondary = False
        Me.OutputG.Location = New System.Drawing.Point(10, 10)
        Me.OutputG.Name = "OutputG"
        '
        'OutputG.Panel
        '
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel9)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.OutputG.Panel.Controls.Add(Me.FoundationWeightTT)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.OutputG.Panel.Controls.Add(Me.FoundationWidthFtTT)
        Me.OutputG.Panel.Controls.Add(Me.FoundationUnitTT)
        Me.OutputG.Panel.Controls.Add(Me.FoundationLengthFtTT)
        Me.OutputG.Panel.Controls.Add(Me.Label23)
        Me.OutputG.Panel.Controls.Add(Me.Label13)
        Me.OutputG.Panel.Controls.Add(Me.LoadTT)
        Me.OutputG.Panel.Controls.Add(Me.Label12)
        Me.OutputG.Panel.Controls.Add(Me.Label24)
        Me.OutputG.Panel.Controls.Add(Me.Label11)
        Me.OutputG.Panel.Controls.Add(Me.MinFoudationDepthUnitTT)
        Me.OutputG.Panel.Controls.Add(Me.FoundationDimentionTT)
        Me.OutputG.Panel.Controls.Add(Me.MinFNDDepthRequiredFtTT)
        Me.OutputG.Panel.Controls.Add(Me.DesignPermittedTT)
        Me.OutputG.Panel.Controls.Add(Me.Label22)
        Me.OutputG.Panel.Controls.Add(Me.BaseRailWidthFtTT)
        Me.OutputG.Panel.Controls.Add(Me.BaseRailUnitTT)
        Me.OutputG.Panel.Controls.Add(Me.BaseRailLengthFtTT)
        Me.OutputG.Panel.Controls.Add(Me.EquipmenWeightUnitTT)
        Me.OutputG.Panel.Controls.Add(Me.EquipmentWeightLBSTT)
        Me.OutputG.Panel.Controls.Add(Me.Label18)
        Me.OutputG.Panel.Controls.Add(Me.FoundationDepthTT)
        Me.OutputG.Panel.Controls.Add(Me.Label17)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.OutputG.Size = New System.Drawing.Size(340, 300)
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
        Me.OutputG.TabIndex = 593
        Me.OutputG.Tag = ""
        Me.OutputG.ValuesPrimary.Heading = "Output"
        Me.OutputG.ValuesPrimary.Image = Nothing
        Me.OutputG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(99, 18)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 442
        Me.KryptonLabel9.Values.Text = "Equipment Load"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(260, 190)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 441
        Me.KryptonLabel1.Values.Text = "LBS"
        '
        'FoundationWeightTT
        '
        '
        '
        '
        Me.FoundationWeightTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FoundationWeightTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FoundationWeightTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationWeightTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.FoundationWeightTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FoundationWeightTT.DisplayFormat = "#######0.##"
        Me.FoundationWeightTT.Enabled = False
        Me.FoundationWeightTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationWeightTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationWeightTT, True)
        Me.FoundationWeightTT.Increment = 1.0R
        Me.FoundationWeightTT.Location = New System.Drawing.Point(180, 190)
        Me.FoundationWeightTT.Name = "FoundationWeightTT"
        Me.FoundationWeightTT.Size = New System.Drawing.Size(80, 22)
        Me.FoundationWeightTT.TabIndex = 440
        Me.FoundationWeightTT.Value = 4.0R
        Me.FoundationWeightTT.WatermarkText = "Width of Base Rail"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 190)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(114, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 439
        Me.KryptonLabel3.Values.Text = "Foundation Weight"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(169, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 436
        Me.KryptonLabel7.Values.Text = "Foundation Dimension (LxW)"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(157, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 435
        Me.KryptonLabel8.Values.Text = "Base Rail Dimension (LxW)"
        '
        'FoundationWidthFtTT
        '
        '
        '
        '
        Me.FoundationWidthFtTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FoundationWidthFtTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FoundationWidthFtTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationWidthFtTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.FoundationWidthFtTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FoundationWidthFtTT.DisplayFormat = "#######0.##"
        Me.FoundationWidthFtTT.Enabled = False
        Me.FoundationWidthFtTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationWidthFtTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationWidthFtTT, True)
        Me.FoundationWidthFtTT.Increment = 1.0R
        Me.FoundationWidthFtTT.Location = New System.Drawing.Point(250, 70)
        Me.FoundationWidthFtTT.MaxValue = 50.0R
        Me.FoundationWidthFtTT.MinValue = 0.0R
        Me.FoundationWidthFtTT.Name = "FoundationWidthFtTT"
        Me.FoundationWidthFtTT.Size = New System.Drawing.Size(50, 22)
        Me.FoundationWidthFtTT.TabIndex = 433
        Me.FoundationWidthFtTT.WatermarkColor = System.Drawing.Color.Blue
        Me.FoundationWidthFtTT.WatermarkText = "Length of Base Rail"
        '
        'FoundationUnitTT
        '
        Me.FoundationUnitTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationUnitTT.ForeColor = System.Drawing.Color.Maroon
        Me.FoundationUnitTT.Location = New System.Drawing.Point(300, 70)
        Me.FoundationUnitTT.Name = "FoundationUnitTT"
        Me.FoundationUnitTT.Size = New System.Drawing.Size(30, 20)
        Me.FoundationUnitTT.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.FoundationUnitTT.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationUnitTT.TabIndex = 431
        Me.FoundationUnitTT.Values.Text = "Mtr"
        '
        'FoundationLengthFtTT
        '
        '
        '
        '
        Me.FoundationLengthFtTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FoundationLengthFtTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FoundationLengthFtTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationLengthFtTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.FoundationLengthFtTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FoundationLengthFtTT.DisplayFormat = "#######0.##"
        Me.FoundationLengthFtTT.Enabled = False
        Me.FoundationLengthFtTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationLengthFtTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationLengthFtTT, True)
        Me.FoundationLengthFtTT.Increment = 1.0R
        Me.FoundationLengthFtTT.Location = New System.Drawing.Point(180, 70)
        Me.FoundationLengthFtTT.MaxValue = 50.0R
        Me.FoundationLengthFtTT.MinValue = 0.0R
        Me.FoundationLengthFtTT.Name = "FoundationLengthFtTT"
        Me.FoundationLengthFtTT.Size = New System.Drawing.Size(50, 22)
        Me.FoundationLengthFtTT.TabIndex = 430
        Me.FoundationLengthFtTT.WatermarkColor = System.Drawing.Color.Blue
        Me.FoundationLengthFtTT.WatermarkText = "Length of Base Rail"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(260, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 20)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 428
        Me.Label23.Values.Text = "kG/ft²"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 405
        Me.Label13.Values.Text = "Equipment Weight"
        '
        'LoadTT
        '
        '
        '
        '
        Me.LoadTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LoadTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.LoadTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadTT.DisplayFormat = "#######0.##"
        Me.LoadTT.Enabled = False
        Me.LoadTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LoadTT, True)
        Me.LoadTT.Increment = 1.0R
        Me.LoadTT.Location = New System.Drawing.Point(180, 160)
        Me.LoadTT.Name = "LoadTT"
        Me.LoadTT.Size = New System.Drawing.Size(80, 22)
        Me.LoadTT.TabIndex = 427
        Me.LoadTT.Value = 4.0R
        Me.LoadTT.WatermarkText = "Width of Base Rail"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(10, 220)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 426
        Me.Label24.Values.Text = "Load"
        '
        'MinFoudationDepthUnitTT
        '
        Me.MinFoudationDepthUnitTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinFoudationDepthUnitTT.ForeColor = System.Drawing.Color.Maroon
        Me.MinFoudationDepthUnitTT.Location = New System.Drawing.Point(260, 130)
        Me.MinFoudationDepthUnitTT.Name = "MinFoudationDepthUnitTT"
        Me.MinFoudationDepthUnitTT.Size = New System.Drawing.Size(30, 20)
        Me.MinFoudationDepthUnitTT.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.MinFoudationDepthUnitTT.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinFoudationDepthUnitTT.TabIndex = 425
        Me.MinFoudationDepthUnitTT.Values.Text = "Mtr"
        '
        'MinFNDDepthRequiredFtTT
        '
        '
        '
        '
        Me.MinFNDDepthRequiredFtTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinFNDDepthRequiredFtTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MinFNDDepthRequiredFtTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MinFNDDepthRequiredFtTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MinFNDDepthRequiredFtTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinFNDDepthRequiredFtTT.DisplayFormat = "#######0.##"
        Me.MinFNDDepthRequiredFtTT.Enabled = False
        Me.MinFNDDepthRequiredFtTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinFNDDepthRequiredFtTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MinFNDDepthRequiredFtTT, True)
        Me.MinFNDDepthRequiredFtTT.Increment = 1.0R
        Me.MinFNDDepthRequiredFtTT.Location = New System.Drawing.Point(180, 130)
        Me.MinFNDDepthRequiredFtTT.Name = "MinFNDDepthRequiredFtTT"
        Me.MinFNDDepthRequiredFtTT.Size = New System.Drawing.Size(80, 22)
        Me.MinFNDDepthRequiredFtTT.TabIndex = 424
        Me.MinFNDDepthRequiredFtTT.Value = 4.0R
        Me.MinFNDDepthRequiredFtTT.WatermarkText = "Width of Base Rail"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(10, 130)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(161, 33)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 423
        Me.Label22.Values.Text = "Minimum Foundation Depth " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required"
        '
        'BaseRailWidthFtTT
        '
        '
        '
        '
        Me.BaseRailWidthFtTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BaseRailWidthFtTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BaseRailWidthFtTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseRailWidthFtTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BaseRailWidthFtTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BaseRailWidthFtTT.DisplayFormat = "#######0.##"
        Me.BaseRailWidthFtTT.Enabled = False
        Me.BaseRailWidthFtTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseRailWidthFtTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BaseRailWidthFtTT, True)
        Me.BaseRailWidthFtTT.Increment = 1.0R
        Me.BaseRailWidthFtTT.Location = New System.Drawing.Point(250, 40)
        Me.BaseRailWidthFtTT.MaxValue = 50.0R
        Me.BaseRailWidthFtTT.MinValue = 0.0R
        Me.BaseRailWidthFtTT.Name = "BaseRailWidthFtTT"
        Me.BaseRailWidthFtTT.Size = New System.Drawing.Size(50, 22)
        Me.BaseRailWidthFtTT.TabIndex = 413
        Me.BaseRailWidthFtTT.WatermarkColor = System.Drawing.Color.Blue
        Me.BaseRailWidthFtTT.WatermarkText = "Width of Base Rail"
        '
        'BaseRailUnitTT
        '
        Me.BaseRailUnitTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseRailUnitTT.ForeColor = System.Drawing.Color.Maroon
        Me.BaseRailUnitTT.Location = New System.Drawing.Point(300, 40)
        Me.BaseRailUnitTT.Name = "BaseRailUnitTT"
        Me.BaseRailUnitTT.Size = New System.Drawing.Size(30, 20)
        Me.BaseRailUnitTT.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.BaseRailUnitTT.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseRailUnitTT.TabIndex = 421
        Me.BaseRailUnitTT.Values.Text = "Mtr"
        '
        'BaseRailLengthFtTT
        '
        '
        '
        '
        Me.BaseRailLengthFtTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BaseRailLengthFtTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BaseRailLengthFtTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BaseRailLengthFtTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BaseRailLengthFtTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BaseRailLengthFtTT.DisplayFormat = "#######0.##"
        Me.BaseRailLengthFtTT.Enabled = False
        Me.BaseRailLengthFtTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseRailLengthFtTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BaseRailLengthFtTT, True)
        Me.BaseRailLengthFtTT.Increment = 1.0R
        Me.BaseRailLengthFtTT.Location = New System.Drawing.Point(180, 40)
        Me.BaseRailLengthFtTT.MaxValue = 50.0R
        Me.BaseRailLengthFtTT.MinValue = 0.0R
        Me.BaseRailLengthFtTT.Name = "BaseRailLengthFtTT"
        Me.BaseRailLengthFtTT.Size = New System.Drawing.Size(50, 22)
        Me.BaseRailLengthFtTT.TabIndex = 410
        Me.BaseRailLengthFtTT.WatermarkColor = System.Drawing.Color.Blue
        Me.BaseRailLengthFtTT.WatermarkText = "Length of Base Rail"
        '
        'EquipmenWeightUnitTT
        '
        Me.EquipmenWeightUnitTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmenWeightUnitTT.ForeColor = System.Drawing.Color.Maroon
        Me.EquipmenWeightUnitTT.Location = New System.Drawing.Point(260, 10)
        Me.EquipmenWeightUnitTT.Name = "EquipmenWeightUnitTT"
        Me.EquipmenWeightUnitTT.Size = New System.Drawing.Size(33, 20)
        Me.EquipmenWeightUnitTT.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.EquipmenWeightUnitTT.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmenWeightUnitTT.TabIndex = 420
        Me.EquipmenWeightUnitTT.Values.Text = "LBS"
        '
        'EquipmentWeightLBSTT
        '
        '
        '
        '
        Me.EquipmentWeightLBSTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EquipmentWeightLBSTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EquipmentWeightLBSTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentWeightLBSTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.EquipmentWeightLBSTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EquipmentWeightLBSTT.DisplayFormat = "#######0.##"
        Me.EquipmentWeightLBSTT.Enabled = False
        Me.EquipmentWeightLBSTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentWeightLBSTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentWeightLBSTT, True)
        Me.EquipmentWeightLBSTT.Increment = 1.0R
        Me.EquipmentWeightLBSTT.Location = New System.Drawing.Point(180, 10)
        Me.EquipmentWeightLBSTT.Name = "EquipmentWeightLBSTT"
        Me.EquipmentWeightLBSTT.Size = New System.Drawing.Size(80, 22)
        Me.EquipmentWeightLBSTT.TabIndex = 408
        Me.EquipmentWeightLBSTT.Value = 50000.0R
        Me.EquipmentWeightLBSTT.WatermarkText = "Weight of Equipment"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(260, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 20)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 419
        Me.Label18.Values.Text = "Mtr"
        '
        'FoundationDepthTT
        '
        '
        '
        '
        Me.FoundationDepthTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FoundationDepthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FoundationDepthTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationDepthTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.FoundationDepthTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FoundationDepthTT.DisplayFormat = "#######0.##"
        Me.FoundationDepthTT.Enabled = False
        Me.FoundationDepthTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationDepthTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationDepthTT, True)
        Me.FoundationDepthTT.Increment = 1.0R
        Me.FoundationDepthTT.Location = New System.Drawing.Point(180, 100)
        Me.FoundationDepthTT.Name = "FoundationDepthTT"
        Me.FoundationDepthTT.Size = New System.Drawing.Size(80, 22)
        Me.FoundationDepthTT.TabIndex = 418
        Me.FoundationDepthTT.Value = 4.0R
        Me.FoundationDepthTT.WatermarkText = "Width of Base Rail"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(10, 100)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(108, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 417
        Me.Label17.Values.Text = "Foundation Depth"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(232, 40)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(17, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 437
        Me.KryptonLabel2.Values.Text = "x"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(232, 70)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(17, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 438
        Me.KryptonLabel4.Values.Text = "x"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = CType(4, DevComponents.DotNetBar.Validator.eHighlightColor)
        '
        'FoundationTypeT
        '
        '
        '
        '
        Me.FoundationTypeT.Border.Class = "TextBoxBorder"
        Me.FoundationTypeT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationTypeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationTypeT, True)
        Me.FoundationTypeT.Location = New System.Drawing.Point(180, 160)
        Me.FoundationTypeT.Name = "FoundationTypeT"
        Me.FoundationTypeT.PreventEnterBeep = True
        Me.FoundationTypeT.Size = New System.Drawing.Size(150, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FoundationTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Foundation Type", "dradaRio", "Information", Nothing, CType(resources.GetObject("FoundationTypeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.FoundationTypeT.TabIndex = 10
        Me.FoundationTypeT.Text = "CONCRETE"
        Me.FoundationTypeT.WatermarkText = "Foudation : Type"
        '
        'FoundationWeightT
        '
        '
        '
        '
        Me.FoundationWeightT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FoundationWeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FoundationWeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FoundationWeightT.DisplayFormat = "###0.##"
        Me.FoundationWeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoundationWeightT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FoundationWeightT, True)
        Me.FoundationWeightT.Increment = 1.0R
        Me.FoundationWeightT.Location = New System.Drawing.Point(180, 250)
        Me.FoundationWeightT.MaxValue = 5000.0R
        Me.FoundationWeightT.MinValue = 1.0R
        Me.FoundationWeightT.Name = "FoundationWeightT"
        Me.FoundationWeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FoundationWeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Weight Of Foundation", "dradaRio", "Limits:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 < Value < 5000", Nothing, CType(resources.GetObject("FoundationWeightT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.FoundationWeightT.TabIndex = 17
        Me.FoundationWeightT.Value = 145.0R
        Me.FoundationWeightT.WatermarkText = "Soil Bearing Capacity"
        '
        'EquipmentNameT
        '
        '
        '
        '
        Me.EquipmentNameT.Border.Class = "TextBoxBorder"
        Me.EquipmentNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentNameT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentNameT, True)
        Me.EquipmentNameT.Location = New System.Drawing.Point(180, 10)
        Me.EquipmentNameT.Name = "EquipmentNameT"
        Me.EquipmentNameT.PreventEnterBeep = True
        Me.EquipmentNameT.Size = New System.Drawing.Size(150, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.EquipmentNameT, New DevComponents.DotNetBar.SuperTooltipInfo("Foundation Type", "dradaRio", "Information", Nothing, CType(resources.GetObject("EquipmentNameT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.EquipmentNameT.TabIndex = 410
        Me.EquipmentNameT.Text = "Transformer"
        Me.EquipmentNameT.WatermarkText = "Foudation : Type"
        '
        'EquipmentIDT
        '
        '
        '
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(230, 23)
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
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(230, 70)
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
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(230, 23)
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle4
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(338, 273)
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
        'InputsG
        '
        Me.InputsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.InputsG.Panel.Controls.Add(Me.EquipmentNameT)
        Me.InputsG.Panel.Controls.Add(Me.Label3)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Panel.Controls.Add(Me.Label19)
        Me.InputsG.Panel.Controls.Add(Me.SoilBearingCapaT)
        Me.InputsG.Panel.Controls.Add(Me.Label20)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.FoundationWeightT)
        Me.InputsG.Panel.Controls.Add(Me.NatureofsoilT)
        Me.InputsG.Panel.Controls.Add(Me.Label16)
        Me.InputsG.Panel.Controls.Add(Me.FoundationLengthT)
        Me.InputsG.Panel.Controls.Add(Me.FoundationTypeT)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.BaseRailWidthT)
        Me.InputsG.Panel.Controls.Add(Me.Label10)
        Me.InputsG.Panel.Controls.Add(Me.FoundationWidthT)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.EquipmenWeightUnitT)
        Me.InputsG.Panel.Controls.Add(Me.MinFNDDepthT)
        Me.InputsG.Panel.Controls.Add(Me.EquipmentWeightT)
        Me.InputsG.Panel.Controls.Add(Me.MinFoudationDepthUnitT)
        Me.InputsG.Panel.Controls.Add(Me.FoundationUnitT)
        Me.InputsG.Panel.Controls.Add(Me.BaseRailUnitT)
        Me.InputsG.Panel.Controls.Add(Me.BaseRailLengthT)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.InputsG.Size = New System.Drawing.Size(340, 300)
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
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(104, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 411
        Me.KryptonLabel10.Values.Text = "Equipment Name"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 406
        Me.Label7.Values.Text = "Foundation Dimension (LxW)"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(270, 250)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 20)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 405
        Me.Label19.Values.Text = "Kg/Mtr²"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(10, 250)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(114, 18)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.TabIndex = 403
        Me.Label20.Values.Text = "Foundation Weight"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(270, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 20)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 402
        Me.Label16.Values.Text = "LBS/Ft²"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(212, 70)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(17, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 408
        Me.KryptonLabel5.Values.Text = "x"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(212, 190)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(17, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 409
        Me.KryptonLabel6.Values.Text = "x"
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
        Me.eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(409, 321)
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
        Me.ResultB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(359, 319)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.OutputG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(359, 319)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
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
        Me.SavedTabT.Size = New System.Drawing.Size(359, 319)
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
        Me.ProjectDetailsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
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
        Me.ProjectDetailsG.Size = New System.Drawing.Size(340, 300)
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
        Me.SaveB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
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
        Me.ProjectNameT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(230, 23)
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
        '
        '
        '
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(230, 23)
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
        Me.RetrieveTabT.Size = New System.Drawing.Size(359, 319)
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
        Me.StoredCalculationG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(340, 300)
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
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor))
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "3721492D5932452EC6A821B75D6CE23C"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "BCB0529CAF1242E2A699DBEDB6112527"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "CC9C6BEE89684FA262AC14AA52E9576F"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "90FB5597A3F5464EAFBA468B87E47DF9"
        Me.eDSaveProject.Visible = False
        '
        'eDEquipmentFoundationSizingF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(409, 321)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDEquipmentFoundationSizingF"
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
        Me.Text = "dradaRio - Equipment Foundation Size"
        CType(Me.EquipmentWeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseRailLengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseRailWidthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoilBearingCapaT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoundationLengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoundationWidthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinFNDDepthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignPermittedTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoundationDimentionTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.Panel.ResumeLayout(False)
        Me.OutputG.Panel.PerformLayout()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.ResumeLayout(False)
        CType(Me.FoundationWeightTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoundationWidthFtTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoundationLengthFtTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinFNDDepthRequiredFtTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseRailWidthFtTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseRailLengthFtTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipmentWeightLBSTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoundationDepthTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoundationWeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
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
        Me.ResumeLayout(False)

    End Sub
End Class
