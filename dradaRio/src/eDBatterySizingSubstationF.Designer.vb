Partial Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingSubstationF))
        Me.ProjectNameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLProjectName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BatteryIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLRevisionDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.eDKLRemarks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLRevisionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RemarksT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDKLDesignedBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLEquipmentID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDKLDesignedID = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DesignIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DesignByT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eDHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.EndofCellVoltT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.AgingFactorT = New DevComponents.Editors.DoubleInput()
        Me.RoomTempT = New DevComponents.Editors.DoubleInput()
        Me.DesignFactorT = New DevComponents.Editors.DoubleInput()
        Me.NLLoadIDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NLFromT = New DevComponents.Editors.DoubleInput()
        Me.NLToT = New DevComponents.Editors.DoubleInput()
        Me.NLCurrentT = New DevComponents.Editors.DoubleInput()
        Me.BatteryDataGrid = New eDGridViewFilterControl.eDDataGridViewFilterControl()
        Me.LoadID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentAmp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromMinute = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToMinute = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eDContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteLoadTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeLoadTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertLoadTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavedDataGridT = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatteryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RevisionDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BLToT = New DevComponents.Editors.DoubleInput()
        Me.BLFromT = New DevComponents.Editors.DoubleInput()
        Me.BLCapacityT = New DevComponents.Editors.DoubleInput()
        Me.RandomCapacityT = New DevComponents.Editors.DoubleInput()
        Me.RandomDurationT = New DevComponents.Editors.DoubleInput()
        Me.DutyDataGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Srno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DUTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DURATION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XMaxScaleT = New DevComponents.Editors.DoubleInput()
        Me.XMinScaleT = New DevComponents.Editors.DoubleInput()
        Me.VerticalGridLineCB = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.YMaxScaleT = New DevComponents.Editors.DoubleInput()
        Me.HorizontalGridLineCB = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.YMinScaleT = New DevComponents.Editors.DoubleInput()
        Me.TitleCB = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TitleTextT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LegendsCB = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.HorizontalT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.VerticalT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BatterySizeT = New DevComponents.Editors.DoubleInput()
        Me.Label23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.InputsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDFactorsHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDFactorsFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDFactorsFlyOutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FactorG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDRandomLoadFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDRandomLoadFlyCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.RandomLoadCB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDRandomLoadHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDNewLoadHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDBaseLoadFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDBaseLoadFlyCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDDutyCapacityG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDBaseLoadAddB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDBaseLoadUpdateB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.Label7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eDBaseLoadHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDNewLoadFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDNewLoadFlyOutCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.NewLoadG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDNewLoadAddB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDNewLoadInsertB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDNewLoadUpdateB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ResultsTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DutyG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SavedTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ProjectDetailsG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.SaveB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.RetrieveTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.StoredCalculationG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.OpenB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ReportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.DeleteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.CreateCopyB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.GraphTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDGraphFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.eDGraphFlyCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GraphHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.GraphGenerateB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.GraphChangeB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.Label29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.eDGraphHG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.GraphG = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.GraphPrintB = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDPictureBox = New System.Windows.Forms.PictureBox()
        Me.eDNewLoadFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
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
        Me.eDBaseLoadFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDRandomLoadFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDFactorsFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDGraphFlyout = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eDSuperTooltip = New DevComponents.DotNetBar.SuperTooltip()
        Me.eDSuperToolTipB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSupportB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSaveProject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgingFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomTempT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignFactorT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NLFromT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NLToT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NLCurrentT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDContextMenu.SuspendLayout()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLToT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLFromT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLCapacityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RandomCapacityT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RandomDurationT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XMaxScaleT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XMinScaleT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YMaxScaleT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YMinScaleT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatterySizeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputsG.Panel.SuspendLayout()
        Me.InputsG.SuspendLayout()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.eDFactorsHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDFactorsHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFactorsHG.SuspendLayout()
        CType(Me.eDFactorsFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDFactorsFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFactorsFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDFactorsFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDFactorsFlyPanel.Panel2.SuspendLayout()
        Me.eDFactorsFlyPanel.SuspendLayout()
        CType(Me.FactorG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FactorG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FactorG.Panel.SuspendLayout()
        Me.FactorG.SuspendLayout()
        CType(Me.eDRandomLoadFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDRandomLoadFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDRandomLoadFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDRandomLoadFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDRandomLoadFlyPanel.Panel2.SuspendLayout()
        Me.eDRandomLoadFlyPanel.SuspendLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup3.Panel.SuspendLayout()
        Me.KryptonHeaderGroup3.SuspendLayout()
        CType(Me.eDRandomLoadHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDRandomLoadHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDRandomLoadHG.SuspendLayout()
        CType(Me.eDNewLoadHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDNewLoadHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDNewLoadHG.SuspendLayout()
        CType(Me.eDBaseLoadFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDBaseLoadFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBaseLoadFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDBaseLoadFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBaseLoadFlyPanel.Panel2.SuspendLayout()
        Me.eDBaseLoadFlyPanel.SuspendLayout()
        CType(Me.eDDutyCapacityG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDDutyCapacityG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDDutyCapacityG.Panel.SuspendLayout()
        Me.eDDutyCapacityG.SuspendLayout()
        CType(Me.eDBaseLoadHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDBaseLoadHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDBaseLoadHG.SuspendLayout()
        CType(Me.eDNewLoadFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDNewLoadFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDNewLoadFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDNewLoadFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDNewLoadFlyPanel.Panel2.SuspendLayout()
        Me.eDNewLoadFlyPanel.SuspendLayout()
        CType(Me.NewLoadG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewLoadG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewLoadG.Panel.SuspendLayout()
        Me.NewLoadG.SuspendLayout()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsTabT.SuspendLayout()
        CType(Me.DutyG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DutyG.Panel.SuspendLayout()
        Me.DutyG.SuspendLayout()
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
        CType(Me.GraphTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GraphTabT.SuspendLayout()
        CType(Me.eDGraphFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDGraphFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDGraphFlyPanel.Panel1.SuspendLayout()
        CType(Me.eDGraphFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDGraphFlyPanel.Panel2.SuspendLayout()
        Me.eDGraphFlyPanel.SuspendLayout()
        CType(Me.GraphHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraphHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GraphHG.Panel.SuspendLayout()
        Me.GraphHG.SuspendLayout()
        CType(Me.eDGraphHG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDGraphHG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDGraphHG.SuspendLayout()
        CType(Me.GraphG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraphG.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GraphG.Panel.SuspendLayout()
        Me.GraphG.SuspendLayout()
        CType(Me.eDPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(480, 22)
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
        Me.eDKLProjectName.Size = New System.Drawing.Size(84, 18)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 641
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        'BatteryIDT
        '
        '
        '
        '
        Me.BatteryIDT.Border.Class = "TextBoxBorder"
        Me.BatteryIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BatteryIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatteryIDT, True)
        Me.BatteryIDT.Location = New System.Drawing.Point(100, 100)
        Me.BatteryIDT.Name = "BatteryIDT"
        Me.BatteryIDT.PreventEnterBeep = True
        Me.BatteryIDT.Size = New System.Drawing.Size(480, 22)
        Me.BatteryIDT.TabIndex = 428
        Me.BatteryIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BatteryIDT.WatermarkText = "Battery ID"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(85, 18)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 649
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 16
        Me.RevisionNoT.Items.AddRange(New Object() {Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(190, 22)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 430
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "R0"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "R1"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "R2"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "R3"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "R4"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "R5"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "R6"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "R7"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "R8"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "R9"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "R10"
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
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        '
        '
        '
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
        Me.RevisionDateT.Size = New System.Drawing.Size(190, 22)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(58, 18)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 643
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(74, 18)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 647
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'RemarksT
        '
        '
        '
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(480, 120)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(65, 18)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 651
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(67, 18)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 653
        Me.eDKLEquipmentID.Values.Text = "Battery ID"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(64, 18)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 645
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'DesignIDT
        '
        '
        '
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(480, 22)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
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
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(480, 22)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'EndofCellVoltT
        '
        Me.EndofCellVoltT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EndofCellVoltT.DisplayMember = "Text"
        Me.EndofCellVoltT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.EndofCellVoltT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EndofCellVoltT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.EndofCellVoltT.Font = New System.Drawing.Font("Tahoma", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndofCellVoltT.ForeColor = System.Drawing.Color.Blue
        Me.EndofCellVoltT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.EndofCellVoltT, True)
        Me.EndofCellVoltT.ItemHeight = 16
        Me.EndofCellVoltT.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3})
        Me.EndofCellVoltT.Location = New System.Drawing.Point(110, 10)
        Me.EndofCellVoltT.Name = "EndofCellVoltT"
        Me.EndofCellVoltT.Size = New System.Drawing.Size(80, 22)
        Me.EndofCellVoltT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.EndofCellVoltT.TabIndex = 21
        Me.EndofCellVoltT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EndofCellVoltT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndofCellVoltT.WatermarkText = "End of Cell Volt."
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "1.69"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "1.75"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "1.81"
        '
        'AgingFactorT
        '
        '
        '
        '
        Me.AgingFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AgingFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AgingFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AgingFactorT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.AgingFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AgingFactorT.DisplayFormat = "#0.##"
        Me.AgingFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgingFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AgingFactorT, True)
        Me.AgingFactorT.Increment = 1.0R
        Me.AgingFactorT.Location = New System.Drawing.Point(110, 100)
        Me.AgingFactorT.MaxValue = 2.0R
        Me.AgingFactorT.MinValue = 0.01R
        Me.AgingFactorT.Name = "AgingFactorT"
        Me.AgingFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AgingFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Aging Factro", "dradaRio", "Range : 0.01 To 1", Nothing, CType(resources.GetObject("AgingFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.AgingFactorT.TabIndex = 24
        Me.AgingFactorT.Value = 1.0R
        Me.AgingFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        '
        'RoomTempT
        '
        '
        '
        '
        Me.RoomTempT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RoomTempT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RoomTempT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RoomTempT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.RoomTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RoomTempT.DisplayFormat = "##0.##"
        Me.RoomTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTempT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RoomTempT, True)
        Me.RoomTempT.Increment = 1.0R
        Me.RoomTempT.Location = New System.Drawing.Point(110, 40)
        Me.RoomTempT.MaxValue = 75.0R
        Me.RoomTempT.MinValue = 0R
        Me.RoomTempT.Name = "RoomTempT"
        Me.RoomTempT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RoomTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Room Temp.", "dradaRio", "Range : 0 To 75", Nothing, CType(resources.GetObject("RoomTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.RoomTempT.TabIndex = 22
        Me.RoomTempT.Value = 40.0R
        Me.RoomTempT.WatermarkColor = System.Drawing.Color.DarkGray
        '
        'DesignFactorT
        '
        '
        '
        '
        Me.DesignFactorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DesignFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DesignFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignFactorT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DesignFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DesignFactorT.DisplayFormat = "#0.##"
        Me.DesignFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignFactorT, True)
        Me.DesignFactorT.Increment = 1.0R
        Me.DesignFactorT.Location = New System.Drawing.Point(110, 70)
        Me.DesignFactorT.MaxValue = 2.0R
        Me.DesignFactorT.MinValue = 0.01R
        Me.DesignFactorT.Name = "DesignFactorT"
        Me.DesignFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DesignFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Design Factor", "dradaRio", "Range : 0.01 To 1", Nothing, CType(resources.GetObject("DesignFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.DesignFactorT.TabIndex = 23
        Me.DesignFactorT.Value = 1.0R
        Me.DesignFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        '
        'NLLoadIDT
        '
        '
        '
        '
        Me.NLLoadIDT.Border.Class = "TextBoxBorder"
        Me.NLLoadIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NLLoadIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NLLoadIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NLLoadIDT, True)
        Me.NLLoadIDT.Location = New System.Drawing.Point(90, 10)
        Me.NLLoadIDT.Name = "NLLoadIDT"
        Me.NLLoadIDT.PreventEnterBeep = True
        Me.NLLoadIDT.Size = New System.Drawing.Size(80, 22)
        Me.NLLoadIDT.TabIndex = 14
        Me.NLLoadIDT.Text = "New Load"
        Me.NLLoadIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NLLoadIDT.WatermarkText = "Load ID"
        '
        'NLFromT
        '
        '
        '
        '
        Me.NLFromT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NLFromT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NLFromT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NLFromT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NLFromT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NLFromT.DisplayFormat = "####.#"
        Me.NLFromT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NLFromT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NLFromT, True)
        Me.NLFromT.Increment = 1.0R
        Me.NLFromT.Location = New System.Drawing.Point(90, 70)
        Me.NLFromT.MaxValue = 1000.0R
        Me.NLFromT.MinValue = 1.0R
        Me.NLFromT.Name = "NLFromT"
        Me.NLFromT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NLFromT, New DevComponents.DotNetBar.SuperTooltipInfo("From (Minute)", "dradaRio", "Range : 1 To 1000 Min.", Nothing, CType(resources.GetObject("NLFromT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.NLFromT.TabIndex = 16
        Me.NLFromT.Value = 1.0R
        Me.NLFromT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NLFromT.WatermarkText = "From (Minute)"
        '
        'NLToT
        '
        '
        '
        '
        Me.NLToT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NLToT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NLToT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NLToT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NLToT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NLToT.DisplayFormat = "####.#"
        Me.NLToT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NLToT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NLToT, True)
        Me.NLToT.Increment = 1.0R
        Me.NLToT.Location = New System.Drawing.Point(90, 100)
        Me.NLToT.MaxValue = 1000.0R
        Me.NLToT.MinValue = 1.0R
        Me.NLToT.Name = "NLToT"
        Me.NLToT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NLToT, New DevComponents.DotNetBar.SuperTooltipInfo("To (Minute)", "dradaRio", "Range : 1 To 1000 Min.", Nothing, CType(resources.GetObject("NLToT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.NLToT.TabIndex = 17
        Me.NLToT.Value = 1.0R
        Me.NLToT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NLToT.WatermarkText = "To (Minute)"
        '
        'NLCurrentT
        '
        '
        '
        '
        Me.NLCurrentT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NLCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NLCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NLCurrentT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NLCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NLCurrentT.DisplayFormat = "####0.###"
        Me.NLCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NLCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NLCurrentT, True)
        Me.NLCurrentT.Increment = 1.0R
        Me.NLCurrentT.Location = New System.Drawing.Point(90, 40)
        Me.NLCurrentT.MaxValue = 10000.0R
        Me.NLCurrentT.MinValue = 0.001R
        Me.NLCurrentT.Name = "NLCurrentT"
        Me.NLCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
