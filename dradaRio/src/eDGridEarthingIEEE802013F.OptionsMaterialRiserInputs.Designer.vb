Partial Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDGridEarthingIEEE802013F))
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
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
        Me.RevisionNoT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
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
        Me.SavedDataGridT.Size = New System.Drawing.Size(618, 583)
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
        'OIterationDistanceStartT
        '
        Me.OIterationDistanceStartT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OIterationDistanceStartT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OIterationDistanceStartT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OIterationDistanceStartT.DisplayMember = "Text"
        Me.OIterationDistanceStartT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OIterationDistanceStartT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OIterationDistanceStartT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.OIterationDistanceStartT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OIterationDistanceStartT.ForeColor = System.Drawing.Color.Blue
        Me.OIterationDistanceStartT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OIterationDistanceStartT, True)
        Me.OIterationDistanceStartT.ItemHeight = 17
        Me.OIterationDistanceStartT.Items.AddRange(New Object() {Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem14})
        Me.OIterationDistanceStartT.Location = New System.Drawing.Point(160, 70)
        Me.OIterationDistanceStartT.Name = "OIterationDistanceStartT"
        Me.OIterationDistanceStartT.Size = New System.Drawing.Size(80, 23)
        Me.OIterationDistanceStartT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OIterationDistanceStartT, New DevComponents.DotNetBar.SuperTooltipInfo("Iteration Distance Starts", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("OIterationDistanceStartT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.OIterationDistanceStartT.TabIndex = 43
        Me.OIterationDistanceStartT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OIterationDistanceStartT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OIterationDistanceStartT.WatermarkText = "Iteration Distance Starts"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Width of Grid"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Half of Width of Grid"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "1/3 of Width of Grid"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "1/4 of Width of Grid"
        '
        'OIterationStepT
        '
        '
        '
        '
        Me.OIterationStepT.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.OIterationStepT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OIterationStepT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OIterationStepT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OIterationStepT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OIterationStepT.DisplayFormat = "0.##"
        Me.OIterationStepT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OIterationStepT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OIterationStepT, True)
        Me.OIterationStepT.Increment = 1.0R
        Me.OIterationStepT.Location = New System.Drawing.Point(160, 100)
        Me.OIterationStepT.MaxValue = 9.0R
        Me.OIterationStepT.MinValue = 0.01R
        Me.OIterationStepT.Name = "OIterationStepT"
        Me.OIterationStepT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OIterationStepT, New DevComponents.DotNetBar.SuperTooltipInfo("Iteration step", "dradaRio", "Range: 0.01 Mtr. To 9 Mtr.", Nothing, CType(resources.GetObject("OIterationStepT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.OIterationStepT.TabIndex = 44
        Me.OIterationStepT.Value = 0.5R
        Me.OIterationStepT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OIterationStepT.WatermarkText = "Iteration step"
        '
        'AutoCondSpacingB
        '
        Me.AutoCondSpacingB.AutoSize = True
        Me.AutoCondSpacingB.BackColor = System.Drawing.Color.Transparent
        Me.AutoCondSpacingB.Checked = True
        Me.AutoCondSpacingB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoCondSpacingB.ForeColor = System.Drawing.Color.Maroon
        Me.eDHighlighter.SetHighlightOnFocus(Me.AutoCondSpacingB, True)
        Me.AutoCondSpacingB.Location = New System.Drawing.Point(10, 10)
        Me.AutoCondSpacingB.Name = "AutoCondSpacingB"
        Me.AutoCondSpacingB.Size = New System.Drawing.Size(52, 20)
        Me.AutoCondSpacingB.TabIndex = 40
        Me.AutoCondSpacingB.TabStop = True
        Me.AutoCondSpacingB.Text = "Auto"
        Me.AutoCondSpacingB.UseVisualStyleBackColor = False
        '
        'ManualCondSpacingB
        '
        Me.ManualCondSpacingB.AutoSize = True
        Me.ManualCondSpacingB.BackColor = System.Drawing.Color.Transparent
        Me.ManualCondSpacingB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualCondSpacingB.ForeColor = System.Drawing.Color.Maroon
        Me.eDHighlighter.SetHighlightOnFocus(Me.ManualCondSpacingB, True)
        Me.ManualCondSpacingB.Location = New System.Drawing.Point(160, 10)
        Me.ManualCondSpacingB.Name = "ManualCondSpacingB"
        Me.ManualCondSpacingB.Size = New System.Drawing.Size(75, 20)
        Me.ManualCondSpacingB.TabIndex = 41
        Me.ManualCondSpacingB.Text = "Override"
        Me.ManualCondSpacingB.UseVisualStyleBackColor = False
        '
        'OConductorSpacingT
        '
        '
        '
        '
        Me.OConductorSpacingT.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.OConductorSpacingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OConductorSpacingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OConductorSpacingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OConductorSpacingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OConductorSpacingT.DisplayFormat = "#0.##"
        Me.OConductorSpacingT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OConductorSpacingT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OConductorSpacingT, True)
        Me.OConductorSpacingT.Increment = 1.0R
        Me.OConductorSpacingT.Location = New System.Drawing.Point(160, 40)
        Me.OConductorSpacingT.MaxValue = 99.0R
        Me.OConductorSpacingT.MinValue = 0.5R
        Me.OConductorSpacingT.Name = "OConductorSpacingT"
        Me.OConductorSpacingT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.OConductorSpacingT, New DevComponents.DotNetBar.SuperTooltipInfo("Conductor Spacing", "dradaRio", "Range: 0.5 Mtr. To 99 Mtr.", Nothing, CType(resources.GetObject("OConductorSpacingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.OConductorSpacingT.TabIndex = 42
        Me.OConductorSpacingT.Value = 0.5R
        Me.OConductorSpacingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OConductorSpacingT.WatermarkText = "Conductor Spacing"
        '
        'ManualCondSizeB
        '
        Me.ManualCondSizeB.AutoSize = True
        Me.ManualCondSizeB.BackColor = System.Drawing.Color.Transparent
        Me.ManualCondSizeB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualCondSizeB.ForeColor = System.Drawing.Color.Maroon
        Me.eDHighlighter.SetHighlightOnFocus(Me.ManualCondSizeB, True)
        Me.ManualCondSizeB.Location = New System.Drawing.Point(160, 10)
        Me.ManualCondSizeB.Name = "ManualCondSizeB"
        Me.ManualCondSizeB.Size = New System.Drawing.Size(75, 20)
        Me.ManualCondSizeB.TabIndex = 38
        Me.ManualCondSizeB.Text = "Override"
        Me.ManualCondSizeB.UseVisualStyleBackColor = False
        '
        'AutoCondSizeB
        '
        Me.AutoCondSizeB.AutoSize = True
        Me.AutoCondSizeB.BackColor = System.Drawing.Color.Transparent
        Me.AutoCondSizeB.Checked = True
        Me.AutoCondSizeB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoCondSizeB.ForeColor = System.Drawing.Color.Maroon
        Me.eDHighlighter.SetHighlightOnFocus(Me.AutoCondSizeB, True)
        Me.AutoCondSizeB.Location = New System.Drawing.Point(10, 10)
        Me.AutoCondSizeB.Name = "AutoCondSizeB"
        Me.AutoCondSizeB.Size = New System.Drawing.Size(52, 20)
        Me.AutoCondSizeB.TabIndex = 37
        Me.AutoCondSizeB.TabStop = True
        Me.AutoCondSizeB.Text = "Auto"
        Me.AutoCondSizeB.UseVisualStyleBackColor = False
        '
        'SelectedConductorSizeT
        '
        Me.SelectedConductorSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SelectedConductorSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SelectedConductorSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SelectedConductorSizeT.DisplayMember = "Text"
        Me.SelectedConductorSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SelectedConductorSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectedConductorSizeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.SelectedConductorSizeT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedConductorSizeT.ForeColor = System.Drawing.Color.Blue
        Me.SelectedConductorSizeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.SelectedConductorSizeT, True)
        Me.SelectedConductorSizeT.ItemHeight = 18
        Me.SelectedConductorSizeT.Location = New System.Drawing.Point(50, 40)
        Me.SelectedConductorSizeT.Name = "SelectedConductorSizeT"
        Me.SelectedConductorSizeT.Size = New System.Drawing.Size(190, 24)
        Me.SelectedConductorSizeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SelectedConductorSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("Selected Conductor Size", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("SelectedConductorSizeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SelectedConductorSizeT.TabIndex = 39
        Me.SelectedConductorSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SelectedConductorSizeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedConductorSizeT.WatermarkText = "Selected Conductor Size"
        '
        'MTCAPT
        '
        '
        '
        '
        Me.MTCAPT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MTCAPT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MTCAPT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MTCAPT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MTCAPT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MTCAPT.DisplayFormat = "0.########"
        Me.MTCAPT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTCAPT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MTCAPT, True)
        Me.MTCAPT.Increment = 1.0R
        Me.MTCAPT.Location = New System.Drawing.Point(250, 310)
        Me.MTCAPT.MaxValue = 5.0R
        Me.MTCAPT.MinValue = 0.00001R
        Me.MTCAPT.Name = "MTCAPT"
        Me.MTCAPT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MTCAPT, New DevComponents.DotNetBar.SuperTooltipInfo("Thermal Co-eff of Resistance At 0 °C", "dradaRio", "Range: 0.00001 To 0.1", Nothing, CType(resources.GetObject("MTCAPT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MTCAPT.TabIndex = 35
        Me.MTCAPT.Value = 0.1R
        Me.MTCAPT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MTCAPT.WatermarkText = "Thermal Co-eff of Resistance At 0"
        '
        'MMAxMaterialTempT
        '
        '
        '
        '
        Me.MMAxMaterialTempT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MMAxMaterialTempT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MMAxMaterialTempT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MMAxMaterialTempT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MMAxMaterialTempT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MMAxMaterialTempT.DisplayFormat = "###0.##"
        Me.MMAxMaterialTempT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMAxMaterialTempT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MMAxMaterialTempT, True)
        Me.MMAxMaterialTempT.Increment = 1.0R
        Me.MMAxMaterialTempT.Location = New System.Drawing.Point(250, 100)
        Me.MMAxMaterialTempT.MaxValue = 1000.0R
        Me.MMAxMaterialTempT.MinValue = 1.0R
        Me.MMAxMaterialTempT.Name = "MMAxMaterialTempT"
        Me.MMAxMaterialTempT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MMAxMaterialTempT, New DevComponents.DotNetBar.SuperTooltipInfo("Maximum  Material Temp", "dradaRio", "Range: 1 °C To 1000 °C", Nothing, CType(resources.GetObject("MMAxMaterialTempT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MMAxMaterialTempT.TabIndex = 28
        Me.MMAxMaterialTempT.Value = 132.0R
        Me.MMAxMaterialTempT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MMAxMaterialTempT.WatermarkText = "Maximum  Material Temp"
        '
        'MThermalCoEffOfResiT
        '
        '
        '
        '
        Me.MThermalCoEffOfResiT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MThermalCoEffOfResiT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MThermalCoEffOfResiT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MThermalCoEffOfResiT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MThermalCoEffOfResiT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MThermalCoEffOfResiT.DisplayFormat = "0.########"
        Me.MThermalCoEffOfResiT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MThermalCoEffOfResiT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MThermalCoEffOfResiT, True)
        Me.MThermalCoEffOfResiT.Increment = 1.0R
        Me.MThermalCoEffOfResiT.Location = New System.Drawing.Point(250, 280)
        Me.MThermalCoEffOfResiT.MaxValue = 0.1R
        Me.MThermalCoEffOfResiT.MinValue = 0.00001R
        Me.MThermalCoEffOfResiT.Name = "MThermalCoEffOfResiT"
        Me.MThermalCoEffOfResiT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MThermalCoEffOfResiT, New DevComponents.DotNetBar.SuperTooltipInfo("Thermal Co-eff of Resistance At 0 °C", "dradaRio", "Range: 0.00001 To 0.1", Nothing, CType(resources.GetObject("MThermalCoEffOfResiT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MThermalCoEffOfResiT.TabIndex = 34
        Me.MThermalCoEffOfResiT.Value = 0.1R
        Me.MThermalCoEffOfResiT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MThermalCoEffOfResiT.WatermarkText = "Thermal Co-eff of Resistance At 0"
        '
        'MResistivityT
        '
        '
        '
        '
        Me.MResistivityT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MResistivityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MResistivityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MResistivityT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MResistivityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MResistivityT.DisplayFormat = "##0.##"
        Me.MResistivityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MResistivityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MResistivityT, True)
        Me.MResistivityT.Increment = 1.0R
        Me.MResistivityT.Location = New System.Drawing.Point(250, 70)
        Me.MResistivityT.MaxValue = 100.0R
        Me.MResistivityT.MinValue = 1.0R
        Me.MResistivityT.Name = "MResistivityT"
        Me.MResistivityT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MResistivityT, New DevComponents.DotNetBar.SuperTooltipInfo("Resistivity At 20 °C", "dradaRio", "Range: 1 µΩ-cm To 100 µΩ-cm", Nothing, CType(resources.GetObject("MResistivityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MResistivityT.TabIndex = 27
        Me.MResistivityT.Value = 1.0R
        Me.MResistivityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MResistivityT.WatermarkText = "Resistivity At 20"
        '
        'MTypeOfJointT
        '
        Me.MTypeOfJointT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MTypeOfJointT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MTypeOfJointT.DisplayMember = "Text"
        Me.MTypeOfJointT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MTypeOfJointT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MTypeOfJointT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTypeOfJointT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MTypeOfJointT, True)
        Me.MTypeOfJointT.ItemHeight = 17
        Me.MTypeOfJointT.Items.AddRange(New Object() {Me.ComboItem22, Me.ComboItem23, Me.ComboItem24})
        Me.MTypeOfJointT.Location = New System.Drawing.Point(250, 130)
        Me.MTypeOfJointT.Name = "MTypeOfJointT"
        Me.MTypeOfJointT.Size = New System.Drawing.Size(80, 23)
        Me.MTypeOfJointT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MTypeOfJointT, New DevComponents.DotNetBar.SuperTooltipInfo("Type Of Joint", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("MTypeOfJointT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MTypeOfJointT.TabIndex = 29
        Me.MTypeOfJointT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MTypeOfJointT.WatermarkText = "Type Of Joint"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "Welded"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "Bolted"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "Brazed"
        '
        'MTypeT
        '
        Me.MTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MTypeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MTypeT.DisplayMember = "Text"
        Me.MTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTypeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MTypeT, True)
        Me.MTypeT.ItemHeight = 17
        Me.MTypeT.Location = New System.Drawing.Point(250, 10)
        Me.MTypeT.Name = "MTypeT"
        Me.MTypeT.Size = New System.Drawing.Size(80, 23)
        Me.MTypeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Grid Earthing Material Type", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("MTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MTypeT.TabIndex = 25
        Me.MTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MTypeT.WatermarkText = "Grid Earthing Material Type"
        '
        'MTempCoEfOfResiT
        '
        '
        '
        '
        Me.MTempCoEfOfResiT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MTempCoEfOfResiT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MTempCoEfOfResiT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MTempCoEfOfResiT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MTempCoEfOfResiT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MTempCoEfOfResiT.DisplayFormat = "0.########"
        Me.MTempCoEfOfResiT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTempCoEfOfResiT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MTempCoEfOfResiT, True)
        Me.MTempCoEfOfResiT.Increment = 1.0R
        Me.MTempCoEfOfResiT.Location = New System.Drawing.Point(250, 190)
        Me.MTempCoEfOfResiT.MaxValue = 0.1R
        Me.MTempCoEfOfResiT.MinValue = 0.00001R
        Me.MTempCoEfOfResiT.Name = "MTempCoEfOfResiT"
        Me.MTempCoEfOfResiT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MTempCoEfOfResiT, New DevComponents.DotNetBar.SuperTooltipInfo("Temp. Co-eff of Resistivity at Ref Temp", "dradaRio", "Range: 0.00001 To 0.1", Nothing, CType(resources.GetObject("MTempCoEfOfResiT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MTempCoEfOfResiT.TabIndex = 31
        Me.MTempCoEfOfResiT.Value = 0.1R
        Me.MTempCoEfOfResiT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MTempCoEfOfResiT.WatermarkText = "Temp. Co-eff of Resistivity at Ref Temp"
        '
        'MReferenceTemperatureT
        '
        '
        '
        '
        Me.MReferenceTemperatureT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MReferenceTemperatureT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MReferenceTemperatureT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MReferenceTemperatureT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MReferenceTemperatureT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MReferenceTemperatureT.DisplayFormat = "#0.##"
        Me.MReferenceTemperatureT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MReferenceTemperatureT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MReferenceTemperatureT, True)
        Me.MReferenceTemperatureT.Increment = 1.0R
        Me.MReferenceTemperatureT.Location = New System.Drawing.Point(250, 40)
        Me.MReferenceTemperatureT.MaxValue = 75.0R
        Me.MReferenceTemperatureT.MinValue = 0.0R
        Me.MReferenceTemperatureT.Name = "MReferenceTemperatureT"
        Me.MReferenceTemperatureT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MReferenceTemperatureT, New DevComponents.DotNetBar.SuperTooltipInfo("Reference Temperature", "dradaRio", "Range: 0 °C To 75 °C", Nothing, CType(resources.GetObject("MReferenceTemperatureT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MReferenceTemperatureT.TabIndex = 26
        Me.MReferenceTemperatureT.Value = 1.0R
        Me.MReferenceTemperatureT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MReferenceTemperatureT.WatermarkText = "Reference Temperature"
        '
        'MReciprocalOfTempCoEffT
        '
        '
        '
        '
        Me.MReciprocalOfTempCoEffT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MReciprocalOfTempCoEffT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MReciprocalOfTempCoEffT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MReciprocalOfTempCoEffT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MReciprocalOfTempCoEffT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MReciprocalOfTempCoEffT.DisplayFormat = "##0.##"
        Me.MReciprocalOfTempCoEffT.Enabled = False
        Me.MReciprocalOfTempCoEffT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MReciprocalOfTempCoEffT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MReciprocalOfTempCoEffT, True)
        Me.MReciprocalOfTempCoEffT.Increment = 1.0R
        Me.MReciprocalOfTempCoEffT.Location = New System.Drawing.Point(250, 220)
        Me.MReciprocalOfTempCoEffT.MaxValue = 500.0R
        Me.MReciprocalOfTempCoEffT.MinValue = 1.0R
        Me.MReciprocalOfTempCoEffT.Name = "MReciprocalOfTempCoEffT"
        Me.MReciprocalOfTempCoEffT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MReciprocalOfTempCoEffT, New DevComponents.DotNetBar.SuperTooltipInfo("Reciprocal of Temperature Co-efficient", "dradaRio", "Range:", Nothing, CType(resources.GetObject("MReciprocalOfTempCoEffT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MReciprocalOfTempCoEffT.TabIndex = 32
        Me.MReciprocalOfTempCoEffT.Value = 202.0R
        Me.MReciprocalOfTempCoEffT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MReciprocalOfTempCoEffT.WatermarkText = "Reciprocal of Temperature Co-efficient"
        '
        'MSpecificWeightT
        '
        '
        '
        '
        Me.MSpecificWeightT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MSpecificWeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MSpecificWeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MSpecificWeightT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MSpecificWeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MSpecificWeightT.DisplayFormat = "#0.##"
        Me.MSpecificWeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSpecificWeightT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MSpecificWeightT, True)
        Me.MSpecificWeightT.Increment = 1.0R
        Me.MSpecificWeightT.Location = New System.Drawing.Point(250, 250)
        Me.MSpecificWeightT.MaxValue = 50.0R
        Me.MSpecificWeightT.MinValue = 0.1R
        Me.MSpecificWeightT.Name = "MSpecificWeightT"
        Me.MSpecificWeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MSpecificWeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Specific Weight", "dradaRio", "Range: 0.1 To 50 Gram/cm³", Nothing, CType(resources.GetObject("MSpecificWeightT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.MSpecificWeightT.TabIndex = 33
        Me.MSpecificWeightT.Value = 50.0R
        Me.MSpecificWeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MSpecificWeightT.WatermarkText = "Specific Weight"
        '
        'RiserMaterialT
        '
        Me.RiserMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RiserMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RiserMaterialT.DisplayMember = "Text"
        Me.RiserMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RiserMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RiserMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RiserMaterialT, True)
        Me.RiserMaterialT.ItemHeight = 17
        Me.RiserMaterialT.Location = New System.Drawing.Point(170, 70)
        Me.RiserMaterialT.Name = "RiserMaterialT"
        Me.RiserMaterialT.Size = New System.Drawing.Size(80, 23)
        Me.RiserMaterialT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RiserMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Shape of Grid Conductor", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("RiserMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.RiserMaterialT.TabIndex = 542
        Me.RiserMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RiserMaterialT.WatermarkText = "Riser Material"
        '
        'RiserConductorSizeT
        '
        Me.RiserConductorSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RiserConductorSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RiserConductorSizeT.DisplayMember = "Text"
        Me.RiserConductorSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RiserConductorSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RiserConductorSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserConductorSizeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RiserConductorSizeT, True)
        Me.RiserConductorSizeT.ItemHeight = 17
        Me.RiserConductorSizeT.Location = New System.Drawing.Point(480, 40)
        Me.RiserConductorSizeT.Name = "RiserConductorSizeT"
        Me.RiserConductorSizeT.Size = New System.Drawing.Size(80, 23)
        Me.RiserConductorSizeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RiserConductorSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("Shape of Grid Conductor", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("RiserConductorSizeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.RiserConductorSizeT.TabIndex = 541
        Me.RiserConductorSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RiserConductorSizeT.WatermarkText = "Riser Size"
        '
        'RiserConductorShapeT
        '
        Me.RiserConductorShapeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RiserConductorShapeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RiserConductorShapeT.DisplayMember = "Text"
        Me.RiserConductorShapeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RiserConductorShapeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RiserConductorShapeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserConductorShapeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RiserConductorShapeT, True)
        Me.RiserConductorShapeT.ItemHeight = 17
        Me.RiserConductorShapeT.Location = New System.Drawing.Point(170, 40)
        Me.RiserConductorShapeT.Name = "RiserConductorShapeT"
        Me.RiserConductorShapeT.Size = New System.Drawing.Size(80, 23)
        Me.RiserConductorShapeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RiserConductorShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("Shape of Grid Conductor", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("RiserConductorShapeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.RiserConductorShapeT.TabIndex = 539
        Me.RiserConductorShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RiserConductorShapeT.WatermarkText = "Shape of Grid Conductor"
        '
        'RiserConductorWeightTT
        '
        '
        '
        '
        Me.RiserConductorWeightTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RiserConductorWeightTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RiserConductorWeightTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RiserConductorWeightTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RiserConductorWeightTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RiserConductorWeightTT.DisplayFormat = "###0.##"
        Me.RiserConductorWeightTT.Enabled = False
        Me.RiserConductorWeightTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserConductorWeightTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RiserConductorWeightTT, True)
        Me.RiserConductorWeightTT.Increment = 1.0R
        Me.RiserConductorWeightTT.Location = New System.Drawing.Point(480, 100)
        Me.RiserConductorWeightTT.MaxValue = 1000.0R
        Me.RiserConductorWeightTT.MinValue = 1.0R
        Me.RiserConductorWeightTT.Name = "RiserConductorWeightTT"
        Me.RiserConductorWeightTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RiserConductorWeightTT, New DevComponents.DotNetBar.SuperTooltipInfo("Maximum  Material Temp", "dradaRio", "Range: 1 °C To 1000 °C", Nothing, CType(resources.GetObject("RiserConductorWeightTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.RiserConductorWeightTT.TabIndex = 536
        Me.RiserConductorWeightTT.Value = 1.0R
        Me.RiserConductorWeightTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RiserConductorWeightTT.WatermarkText = "Riser Weight"
        '
        'RiserConductorQtyTT
        '
        '
        '
        '
        Me.RiserConductorQtyTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RiserConductorQtyTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RiserConductorQtyTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RiserConductorQtyTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RiserConductorQtyTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RiserConductorQtyTT.DisplayFormat = "###0.##"
        Me.RiserConductorQtyTT.Enabled = False
        Me.RiserConductorQtyTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserConductorQtyTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RiserConductorQtyTT, True)
        Me.RiserConductorQtyTT.Increment = 1.0R
        Me.RiserConductorQtyTT.Location = New System.Drawing.Point(480, 70)
        Me.RiserConductorQtyTT.MaxValue = 1000.0R
        Me.RiserConductorQtyTT.MinValue = 1.0R
        Me.RiserConductorQtyTT.Name = "RiserConductorQtyTT"
        Me.RiserConductorQtyTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RiserConductorQtyTT, New DevComponents.DotNetBar.SuperTooltipInfo("Maximum  Material Temp", "dradaRio", "Range: 1 °C To 1000 °C", Nothing, CType(resources.GetObject("RiserConductorQtyTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.RiserConductorQtyTT.TabIndex = 534
        Me.RiserConductorQtyTT.Value = 2.0R
        Me.RiserConductorQtyTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RiserConductorQtyTT.WatermarkText = "Riser Qty"
        '
        'AvgPedestalHeightT
        '
        '
        '
        '
        Me.AvgPedestalHeightT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AvgPedestalHeightT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AvgPedestalHeightT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AvgPedestalHeightT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AvgPedestalHeightT.DisabledForeColor = System.Drawing.Color.Blue
        Me.AvgPedestalHeightT.DisplayFormat = "##0.##"
        Me.AvgPedestalHeightT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgPedestalHeightT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.AvgPedestalHeightT, True)
        Me.AvgPedestalHeightT.Increment = 1.0R
        Me.AvgPedestalHeightT.Location = New System.Drawing.Point(480, 10)
        Me.AvgPedestalHeightT.MaxValue = 100.0R
        Me.AvgPedestalHeightT.MinValue = 1.0R
        Me.AvgPedestalHeightT.Name = "AvgPedestalHeightT"
        Me.AvgPedestalHeightT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.AvgPedestalHeightT, New DevComponents.DotNetBar.SuperTooltipInfo("Resistivity At 20 °C", "dradaRio", "Range: 1 µΩ-cm To 100 µΩ-cm", Nothing, CType(resources.GetObject("AvgPedestalHeightT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.AvgPedestalHeightT.TabIndex = 27
        Me.AvgPedestalHeightT.Value = 5.0R
        Me.AvgPedestalHeightT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.AvgPedestalHeightT.WatermarkText = "Avg. Riser Length"
        '
        'NoofPedestalsT
        '
        '
        '
        '
        Me.NoofPedestalsT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoofPedestalsT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoofPedestalsT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoofPedestalsT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoofPedestalsT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoofPedestalsT.DisplayFormat = "###0.##"
        Me.NoofPedestalsT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End Sub


    End Class
