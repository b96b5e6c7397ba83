Partial Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarTrunkCalculationF))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, true)
        Me.RevisionDateT.IsPopupCalendarOpen = false
        Me.RevisionDateT.Location = New System.Drawing.Point(99, 124)
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = true
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = true
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(198, 22)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = true
        eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, true)
        Me.RevisionNoT.ItemHeight = 16
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(99, 154)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(198, 22)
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
        Me.SavedDataGridT.AllowUserToAddRows = false
        Me.SavedDataGridT.AllowUserToDeleteRows = false
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle5
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = false
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, true)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = false
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = true
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(658, 493)
        Me.SavedDataGridT.TabIndex = 2
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = true
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = true
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = true
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = true
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TotalLoadTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalLoadTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalLoadTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TotalLoadTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TotalLoadTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalLoadTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalLoadTT.DisplayFormat = "###0.##"
        Me.TotalLoadTT.Enabled = false
        Me.TotalLoadTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.TotalLoadTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLoadTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TotalLoadTT, true)
        Me.TotalLoadTT.Increment = 0.001R
        Me.TotalLoadTT.Location = New System.Drawing.Point(100, 10)
        Me.TotalLoadTT.MaxValue = 999R
        Me.TotalLoadTT.MinValue = 1R
        Me.TotalLoadTT.Name = "TotalLoadTT"
        Me.TotalLoadTT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TotalLoadTT, New DevComponents.DotNetBar.SuperTooltipInfo("Total Load", "dradaRio", "Range: 1 To 999", Nothing, CType(resources.GetObject("TotalLoadTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.TotalLoadTT.TabIndex = 362
        Me.TotalLoadTT.Value = 10R
        Me.TotalLoadTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalLoadTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLoadTT.WatermarkText = "Busbar Length"
        Me.TotalAmpTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalAmpTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalAmpTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalAmpTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TotalAmpTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TotalAmpTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalAmpTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalAmpTT.DisplayFormat = "####0.##"
        Me.TotalAmpTT.Enabled = false
        Me.TotalAmpTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.TotalAmpTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmpTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TotalAmpTT, true)
        Me.TotalAmpTT.Increment = 0.001R
        Me.TotalAmpTT.Location = New System.Drawing.Point(530, 10)
        Me.TotalAmpTT.MaxValue = 9999R
        Me.TotalAmpTT.MinValue = 1R
        Me.TotalAmpTT.Name = "TotalAmpTT"
        Me.TotalAmpTT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TotalAmpTT, New DevComponents.DotNetBar.SuperTooltipInfo("Total Current", "dradaRio", "Range: 1 To 9999", Nothing, CType(resources.GetObject("TotalAmpTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.TotalAmpTT.TabIndex = 386
        Me.TotalAmpTT.Value = 10R
        Me.TotalAmpTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalAmpTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmpTT.WatermarkText = "Busbar Length"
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
        Me.PhaseT.FormatString = "N0"
        Me.PhaseT.FormattingEnabled = true
        eDHighlighter.SetHighlightOnFocus(Me.PhaseT, true)
        Me.PhaseT.ItemHeight = 16
        Me.PhaseT.Items.AddRange(New Object() {Me.eD1Phase, Me.eD3Phase})
        Me.PhaseT.Location = New System.Drawing.Point(100, 40)
        Me.PhaseT.Name = "PhaseT"
        Me.PhaseT.Size = New System.Drawing.Size(80, 22)
        Me.PhaseT.Sorted = true
        Me.PhaseT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.PhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase", "dradaRio", "Select:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 Phase", Nothing, CType(resources.GetObject("PhaseT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.PhaseT.TabIndex = 7
        Me.PhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.WatermarkText = "Phase"
        Me.eD1Phase.Text = "1"
        Me.eD3Phase.Text = "3"
        Me.PhaseConductor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductor.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductor.DisplayMember = "Text"
        Me.PhaseConductor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductor.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductor.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductor.FormattingEnabled = true
        eDHighlighter.SetHighlightOnFocus(Me.PhaseConductor, true)
        Me.PhaseConductor.ItemHeight = 17
        Me.PhaseConductor.Items.AddRange(New Object() {Me.ComboItem40, Me.ComboItem41})
        Me.PhaseConductor.Location = New System.Drawing.Point(184, 9)
        Me.PhaseConductor.Name = "PhaseConductor"
        Me.PhaseConductor.Size = New System.Drawing.Size(81, 23)
        Me.PhaseConductor.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PhaseConductor.TabIndex = 420
        Me.PhaseConductor.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductor.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductor.WatermarkText = "Pole Configuration"
        Me.ComboItem40.Text = "THREE POLES"
        Me.ComboItem41.Text = "SINGLE POLE"
        Me.NeutralConductor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralConductor.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralConductor.DisplayMember = "Text"
        Me.NeutralConductor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NeutralConductor.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.NeutralConductor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralConductor.ForeColor = System.Drawing.Color.Blue
        Me.NeutralConductor.FormattingEnabled = true
        eDHighlighter.SetHighlightOnFocus(Me.NeutralConductor, true)
        Me.NeutralConductor.ItemHeight = 17
        Me.NeutralConductor.Items.AddRange(New Object() {Me.ComboItem36, Me.ComboItem37, Me.ComboItem38, Me.ComboItem39})
        Me.NeutralConductor.Location = New System.Drawing.Point(184, 41)
        Me.NeutralConductor.Name = "NeutralConductor"
        Me.NeutralConductor.Size = New System.Drawing.Size(81, 23)
        Me.NeutralConductor.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.NeutralConductor.TabIndex = 421
        Me.NeutralConductor.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NeutralConductor.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralConductor.WatermarkText = "Pole Configuration"
        Me.ComboItem36.Text = "100% NEUTRAL"
        Me.ComboItem37.Text = "50% NEUTRAL"
        Me.ComboItem38.Text = "200% NEUTRAL"
        Me.ComboItem39.Text = "NO NEUTRAL"
        Me.IEarthConductor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IEarthConductor.DisabledForeColor = System.Drawing.Color.Blue
        Me.IEarthConductor.DisplayMember = "Text"
        Me.IEarthConductor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.IEarthConductor.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.IEarthConductor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IEarthConductor.ForeColor = System.Drawing.Color.Blue
        Me.IEarthConductor.FormattingEnabled = true
        eDHighlighter.SetHighlightOnFocus(Me.IEarthConductor, true)
        Me.IEarthConductor.ItemHeight = 17
        Me.IEarthConductor.Items.AddRange(New Object() {Me.ComboItem32, Me.ComboItem33, Me.ComboItem34, Me.ComboItem35})
        Me.IEarthConductor.Location = New System.Drawing.Point(184, 73)
        Me.IEarthConductor.Name = "IEarthConductor"
        Me.IEarthConductor.Size = New System.Drawing.Size(81, 23)
        Me.IEarthConductor.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.IEarthConductor.TabIndex = 422
        Me.IEarthConductor.WatermarkColor = System.Drawing.Color.DarkGray
        Me.IEarthConductor.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IEarthConductor.WatermarkText = "Pole Configuration"
        Me.ComboItem32.Text = "100% EARTH"
        Me.ComboItem33.Text = "50% EARTH"
        Me.ComboItem34.Text = "200% EARTH"
        Me.ComboItem35.Text = "NO EARTH"
        Me.UnitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.UnitT.DisplayMember = "Text"
        Me.UnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UnitT.DropDownHeight = 100
        Me.UnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitT.DropDownWidth = 150
        Me.UnitT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.UnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.ForeColor = System.Drawing.Color.Blue
        Me.UnitT.FormattingEnabled = true
        eDHighlighter.SetHighlightOnFocus(Me.UnitT, true)
        Me.UnitT.IntegralHeight = false
        Me.UnitT.ItemHeight = 17
        Me.UnitT.Items.AddRange(New Object() {Me.eDKW, Me.eDHP, Me.eDKVA, Me.eDKVAR, Me.eDAMP})
        Me.UnitT.Location = New System.Drawing.Point(160, 10)
        Me.UnitT.Name = "UnitT"
        Me.UnitT.Size = New System.Drawing.Size(60, 23)
        Me.UnitT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.UnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating  Load Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("UnitT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.UnitT.TabIndex = 441
        Me.UnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.UnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitT.WatermarkText = "Operating Load Unit"
        Me.eDKW.Text = "KW"
        Me.eDHP.Text = "HP"
        Me.eDKVA.Text = "KVA"
        Me.eDKVAR.Text = "KVAR"
        Me.eDAMP.Text = "AMP"
        Me.LoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LoadT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LoadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadT.DisplayFormat = "#####0.###"
        Me.LoadT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.LoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.LoadT, true)
        Me.LoadT.Increment = 0.001R
        Me.LoadT.Location = New System.Drawing.Point(80, 10)
        Me.LoadT.MaxValue = 999R
        Me.LoadT.MinValue = 1R
        Me.LoadT.Name = "LoadT"
        Me.LoadT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.LoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Feeding Point Load", "dradaRio", "Range: 1 To 999 kW", Nothing, CType(resources.GetObject("LoadT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.LoadT.TabIndex = 395
        Me.LoadT.Value = 10R
        Me.LoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadT.WatermarkText = "Busbar Length"
        Me.DistanceT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DistanceT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DistanceT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DistanceT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DistanceT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DistanceT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DistanceT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DistanceT.DisplayFormat = "##0.##"
        Me.DistanceT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Numeric
        Me.DistanceT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistanceT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DistanceT, true)
        Me.DistanceT.Increment = 0.001R
        Me.DistanceT.Location = New System.Drawing.Point(80, 40)
        Me.DistanceT.MaxValue = 999R
        Me.DistanceT.MinValue = 1R
        Me.DistanceT.Name = "DistanceT"
        Me.DistanceT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.DistanceT, New DevComponents.DotNetBar.SuperTooltipInfo("Feeding Point Distance", "dradaRio", "Range: 1 To 999", Nothing, CType(resources.GetObject("DistanceT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.DistanceT.TabIndex = 397
        Me.DistanceT.Value = 2R
        Me.DistanceT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DistanceT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistanceT.WatermarkText = "Busbar Length"
        Me.eDTabControl.AllowPageReorder = false
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Logic
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT, Me.KryptonPage1})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(729, 541)
        Me.eDTabControl.Stack.BorderEdgeStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ButtonStandalone
        Me.eDTabControl.Stack.CheckButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.eDTabControl.Stack.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Stack.StackAlignment = ComponentFactory.Krypton.Toolkit.RelativePositionAlign.Near
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = true
        Me.eDTabControl.ToolTips.AllowPageToolTips = true
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"),System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.eDResultingParametersHG)
        Me.InputTabT.Controls.Add(Me.ResultG)
        Me.InputTabT.Controls.Add(Me.LocalDataHG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.BusbarSelectionG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"),System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = true
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(679, 539)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"),System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        Me.eDResultingParametersHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.eDResultingParametersHG.HeaderVisibleSecondary = false
        Me.eDResultingParametersHG.Location = New System.Drawing.Point(11, 538)
        Me.eDResultingParametersHG.Name = "eDResultingParametersHG"
        Me.eDResultingParametersHG.Size = New System.Drawing.Size(659, 24)
        Me.eDResultingParametersHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDResultingParametersHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDResultingParametersHG.TabIndex = 629
        Me.eDResultingParametersHG.Tag = ""
        Me.eDResultingParametersHG.ValuesPrimary.Heading = "Selected Busbar Parameters"
        Me.eDResultingParametersHG.ValuesPrimary.Image = CType(resources.GetObject("eDResultingParametersHG.ValuesPrimary.Image"),System.Drawing.Image)
        Me.eDResultingParametersHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.ResultG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.ResultG.HeaderVisibleSecondary = false
        Me.ResultG.Location = New System.Drawing.Point(10, 470)
        Me.ResultG.Name = "ResultG"
        Me.ResultG.Panel.Controls.Add(Me.TotalAmpTT)
        Me.ResultG.Panel.Controls.Add(Me.Label25)
        Me.ResultG.Panel.Controls.Add(Me.TotalLoadTT)
        Me.ResultG.Panel.Controls.Add(Me.Label14)
        Me.ResultG.Panel.Controls.Add(Me.Label22)
        Me.ResultG.Panel.Controls.Add(Me.Label13)
        Me.ResultG.Size = New System.Drawing.Size(660, 60)
        Me.ResultG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ResultG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ResultG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ResultG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ResultG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ResultG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ResultG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ResultG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultG.TabIndex = 4
        Me.ResultG.Tag = ""
        Me.ResultG.ValuesPrimary.Heading = "Result"
        Me.ResultG.ValuesPrimary.Image = Nothing
        Me.ResultG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(610, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 400
        Me.Label25.Values.Text = "Amp"
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(10, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 252
        Me.Label14.Values.Text = "Total Load"
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(180, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 399
        Me.Label22.Values.Text = "kW"
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(450, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 372
        Me.Label13.Values.Text = "Total Current"
        Me.LocalDataHG.AllowButtonSpecToolTips = true
        Me.LocalDataHG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDADDBS, Me.eDInsertBS, Me.eDChangeBS, Me.eDDeleteBS})
        Me.LocalDataHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.LocalDataHG.HeaderVisibleSecondary = false
        Me.LocalDataHG.Location = New System.Drawing.Point(10, 220)
        Me.LocalDataHG.Name = "LocalDataHG"
        Me.LocalDataHG.Panel.Controls.Add(Me.LoadDataGridT)
        Me.LocalDataHG.Size = New System.Drawing.Size(660, 240)
        Me.LocalDataHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.LocalDataHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.LocalDataHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.LocalDataHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.LocalDataHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.LocalDataHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalDataHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.LocalDataHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.LocalDataHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalDataHG.TabIndex = 3
        Me.LocalDataHG.Tag = ""
        Me.LocalDataHG.ValuesPrimary.Heading = "Tap-Off Load Data"
        Me.LocalDataHG.ValuesPrimary.Image = Nothing
        Me.LocalDataHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.eDADDBS.Image = CType(resources.GetObject("eDADDBS.Image"),System.Drawing.Image)
        Me.eDADDBS.Text = "Add"
        Me.eDADDBS.ToolTipBody = "Add Load Data"
        Me.eDADDBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDADDBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDADDBS.ToolTipTitle = "dradaRio"
        Me.eDADDBS.UniqueName = "17EBC4A0714D4AD7BDBFD25135A7E4EB"
        Me.eDInsertBS.Image = CType(resources.GetObject("eDInsertBS.Image"),System.Drawing.Image)
        Me.eDInsertBS.Text = "Insert"
        Me.eDInsertBS.ToolTipBody = "Insert Load Data"
        Me.eDInsertBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDInsertBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDInsertBS.ToolTipTitle = "dradaRio"
        Me.eDInsertBS.UniqueName = "22795EEFBF8649384F9FCD983C741138"
        Me.eDChangeBS.Image = CType(resources.GetObject("eDChangeBS.Image"),System.Drawing.Image)
        Me.eDChangeBS.Text = "Change"
        Me.eDChangeBS.ToolTipBody = "Change Load Data"
        Me.eDChangeBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDChangeBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDChangeBS.ToolTipTitle = "dradaRio"
        Me.eDChangeBS.UniqueName = "9C9DC0245D4E43A5F4BACBE3F3881423"
        Me.eDDeleteBS.Image = CType(resources.GetObject("eDDeleteBS.Image"),System.Drawing.Image)
        Me.eDDeleteBS.Text = "Delete"
        Me.eDDeleteBS.ToolTipBody = "Delete Load Data"
        Me.eDDeleteBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDDeleteBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDDeleteBS.ToolTipTitle = "dradaRio"
        Me.eDDeleteBS.UniqueName = "C2CDBDAE38214F83BDB54EF2C1438EC0"
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.InputsG.HeaderVisibleSecondary = false
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        Me.InputsG.Panel.Controls.Add(Me.Label61)
        Me.InputsG.Panel.Controls.Add(Me.PhaseT)
        Me.InputsG.Panel.Controls.Add(Me.Label7)
        Me.InputsG.Panel.Controls.Add(Me.VoltageT)
        Me.InputsG.Panel.Controls.Add(Me.Label6)
        Me.InputsG.Panel.Controls.Add(Me.Label2)
        Me.InputsG.Panel.Controls.Add(Me.LengthT)
        Me.InputsG.Panel.Controls.Add(Me.Label4)
        Me.InputsG.Panel.Controls.Add(Me.PFT)
        Me.InputsG.Panel.Controls.Add(Me.Label5)
        Me.InputsG.Size = New System.Drawing.Size(660, 89)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Maroon
        Me.Label61.Location = New System.Drawing.Point(10, 40)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(43, 18)
        Me.Label61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.TabIndex = 390
        Me.Label61.Values.Text = "Phase"
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(610, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 389
        Me.Label7.Values.Text = "Mtr"
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
