Partial Class eDAssortedEarthingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDAssortedEarthingCalculationF))
        Me.eDSpreadSheet = New unvell.ReoGrid.ReoGridControl()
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
        Me.eDTabControl = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.ResultB = New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator()
        Me.InputTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.eDKInputTabs = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.StepAndTouchTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.StepAndTouchB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.MeshElectrodesTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.MeshElectrodesB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.StructureEarthingTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.StructureEarthingB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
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
        Me.ConductingConcreteTabT = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ConductingConcreteB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDTabControl.SuspendLayout()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputTabT.SuspendLayout()
        CType(Me.eDKInputTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDKInputTabs.SuspendLayout()
        CType(Me.StepAndTouchTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StepAndTouchTabT.SuspendLayout()
        CType(Me.MeshElectrodesTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StructureEarthingTabT, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.ConductingConcreteTabT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDSpreadSheet
        '
        Me.eDSpreadSheet.BackColor = System.Drawing.Color.White
        Me.eDSpreadSheet.ColumnHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSpreadSheet.LeadHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Location = New System.Drawing.Point(0, 0)
        Me.eDSpreadSheet.Name = "eDSpreadSheet"
        Me.eDSpreadSheet.RowHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Script = Nothing
        Me.eDSpreadSheet.SheetTabContextMenuStrip = Nothing
        Me.eDSpreadSheet.SheetTabNewButtonVisible = False
        Me.eDSpreadSheet.SheetTabVisible = False
        Me.eDSpreadSheet.SheetTabWidth = 60
        Me.eDSpreadSheet.ShowScrollEndSpacing = False
        Me.eDSpreadSheet.Size = New System.Drawing.Size(611, 655)
        Me.eDSpreadSheet.TabIndex = 3
        Me.eDSpreadSheet.Text = "ReoGridControl1"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = CType(4, DevComponents.DotNetBar.Validator.eHighlightColor)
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
        Me.EquipmentIDT.Size = New System.Drawing.Size(500, 23)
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
        Me.RemarksT.Size = New System.Drawing.Size(500, 210)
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
        Me.DesignIDT.Size = New System.Drawing.Size(500, 23)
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
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(608, 713)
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
        Me.eDTabControl.PageBackStyle = CType(12, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(684, 711)
        Me.eDTabControl.TabIndex = 409
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        Me.eDTabControl.ToolTips.MapImage = CType(9, ComponentFactory.Krypton.Navigator.MapKryptonPageImage)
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
        Me.InputTabT.Controls.Add(Me.eDKInputTabs)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(634, 709)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'eDKInputTabs
        '
        Me.eDKInputTabs.AllowPageReorder = False
        Me.eDKInputTabs.Bar.BarMapText = CType(3, ComponentFactory.Krypton.Navigator.MapKryptonPageText)
        Me.eDKInputTabs.Bar.BarMinimumHeight = 0
        Me.eDKInputTabs.Bar.BarMultiline = CType(4, ComponentFactory.Krypton.Navigator.BarMultiline)
        Me.eDKInputTabs.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDKInputTabs.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKInputTabs.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDKInputTabs.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKInputTabs.Location = New System.Drawing.Point(10, 10)
        Me.eDKInputTabs.Name = "eDKInputTabs"
        Me.eDKInputTabs.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDKInputTabs.PageBackStyle = CType(40, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDKInputTabs.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.StepAndTouchTabT, Me.MeshElectrodesTabT, Me.StructureEarthingTabT, Me.ConductingConcreteTabT})
        Me.eDKInputTabs.SelectedIndex = 3
        Me.eDKInputTabs.Size = New System.Drawing.Size(613, 690)
        Me.eDKInputTabs.TabIndex = 414
        Me.eDKInputTabs.ToolTips.AllowButtonSpecToolTips = True
        Me.eDKInputTabs.ToolTips.AllowPageToolTips = True
        '
        'StepAndTouchTabT
        '
        Me.StepAndTouchTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.StepAndTouchTabT.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.StepAndTouchB})
        Me.StepAndTouchTabT.Controls.Add(Me.eDSpreadSheet)
        Me.StepAndTouchTabT.Flags = 65534
        Me.StepAndTouchTabT.LastVisibleSet = True
        Me.StepAndTouchTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.StepAndTouchTabT.Name = "StepAndTouchTabT"
        Me.StepAndTouchTabT.Size = New System.Drawing.Size(611, 655)
        Me.StepAndTouchTabT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.StepAndTouchTabT.Text = "Step && Touch Potential"
        Me.StepAndTouchTabT.TextDescription = ""
        Me.StepAndTouchTabT.TextTitle = ""
        Me.StepAndTouchTabT.ToolTipBody = "Step And Touch Voltage Calculations"
        Me.StepAndTouchTabT.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.StepAndTouchTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.StepAndTouchTabT.ToolTipTitle = "dradaRio"
        Me.StepAndTouchTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'StepAndTouchB
        '
        Me.StepAndTouchB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.StepAndTouchB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.StepAndTouchB.Image = CType(resources.GetObject("StepAndTouchB.Image"), System.Drawing.Image)
        Me.StepAndTouchB.ToolTipBody = "Select To Save STEP & TOUCH POTENTIAL Calculation"
        Me.StepAndTouchB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.StepAndTouchB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.StepAndTouchB.ToolTipTitle = "dradaRio"
        Me.StepAndTouchB.UniqueName = "5B10FF13E0F14FC880824264A2EE3BBD"
        '
        'MeshElectrodesTabT
        '
        Me.MeshElectrodesTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.MeshElectrodesTabT.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.MeshElectrodesB})
        Me.MeshElectrodesTabT.Flags = 65534
        Me.MeshElectrodesTabT.LastVisibleSet = True
        Me.MeshElectrodesTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.MeshElectrodesTabT.Name = "MeshElectrodesTabT"
        Me.MeshElectrodesTabT.Size = New System.Drawing.Size(611, 655)
        Me.MeshElectrodesTabT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.MeshElectrodesTabT.Text = "Mesh Electrodes"
        Me.MeshElectrodesTabT.TextDescription = ""
        Me.MeshElectrodesTabT.TextTitle = ""
        Me.MeshElectrodesTabT.ToolTipBody = "Mesh Electrode Resistance Calculation"
        Me.MeshElectrodesTabT.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.MeshElectrodesTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.MeshElectrodesTabT.ToolTipTitle = "dradaRio"
        Me.MeshElectrodesTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'MeshElectrodesB
        '
        Me.MeshElectrodesB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.MeshElectrodesB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.MeshElectrodesB.Image = CType(resources.GetObject("MeshElectrodesB.Image"), System.Drawing.Image)
        Me.MeshElectrodesB.ToolTipBody = "Select To Save MESH ELECTRODE Calculation"
        Me.MeshElectrodesB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.MeshElectrodesB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.MeshElectrodesB.ToolTipTitle = "dradaRio"
        Me.MeshElectrodesB.UniqueName = "BDA95820E65A4BB020B5325F8027C8F6"
        '
        'StructureEarthingTabT
        '
        Me.StructureEarthingTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.StructureEarthingTabT.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.StructureEarthingB})
        Me.StructureEarthingTabT.Flags = 65534
        Me.StructureEarthingTabT.LastVisibleSet = True
        Me.StructureEarthingTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.StructureEarthingTabT.Name = "StructureEarthingTabT"
        Me.StructureEarthingTabT.Size = New System.Drawing.Size(611, 655)
        Me.StructureEarthingTabT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.StructureEarthingTabT.Text = "Structure Earthing"
        Me.StructureEarthingTabT.TextDescription = ""
        Me.StructureEarthingTabT.TextTitle = ""
        Me.StructureEarthingTabT.ToolTipBody = "Structure Earthing Calculation"
        Me.StructureEarthingTabT.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.StructureEarthingTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.StructureEarthingTabT.ToolTipTitle = "dradaRio"
        Me.StructureEarthingTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'StructureEarthingB
        '
        Me.StructureEarthingB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.StructureEarthingB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.StructureEarthingB.Image = CType(resources.GetObject("StructureEarthingB.Image"), System.Drawing.Image)
        Me.StructureEarthingB.ToolTipBody = "Select To Save STRUCTURE EARTHING Calculation"
        Me.StructureEarthingB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.StructureEarthingB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.StructureEarthingB.ToolTipTitle = "dradaRio"
        Me.StructureEarthingB.UniqueName = "8DEA4AEAF85F4CF10AB8C5DB29C9F679"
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
        Me.SavedTabT.Size = New System.Drawing.Size(634, 709)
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
        Me.ProjectDetailsG.Size = New System.Drawing.Size(610, 740)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        '
        '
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
        Me.ProjectNameT.Size = New System.Drawing.Size(500, 23)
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
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(72, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "System ID"
        '
        'DesignByT
        '
        '
        '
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
        Me.DesignByT.Size = New System.Drawing.Size(500, 23)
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
        Me.RetrieveTabT.Size = New System.Drawing.Size(634, 709)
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
        Me.StoredCalculationG.Size = New System.Drawing.Size(610, 740)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "08B3BDB8B78E44A2A5ADB94B428D39EB"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "68CB1215F4B242A201B57E87826C7B55"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "ED82A2B9D7BA425BE3B99D3219F50A4A"
        Me.eDSaveProject.Visible = False
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "C0F616A291764544E385A0D76D68A1B1"
        '
        'ConductingConcreteTabT
        '
        Me.ConductingConcreteTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ConductingConcreteTabT.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ConductingConcreteB})
        Me.ConductingConcreteTabT.Flags = 65534
        Me.ConductingConcreteTabT.LastVisibleSet = True
        Me.ConductingConcreteTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ConductingConcreteTabT.Name = "ConductingConcreteTabT"
        Me.ConductingConcreteTabT.Size = New System.Drawing.Size(611, 655)
        Me.ConductingConcreteTabT.Text = "Conducting Concrete"
        Me.ConductingConcreteTabT.TextDescription = ""
        Me.ConductingConcreteTabT.TextTitle = ""
        Me.ConductingConcreteTabT.ToolTipBody = "Conducting Concrete Electrode Earthing Calculation"
        Me.ConductingConcreteTabT.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ConductingConcreteTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ConductingConcreteTabT.ToolTipTitle = "dradaRio"
        Me.ConductingConcreteTabT.UniqueName = "832F17575C554EAC4A8095A32C1C102E"
        '
        'ConductingConcreteB
        '
        Me.ConductingConcreteB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.ConductingConcreteB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.ConductingConcreteB.Image = CType(resources.GetObject("ConductingConcreteB.Image"), System.Drawing.Image)
        Me.ConductingConcreteB.UniqueName = "93983AA753B649B3F0AF12A7D38C020D"
        '
        'eDAssortedEarthingCalculationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(684, 711)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDAssortedEarthingCalculationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateActive.Border.Width = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateCommon.Border.Width = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.StateInactive.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Border.Width = 0
        Me.Tag = "Data Modified"
        Me.Text = "dradaRio - Assorted Earthing Calculations"
        Me.TextExtra = ""
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.eDKInputTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKInputTabs.ResumeLayout(False)
        CType(Me.StepAndTouchTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StepAndTouchTabT.ResumeLayout(False)
        CType(Me.MeshElectrodesTabT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StructureEarthingTabT, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.ConductingConcreteTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
