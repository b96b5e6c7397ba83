Partial Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingSubstationF))
        'NLCurrentT
        Me.eDSuperTooltip.SetSuperTooltip(Me.NLCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Current", "dradaRio", "Range : 0.001 To 10000 Amp.", Nothing, CType(resources.GetObject("NLCurrentT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.NLCurrentT.TabIndex = 15
        Me.NLCurrentT.Value = 10.0R
        Me.NLCurrentT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NLCurrentT.WatermarkText = "Current (Amp)"
        'BatteryDataGrid
        Me.BatteryDataGrid.AllowUserToAddRows = False
        Me.BatteryDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BatteryDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.BatteryDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatteryDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LoadID, Me.CurrentAmp, Me.FromMinute, Me.ToMinute})
        Me.BatteryDataGrid.ContextMenuStrip = Me.eDContextMenu
        Me.BatteryDataGrid.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.SortColumn
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BatteryDataGrid.DefaultCellStyle = DataGridViewCellStyle15
        Me.BatteryDataGrid.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.Month
        Me.BatteryDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BatteryDataGrid.EnableHeadersVisualStyles = False
        Me.BatteryDataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatteryDataGrid, True)
        Me.BatteryDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.BatteryDataGrid.MultiSelect = False
        Me.BatteryDataGrid.Name = "BatteryDataGrid"
        Me.BatteryDataGrid.ReadOnly = True
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BatteryDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.BatteryDataGrid.RowHeadersWidth = 20
        Me.BatteryDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatteryDataGrid.Size = New System.Drawing.Size(588, 407)
        Me.BatteryDataGrid.TabIndex = 0
        'LoadID
        Me.LoadID.HeaderText = "Load ID"
        Me.LoadID.MinimumWidth = 22
        Me.LoadID.Name = "LoadID"
        Me.LoadID.ReadOnly = True
        Me.LoadID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'CurrentAmp
        Me.CurrentAmp.HeaderText = "Current (Amp.)"
        Me.CurrentAmp.MinimumWidth = 22
        Me.CurrentAmp.Name = "CurrentAmp"
        Me.CurrentAmp.ReadOnly = True
        Me.CurrentAmp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'FromMinute
        Me.FromMinute.HeaderText = "From (Minute)"
        Me.FromMinute.MinimumWidth = 22
        Me.FromMinute.Name = "FromMinute"
        Me.FromMinute.ReadOnly = True
        Me.FromMinute.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'ToMinute
        Me.ToMinute.HeaderText = "To (Minute)"
        Me.ToMinute.MinimumWidth = 22
        Me.ToMinute.Name = "ToMinute"
        Me.ToMinute.ReadOnly = True
        Me.ToMinute.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'eDContextMenu
        Me.eDContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteLoadTM, Me.ChangeLoadTM, Me.InsertLoadTM})
        Me.eDContextMenu.Name = "eDContextMenu"
        Me.eDContextMenu.Size = New System.Drawing.Size(137, 70)
        'DeleteLoadTM
        Me.DeleteLoadTM.Image = CType(resources.GetObject("DeleteLoadTM.Image"), System.Drawing.Image)
        Me.DeleteLoadTM.Name = "DeleteLoadTM"
        Me.DeleteLoadTM.Size = New System.Drawing.Size(136, 22)
        Me.DeleteLoadTM.Text = "Delete Load"
        'ChangeLoadTM
        Me.ChangeLoadTM.Image = CType(resources.GetObject("ChangeLoadTM.Image"), System.Drawing.Image)
        Me.ChangeLoadTM.Name = "ChangeLoadTM"
        Me.ChangeLoadTM.Size = New System.Drawing.Size(136, 22)
        Me.ChangeLoadTM.Text = "Change"
        'InsertLoadTM
        Me.InsertLoadTM.Image = CType(resources.GetObject("InsertLoadTM.Image"), System.Drawing.Image)
        Me.InsertLoadTM.Name = "InsertLoadTM"
        Me.InsertLoadTM.Size = New System.Drawing.Size(136, 22)
        Me.InsertLoadTM.Text = "Insert"
        'SavedDataGridT
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.BatteryID, Me.DesignID, Me.DesignBy, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle18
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
        Me.SavedDataGridT.Size = New System.Drawing.Size(588, 433)
        Me.SavedDataGridT.TabIndex = 2
        'ProjectName
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'BatteryID
        Me.BatteryID.HeaderText = "Battery ID"
        Me.BatteryID.Name = "BatteryID"
        Me.BatteryID.ReadOnly = True
        'DesignID
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DesignBy
        Me.DesignBy.HeaderText = "Design By"
        Me.DesignBy.Name = "DesignBy"
        Me.DesignBy.ReadOnly = True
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
        'BLToT
        Me.BLToT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BLToT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BLToT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BLToT.DisplayFormat = "####0.##"
        Me.BLToT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLToT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BLToT, True)
        Me.BLToT.Increment = 1.0R
        Me.BLToT.Location = New System.Drawing.Point(100, 70)
        Me.BLToT.MaxValue = 1000.0R
        Me.BLToT.MinValue = 1.0R
        Me.BLToT.Name = "BLToT"
        Me.BLToT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BLToT, New DevComponents.DotNetBar.SuperTooltipInfo("To (Minute)", "dradaRio", "Range : 1 To 1000 Min.", Nothing, CType(resources.GetObject("BLToT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.BLToT.TabIndex = 8
        Me.BLToT.Value = 180.0R
        Me.BLToT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BLToT.WatermarkText = "To (Minute)"
        'BLFromT
        Me.BLFromT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BLFromT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BLFromT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BLFromT.DisplayFormat = "#0"
        Me.BLFromT.Enabled = False
        Me.BLFromT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLFromT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BLFromT, True)
        Me.BLFromT.Increment = 1.0R
        Me.BLFromT.Location = New System.Drawing.Point(100, 40)
        Me.BLFromT.MaxValue = 1.0R
        Me.BLFromT.MinValue = 0R
        Me.BLFromT.Name = "BLFromT"
        Me.BLFromT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BLFromT, New DevComponents.DotNetBar.SuperTooltipInfo("From (Minute)", "dradaRio", "Range : 0 To 1 Min.", Nothing, CType(resources.GetObject("BLFromT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.BLFromT.TabIndex = 7
        Me.BLFromT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BLFromT.WatermarkEnabled = False
        Me.BLFromT.WatermarkText = "From (Minute)"
        'BLCapacityT
        Me.BLCapacityT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BLCapacityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BLCapacityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BLCapacityT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BLCapacityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BLCapacityT.DisplayFormat = "###0.##"
        Me.BLCapacityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLCapacityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BLCapacityT, True)
        Me.BLCapacityT.Increment = 1.0R
        Me.BLCapacityT.Location = New System.Drawing.Point(100, 10)
        Me.BLCapacityT.MaxValue = 500.0R
        Me.BLCapacityT.MinValue = 1.0R
        Me.BLCapacityT.Name = "BLCapacityT"
        Me.BLCapacityT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BLCapacityT, New DevComponents.DotNetBar.SuperTooltipInfo("Capacity", "dradaRio", "Range : 1 To 500", Nothing, CType(resources.GetObject("BLCapacityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.BLCapacityT.TabIndex = 6
        Me.BLCapacityT.Value = 40.0R
        Me.BLCapacityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BLCapacityT.WatermarkText = "Load No"
        'RandomCapacityT
        Me.RandomCapacityT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RandomCapacityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RandomCapacityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RandomCapacityT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.RandomCapacityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RandomCapacityT.DisplayFormat = "####0.##"
        Me.RandomCapacityT.Enabled = False
        Me.RandomCapacityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomCapacityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RandomCapacityT, True)
        Me.RandomCapacityT.Increment = 1.0R
        Me.RandomCapacityT.Location = New System.Drawing.Point(80, 10)
        Me.RandomCapacityT.MaxValue = 10000.0R
        Me.RandomCapacityT.MinValue = 1.0R
        Me.RandomCapacityT.Name = "RandomCapacityT"
        Me.RandomCapacityT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RandomCapacityT, New DevComponents.DotNetBar.SuperTooltipInfo("Capacity", "dradaRio", "Range : 1 To 10000", Nothing, CType(resources.GetObject("RandomCapacityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.RandomCapacityT.TabIndex = 12
        Me.RandomCapacityT.Value = 100.0R
        Me.RandomCapacityT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RandomCapacityT.WatermarkText = "Load No"
        'RandomDurationT
        Me.RandomDurationT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RandomDurationT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RandomDurationT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RandomDurationT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.RandomDurationT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RandomDurationT.DisplayFormat = "####0.##"
        Me.RandomDurationT.Enabled = False
        Me.RandomDurationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomDurationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RandomDurationT, True)
        Me.RandomDurationT.Increment = 1.0R
        Me.RandomDurationT.Location = New System.Drawing.Point(80, 40)
        Me.RandomDurationT.MaxValue = 1000.0R
        Me.RandomDurationT.MinValue = 1.0R
        Me.RandomDurationT.Name = "RandomDurationT"
        Me.RandomDurationT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RandomDurationT, New DevComponents.DotNetBar.SuperTooltipInfo("Duration", "dradaRio", "Range : 1 To 1000", Nothing, CType(resources.GetObject("RandomDurationT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.RandomDurationT.TabIndex = 13
        Me.RandomDurationT.Value = 10.0R
        Me.RandomDurationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RandomDurationT.WatermarkText = "Load No"
        'DutyDataGrid
        Me.DutyDataGrid.AllowUserToAddRows = False
        Me.DutyDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DutyDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DutyDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DutyDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Srno, Me.DUTY, Me.AMP, Me.DURATION})
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DutyDataGrid.DefaultCellStyle = DataGridViewCellStyle21
        Me.DutyDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DutyDataGrid.EnableHeadersVisualStyles = False
        Me.DutyDataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.DutyDataGrid, True)
        Me.DutyDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.DutyDataGrid.MultiSelect = False
        Me.DutyDataGrid.Name = "DutyDataGrid"
        Me.DutyDataGrid.ReadOnly = True
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DutyDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DutyDataGrid.RowHeadersWidth = 20
        Me.DutyDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DutyDataGrid.Size = New System.Drawing.Size(588, 407)
        Me.DutyDataGrid.TabIndex = 4
        'Srno
        Me.Srno.FillWeight = 45.19774!
        Me.Srno.HeaderText = "Sr. No"
        Me.Srno.MinimumWidth = 22
        Me.Srno.Name = "Srno"
        Me.Srno.ReadOnly = True
        Me.Srno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DUTY
        Me.DUTY.FillWeight = 84.61822!
        Me.DUTY.HeaderText = "Duty"
        Me.DUTY.MinimumWidth = 22
        Me.DUTY.Name = "DUTY"
        Me.DUTY.ReadOnly = True
        Me.DUTY.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'AMP
        Me.AMP.FillWeight = 119.5844!
        Me.AMP.HeaderText = "Amp."
        Me.AMP.MinimumWidth = 22
        Me.AMP.Name = "AMP"
        Me.AMP.ReadOnly = True
        Me.AMP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DURATION
        Me.DURATION.FillWeight = 150.5996!
        Me.DURATION.HeaderText = "Duration"
        Me.DURATION.MinimumWidth = 22
        Me.DURATION.Name = "DURATION"
        Me.DURATION.ReadOnly = True
        Me.DURATION.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'XMaxScaleT
        Me.XMaxScaleT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XMaxScaleT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.XMaxScaleT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.XMaxScaleT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.XMaxScaleT.DisabledForeColor = System.Drawing.Color.Blue
        Me.XMaxScaleT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XMaxScaleT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.XMaxScaleT, True)
        Me.XMaxScaleT.Increment = 1.0R
        Me.XMaxScaleT.Location = New System.Drawing.Point(60, 60)
        Me.XMaxScaleT.Name = "XMaxScaleT"
        Me.XMaxScaleT.Size = New System.Drawing.Size(50, 21)
        Me.XMaxScaleT.TabIndex = 27
        Me.XMaxScaleT.WatermarkColor = System.Drawing.Color.DarkGray
        'XMinScaleT
        Me.XMinScaleT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XMinScaleT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.XMinScaleT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.XMinScaleT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.XMinScaleT.DisabledForeColor = System.Drawing.Color.Blue
        Me.XMinScaleT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XMinScaleT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.XMinScaleT, True)
        Me.XMinScaleT.Increment = 1.0R
        Me.XMinScaleT.Location = New System.Drawing.Point(60, 90)
        Me.XMinScaleT.Name = "XMinScaleT"
        Me.XMinScaleT.Size = New System.Drawing.Size(50, 21)
        Me.XMinScaleT.TabIndex = 28
        Me.XMinScaleT.WatermarkColor = System.Drawing.Color.DarkGray
        'VerticalGridLineCB
        Me.VerticalGridLineCB.AutoSize = True
        Me.VerticalGridLineCB.BackColor = System.Drawing.Color.Transparent
        Me.VerticalGridLineCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDHighlighter.SetHighlightOnFocus(Me.VerticalGridLineCB, True)
        Me.VerticalGridLineCB.Location = New System.Drawing.Point(450, 90)
        Me.VerticalGridLineCB.Name = "VerticalGridLineCB"
        Me.VerticalGridLineCB.Size = New System.Drawing.Size(82, 16)
        Me.VerticalGridLineCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.VerticalGridLineCB.TabIndex = 34
        Me.VerticalGridLineCB.Text = "Vertical Grid"
        Me.VerticalGridLineCB.TextColor = System.Drawing.Color.Maroon
        'YMaxScaleT
        Me.YMaxScaleT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YMaxScaleT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.YMaxScaleT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.YMaxScaleT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.YMaxScaleT.DisabledForeColor = System.Drawing.Color.Blue
        Me.YMaxScaleT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YMaxScaleT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.YMaxScaleT, True)
        Me.YMaxScaleT.Increment = 1.0R
        Me.YMaxScaleT.Location = New System.Drawing.Point(180, 60)
        Me.YMaxScaleT.Name = "YMaxScaleT"
        Me.YMaxScaleT.Size = New System.Drawing.Size(50, 21)
        Me.YMaxScaleT.TabIndex = 29
        Me.YMaxScaleT.WatermarkColor = System.Drawing.Color.DarkGray
        'HorizontalGridLineCB
        Me.HorizontalGridLineCB.AutoSize = True
        Me.HorizontalGridLineCB.BackColor = System.Drawing.Color.Transparent
        Me.HorizontalGridLineCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDHighlighter.SetHighlightOnFocus(Me.HorizontalGridLineCB, True)
        Me.HorizontalGridLineCB.Location = New System.Drawing.Point(450, 60)
        Me.HorizontalGridLineCB.Name = "HorizontalGridLineCB"
        Me.HorizontalGridLineCB.Size = New System.Drawing.Size(95, 16)
        Me.HorizontalGridLineCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.HorizontalGridLineCB.TabIndex = 33
        Me.HorizontalGridLineCB.Text = "Horizontal Grid"
        Me.HorizontalGridLineCB.TextColor = System.Drawing.Color.Maroon
        'YMinScaleT
        Me.YMinScaleT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YMinScaleT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.YMinScaleT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.YMinScaleT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.YMinScaleT.DisabledForeColor = System.Drawing.Color.Blue
        Me.YMinScaleT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YMinScaleT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.YMinScaleT, True)
        Me.YMinScaleT.Increment = 1.0R
        Me.YMinScaleT.Location = New System.Drawing.Point(180, 90)
        Me.YMinScaleT.Name = "YMinScaleT"
        Me.YMinScaleT.Size = New System.Drawing.Size(50, 21)
        Me.YMinScaleT.TabIndex = 30
        Me.YMinScaleT.WatermarkColor = System.Drawing.Color.DarkGray
        'TitleCB
        Me.TitleCB.AutoSize = True
        Me.TitleCB.BackColor = System.Drawing.Color.Transparent
        Me.TitleCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDHighlighter.SetHighlightOnFocus(Me.TitleCB, True)
        Me.TitleCB.Location = New System.Drawing.Point(10, 10)
        Me.TitleCB.Name = "TitleCB"
        Me.TitleCB.Size = New System.Drawing.Size(68, 16)
        Me.TitleCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TitleCB.TabIndex = 25
        Me.TitleCB.Text = "Title Text"
        Me.TitleCB.TextColor = System.Drawing.Color.Maroon
        'TitleTextT
        Me.TitleTextT.Border.Class = "TextBoxBorder"
        Me.TitleTextT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitleTextT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TitleTextT, True)
        Me.TitleTextT.Location = New System.Drawing.Point(100, 10)
        Me.TitleTextT.Name = "TitleTextT"
        Me.TitleTextT.PreventEnterBeep = True
        Me.TitleTextT.Size = New System.Drawing.Size(100, 21)
        Me.TitleTextT.TabIndex = 26
        Me.TitleTextT.WatermarkColor = System.Drawing.Color.DarkGray
        'LegendsCB
        Me.LegendsCB.AutoSize = True
        Me.LegendsCB.BackColor = System.Drawing.Color.Transparent
        Me.LegendsCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDHighlighter.SetHighlightOnFocus(Me.LegendsCB, True)
        Me.LegendsCB.Location = New System.Drawing.Point(260, 43)
        Me.LegendsCB.Name = "LegendsCB"
        Me.LegendsCB.Size = New System.Drawing.Size(63, 16)
        Me.LegendsCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.LegendsCB.TabIndex = 489
        Me.LegendsCB.Text = "Legends"
        Me.LegendsCB.TextColor = System.Drawing.Color.Maroon
        'HorizontalT
        Me.HorizontalT.Border.Class = "TextBoxBorder"
        Me.HorizontalT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HorizontalT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.HorizontalT, True)
        Me.HorizontalT.Location = New System.Drawing.Point(330, 60)
        Me.HorizontalT.Name = "HorizontalT"
        Me.HorizontalT.PreventEnterBeep = True
        Me.HorizontalT.Size = New System.Drawing.Size(90, 21)
        Me.HorizontalT.TabIndex = 31
        Me.HorizontalT.WatermarkColor = System.Drawing.Color.DarkGray
        'VerticalT
        Me.VerticalT.Border.Class = "TextBoxBorder"
        Me.VerticalT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VerticalT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.VerticalT, True)
        Me.VerticalT.Location = New System.Drawing.Point(330, 90)
        Me.VerticalT.Name = "VerticalT"
        Me.VerticalT.PreventEnterBeep = True
        Me.VerticalT.Size = New System.Drawing.Size(90, 21)
        Me.VerticalT.TabIndex = 32
        Me.VerticalT.WatermarkColor = System.Drawing.Color.DarkGray
        'BatterySizeT
        Me.BatterySizeT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BatterySizeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BatterySizeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BatterySizeT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BatterySizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BatterySizeT.Enabled = False
        Me.BatterySizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatterySizeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BatterySizeT, True)
        Me.BatterySizeT.Increment = 1.0R
        Me.BatterySizeT.Location = New System.Drawing.Point(300, 450)
        Me.BatterySizeT.Name = "BatterySizeT"
        Me.BatterySizeT.Size = New System.Drawing.Size(80, 22)
        Me.BatterySizeT.TabIndex = 641
        'Label23
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(10, 100)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 20)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label23.TabIndex = 453
        Me.Label23.Values.Text = "Aging Factor"
        'Label24
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(10, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 20)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label24.TabIndex = 450
        Me.Label24.Values.Text = "Design Factor"
        'Label25
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(10, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(97, 20)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label25.TabIndex = 448
        Me.Label25.Values.Text = "End of Cell Volt."
        'Label26
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(10, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 20)
        Me.Label26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label26.TabIndex = 449
        Me.Label26.Values.Text = "Room Temp."
        'Label6
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(170, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 458
        Me.Label6.Values.Text = "Min."
        'Label4
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(170, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 457
        Me.Label4.Values.Text = "Min."
        'Label3
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(170, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 456
        Me.Label3.Values.Text = "Amp."
        'Label2
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 20)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.TabIndex = 455
        Me.Label2.Values.Text = "Load ID"
        'Label50
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(10, 100)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(74, 20)
        Me.Label50.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label50.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label50.TabIndex = 450
        Me.Label50.Values.Text = "To (Minute)"
        'Label51
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(10, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(51, 20)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label51.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label51.TabIndex = 448
        Me.Label51.Values.Text = "Current "
        'Label52
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Maroon
        Me.Label52.Location = New System.Drawing.Point(10, 70)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(88, 20)
        Me.Label52.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label52.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label52.TabIndex = 449
        Me.Label52.Values.Text = "From (Minute)"
        'InputsG
        Me.InputsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        'InputsG.Panel
        Me.InputsG.Panel.Controls.Add(Me.BatteryDataGrid)
        Me.InputsG.Size = New System.Drawing.Size(590, 430)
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
        'eDTabControl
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
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.GraphTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(662, 481)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        'ResultB
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        'InputTabT
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.eDFactorsHG)
        Me.InputTabT.Controls.Add(Me.eDFactorsFlyPanel)
        Me.InputTabT.Controls.Add(Me.eDRandomLoadFlyPanel)
    End Sub

End Class
