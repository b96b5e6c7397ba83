Partial Class eDMotorStartingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDMotorStartingF))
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
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 18
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 24)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 430
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        Me.eDRevisionR0.Text = "R0"
        Me.eDRevisionR1.Text = "R1"
        Me.eDRevisionR2.Text = "R2"
        Me.eDRevisionR3.Text = "R3"
        Me.eDRevisionR4.Text = "R4"
        Me.eDRevisionR5.Text = "R5"
        Me.eDRevisionR6.Text = "R6"
        Me.eDRevisionR7.Text = "R7"
        Me.eDRevisionR8.Text = "R8"
        Me.eDRevisionR9.Text = "R9"
        Me.eDRevisionR10.Text = "R10"
        'SavedDataGridT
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
        eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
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
        Me.SavedDataGridT.Size = New System.Drawing.Size(588, 413)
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
        'MotorRatedVT
        Me.MotorRatedVT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorRatedVT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorRatedVT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorRatedVT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorRatedVT.DisplayFormat = "#0.###"
        Me.MotorRatedVT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorRatedVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorRatedVT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorRatedVT, True)
        Me.MotorRatedVT.Increment = 0.001R
        Me.MotorRatedVT.Location = New System.Drawing.Point(470, 10)
        Me.MotorRatedVT.MaxValue = 33.0R
        Me.MotorRatedVT.MinValue = 0.01R
        Me.MotorRatedVT.Name = "MotorRatedVT"
        Me.MotorRatedVT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorRatedVT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorRatedVT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorRatedVT.TabIndex = 15
        Me.MotorRatedVT.Value = 3.3R
        Me.MotorRatedVT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorRatedVT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorRatedVT.WatermarkText = "Rated Motor voltage"
        'MotorStPFT
        Me.MotorStPFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorStPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorStPFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorStPFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorStPFT.DisplayFormat = "0.###"
        Me.MotorStPFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorStPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorStPFT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorStPFT, True)
        Me.MotorStPFT.Increment = 0.001R
        Me.MotorStPFT.Location = New System.Drawing.Point(470, 70)
        Me.MotorStPFT.MaxValue = 1.0R
        Me.MotorStPFT.MinValue = 0.001R
        Me.MotorStPFT.Name = "MotorStPFT"
        Me.MotorStPFT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorStPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorStPFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorStPFT.TabIndex = 17
        Me.MotorStPFT.Value = 0.2R
        Me.MotorStPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorStPFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorStPFT.WatermarkText = "Starting pf"
        'MotorkWT
        Me.MotorkWT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorkWT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorkWT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorkWT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorkWT.DisplayFormat = "####0.###"
        Me.MotorkWT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorkWT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorkWT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorkWT, True)
        Me.MotorkWT.Increment = 0.001R
        Me.MotorkWT.Location = New System.Drawing.Point(160, 10)
        Me.MotorkWT.MaxValue = 99999.0R
        Me.MotorkWT.MinValue = 0.001R
        Me.MotorkWT.Name = "MotorkWT"
        Me.MotorkWT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorkWT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorkWT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorkWT.TabIndex = 11
        Me.MotorkWT.Value = 1622.0R
        Me.MotorkWT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorkWT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorkWT.WatermarkText = "Motor kW"
        'MotorFLPFT
        Me.MotorFLPFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorFLPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorFLPFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorFLPFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorFLPFT.DisplayFormat = "0.####"
        Me.MotorFLPFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorFLPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorFLPFT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorFLPFT, True)
        Me.MotorFLPFT.Increment = 0.001R
        Me.MotorFLPFT.Location = New System.Drawing.Point(160, 70)
        Me.MotorFLPFT.MaxValue = 1.0R
        Me.MotorFLPFT.MinValue = 0.001R
        Me.MotorFLPFT.Name = "MotorFLPFT"
        Me.MotorFLPFT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorFLPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorFLPFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorFLPFT.TabIndex = 13
        Me.MotorFLPFT.Value = 0.9R
        Me.MotorFLPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorFLPFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorFLPFT.WatermarkText = "Motor pf"
        'MotorEffT
        Me.MotorEffT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorEffT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorEffT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorEffT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorEffT.DisplayFormat = "##0.###"
        Me.MotorEffT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorEffT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorEffT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorEffT, True)
        Me.MotorEffT.Increment = 0.001R
        Me.MotorEffT.Location = New System.Drawing.Point(160, 100)
        Me.MotorEffT.MaxValue = 100.0R
        Me.MotorEffT.MinValue = 0.001R
        Me.MotorEffT.Name = "MotorEffT"
        Me.MotorEffT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorEffT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorEffT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorEffT.TabIndex = 14
        Me.MotorEffT.Value = 95.0R
        Me.MotorEffT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorEffT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorEffT.WatermarkText = "Motor Efficiency"
        'MotorInrushAmpT
        Me.MotorInrushAmpT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorInrushAmpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorInrushAmpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorInrushAmpT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorInrushAmpT.DisplayFormat = "#0.###"
        Me.MotorInrushAmpT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorInrushAmpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorInrushAmpT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorInrushAmpT, True)
        Me.MotorInrushAmpT.Increment = 0.001R
        Me.MotorInrushAmpT.Location = New System.Drawing.Point(470, 40)
        Me.MotorInrushAmpT.MaxValue = 20.0R
        Me.MotorInrushAmpT.MinValue = 1.0R
        Me.MotorInrushAmpT.Name = "MotorInrushAmpT"
        Me.MotorInrushAmpT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorInrushAmpT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorInrushAmpT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorInrushAmpT.TabIndex = 16
        Me.MotorInrushAmpT.Value = 6.0R
        Me.MotorInrushAmpT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorInrushAmpT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorInrushAmpT.WatermarkText = "Motor Efficiency"
        'TRBaseLoadT
        Me.TRBaseLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRBaseLoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRBaseLoadT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRBaseLoadT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRBaseLoadT.DisplayFormat = "########0.###"
        Me.TRBaseLoadT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.TRBaseLoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRBaseLoadT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRBaseLoadT, True)
        Me.TRBaseLoadT.Increment = 0.001R
        Me.TRBaseLoadT.Location = New System.Drawing.Point(470, 10)
        Me.TRBaseLoadT.MaxValue = 99999.0R
        Me.TRBaseLoadT.MinValue = 0.0R
        Me.TRBaseLoadT.Name = "TRBaseLoadT"
        Me.TRBaseLoadT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRBaseLoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRBaseLoadT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.TRBaseLoadT.TabIndex = 4
        Me.TRBaseLoadT.Value = 5658.444R
        Me.TRBaseLoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TRBaseLoadT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRBaseLoadT.WatermarkText = "Base load on Tr."
        'CableSizeT
        Me.CableSizeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableSizeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableSizeT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CableSizeT.DisplayFormat = "####0.###"
        Me.CableSizeT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.CableSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableSizeT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CableSizeT, True)
        Me.CableSizeT.Increment = 0.001R
        Me.CableSizeT.Location = New System.Drawing.Point(160, 10)
        Me.CableSizeT.MaxValue = 1000.0R
        Me.CableSizeT.MinValue = 0.1R
        Me.CableSizeT.Name = "CableSizeT"
        Me.CableSizeT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.CableSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("CableSizeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.CableSizeT.TabIndex = 7
        Me.CableSizeT.Value = 70.0R
        Me.CableSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CableSizeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableSizeT.WatermarkText = "Size of Cable"
        'CableResiT
        Me.CableResiT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableResiT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableResiT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableResiT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CableResiT.DisplayFormat = "##0.####"
        Me.CableResiT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.CableResiT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableResiT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CableResiT, True)
        Me.CableResiT.Increment = 0.001R
        Me.CableResiT.Location = New System.Drawing.Point(160, 40)
        Me.CableResiT.MaxValue = 99.0R
        Me.CableResiT.MinValue = 0.0001R
        Me.CableResiT.Name = "CableResiT"
        Me.CableResiT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.CableResiT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("CableResiT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.CableResiT.TabIndex = 9
        Me.CableResiT.Value = 0.0195R
        Me.CableResiT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CableResiT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableResiT.WatermarkText = "Resi. Of Cable"
        'CableReactT
        Me.CableReactT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableReactT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableReactT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableReactT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CableReactT.DisplayFormat = "##0.####"
        Me.CableReactT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.CableReactT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableReactT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CableReactT, True)
        Me.CableReactT.Increment = 0.001R
        Me.CableReactT.Location = New System.Drawing.Point(470, 40)
        Me.CableReactT.MaxValue = 99.0R
        Me.CableReactT.MinValue = 0.0001R
        Me.CableReactT.Name = "CableReactT"
        Me.CableReactT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.CableReactT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("CableReactT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.CableReactT.TabIndex = 10
        Me.CableReactT.Value = 0.0138R
        Me.CableReactT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CableReactT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableReactT.WatermarkText = "Reactance of Cable"
        'CableLT
        Me.CableLT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableLT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableLT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableLT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CableLT.DisplayFormat = "########0.###"
        Me.CableLT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.CableLT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableLT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CableLT, True)
        Me.CableLT.Increment = 0.001R
        Me.CableLT.Location = New System.Drawing.Point(470, 10)
        Me.CableLT.Name = "CableLT"
        Me.CableLT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.CableLT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("CableLT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.CableLT.TabIndex = 8
        Me.CableLT.Value = 1000.0R
        Me.CableLT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CableLT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableLT.WatermarkText = "Length of cable"
        'MotorTerminalVLimitT
        Me.MotorTerminalVLimitT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorTerminalVLimitT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorTerminalVLimitT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorTerminalVLimitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorTerminalVLimitT.DisplayFormat = "##0.###"
        Me.MotorTerminalVLimitT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorTerminalVLimitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorTerminalVLimitT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorTerminalVLimitT, True)
        Me.MotorTerminalVLimitT.Increment = 0.001R
        Me.MotorTerminalVLimitT.Location = New System.Drawing.Point(470, 100)
        Me.MotorTerminalVLimitT.MaxValue = 110.0R
        Me.MotorTerminalVLimitT.MinValue = 50.0R
        Me.MotorTerminalVLimitT.Name = "MotorTerminalVLimitT"
        Me.MotorTerminalVLimitT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorTerminalVLimitT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorTerminalVLimitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorTerminalVLimitT.TabIndex = 18
        Me.MotorTerminalVLimitT.Value = 85.0R
        Me.MotorTerminalVLimitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorTerminalVLimitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorTerminalVLimitT.WatermarkText = "Motor terminal vol limit"
        'SourceSCMVAT
        Me.SourceSCMVAT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SourceSCMVAT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SourceSCMVAT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SourceSCMVAT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SourceSCMVAT.DisplayFormat = "########0.###"
        Me.SourceSCMVAT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.SourceSCMVAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceSCMVAT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SourceSCMVAT, True)
        Me.SourceSCMVAT.Increment = 0.001R
        Me.SourceSCMVAT.Location = New System.Drawing.Point(160, 10)
        Me.SourceSCMVAT.MaxValue = 10000.0R
        Me.SourceSCMVAT.MinValue = 0.01R
        Me.SourceSCMVAT.Name = "SourceSCMVAT"
        Me.SourceSCMVAT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SourceSCMVAT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("SourceSCMVAT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.SourceSCMVAT.TabIndex = 1
        Me.SourceSCMVAT.Value = 1000.0R
        Me.SourceSCMVAT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SourceSCMVAT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceSCMVAT.WatermarkText = "EHV fault level"
        'BusbarVLimitT
        Me.BusbarVLimitT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BusbarVLimitT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BusbarVLimitT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BusbarVLimitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarVLimitT.DisplayFormat = "########0.###"
        Me.BusbarVLimitT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.BusbarVLimitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarVLimitT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.BusbarVLimitT, True)
        Me.BusbarVLimitT.Increment = 0.001R
        Me.BusbarVLimitT.Location = New System.Drawing.Point(470, 10)
        Me.BusbarVLimitT.MaxValue = 100.0R
        Me.BusbarVLimitT.MinValue = 80.0R
        Me.BusbarVLimitT.Name = "BusbarVLimitT"
        Me.BusbarVLimitT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.BusbarVLimitT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("BusbarVLimitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.BusbarVLimitT.TabIndex = 2
        Me.BusbarVLimitT.Value = 90.0R
        Me.BusbarVLimitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarVLimitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarVLimitT.WatermarkText = "Bus voltage limit"
        'MotorTVoltPhTT
        Me.MotorTVoltPhTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorTVoltPhTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorTVoltPhTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorTVoltPhTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorTVoltPhTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MotorTVoltPhTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MotorTVoltPhTT.DisplayFormat = "######0.###"
        Me.MotorTVoltPhTT.Enabled = False
        Me.MotorTVoltPhTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorTVoltPhTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorTVoltPhTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorTVoltPhTT, True)
        Me.MotorTVoltPhTT.Increment = 0.001R
        Me.MotorTVoltPhTT.Location = New System.Drawing.Point(170, 70)
        Me.MotorTVoltPhTT.Name = "MotorTVoltPhTT"
        Me.MotorTVoltPhTT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorTVoltPhTT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorTVoltPhTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorTVoltPhTT.TabIndex = 577
        Me.MotorTVoltPhTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorTVoltPhTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'TRBaseLoadPFT
        Me.TRBaseLoadPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRBaseLoadPFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRBaseLoadPFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRBaseLoadPFT.DisplayFormat = "0.####"
        Me.TRBaseLoadPFT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.TRBaseLoadPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRBaseLoadPFT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRBaseLoadPFT, True)
        Me.TRBaseLoadPFT.Increment = 0.001R
        Me.TRBaseLoadPFT.Location = New System.Drawing.Point(470, 40)
        Me.TRBaseLoadPFT.MaxValue = 1.0R
        Me.TRBaseLoadPFT.MinValue = 0.001R
        Me.TRBaseLoadPFT.Name = "TRBaseLoadPFT"
        Me.TRBaseLoadPFT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRBaseLoadPFT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRBaseLoadPFT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.TRBaseLoadPFT.TabIndex = 6
        Me.TRBaseLoadPFT.Value = 0.9R
        Me.TRBaseLoadPFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TRBaseLoadPFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRBaseLoadPFT.WatermarkText = "Motor pf"
        'TRBaseLoadTT
        Me.TRBaseLoadTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRBaseLoadTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRBaseLoadTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRBaseLoadTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRBaseLoadTT.DisabledBackColor = System.Drawing.Color.White
        Me.TRBaseLoadTT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TRBaseLoadTT.DisplayFormat = "########0.###"
        Me.TRBaseLoadTT.Enabled = False
        Me.TRBaseLoadTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.TRBaseLoadTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRBaseLoadTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRBaseLoadTT, True)
        Me.TRBaseLoadTT.Increment = 0.001R
        Me.TRBaseLoadTT.Location = New System.Drawing.Point(200, 370)
        Me.TRBaseLoadTT.MaxValue = 99999.0R
        Me.TRBaseLoadTT.MinValue = 0.0R
        Me.TRBaseLoadTT.Name = "TRBaseLoadTT"
        Me.TRBaseLoadTT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRBaseLoadTT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRBaseLoadTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.TRBaseLoadTT.TabIndex = 584
        Me.TRBaseLoadTT.Value = 5658.444R
        Me.TRBaseLoadTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TRBaseLoadTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRBaseLoadTT.WatermarkText = "Base load on Tr."
        'TRkVATT
        Me.TRkVATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRkVATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRkVATT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRkVATT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRkVATT.DisabledBackColor = System.Drawing.Color.White
        Me.TRkVATT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TRkVATT.DisplayFormat = "########0.###"
        Me.TRkVATT.Enabled = False
        Me.TRkVATT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.TRkVATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRkVATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRkVATT, True)
        Me.TRkVATT.Increment = 0.001R
        Me.TRkVATT.Location = New System.Drawing.Point(120, 140)
        Me.TRkVATT.Name = "TRkVATT"
        Me.TRkVATT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRkVATT, New DevComponents.DotNetBar.SuperTooltipInfo("System Short Circuit Level", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRkVATT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.TRkVATT.TabIndex = 585
        Me.TRkVATT.Value = 12500.0R
        Me.TRkVATT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TRkVATT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRkVATT.WatermarkText = "Transformer rating"
        'MotorkWTT
        Me.MotorkWTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MotorkWTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotorkWTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MotorkWTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MotorkWTT.DisabledBackColor = System.Drawing.Color.White
        Me.MotorkWTT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MotorkWTT.DisplayFormat = "####0.###"
        Me.MotorkWTT.Enabled = False
        Me.MotorkWTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.MotorkWTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorkWTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MotorkWTT, True)
        Me.MotorkWTT.Increment = 0.001R
        Me.MotorkWTT.Location = New System.Drawing.Point(320, 370)
        Me.MotorkWTT.MaxValue = 99999.0R
        Me.MotorkWTT.MinValue = 0.001R
        Me.MotorkWTT.Name = "MotorkWTT"
        Me.MotorkWTT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MotorkWTT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("MotorkWTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.MotorkWTT.TabIndex = 586
        Me.MotorkWTT.Value = 1622.0R
        Me.MotorkWTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MotorkWTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorkWTT.WatermarkText = "Motor kW"
        'CableSizeTT
        Me.CableSizeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CableSizeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CableSizeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CableSizeTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CableSizeTT.DisabledBackColor = System.Drawing.Color.White
        Me.CableSizeTT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CableSizeTT.DisplayFormat = "####0.###"
        Me.CableSizeTT.Enabled = False
        Me.CableSizeTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Field
        Me.CableSizeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableSizeTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CableSizeTT, True)
        Me.CableSizeTT.Increment = 0.001R
        Me.CableSizeTT.Location = New System.Drawing.Point(350, 250)
        Me.CableSizeTT.MaxValue = 1000.0R
        Me.CableSizeTT.MinValue = 0.1R
        Me.CableSizeTT.Name = "CableSizeTT"
        Me.CableSizeTT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.CableSizeTT, New DevComponents.DotNetBar.SuperTooltipInfo("Bus voltage limit", "dradaRio", "Message", Nothing, CType(resources.GetObject("CableSizeTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.CableSizeTT.TabIndex = 587
        Me.CableSizeTT.Value = 70.0R
        Me.CableSizeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CableSizeTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableSizeTT.WatermarkText = "Size of Cable"
        'CableLTT
        Me.CableLTT.BackgroundStyle.Class = "DateTimeInputBackground"
    End Sub

End Class
