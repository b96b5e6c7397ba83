Partial Class eDPanelBusbarSizingCalculationCBIPF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarSizingCalculationCBIPF))
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.UnitT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.UnitTItem5 = New DevComponents.Editors.ComboItem()
        Me.UnitTItem1 = New DevComponents.Editors.ComboItem()
        Me.UnitTItem2 = New DevComponents.Editors.ComboItem()
        Me.UnitTItem3 = New DevComponents.Editors.ComboItem()
        Me.UnitTItem4 = New DevComponents.Editors.ComboItem()
        Me.FinalTempT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.AmbientTempDFT = New DevComponents.Editors.DoubleInput()
        Me.AmbientTempT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.InstallationMethodT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.InstallationMethodTItem1 = New DevComponents.Editors.ComboItem()
        Me.InstallationMethodTItem2 = New DevComponents.Editors.ComboItem()
        Me.InstallationMethodTItem3 = New DevComponents.Editors.ComboItem()
        Me.InsulatingMaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.InsulatingMaterialTItem1 = New DevComponents.Editors.ComboItem()
        Me.InsulatingMaterialTItem2 = New DevComponents.Editors.ComboItem()
        Me.BBCDepthT = New DevComponents.Editors.DoubleInput()
        Me.BBCHeightT = New DevComponents.Editors.DoubleInput()
        Me.BusbarInterleavingT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.BusbarInterleavingTItem2 = New DevComponents.Editors.ComboItem()
        Me.BusbarInterleavingTItem1 = New DevComponents.Editors.ComboItem()
        Me.PFT = New DevComponents.Editors.DoubleInput()
        Me.VoltageT = New DevComponents.Editors.DoubleInput()
        Me.PhaseT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PhaseTItem1 = New DevComponents.Editors.ComboItem()
        Me.PhaseTItem2 = New DevComponents.Editors.ComboItem()
        Me.LoadT = New DevComponents.Editors.DoubleInput()
        Me.MaterialT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.MateriaTItem1 = New DevComponents.Editors.ComboItem()
        Me.MateriaTItem2 = New DevComponents.Editors.ComboItem()
        Me.BusbarSizeT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.NoofBBT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.NoofBBTItem1 = New DevComponents.Editors.ComboItem()
        Me.NoofBBTItem2 = New DevComponents.Editors.ComboItem()
        Me.NoofBBTItem3 = New DevComponents.Editors.ComboItem()
        Me.NoofBBTItem4 = New DevComponents.Editors.ComboItem()
        Me.NoofBBTItem5 = New DevComponents.Editors.ComboItem()
        Me.NoofBBTItem6 = New DevComponents.Editors.ComboItem()
        Me.MaxBusbarAllowedT = New DevComponents.Editors.DoubleInput()
        Me.PanelFormTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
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
        Me.AmbientConditionG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BusbarChamberG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LoadDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.BusbarG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.AutoManualCBT = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BBAreaT = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BBThicknessT = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BBWidthT = New DevComponents.Editors.DoubleInput()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDImageView = New System.Windows.Forms.PictureBox()
        Me.Label40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ResultG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ResultTT = New DevComponents.Editors.DoubleInput()
        Me.MaterialTT = New DevComponents.Editors.DoubleInput()
        Me.BusbarSizeTT = New DevComponents.Editors.DoubleInput()
        Me.NoofBBTT = New DevComponents.Editors.DoubleInput()
        Me.BusbarChamberAreaTT = New DevComponents.Editors.DoubleInput()
        Me.Label41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BBCurrentRatingDesignTT = New DevComponents.Editors.DoubleInput()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BBCurrentRatingActualTT = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.K1TT = New DevComponents.Editors.DoubleInput()
        Me.CurrentDensityTT = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.K2TT = New DevComponents.Editors.DoubleInput()
        Me.K3TT = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        CType(Me.AmbientTempDFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBCDepthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBCHeightT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PFT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoltageT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxBusbarAllowedT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbientConditionG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbientConditionG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AmbientConditionG.Panel.SuspendLayout()
        Me.AmbientConditionG.SuspendLayout()
        CType(Me.BusbarChamberG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarChamberG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BusbarChamberG.Panel.SuspendLayout()
        Me.BusbarChamberG.SuspendLayout()
        CType(Me.LoadDetailsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoadDetailsG.Panel.SuspendLayout()
        Me.LoadDetailsG.SuspendLayout()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.BusbarG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BusbarG.Panel.SuspendLayout()
        Me.BusbarG.SuspendLayout()
        CType(Me.BBAreaT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBThicknessT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBWidthT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.eDImageView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultG.Panel.SuspendLayout()
        Me.ResultG.SuspendLayout()
        CType(Me.ResultTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarSizeTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoofBBTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusbarChamberAreaTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBCurrentRatingDesignTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBCurrentRatingActualTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1TT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentDensityTT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2TT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3TT, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'eDHighlighter
        '
        Me.eDHighlighter.FocusHighlightColor = CType(4, DevComponents.DotNetBar.Validator.eHighlightColor)
        '
        'UnitT
        '
        Me.UnitT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.UnitT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.UnitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitT.DisplayMember = "Text"
        Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.UnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.ForeColor = System.Drawing.Color.Blue
        Me.UnitT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.UnitT, True)
        Me.UnitT.ItemHeight = 17
        Me.UnitT.Items.AddRange(New Object() {Me.UnitTItem5, Me.UnitTItem1, Me.UnitTItem2, Me.UnitTItem3, Me.UnitTItem4})
        Me.UnitT.Location = New System.Drawing.Point(230, 100)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(60, 23)
        Me.UnitT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.UnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Load Unit", "dradaRio", "Message", Nothing, CType(resources.GetObject("UnitT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.UnitT.TabIndex = 10
        Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.UnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.WatermarkText = "Unit"
        Me.UnitTItem5.Text = "AMP"
        Me.UnitTItem1.Text = "KW"
        Me.UnitTItem2.Text = "HP"
        Me.UnitTItem3.Text = "KVA"
        Me.UnitTItem4.Text = "KVAR"
        '
        'FinalTempT
        '
        Me.FinalTempT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FinalTempT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FinalTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FinalTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FinalTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FinalTempT.DisplayMember = "Text"
        Me.FinalTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FinalTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FinalTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.FinalTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTempT.ForeColor = System.Drawing.Color.Blue
        Me.FinalTempT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FinalTempT, True)
        Me.FinalTempT.ItemHeight = 17
        Me.FinalTempT.Location = New System.Drawing.Point(130, 10)
        Me.FinalTempT.Name = "FinalTempT"
        Me.FinalTempT.Size = New System.Drawing.Size(80, 23)
        Me.FinalTempT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FinalTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Final Temperature", "dradaRio", "Message", Nothing, CType(resources.GetObject("FinalTempT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.FinalTempT.TabIndex = 25
        Me.FinalTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FinalTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTempT.WatermarkText = "Final Temperature"
        '
        'AmbientTempDFT
        '
        Me.AmbientTempDFT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AmbientTempDFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AmbientTempDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AmbientTempDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempDFT.DisplayFormat = "0.##"
        Me.AmbientTempDFT.Enabled = False
        Me.AmbientTempDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AmbientTempDFT, True)
        Me.AmbientTempDFT.Increment = 1.0R
        Me.AmbientTempDFT.Location = New System.Drawing.Point(280, 40)
        Me.AmbientTempDFT.MaxValue = 3.0R
        Me.AmbientTempDFT.MinValue = 0.01R
        Me.AmbientTempDFT.Name = "AmbientTempDFT"
        Me.AmbientTempDFT.Size = New System.Drawing.Size(49, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbientTempDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("AmbientTempDFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.AmbientTempDFT.TabIndex = 24
        Me.AmbientTempDFT.Value = 1.05R
        Me.AmbientTempDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbientTempDFT.WatermarkText = "Derated Factor"
        '
        'AmbientTempT
        '
        Me.AmbientTempT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AmbientTempT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.AmbientTempT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AmbientTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmbientTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.DisplayMember = "Text"
        Me.AmbientTempT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AmbientTempT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AmbientTempT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.AmbientTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.ForeColor = System.Drawing.Color.Blue
        Me.AmbientTempT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.AmbientTempT, True)
        Me.AmbientTempT.ItemHeight = 17
        Me.AmbientTempT.Location = New System.Drawing.Point(130, 40)
        Me.AmbientTempT.Name = "AmbientTempT"
        Me.AmbientTempT.Size = New System.Drawing.Size(80, 23)
        Me.AmbientTempT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AmbientTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Ambient Temperature", "dradaRio", "Message", Nothing, CType(resources.GetObject("AmbientTempT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.AmbientTempT.TabIndex = 23
        Me.AmbientTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AmbientTempT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmbientTempT.WatermarkText = "Ambient Temperature"
        '
        'InstallationMethodT
        '
        Me.InstallationMethodT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.InstallationMethodT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.InstallationMethodT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InstallationMethodT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InstallationMethodT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InstallationMethodT.DisplayMember = "Text"
        Me.InstallationMethodT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InstallationMethodT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InstallationMethodT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InstallationMethodT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstallationMethodT.ForeColor = System.Drawing.Color.Blue
        Me.InstallationMethodT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InstallationMethodT, True)
        Me.InstallationMethodT.ItemHeight = 17
        Me.InstallationMethodT.Items.AddRange(New Object() {Me.InstallationMethodTItem1, Me.InstallationMethodTItem2, Me.InstallationMethodTItem3})
        Me.InstallationMethodT.Location = New System.Drawing.Point(150, 130)
        Me.InstallationMethodT.Name = "InstallationMethodT"
        Me.InstallationMethodT.Size = New System.Drawing.Size(140, 23)
        Me.InstallationMethodT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InstallationMethodT, New DevComponents.DotNetBar.SuperTooltipInfo("Installation Method", "dradaRio", "Message", Nothing, CType(resources.GetObject("InstallationMethodT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.InstallationMethodT.TabIndex = 15
        Me.InstallationMethodT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InstallationMethodT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstallationMethodT.WatermarkText = "Installation Method"
        Me.InstallationMethodTItem1.Text = "Outdoor"
        Me.InstallationMethodTItem2.Text = "Indoor With Good Ventilated"
        Me.InstallationMethodTItem3.Text = "Indoor With Poorly Ventilated"
        '
        'InsulatingMaterialT
        '
        Me.InsulatingMaterialT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.InsulatingMaterialT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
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
        Me.InsulatingMaterialT.ItemHeight = 17
        Me.InsulatingMaterialT.Items.AddRange(New Object() {Me.InsulatingMaterialTItem1, Me.InsulatingMaterialTItem2})
        Me.InsulatingMaterialT.Location = New System.Drawing.Point(150, 100)
        Me.InsulatingMaterialT.Name = "InsulatingMaterialT"
        Me.InsulatingMaterialT.Size = New System.Drawing.Size(140, 23)
        Me.InsulatingMaterialT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulatingMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Insulating Material", "dradaRio", "Message", Nothing, CType(resources.GetObject("InsulatingMaterialT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.InsulatingMaterialT.TabIndex = 14
        Me.InsulatingMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulatingMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulatingMaterialT.WatermarkText = "Insulating Material"
        Me.InsulatingMaterialTItem1.Text = "PVC Sleeves"
        Me.InsulatingMaterialTItem2.Text = "Matt Black Paint"
        '
        'BBCDepthT
        '
        Me.BBCDepthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BBCDepthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BBCDepthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BBCDepthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BBCDepthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BBCDepthT.DisplayFormat = "####0.##"
        Me.BBCDepthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBCDepthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BBCDepthT, True)
        Me.BBCDepthT.Increment = 1.0R
        Me.BBCDepthT.Location = New System.Drawing.Point(150, 40)
        Me.BBCDepthT.MaxValue = 5000.0R
        Me.BBCDepthT.MinValue = 1.0R
        Me.BBCDepthT.Name = "BBCDepthT"
        Me.BBCDepthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BBCDepthT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Chamber Depth", "dradaRio", "Message", Nothing, CType(resources.GetObject("BBCDepthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.BBCDepthT.TabIndex = 12
        Me.BBCDepthT.Value = 450.0R
        Me.BBCDepthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BBCDepthT.WatermarkText = "Depth"
        '
        'BBCHeightT
        '
        Me.BBCHeightT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BBCHeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BBCHeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BBCHeightT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BBCHeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BBCHeightT.DisplayFormat = "####0.##"
        Me.BBCHeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBCHeightT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BBCHeightT, True)
        Me.BBCHeightT.Increment = 1.0R
        Me.BBCHeightT.Location = New System.Drawing.Point(150, 10)
        Me.BBCHeightT.MaxValue = 1500.0R
        Me.BBCHeightT.MinValue = 100.0R
        Me.BBCHeightT.Name = "BBCHeightT"
        Me.BBCHeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BBCHeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Chamber Height", "dradaRio", "Message", Nothing, CType(resources.GetObject("BBCHeightT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.BBCHeightT.TabIndex = 11
        Me.BBCHeightT.Value = 600.0R
        Me.BBCHeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BBCHeightT.WatermarkText = "Height"
        '
        'BusbarInterleavingT
        '
        Me.BusbarInterleavingT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BusbarInterleavingT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BusbarInterleavingT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarInterleavingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarInterleavingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarInterleavingT.DisplayMember = "Text"
        Me.BusbarInterleavingT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BusbarInterleavingT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BusbarInterleavingT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.BusbarInterleavingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarInterleavingT.ForeColor = System.Drawing.Color.Blue
        Me.BusbarInterleavingT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.BusbarInterleavingT, True)
        Me.BusbarInterleavingT.ItemHeight = 17
        Me.BusbarInterleavingT.Items.AddRange(New Object() {Me.BusbarInterleavingTItem2, Me.BusbarInterleavingTItem1})
        Me.BusbarInterleavingT.Location = New System.Drawing.Point(150, 70)
        Me.BusbarInterleavingT.Name = "BusbarInterleavingT"
        Me.BusbarInterleavingT.Size = New System.Drawing.Size(140, 23)
        Me.BusbarInterleavingT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarInterleavingT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Interleaving", "dradaRio", "Message", Nothing, CType(resources.GetObject("BusbarInterleavingT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.BusbarInterleavingT.TabIndex = 13
        Me.BusbarInterleavingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarInterleavingT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarInterleavingT.WatermarkText = "Busbar Interleaving"
        Me.BusbarInterleavingTItem2.Text = "Without Interleaving"
        Me.BusbarInterleavingTItem1.Text = "With Interleaving"
        '
        'PFT
        '
        Me.PFT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PFT.DisplayFormat = "0.##"
        Me.PFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PFT, True)
        Me.PFT.Increment = 0.1R
        Me.PFT.Location = New System.Drawing.Point(150, 70)
        Me.PFT.MaxValue = 1.0R
        Me.PFT.MinValue = 0.01R
        Me.PFT.Name = "PFT"
        Me.PFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PFT, New DevComponents.DotNetBar.SuperTooltipInfo("Power Factor", "dradaRio", "Message", Nothing, CType(resources.GetObject("PFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PFT.TabIndex = 8
        Me.PFT.Value = 0.8R
        Me.PFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PFT.WatermarkText = "Power Factor"
        '
        'VoltageT
        '
        Me.VoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageT.DisplayFormat = "####0.##"
        Me.VoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.VoltageT, True)
        Me.VoltageT.Increment = 1.0R
        Me.VoltageT.Location = New System.Drawing.Point(150, 40)
        Me.VoltageT.MaxValue = 33000.0R
        Me.VoltageT.MinValue = 1.0R
        Me.VoltageT.Name = "VoltageT"
        Me.VoltageT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.VoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Supply Voltage", "dradaRio", "Message", Nothing, CType(resources.GetObject("VoltageT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.VoltageT.TabIndex = 7
        Me.VoltageT.Value = 415.0R
        Me.VoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VoltageT.WatermarkText = "Voltage"
        '
        'PhaseT
        '
        Me.PhaseT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PhaseT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PhaseT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseT.DisplayMember = "Text"
        Me.PhaseT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseT, True)
        Me.PhaseT.ItemHeight = 17
        Me.PhaseT.Items.AddRange(New Object() {Me.PhaseTItem1, Me.PhaseTItem2})
        Me.PhaseT.Location = New System.Drawing.Point(150, 10)
        Me.PhaseT.Name = "PhaseT"
        Me.PhaseT.Size = New System.Drawing.Size(80, 23)
        Me.PhaseT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase", "dradaRio", "Message", Nothing, CType(resources.GetObject("PhaseT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PhaseT.TabIndex = 6
        Me.PhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.WatermarkText = "Phase"
        Me.PhaseTItem1.Text = "1"
        Me.PhaseTItem2.Text = "3"
        '
        'LoadT
        '
        Me.LoadT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LoadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadT.DisplayFormat = "####0.##"
        Me.LoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LoadT, True)
        Me.LoadT.Increment = 1.0R
        Me.LoadT.Location = New System.Drawing.Point(150, 100)
        Me.LoadT.MaxValue = 10000.0R
        Me.LoadT.MinValue = 1.0R
        Me.LoadT.Name = "LoadT"
        Me.LoadT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Load", "dradaRio", "Message", Nothing, CType(resources.GetObject("LoadT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LoadT.TabIndex = 9
        Me.LoadT.Value = 630.0R
        Me.LoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadT.WatermarkText = "Load"
        '
        'MaterialT
        '
        Me.MaterialT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.MaterialT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaterialT.DisplayMember = "Text"
        Me.MaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.MaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialT.ForeColor = System.Drawing.Color.Blue
        Me.MaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.MaterialT, True)
        Me.MaterialT.ItemHeight = 17
        Me.MaterialT.Items.AddRange(New Object() {Me.MateriaTItem1, Me.MateriaTItem2})
        Me.MaterialT.Location = New System.Drawing.Point(220, 70)
        Me.MaterialT.Name = "MaterialT"
        Me.MaterialT.Size = New System.Drawing.Size(80, 23)
        Me.MaterialT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Materia", "dradaRio", "Message", Nothing, CType(resources.GetObject("MaterialT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MaterialT.TabIndex = 18
        Me.MaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialT.WatermarkText = "Busbar Materia"
        Me.MateriaTItem1.Text = "AL"
        Me.MateriaTItem2.Text = "CU"
        '
        'BusbarSizeT
        '
        Me.BusbarSizeT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BusbarSizeT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BusbarSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarSizeT.DisplayMember = "Text"
        Me.BusbarSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BusbarSizeT.DropDownHeight = 200
        Me.BusbarSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BusbarSizeT.Enabled = False
        Me.BusbarSizeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.BusbarSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarSizeT.ForeColor = System.Drawing.Color.Blue
        Me.BusbarSizeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.BusbarSizeT, True)
        Me.BusbarSizeT.IntegralHeight = False
        Me.BusbarSizeT.ItemHeight = 17
        Me.BusbarSizeT.Location = New System.Drawing.Point(220, 10)
        Me.BusbarSizeT.Name = "BusbarSizeT"
        Me.BusbarSizeT.Size = New System.Drawing.Size(80, 23)
        Me.BusbarSizeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Size", "dradaRio", "Message", Nothing, CType(resources.GetObject("BusbarSizeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.BusbarSizeT.TabIndex = 17
        Me.BusbarSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarSizeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarSizeT.WatermarkText = "Busbar Size"
        '
        'NoofBBT
        '
        Me.NoofBBT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.NoofBBT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.NoofBBT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NoofBBT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoofBBT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoofBBT.DisplayMember = "Text"
        Me.NoofBBT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NoofBBT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NoofBBT.Enabled = False
        Me.NoofBBT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.NoofBBT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoofBBT.ForeColor = System.Drawing.Color.Blue
        Me.NoofBBT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.NoofBBT, True)
        Me.NoofBBT.ItemHeight = 17
        Me.NoofBBT.Items.AddRange(New Object() {Me.NoofBBTItem1, Me.NoofBBTItem2, Me.NoofBBTItem3, Me.NoofBBTItem4, Me.NoofBBTItem5, Me.NoofBBTItem6})
        Me.NoofBBT.Location = New System.Drawing.Point(220, 40)
        Me.NoofBBT.Name = "NoofBBT"
        Me.NoofBBT.Size = New System.Drawing.Size(80, 23)
        Me.NoofBBT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NoofBBT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Quantity / Phase", "dradaRio", "Message", Nothing, CType(resources.GetObject("NoofBBT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.NoofBBT.TabIndex = 16
        Me.NoofBBT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoofBBT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoofBBT.WatermarkText = "Busbar Quantity / Phase"
        Me.NoofBBTItem1.Text = "1"
        Me.NoofBBTItem2.Text = "2"
        Me.NoofBBTItem3.Text = "3"
        Me.NoofBBTItem4.Text = "4"
        Me.NoofBBTItem5.Text = "5"
        Me.NoofBBTItem6.Text = "6"
        '
        'MaxBusbarAllowedT
        '
        Me.MaxBusbarAllowedT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaxBusbarAllowedT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaxBusbarAllowedT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaxBusbarAllowedT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaxBusbarAllowedT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaxBusbarAllowedT.DisplayFormat = "#"
        Me.MaxBusbarAllowedT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxBusbarAllowedT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MaxBusbarAllowedT, True)
        Me.MaxBusbarAllowedT.Increment = 1.0R
        Me.MaxBusbarAllowedT.Location = New System.Drawing.Point(220, 100)
        Me.MaxBusbarAllowedT.MaxValue = 8.0R
        Me.MaxBusbarAllowedT.MinValue = 1.0R
        Me.MaxBusbarAllowedT.Name = "MaxBusbarAllowedT"
        Me.MaxBusbarAllowedT.Size = New System.Drawing.Size(80, 22)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
    End Sub

End Class
