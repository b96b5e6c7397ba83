Partial Class eDBatterySizingBackUpF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingBackUpF))
        '
        'TempCorrectionFactorTT
        '
        '
        '
        '
        Me.TempCorrectionFactorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TempCorrectionFactorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TempCorrectionFactorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TempCorrectionFactorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TempCorrectionFactorTT.DisplayFormat = "#######0.####"
        Me.TempCorrectionFactorTT.Enabled = False
        Me.TempCorrectionFactorTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempCorrectionFactorTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TempCorrectionFactorTT, True)
        Me.TempCorrectionFactorTT.Increment = 1.0R
        Me.TempCorrectionFactorTT.Location = New System.Drawing.Point(280, 100)
        Me.TempCorrectionFactorTT.Name = "TempCorrectionFactorTT"
        Me.TempCorrectionFactorTT.Size = New System.Drawing.Size(90, 23)
        Me.TempCorrectionFactorTT.TabIndex = 456
        Me.TempCorrectionFactorTT.WatermarkColor = System.Drawing.Color.Red
        Me.TempCorrectionFactorTT.WatermarkText = "Temp. Correction Factor"
        '
        'BackUpVAHTT
        '
        '
        '
        '
        Me.BackUpVAHTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackUpVAHTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BackUpVAHTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BackUpVAHTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BackUpVAHTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BackUpVAHTT.DisplayFormat = "#######0.##"
        Me.BackUpVAHTT.Enabled = False
        Me.BackUpVAHTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackUpVAHTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.BackUpVAHTT, True)
        Me.BackUpVAHTT.Increment = 1.0R
        Me.BackUpVAHTT.Location = New System.Drawing.Point(630, 70)
        Me.BackUpVAHTT.Name = "BackUpVAHTT"
        Me.BackUpVAHTT.Size = New System.Drawing.Size(90, 23)
        Me.BackUpVAHTT.TabIndex = 454
        Me.BackUpVAHTT.WatermarkColor = System.Drawing.Color.Red
        Me.BackUpVAHTT.WatermarkText = "BackUp VAH"
        '
        'CurrentDrainTT
        '
        '
        '
        '
        Me.CurrentDrainTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentDrainTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentDrainTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentDrainTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CurrentDrainTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentDrainTT.DisplayFormat = "#######0.##"
        Me.CurrentDrainTT.Enabled = False
        Me.CurrentDrainTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDrainTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.CurrentDrainTT, True)
        Me.CurrentDrainTT.Increment = 1.0R
        Me.CurrentDrainTT.Location = New System.Drawing.Point(280, 70)
        Me.CurrentDrainTT.Name = "CurrentDrainTT"
        Me.CurrentDrainTT.Size = New System.Drawing.Size(90, 23)
        Me.CurrentDrainTT.TabIndex = 452
        Me.CurrentDrainTT.WatermarkColor = System.Drawing.Color.Red
        Me.CurrentDrainTT.WatermarkText = "Current Drain"
        '
        'MinInverterCapacityVATT
        '
        '
        '
        '
        Me.MinInverterCapacityVATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinInverterCapacityVATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MinInverterCapacityVATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MinInverterCapacityVATT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MinInverterCapacityVATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinInverterCapacityVATT.DisplayFormat = "#######0.##"
        Me.MinInverterCapacityVATT.Enabled = False
        Me.MinInverterCapacityVATT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinInverterCapacityVATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MinInverterCapacityVATT, True)
        Me.MinInverterCapacityVATT.Increment = 1.0R
        Me.MinInverterCapacityVATT.Location = New System.Drawing.Point(630, 40)
        Me.MinInverterCapacityVATT.Name = "MinInverterCapacityVATT"
        Me.MinInverterCapacityVATT.Size = New System.Drawing.Size(90, 23)
        Me.MinInverterCapacityVATT.TabIndex = 450
        Me.MinInverterCapacityVATT.WatermarkColor = System.Drawing.Color.Red
        Me.MinInverterCapacityVATT.WatermarkText = "Inverter Capacity (VA)"
        '
        'MinInverterCapacityWTT
        '
        '
        '
        '
        Me.MinInverterCapacityWTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MinInverterCapacityWTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MinInverterCapacityWTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MinInverterCapacityWTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MinInverterCapacityWTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinInverterCapacityWTT.DisplayFormat = "#######0.##"
        Me.MinInverterCapacityWTT.Enabled = False
        Me.MinInverterCapacityWTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinInverterCapacityWTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MinInverterCapacityWTT, True)
        Me.MinInverterCapacityWTT.Increment = 1.0R
        Me.MinInverterCapacityWTT.Location = New System.Drawing.Point(280, 40)
        Me.MinInverterCapacityWTT.Name = "MinInverterCapacityWTT"
        Me.MinInverterCapacityWTT.Size = New System.Drawing.Size(90, 23)
        Me.MinInverterCapacityWTT.TabIndex = 326
        Me.MinInverterCapacityWTT.WatermarkColor = System.Drawing.Color.Red
        Me.MinInverterCapacityWTT.WatermarkText = "Inverter Capacity (W)"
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
        eDHighlighter.SetHighlightOnFocus(Me.BatteryIDT, True)
        Me.BatteryIDT.Location = New System.Drawing.Point(100, 100)
        Me.BatteryIDT.Name = "BatteryIDT"
        Me.BatteryIDT.PreventEnterBeep = True
        Me.BatteryIDT.Size = New System.Drawing.Size(660, 22)
        Me.BatteryIDT.TabIndex = 54
        Me.BatteryIDT.WatermarkColor = System.Drawing.Color.Red
        Me.BatteryIDT.WatermarkText = "Battery ID"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 16
        Me.RevisionNoT.Items.AddRange(New Object() {Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(190, 22)
        Me.RevisionNoT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RevisionNoT.TabIndex = 56
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.Red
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
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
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
        Me.RevisionDateT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RevisionDateT.TabIndex = 55
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.Red
        Me.RevisionDateT.WatermarkText = "Revision Date"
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
        eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(660, 180)
        Me.RemarksT.TabIndex = 57
        Me.RemarksT.WatermarkColor = System.Drawing.Color.Red
        Me.RemarksT.WatermarkText = "Project Remarks"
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
        eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(660, 22)
        Me.DesignIDT.TabIndex = 53
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.Red
        Me.DesignIDT.WatermarkText = "Design ID"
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
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.BatteryID, Me.DesignID, Me.DesignBy, Me.RevisionNo, Me.RevisionDate})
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
        Me.SavedDataGridT.Size = New System.Drawing.Size(768, 473)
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
        'BatteryID
        '
        Me.BatteryID.HeaderText = "Battery ID"
        Me.BatteryID.Name = "BatteryID"
        Me.BatteryID.ReadOnly = True
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DesignBy
        '
        Me.DesignBy.HeaderText = "Design By"
        Me.DesignBy.Name = "DesignBy"
        Me.DesignBy.ReadOnly = True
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
        'TotalBatteriesTT
        '
        '
        '
        '
        Me.TotalBatteriesTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalBatteriesTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalBatteriesTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalBatteriesTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TotalBatteriesTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalBatteriesTT.DisplayFormat = "#######0.####"
        Me.TotalBatteriesTT.Enabled = False
        Me.TotalBatteriesTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBatteriesTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TotalBatteriesTT, True)
        Me.TotalBatteriesTT.Increment = 1.0R
        Me.TotalBatteriesTT.Location = New System.Drawing.Point(280, 40)
        Me.TotalBatteriesTT.MaxValue = 999.0R
        Me.TotalBatteriesTT.MinValue = 0.0R
        Me.TotalBatteriesTT.Name = "TotalBatteriesTT"
        Me.TotalBatteriesTT.Size = New System.Drawing.Size(90, 23)
        Me.TotalBatteriesTT.TabIndex = 476
        Me.TotalBatteriesTT.WatermarkColor = System.Drawing.Color.Red
        Me.TotalBatteriesTT.WatermarkText = "Total Batteries"
        '
        'DeviceUnitT
        '
        Me.DeviceUnitT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DeviceUnitT.DisplayMember = "Text"
        Me.DeviceUnitT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DeviceUnitT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DeviceUnitT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.DeviceUnitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceUnitT.ForeColor = System.Drawing.Color.Blue
        Me.DeviceUnitT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.DeviceUnitT, True)
        Me.DeviceUnitT.ItemHeight = 17
        Me.DeviceUnitT.Items.AddRange(New Object() {Me.eDWatt, Me.eDVA, Me.eDAmp})
        Me.DeviceUnitT.Location = New System.Drawing.Point(170, 40)
        Me.DeviceUnitT.Name = "DeviceUnitT"
        Me.DeviceUnitT.Size = New System.Drawing.Size(80, 23)
        Me.DeviceUnitT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DeviceUnitT, New DevComponents.DotNetBar.SuperTooltipInfo("Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("DeviceUnitT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DeviceUnitT.TabIndex = 16
        Me.DeviceUnitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeviceUnitT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceUnitT.WatermarkText = "Unit"
        '
        'eDWatt
        '
        Me.eDWatt.Text = "Watt"
        '
        'eDVA
        '
        Me.eDVA.Text = "VA"
        '
        'eDAmp
        '
        Me.eDAmp.Text = "Amp"
        '
        'DeviceLoadT
        '
        '
        '
        '
        Me.DeviceLoadT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DeviceLoadT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeviceLoadT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeviceLoadT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DeviceLoadT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DeviceLoadT.DisplayFormat = "##0.##"
        Me.DeviceLoadT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceLoadT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DeviceLoadT, True)
        Me.DeviceLoadT.Increment = 1.0R
        Me.DeviceLoadT.Location = New System.Drawing.Point(90, 40)
        Me.DeviceLoadT.MaxValue = 9999.0R
        Me.DeviceLoadT.MinValue = 1.0R
        Me.DeviceLoadT.Name = "DeviceLoadT"
        Me.DeviceLoadT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DeviceLoadT, New DevComponents.DotNetBar.SuperTooltipInfo("Load", "dradaRio", "Range: 1 To 9999", Nothing, CType(resources.GetObject("DeviceLoadT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DeviceLoadT.TabIndex = 15
        Me.DeviceLoadT.Value = 1.0R
        Me.DeviceLoadT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeviceLoadT.WatermarkText = "Load"
        '
        'DeviceQtyT
        '
        '
        '
        '
        Me.DeviceQtyT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DeviceQtyT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeviceQtyT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeviceQtyT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DeviceQtyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DeviceQtyT.DisplayFormat = "#0"
        Me.DeviceQtyT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceQtyT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DeviceQtyT, True)
        Me.DeviceQtyT.Increment = 1.0R
        Me.DeviceQtyT.Location = New System.Drawing.Point(90, 190)
        Me.DeviceQtyT.MaxValue = 1000.0R
        Me.DeviceQtyT.MinValue = 1.0R
        Me.DeviceQtyT.Name = "DeviceQtyT"
        Me.DeviceQtyT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DeviceQtyT, New DevComponents.DotNetBar.SuperTooltipInfo("Qty", "dradaRio", "Range: 1 To 1000", Nothing, CType(resources.GetObject("DeviceQtyT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DeviceQtyT.TabIndex = 21
        Me.DeviceQtyT.Value = 1.0R
        Me.DeviceQtyT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeviceQtyT.WatermarkText = "Qty"
        '
        'DeviceNameT
        '
        '
        '
        '
        Me.DeviceNameT.Border.Class = "TextBoxBorder"
        Me.DeviceNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeviceNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceNameT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DeviceNameT, True)
        Me.DeviceNameT.Location = New System.Drawing.Point(90, 10)
        Me.DeviceNameT.Name = "DeviceNameT"
        Me.DeviceNameT.PreventEnterBeep = True
        Me.DeviceNameT.Size = New System.Drawing.Size(160, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DeviceNameT, New DevComponents.DotNetBar.SuperTooltipInfo("Description of Devices", "dradaRio", "Enter Detail of Load", Nothing, CType(resources.GetObject("DeviceNameT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DeviceNameT.TabIndex = 14
        Me.DeviceNameT.Text = "Device1"
        Me.DeviceNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeviceNameT.WatermarkText = "Device Name"
        '
        'DeviceVoltageT
        '
        '
        '
        '
        Me.DeviceVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DeviceVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeviceVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeviceVoltageT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DeviceVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DeviceVoltageT.DisplayFormat = "####0.##"
        Me.DeviceVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceVoltageT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DeviceVoltageT, True)
        Me.DeviceVoltageT.Increment = 1.0R
        Me.DeviceVoltageT.Location = New System.Drawing.Point(90, 70)
        Me.DeviceVoltageT.MaxValue = 11000.0R
        Me.DeviceVoltageT.MinValue = 1.0R
        Me.DeviceVoltageT.Name = "DeviceVoltageT"
        Me.DeviceVoltageT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DeviceVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating Voltage Of Load", "dradaRio", "Range: 1 To 11000", Nothing, CType(resources.GetObject("DeviceVoltageT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DeviceVoltageT.TabIndex = 17
        Me.DeviceVoltageT.Value = 415.0R
        Me.DeviceVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeviceVoltageT.WatermarkText = "Load"
        '
        'DevicePFT
        '
        '
        '
        '
        Me.DevicePFT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DevicePFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DevicePFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DevicePFT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DevicePFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DevicePFT.DisplayFormat = "0.###"
        Me.DevicePFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevicePFT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DevicePFT, True)
        Me.DevicePFT.Increment = 0.1R
        Me.DevicePFT.Location = New System.Drawing.Point(90, 130)
        Me.DevicePFT.MaxValue = 1.0R
        Me.DevicePFT.MinValue = 0.001R
        Me.DevicePFT.Name = "DevicePFT"
        Me.DevicePFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DevicePFT, New DevComponents.DotNetBar.SuperTooltipInfo("Operating PF of Load", "dradaRio", "Range: 0.001 To 1", Nothing, CType(resources.GetObject("DevicePFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DevicePFT.TabIndex = 19
        Me.DevicePFT.Value = 0.8R
        Me.DevicePFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DevicePFT.WatermarkText = "Load"
        '
        'DeviceLoadWattT
        '
        '
        '
        '
        Me.DeviceLoadWattT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DeviceLoadWattT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeviceLoadWattT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeviceLoadWattT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DeviceLoadWattT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DeviceLoadWattT.DisplayFormat = "######0.##"
        Me.DeviceLoadWattT.Enabled = False
        Me.DeviceLoadWattT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceLoadWattT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DeviceLoadWattT, True)
        Me.DeviceLoadWattT.Increment = 1.0R
        Me.DeviceLoadWattT.Location = New System.Drawing.Point(90, 160)
        Me.DeviceLoadWattT.MaxValue = 1000000.0R
        Me.DeviceLoadWattT.MinValue = 0.0R
        Me.DeviceLoadWattT.Name = "DeviceLoadWattT"
        Me.DeviceLoadWattT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DeviceLoadWattT, New DevComponents.DotNetBar.SuperTooltipInfo("Load", "dradaRio", "Range: 1 To 1000000", Nothing, CType(resources.GetObject("DeviceLoadWattT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DeviceLoadWattT.TabIndex = 20
        Me.DeviceLoadWattT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeviceLoadWattT.WatermarkText = "Load"
        '
        'DevicePhaseT
        '
        Me.DevicePhaseT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DevicePhaseT.DisplayMember = "Text"
        Me.DevicePhaseT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DevicePhaseT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DevicePhaseT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.DevicePhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevicePhaseT.ForeColor = System.Drawing.Color.Blue
        Me.DevicePhaseT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.DevicePhaseT, True)
        Me.DevicePhaseT.ItemHeight = 17
        Me.DevicePhaseT.Items.AddRange(New Object() {Me.eDPhase3, Me.eDPhase1})
        Me.DevicePhaseT.Location = New System.Drawing.Point(90, 100)
        Me.DevicePhaseT.Name = "DevicePhaseT"
        Me.DevicePhaseT.Size = New System.Drawing.Size(80, 23)
        Me.DevicePhaseT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DevicePhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Unit", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("DevicePhaseT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DevicePhaseT.TabIndex = 18
        Me.DevicePhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DevicePhaseT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DevicePhaseT.WatermarkText = "Phase"
        '
        'eDPhase3
        '
        Me.eDPhase3.Text = "3"
        '
        'eDPhase1
        '
        Me.eDPhase1.Text = "1"
        '
        'DeviceTotalLoadWattT
        '
        '
        '
        '
        Me.DeviceTotalLoadWattT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DeviceTotalLoadWattT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DeviceTotalLoadWattT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DeviceTotalLoadWattT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DeviceTotalLoadWattT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DeviceTotalLoadWattT.DisplayFormat = "######0.##"
        Me.DeviceTotalLoadWattT.Enabled = False
        Me.DeviceTotalLoadWattT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceTotalLoadWattT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DeviceTotalLoadWattT, True)
        Me.DeviceTotalLoadWattT.Increment = 1.0R
        Me.DeviceTotalLoadWattT.Location = New System.Drawing.Point(90, 220)
        Me.DeviceTotalLoadWattT.MaxValue = 1000000.0R
        Me.DeviceTotalLoadWattT.MinValue = 0.0R
        Me.DeviceTotalLoadWattT.Name = "DeviceTotalLoadWattT"
        Me.DeviceTotalLoadWattT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.DeviceTotalLoadWattT, New DevComponents.DotNetBar.SuperTooltipInfo("Load", "dradaRio", "Range: 1 To 1000000", Nothing, CType(resources.GetObject("DeviceTotalLoadWattT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.DeviceTotalLoadWattT.TabIndex = 22
        Me.DeviceTotalLoadWattT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DeviceTotalLoadWattT.WatermarkText = "Total Load"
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
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Logic
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = CType(4, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.KryptonPage1})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(839, 521)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = CType(2, ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation)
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
        Me.InputTabT.Controls.Add(Me.BatteryConfigurationHG)
        Me.InputTabT.Controls.Add(Me.SystemReqHG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(789, 519)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'BatteryConfigurationHG
        '
        Me.BatteryConfigurationHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.BatteryConfigurationHG.HeaderVisibleSecondary = False
        Me.BatteryConfigurationHG.Location = New System.Drawing.Point(10, 420)
        Me.BatteryConfigurationHG.Name = "BatteryConfigurationHG"
        '
        'BatteryConfigurationHG.Panel
        '
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.Label33)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.AHRatingT)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.VoltageRatingT)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.Label26)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.Label20)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.BatteryDepthofDischargeT)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.Label8)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.Label1)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.BatteryAgeingFactorT)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.Label5)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.Label10)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.BatteryCapacityRatingFactorT)
        Me.BatteryConfigurationHG.Panel.Controls.Add(Me.Label4)
        Me.BatteryConfigurationHG.Size = New System.Drawing.Size(770, 90)
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BatteryConfigurationHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryConfigurationHG.TabIndex = 3
        Me.BatteryConfigurationHG.Tag = ""
        Me.BatteryConfigurationHG.ValuesPrimary.Heading = "Battery Configuration"
        Me.BatteryConfigurationHG.ValuesPrimary.Image = Nothing
        Me.BatteryConfigurationHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(220, 10)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 20)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label33.TabIndex = 472
        Me.Label33.Values.Text = "Volts"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(220, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(21, 20)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label26.TabIndex = 470
        Me.Label26.Values.Text = "%"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(490, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 20)
        Me.Label20.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label20.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label20.TabIndex = 469
        Me.Label20.Values.Text = "AH"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(270, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 448
        Me.Label8.Values.Text = "AH Rating"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(270, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 460
        Me.Label1.Values.Text = "Ageing Factor"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    End Sub

End Class
