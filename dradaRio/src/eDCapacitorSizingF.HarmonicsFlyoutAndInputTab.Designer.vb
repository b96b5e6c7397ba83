Partial Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCapacitorSizingF))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(30, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 16)
        Me.Label5.TabIndex = 285
        Me.Label5.Values.Text = "Initial PF"
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(260, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.TabIndex = 287
        Me.Label6.Values.Text = "Final PF"
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 16)
        Me.Label7.TabIndex = 289
        Me.Label7.Values.Text = "Average Demand"
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(10, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 16)
        Me.Label8.TabIndex = 291
        Me.Label8.Values.Text = "Final PF"
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(260, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 16)
        Me.Label9.TabIndex = 293
        Me.Label9.Values.Text = "Reading"
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(310, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 16)
        Me.Label11.TabIndex = 289
        Me.Label11.Values.Text = "kW"
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(210, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 16)
        Me.Label12.TabIndex = 295
        Me.Label12.Values.Text = "kW"
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(410, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 16)
        Me.Label13.TabIndex = 296
        Me.Label13.Values.Text = "kWARh"
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(410, 40)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(33, 16)
        Me.Label47.TabIndex = 298
        Me.Label47.Values.Text = "kWh"
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "SuperTabItem2"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(480, 28)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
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
        Me.EquipmentIDT.Size = New System.Drawing.Size(250, 23)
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
        Me.RemarksT.Size = New System.Drawing.Size(250, 100)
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
        Me.DesignIDT.Size = New System.Drawing.Size(250, 23)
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
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 24)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.SavedDataGridT.Size = New System.Drawing.Size(358, 543)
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
        'BankRatingRVTT
        '
        '
        '
        '
        Me.BankRatingRVTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BankRatingRVTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BankRatingRVTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BankRatingRVTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BankRatingRVTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BankRatingRVTT.DisplayFormat = "#######0.##"
        Me.BankRatingRVTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankRatingRVTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BankRatingRVTT, True)
        Me.BankRatingRVTT.Increment = 1.0R
        Me.BankRatingRVTT.Location = New System.Drawing.Point(350, 10)
        Me.BankRatingRVTT.MaxValue = 1000.0R
        Me.BankRatingRVTT.MinValue = 1.0R
        Me.BankRatingRVTT.Name = "BankRatingRVTT"
        Me.BankRatingRVTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BankRatingRVTT, New DevComponents.DotNetBar.SuperTooltipInfo("Capacitor Bank Stage Rating (kVAR)", "dradaRio", "Message", Nothing, CType(resources.GetObject("BankRatingRVTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BankRatingRVTT.TabIndex = 427
        Me.BankRatingRVTT.Value = 100.0R
        Me.BankRatingRVTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BankRatingRVTT.WatermarkText = "Quantity"
        '
        'BankQuantityTT
        '
        '
        '
        '
        Me.BankQuantityTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BankQuantityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BankQuantityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BankQuantityTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BankQuantityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BankQuantityTT.DisplayFormat = "#######0.##"
        Me.BankQuantityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankQuantityTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BankQuantityTT, True)
        Me.BankQuantityTT.Increment = 1.0R
        Me.BankQuantityTT.Location = New System.Drawing.Point(350, 70)
        Me.BankQuantityTT.MaxValue = 25.0R
        Me.BankQuantityTT.MinValue = 1.0R
        Me.BankQuantityTT.Name = "BankQuantityTT"
        Me.BankQuantityTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BankQuantityTT, New DevComponents.DotNetBar.SuperTooltipInfo("Bank Stage Quantity", "dradaRio", "Message", Nothing, CType(resources.GetObject("BankQuantityTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BankQuantityTT.TabIndex = 421
        Me.BankQuantityTT.Value = 1.0R
        Me.BankQuantityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BankQuantityTT.WatermarkText = "Quantity"
        '
        'BankRatedVTT
        '
        '
        '
        '
        Me.BankRatedVTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BankRatedVTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BankRatedVTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BankRatedVTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BankRatedVTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BankRatedVTT.DisplayFormat = "#######0.##"
        Me.BankRatedVTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankRatedVTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BankRatedVTT, True)
        Me.BankRatedVTT.Increment = 1.0R
        Me.BankRatedVTT.Location = New System.Drawing.Point(350, 40)
        Me.BankRatedVTT.MaxValue = 100000.0R
        Me.BankRatedVTT.MinValue = 1.0R
        Me.BankRatedVTT.Name = "BankRatedVTT"
        Me.BankRatedVTT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BankRatedVTT, New DevComponents.DotNetBar.SuperTooltipInfo("Capacitor Bank Stage Rated Voltage (Volts)", "dradaRio", "Message", Nothing, CType(resources.GetObject("BankRatedVTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BankRatedVTT.TabIndex = 426
        Me.BankRatedVTT.Value = 475.0R
        Me.BankRatedVTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BankRatedVTT.WatermarkText = "Quantity"
        '
        'THDCurrentT
        '
        '
        '
        '
        Me.THDCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.THDCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.THDCurrentT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.THDCurrentT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.THDCurrentT.DisplayFormat = "##0.##"
        Me.THDCurrentT.Enabled = False
        Me.THDCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THDCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.THDCurrentT, True)
        Me.THDCurrentT.Increment = 1.0R
        Me.THDCurrentT.Location = New System.Drawing.Point(160, 10)
        Me.THDCurrentT.MaxValue = 100.0R
        Me.THDCurrentT.MinValue = 1.0R
        Me.THDCurrentT.Name = "THDCurrentT"
        Me.THDCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.THDCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("3rd Harmonic Contents", "dradaRio", "Total Harmonic Distortion Currents (THDi) value In % of F. L. Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Example:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F. L. Curr" &
                "ent = 100 A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THDi = 15 A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value = 15%", Nothing, CType(resources.GetObject("THDCurrentT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.THDCurrentT.TabIndex = 28
        Me.THDCurrentT.Value = 15.0R
        Me.THDCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.THDCurrentT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THDCurrentT.WatermarkText = "THD"
        '
        'eDHarmonicsFlyPanel
        '
        Me.eDHarmonicsFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDHarmonicsFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDHarmonicsFlyPanel, True)
        Me.eDHarmonicsFlyPanel.IsSplitterFixed = True
        Me.eDHarmonicsFlyPanel.Location = New System.Drawing.Point(11, 483)
        Me.eDHarmonicsFlyPanel.Name = "eDHarmonicsFlyPanel"
        Me.eDHarmonicsFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDHarmonicsFlyPanel.Panel1
        '
        Me.eDHarmonicsFlyPanel.Panel1.Controls.Add(Me.eDFlyClose)
        Me.eDHarmonicsFlyPanel.Panel1.Controls.Add(Me.eDFlyHeaderText)
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDHarmonicsFlyPanel.Panel1, True)
        Me.eDHarmonicsFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDHarmonicsFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDHarmonicsFlyPanel.Panel2
        '
        Me.eDHarmonicsFlyPanel.Panel2.Controls.Add(Me.eDHarmonicsLoadDetailsG)
        Me.eDHarmonicsFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDHarmonicsFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDHarmonicsFlyPanel.Size = New System.Drawing.Size(380, 100)
        Me.eDHarmonicsFlyPanel.SplitterDistance = 25
        Me.eDHarmonicsFlyPanel.SplitterWidth = 0
        Me.eDHarmonicsFlyPanel.TabIndex = 635
        '
        'eDFlyClose
        '
        Me.eDFlyClose.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDFlyClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDFlyClose.Location = New System.Drawing.Point(355, 0)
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
        Me.eDHarmonicsLoadDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HarmonicsCB})
        Me.eDHarmonicsLoadDetailsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDHarmonicsLoadDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDHarmonicsLoadDetailsG.HeaderVisibleSecondary = False
        Me.eDHighlighter.SetHighlightOnFocus(Me.eDHarmonicsLoadDetailsG, True)
        Me.eDHarmonicsLoadDetailsG.Location = New System.Drawing.Point(0, 0)
        Me.eDHarmonicsLoadDetailsG.Name = "eDHarmonicsLoadDetailsG"
        '
        'eDHarmonicsLoadDetailsG.Panel
        '
        Me.eDHarmonicsLoadDetailsG.Panel.Controls.Add(Me.THDCurrentT)
        Me.eDHarmonicsLoadDetailsG.Panel.Controls.Add(Me.Label81)
        Me.eDHarmonicsLoadDetailsG.Panel.Controls.Add(Me.Label82)
        Me.eDHarmonicsLoadDetailsG.Size = New System.Drawing.Size(380, 75)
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
        Me.eDHarmonicsLoadDetailsG.ValuesPrimary.Heading = "Harmonics (Non-Linear) Load Details"
        Me.eDHarmonicsLoadDetailsG.ValuesPrimary.Image = Nothing
        Me.eDHarmonicsLoadDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'HarmonicsCB
        '
        Me.HarmonicsCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.HarmonicsCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.HarmonicsCB.Image = CType(resources.GetObject("HarmonicsCB.Image"), System.Drawing.Image)
        Me.HarmonicsCB.ToolTipBody = "Select In Case Of Harmonics Load"
        Me.HarmonicsCB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.HarmonicsCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.HarmonicsCB.ToolTipTitle = "dradaRio"
        Me.HarmonicsCB.UniqueName = "9CD887C5AE514189D0B3633CFECE8419"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Maroon
        Me.Label81.Location = New System.Drawing.Point(10, 10)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(148, 33)
        Me.Label81.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label81.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label81.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.TabIndex = 221
        Me.Label81.Values.Text = "Total Harmonic " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Distortion Current (THDi)"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(250, 10)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(126, 33)
        Me.Label82.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label82.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label82.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.TabIndex = 363
        Me.Label82.Values.Text = "% of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fundamental Current"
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
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellCustom1
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.eDKP1})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(429, 591)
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
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.eDCalculationSchemeG)
        Me.InputTabT.Controls.Add(Me.SyatemParametersG)
        Me.InputTabT.Controls.Add(Me.DeTunedG)
        Me.InputTabT.Controls.Add(Me.eDHarmonicsLoadDetailsHG)
        Me.InputTabT.Controls.Add(Me.DemandLoadP)
        Me.InputTabT.Controls.Add(Me.TrCompensationP)
        Me.InputTabT.Controls.Add(Me.TariffMeterP)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(379, 589)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'eDHarmonicsLoadDetailsHG
        '
        Me.eDHarmonicsLoadDetailsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDHarmonicsLoadDetailsHG.HeaderVisibleSecondary = False
        Me.eDHarmonicsLoadDetailsHG.Location = New System.Drawing.Point(10, 560)
        Me.eDHarmonicsLoadDetailsHG.Name = "eDHarmonicsLoadDetailsHG"
        Me.eDHarmonicsLoadDetailsHG.Size = New System.Drawing.Size(360, 22)
        Me.eDHarmonicsLoadDetailsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHarmonicsLoadDetailsHG.TabIndex = 6
        Me.eDHarmonicsLoadDetailsHG.Tag = ""
        Me.eDHarmonicsLoadDetailsHG.ValuesPrimary.Heading = "      Harmonics (Non-Linear) Load Details"
        Me.eDHarmonicsLoadDetailsHG.ValuesPrimary.Image = CType(resources.GetObject("eDHarmonicsLoadDetailsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDHarmonicsLoadDetailsHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'DemandLoadP
        '
        Me.DemandLoadP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.DemandLoadP.HeaderVisibleSecondary = False
        Me.DemandLoadP.Location = New System.Drawing.Point(10, 80)
        Me.DemandLoadP.Name = "DemandLoadP"
        '
        'DemandLoadP.Panel
        '
        Me.DemandLoadP.Panel.Controls.Add(Me.DesiredPFT)
        Me.DemandLoadP.Panel.Controls.Add(Me.LoadOperatingPFT)
        Me.DemandLoadP.Panel.Controls.Add(Me.AvgDemandForLoadT)
        Me.DemandLoadP.Panel.Controls.Add(Me.Label10)
        Me.DemandLoadP.Panel.Controls.Add(Me.Label15)
        Me.DemandLoadP.Panel.Controls.Add(Me.Label14)
        Me.DemandLoadP.Panel.Controls.Add(Me.Label4)
        Me.DemandLoadP.Size = New System.Drawing.Size(360, 120)
        Me.DemandLoadP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.DemandLoadP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.DemandLoadP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.DemandLoadP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.DemandLoadP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.DemandLoadP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemandLoadP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.DemandLoadP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.DemandLoadP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemandLoadP.TabIndex = 2
        Me.DemandLoadP.Tag = ""
        Me.DemandLoadP.ValuesPrimary.Heading = "Scheme Parameters"
        Me.DemandLoadP.ValuesPrimary.Image = Nothing
        Me.DemandLoadP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'TrCompensationP
        '
        Me.TrCompensationP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.TrCompensationP.HeaderVisibleSecondary = False
        Me.TrCompensationP.Location = New System.Drawing.Point(10, 80)
        Me.TrCompensationP.Name = "TrCompensationP"
        '
        'TrCompensationP.Panel
        '
        Me.TrCompensationP.Panel.Controls.Add(Me.Label65)
        Me.TrCompensationP.Panel.Controls.Add(Me.Label54)
        Me.TrCompensationP.Panel.Controls.Add(Me.PerImpForTransformerT)
        Me.TrCompensationP.Panel.Controls.Add(Me.Label57)
        Me.TrCompensationP.Panel.Controls.Add(Me.Label56)
        Me.TrCompensationP.Panel.Controls.Add(Me.TRkVAForTransformerT)
        Me.TrCompensationP.Size = New System.Drawing.Size(360, 120)
        Me.TrCompensationP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TrCompensationP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.TrCompensationP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.TrCompensationP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.TrCompensationP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.TrCompensationP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrCompensationP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.TrCompensationP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.TrCompensationP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrCompensationP.TabIndex = 616
        Me.TrCompensationP.Tag = ""
        Me.TrCompensationP.ValuesPrimary.Heading = "Scheme Parameters"
        Me.TrCompensationP.ValuesPrimary.Image = Nothing
        Me.TrCompensationP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'TariffMeterP
        '
        Me.TariffMeterP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.TariffMeterP.HeaderVisibleSecondary = False
        Me.TariffMeterP.Location = New System.Drawing.Point(10, 80)
        Me.TariffMeterP.Name = "TariffMeterP"
        '
        'TariffMeterP.Panel
        '
        Me.TariffMeterP.Panel.Controls.Add(Me.Label51)
        Me.TariffMeterP.Panel.Controls.Add(Me.AvgDemandForMetringT)
        Me.TariffMeterP.Panel.Controls.Add(Me.Label58)
        Me.TariffMeterP.Panel.Controls.Add(Me.Label48)
        Me.TariffMeterP.Panel.Controls.Add(Me.Label50)
        Me.TariffMeterP.Panel.Controls.Add(Me.Label53)
        Me.TariffMeterP.Panel.Controls.Add(Me.ReadingInkVARhT)
        Me.TariffMeterP.Panel.Controls.Add(Me.ReadingInkWhT)
        Me.TariffMeterP.Panel.Controls.Add(Me.DesiredPFMetringT)
        Me.TariffMeterP.Panel.Controls.Add(Me.Label49)
        Me.TariffMeterP.Size = New System.Drawing.Size(360, 120)
        Me.TariffMeterP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TariffMeterP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.TariffMeterP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.TariffMeterP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.TariffMeterP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.TariffMeterP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TariffMeterP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.TariffMeterP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.TariffMeterP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TariffMeterP.TabIndex = 615
        Me.TariffMeterP.Tag = ""
        Me.TariffMeterP.ValuesPrimary.Heading = "Scheme Parameters"
        Me.TariffMeterP.ValuesPrimary.Image = Nothing
        Me.TariffMeterP.ValuesSecondary.Heading = "Room Air Change Requirement"

    End Sub

End Class
