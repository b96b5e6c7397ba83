Imports ComponentFactory.Krypton.Toolkit
Imports System.ComponentModel
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports Crainiate.Diagramming
Imports ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
Imports eDTreeColumnView
Imports DevComponents.DotNetBar.SuperGrid
Imports Crainiate.Diagramming.Forms
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.Schedule
Imports DevComponents.DotNetBar.Rendering
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting



Partial Public Class eDLightningProtectionIECF
    Inherits KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionIECF))
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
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
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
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
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 18
        Me.RevisionNoT.Items.AddRange(New Object() {Me.ComboItem30, Me.ComboItem31, Me.ComboItem42, Me.ComboItem43, Me.ComboItem44, Me.ComboItem45, Me.ComboItem46, Me.ComboItem47, Me.ComboItem48, Me.ComboItem49, Me.ComboItem50})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 24)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RevisionNoT.TabIndex = 430
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'ComboItem30
        '
        Me.ComboItem30.Text = "R0"
        '
        'ComboItem31
        '
        Me.ComboItem31.Text = "R1"
        '
        'ComboItem42
        '
        Me.ComboItem42.Text = "R2"
        '
        'ComboItem43
        '
        Me.ComboItem43.Text = "R3"
        '
        'ComboItem44
        '
        Me.ComboItem44.Text = "R4"
        '
        'ComboItem45
        '
        Me.ComboItem45.Text = "R5"
        '
        'ComboItem46
        '
        Me.ComboItem46.Text = "R6"
        '
        'ComboItem47
        '
        Me.ComboItem47.Text = "R7"
        '
        'ComboItem48
        '
        Me.ComboItem48.Text = "R8"
        '
        'ComboItem49
        '
        Me.ComboItem49.Text = "R9"
        '
        'ComboItem50
        '
        Me.ComboItem50.Text = "R10"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle22
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(858, 513)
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
        'STRUCTURETYPET
        '
        Me.STRUCTURETYPET.DisplayMember = "Text"
        Me.STRUCTURETYPET.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.STRUCTURETYPET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.STRUCTURETYPET.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.STRUCTURETYPET.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STRUCTURETYPET.ForeColor = System.Drawing.Color.Blue
        Me.STRUCTURETYPET.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.STRUCTURETYPET, True)
        Me.STRUCTURETYPET.ItemHeight = 17
        Me.STRUCTURETYPET.Items.AddRange(New Object() {Me.ComboItem141, Me.ComboItem142})
        Me.STRUCTURETYPET.Location = New System.Drawing.Point(10, 10)
        Me.STRUCTURETYPET.Name = "STRUCTURETYPET"
        Me.STRUCTURETYPET.Size = New System.Drawing.Size(180, 23)
        Me.STRUCTURETYPET.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.eDSuperTooltip.SetSuperTooltip(Me.STRUCTURETYPET, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("STRUCTURETYPET.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.STRUCTURETYPET.TabIndex = 4
        Me.STRUCTURETYPET.WatermarkColor = System.Drawing.Color.DarkGray
        Me.STRUCTURETYPET.WatermarkText = "Flat Roof"
        '
        'ComboItem141
        '
        Me.ComboItem141.Text = "Flat Roof"
        '
        'ComboItem142
        '
        Me.ComboItem142.Text = "Complex Roof"
        '
        'HPT
        '
        '
        '
        '
        Me.HPT.BackColor = System.Drawing.Color.Transparent
        Me.HPT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HPT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.HPT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HPT.DisplayFormat = "##0.###"
        Me.HPT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.HPT, True)
        Me.HPT.Increment = 1.0R
        Me.HPT.Location = New System.Drawing.Point(10, 130)
        Me.HPT.MaxValue = 999.0R
        Me.HPT.MinValue = 1.0R
        Me.HPT.Name = "HPT"
        Me.HPT.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.HPT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("HPT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.HPT.TabIndex = 8
        Me.HPT.Value = 35.09R
        Me.HPT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HPT.WatermarkText = "Height"
        '
        'LTT
        '
        '
        '
        '
        Me.LTT.BackColor = System.Drawing.Color.Transparent
        Me.LTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.LTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LTT.DisplayFormat = "0.######"
        Me.LTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LTT, True)
        Me.LTT.Increment = 1.0R
        Me.LTT.Location = New System.Drawing.Point(10, 40)
        Me.LTT.MaxValue = 0.1R
        Me.LTT.MinValue = 0.001R
        Me.LTT.Name = "LTT"
        Me.LTT.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.LTT.TabIndex = 10
        Me.LTT.Value = 0.01R
        Me.LTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LTT.WatermarkText = "Height"
        '
        'CDJT
        '
        Me.CDJT.DisplayMember = "Text"
        Me.CDJT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CDJT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CDJT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CDJT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDJT.ForeColor = System.Drawing.Color.Blue
        Me.CDJT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CDJT, True)
        Me.CDJT.ItemHeight = 16
        Me.CDJT.Items.AddRange(New Object() {Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21})
        Me.CDJT.Location = New System.Drawing.Point(10, 100)
        Me.CDJT.Name = "CDJT"
        Me.CDJT.Size = New System.Drawing.Size(180, 22)
        Me.CDJT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.eDSuperTooltip.SetSuperTooltip(Me.CDJT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CDJT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.CDJT.TabIndex = 23
        Me.CDJT.WatermarkColor = System.Drawing.Color.Blue
        Me.CDJT.WatermarkText = "Structure/Building Location"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "Structure Surrounded by Higher Objects"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "Structure Surrounded by Similar or Lower Objects"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "Isolated Structure-No Other Objects Nearby"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "Isolated Structure On Top Of a Hill or a Hillock"
        '
        'eDFlyPanel
        '
        Me.eDFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDFlyPanel, True)
        Me.eDFlyPanel.IsSplitterFixed = True
        Me.eDFlyPanel.Location = New System.Drawing.Point(20, 20)
        Me.eDFlyPanel.Name = "eDFlyPanel"
        Me.eDFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDFlyPanel.Panel1
        '
        Me.eDFlyPanel.Panel1.Controls.Add(Me.eDFlyClose)
        Me.eDFlyPanel.Panel1.Controls.Add(Me.eDFlyHeaderText)
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDFlyPanel.Panel1, True)
        Me.eDFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDFlyPanel.Panel2
        '
        Me.eDFlyPanel.Panel2.Controls.Add(Me.eDHarmonicsLoadDetailsG)
        Me.eDFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDFlyPanel.Size = New System.Drawing.Size(180, 320)
        Me.eDFlyPanel.SplitterDistance = 25
        Me.eDFlyPanel.SplitterWidth = 0
        Me.eDFlyPanel.TabIndex = 636
        '
        'eDFlyClose
        '
        Me.eDFlyClose.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDFlyClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDFlyClose.Location = New System.Drawing.Point(155, 0)
        Me.eDFlyClose.Name = "eDFlyClose"
        Me.eDFlyClose.Size = New System.Drawing.Size(25, 25)
        Me.eDFlyClose.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDFlyClose.TabIndex = 9
        Me.eDFlyClose.Values.Image = CType(resources.GetObject("eDFlyClose.Values.Image"), System.Drawing.Image)
        Me.eDFlyClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDFlyClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDFlyClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDFlyClose.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDFlyClose.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDFlyClose.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDFlyClose.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDFlyClose.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDFlyClose.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDFlyClose.Values.Text = ""
        '
        'eDFlyHeaderText
        '
        Me.eDFlyHeaderText.Dock = System.Windows.Forms.DockStyle.Left
        Me.eDFlyHeaderText.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.eDFlyHeaderText.Location = New System.Drawing.Point(0, 0)
        Me.eDFlyHeaderText.Name = "eDFlyHeaderText"
        Me.eDFlyHeaderText.Size = New System.Drawing.Size(89, 25)
        Me.eDFlyHeaderText.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFlyHeaderText.TabIndex = 4
        Me.eDFlyHeaderText.Values.Image = CType(resources.GetObject("eDFlyHeaderText.Values.Image"), System.Drawing.Image)
        Me.eDFlyHeaderText.Values.Text = "dradaRio"
        '
        'eDHarmonicsLoadDetailsG
        '
        Me.eDHarmonicsLoadDetailsG.AllowButtonSpecToolTips = True
        Me.eDHarmonicsLoadDetailsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDHarmonicsLoadDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.eDHarmonicsLoadDetailsG.HeaderVisibleSecondary = False
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDHarmonicsLoadDetailsG, True)
        Me.eDHarmonicsLoadDetailsG.Location = New System.Drawing.Point(0, 0)
        Me.eDHarmonicsLoadDetailsG.Name = "eDHarmonicsLoadDetailsG"
        '
        'eDHarmonicsLoadDetailsG.Panel
        '
        Me.eDHarmonicsLoadDetailsG.Panel.Controls.Add(Me.eDDGV)
        Me.eDHarmonicsLoadDetailsG.Size = New System.Drawing.Size(180, 295)
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHarmonicsLoadDetailsG.TabIndex = 632
        Me.eDHarmonicsLoadDetailsG.Tag = ""
        Me.eDHarmonicsLoadDetailsG.ValuesPrimary.Heading = "Select Location"
        Me.eDHarmonicsLoadDetailsG.ValuesPrimary.Image = Nothing
        Me.eDHarmonicsLoadDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDDGV
        '
        Me.eDDGV.AllowUserToAddRows = False
        Me.eDDGV.AllowUserToDeleteRows = False
        Me.eDDGV.AllowUserToResizeColumns = False
        Me.eDDGV.AllowUserToResizeRows = False
        Me.eDDGV.BackgroundColor = System.Drawing.Color.White
        Me.eDDGV.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.eDDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eDDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LocationT, Me.DaysT})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eDDGV.DefaultCellStyle = DataGridViewCellStyle20
        Me.eDDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDDGV.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eDDGV.EnableHeadersVisualStyles = False
        Me.eDDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDDGV.Location = New System.Drawing.Point(0, 0)
        Me.eDDGV.Name = "eDDGV"
        Me.eDDGV.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.eDDGV.RowHeadersVisible = False
        Me.eDDGV.RowHeadersWidth = 40
        Me.eDDGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        Me.eDDGV.RowsDefaultCellStyle = DataGridViewCellStyle29
        Me.eDDGV.RowTemplate.ReadOnly = True
        Me.eDDGV.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.eDDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDDGV.ShowCellErrors = False
        Me.eDDGV.ShowCellToolTips = False
        Me.eDDGV.ShowEditingIcon = False
        Me.eDDGV.ShowRowErrors = False
        Me.eDDGV.Size = New System.Drawing.Size(178, 272)
        Me.eDDGV.TabIndex = 352
        '
        'LocationT
        '
        Me.LocationT.DataPropertyName = "Name Of Place"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.LocationT.DefaultCellStyle = DataGridViewCellStyle25
        Me.LocationT.HeaderText = "Place"
        Me.LocationT.Name = "LocationT"
        Me.LocationT.ReadOnly = True
        Me.LocationT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LocationT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.LocationT.WordWrap = True
        '
        'DaysT
        '
        Me.DaysT.DataPropertyName = "Annual Thunder-Storm Days"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysT.DefaultCellStyle = DataGridViewCellStyle26
        Me.DaysT.HeaderText = "Days"
        Me.DaysT.Name = "DaysT"
        Me.DaysT.ReadOnly = True
        Me.DaysT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DaysT.Text = "Days"
        Me.DaysT.Width = 50
        Me.DaysT.WordWrap = True
        '
        'RTOLLifeTT
        '
        Me.RTOLLifeTT.BackColor = System.Drawing.Color.Silver
        '
        '
        '
        Me.RTOLLifeTT.Border.Class = "TextBoxBorder"
        Me.RTOLLifeTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RTOLLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RTOLLifeTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTOLLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RTOLLifeTT, True)
        Me.RTOLLifeTT.Location = New System.Drawing.Point(100, 310)
        Me.RTOLLifeTT.Name = "RTOLLifeTT"
        Me.RTOLLifeTT.PreventEnterBeep = True
        Me.RTOLLifeTT.ReadOnly = True
        Me.RTOLLifeTT.Size = New System.Drawing.Size(120, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RTOLLifeTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("RTOLLifeTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.RTOLLifeTT.TabIndex = 696
        Me.RTOLLifeTT.Text = "N.A."
        Me.RTOLLifeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RTOLLifeTT.WatermarkText = "N.A."
        '
        'CONCLUSIONLifeTT
        '
        Me.CONCLUSIONLifeTT.BackColor = System.Drawing.Color.Silver
        '
        '
        '
        Me.CONCLUSIONLifeTT.Border.Class = "TextBoxBorder"
        Me.CONCLUSIONLifeTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CONCLUSIONLifeTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.CONCLUSIONLifeTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CONCLUSIONLifeTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CONCLUSIONLifeTT, True)
        Me.CONCLUSIONLifeTT.Location = New System.Drawing.Point(240, 472)
        Me.CONCLUSIONLifeTT.Name = "CONCLUSIONLifeTT"
        Me.CONCLUSIONLifeTT.PreventEnterBeep = True
        Me.CONCLUSIONLifeTT.ReadOnly = True
        Me.CONCLUSIONLifeTT.Size = New System.Drawing.Size(620, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CONCLUSIONLifeTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CONCLUSIONLifeTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.CONCLUSIONLifeTT.TabIndex = 697
        Me.CONCLUSIONLifeTT.Text = "N.A."
        Me.CONCLUSIONLifeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CONCLUSIONLifeTT.WatermarkText = "N.A."
        '
        'CONCLUSIONServiceTT
        '
        Me.CONCLUSIONServiceTT.BackColor = System.Drawing.Color.Silver
        '
        '
        '
        Me.CONCLUSIONServiceTT.Border.Class = "TextBoxBorder"
        Me.CONCLUSIONServiceTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CONCLUSIONServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.CONCLUSIONServiceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CONCLUSIONServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CONCLUSIONServiceTT, True)
        Me.CONCLUSIONServiceTT.Location = New System.Drawing.Point(240, 372)
        Me.CONCLUSIONServiceTT.Name = "CONCLUSIONServiceTT"
        Me.CONCLUSIONServiceTT.PreventEnterBeep = True
        Me.CONCLUSIONServiceTT.ReadOnly = True
        Me.CONCLUSIONServiceTT.Size = New System.Drawing.Size(620, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CONCLUSIONServiceTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CONCLUSIONServiceTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.CONCLUSIONServiceTT.TabIndex = 699
        Me.CONCLUSIONServiceTT.Text = "N.A."
        Me.CONCLUSIONServiceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CONCLUSIONServiceTT.WatermarkText = "N.A."
        '
        'RTOLServiceTT
        '
        Me.RTOLServiceTT.BackColor = System.Drawing.Color.Silver
        '
        '
        '
        Me.RTOLServiceTT.Border.Class = "TextBoxBorder"
        Me.RTOLServiceTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RTOLServiceTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RTOLServiceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTOLServiceTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RTOLServiceTT, True)
        Me.RTOLServiceTT.Location = New System.Drawing.Point(100, 250)
        Me.RTOLServiceTT.Name = "RTOLServiceTT"
        Me.RTOLServiceTT.PreventEnterBeep = True
        Me.RTOLServiceTT.ReadOnly = True
        Me.RTOLServiceTT.Size = New System.Drawing.Size(120, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RTOLServiceTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("RTOLServiceTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.RTOLServiceTT.TabIndex = 698
        Me.RTOLServiceTT.Text = "N.A."
        Me.RTOLServiceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RTOLServiceTT.WatermarkText = "N.A."
        '
        'RTOLHeritageTT
        '
        Me.RTOLHeritageTT.BackColor = System.Drawing.Color.Silver
        '
        '
        '
        Me.RTOLHeritageTT.Border.Class = "TextBoxBorder"
        Me.RTOLHeritageTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RTOLHeritageTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RTOLHeritageTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTOLHeritageTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RTOLHeritageTT, True)
        Me.RTOLHeritageTT.Location = New System.Drawing.Point(100, 130)
        Me.RTOLHeritageTT.Name = "RTOLHeritageTT"
        Me.RTOLHeritageTT.PreventEnterBeep = True
        Me.RTOLHeritageTT.ReadOnly = True
        Me.RTOLHeritageTT.Size = New System.Drawing.Size(120, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RTOLHeritageTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("RTOLHeritageTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.RTOLHeritageTT.TabIndex = 700
        Me.RTOLHeritageTT.Text = "N.A."
        Me.RTOLHeritageTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RTOLHeritageTT.WatermarkText = "N.A."
        '
        'CONCLUSIONHeritageTT
        '
        Me.CONCLUSIONHeritageTT.BackColor = System.Drawing.Color.Silver
        '
        '
        '
        Me.CONCLUSIONHeritageTT.Border.Class = "TextBoxBorder"
        Me.CONCLUSIONHeritageTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CONCLUSIONHeritageTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.CONCLUSIONHeritageTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CONCLUSIONHeritageTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CONCLUSIONHeritageTT, True)
        Me.CONCLUSIONHeritageTT.Location = New System.Drawing.Point(240, 222)
        Me.CONCLUSIONHeritageTT.Name = "CONCLUSIONHeritageTT"
        Me.CONCLUSIONHeritageTT.PreventEnterBeep = True
        Me.CONCLUSIONHeritageTT.ReadOnly = True
        Me.CONCLUSIONHeritageTT.Size = New System.Drawing.Size(620, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CONCLUSIONHeritageTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CONCLUSIONHeritageTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Magenta))
        Me.CONCLUSIONHeritageTT.TabIndex = 701
        Me.CONCLUSIONHeritageTT.Text = "N.A."
        Me.CONCLUSIONHeritageTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CONCLUSIONHeritageTT.WatermarkText = "N.A."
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
        Me.InputTabT.Size = New System.Drawing.Size(879, 559)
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
        Me.eDKInputTabs.Bar.BarMapText = ComponentFactory.Krypton.Navigator.MapKryptonPageText.TextTitle_Text
        Me.eDKInputTabs.Bar.BarMinimumHeight = 0
        Me.eDKInputTabs.Bar.BarMultiline = ComponentFactory.Krypton.Navigator.BarMultiline.Exactline
        Me.eDKInputTabs.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDKInputTabs.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDKInputTabs.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDKInputTabs.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDKInputTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDKInputTabs.Location = New System.Drawing.Point(0, 0)
        Me.eDKInputTabs.Name = "eDKInputTabs"
        Me.eDKInputTabs.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDKInputTabs.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.eDKInputTabs.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.StructureDetailsTabT, Me.EnveromentalInflTabT, Me.ProtectionMeasuresTabT, Me.RiskAssessmentTabT})
        Me.eDKInputTabs.SelectedIndex = 0
        Me.eDKInputTabs.Size = New System.Drawing.Size(879, 559)
        Me.eDKInputTabs.TabIndex = 413
        Me.eDKInputTabs.ToolTips.AllowButtonSpecToolTips = True
        Me.eDKInputTabs.ToolTips.AllowPageToolTips = True
        '
        'StructureDetailsTabT
        '
        Me.StructureDetailsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup29)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup30)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup31)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup32)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup25)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup24)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup23)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup26)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup22)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup4)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup27)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup28)
        Me.StructureDetailsTabT.Controls.Add(Me.SpecificConditionG)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup3)
        Me.StructureDetailsTabT.Controls.Add(Me.KryptonHeaderGroup2)
        Me.StructureDetailsTabT.Flags = 65534
        Me.StructureDetailsTabT.LastVisibleSet = True
        Me.StructureDetailsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.StructureDetailsTabT.Name = "StructureDetailsTabT"
        Me.StructureDetailsTabT.Size = New System.Drawing.Size(877, 530)
        Me.StructureDetailsTabT.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.StructureDetailsTabT.Text = "Structure Details"
        Me.StructureDetailsTabT.TextDescription = ""
        Me.StructureDetailsTabT.TextTitle = ""
        Me.StructureDetailsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.StructureDetailsTabT.ToolTipTitle = "Page ToolTip"
        Me.StructureDetailsTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'KryptonHeaderGroup29
        '
        Me.KryptonHeaderGroup29.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonHeaderGroup29.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup29.Location = New System.Drawing.Point(780, 330)
        Me.KryptonHeaderGroup29.Name = "KryptonHeaderGroup29"
        Me.KryptonHeaderGroup29.Size = New System.Drawing.Size(86, 190)
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup29.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup29.TabIndex = 663
        Me.KryptonHeaderGroup29.Tag = ""
        Me.KryptonHeaderGroup29.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup29.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup29.ValuesSecondary.Heading = "Values"
        '
        'KryptonHeaderGroup30
        '
        Me.KryptonHeaderGroup30.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonHeaderGroup30.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup30.Location = New System.Drawing.Point(710, 330)
        Me.KryptonHeaderGroup30.Name = "KryptonHeaderGroup30"
        '
        'KryptonHeaderGroup30.Panel
        '
        Me.KryptonHeaderGroup30.Panel.Controls.Add(Me.LabelX24)
        Me.KryptonHeaderGroup30.Panel.Controls.Add(Me.KryptonLabel20)
        Me.KryptonHeaderGroup30.Panel.Controls.Add(Me.LabelX21)
        Me.KryptonHeaderGroup30.Panel.Controls.Add(Me.LabelX22)
        Me.KryptonHeaderGroup30.Panel.Controls.Add(Me.LabelX23)
        Me.KryptonHeaderGroup30.Size = New System.Drawing.Size(70, 190)
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup30.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup30.TabIndex = 662
        Me.KryptonHeaderGroup30.Tag = ""
        Me.KryptonHeaderGroup30.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup30.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup30.ValuesSecondary.Heading = "Values"
        '
        'LabelX24
        '
        Me.LabelX24.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX24.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX24.Location = New System.Drawing.Point(10, 10)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(25, 18)
        Me.LabelX24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.TabIndex = 360
        Me.LabelX24.Values.Text = "RT"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Magenta
        Me.KryptonLabel20.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 378
        Me.KryptonLabel20.Values.Text = "LT"
        '
        'LabelX21
        '
        Me.LabelX21.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX21.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX21.Location = New System.Drawing.Point(10, 130)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(25, 18)
        Me.LabelX21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.TabIndex = 359
        Me.LabelX21.Values.Text = "TZ"
        '
        'LabelX22
        '
        Me.LabelX22.Font = New System.Drawing.Font("Tahoma", 11.25!)
    End Sub
End Class
