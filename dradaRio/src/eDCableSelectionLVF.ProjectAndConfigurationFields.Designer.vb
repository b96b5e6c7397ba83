Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.PhaseConductorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorT, True)
        Me.PhaseConductorT.IntegralHeight = False
        Me.PhaseConductorT.ItemHeight = 17
        Me.PhaseConductorT.Location = New System.Drawing.Point(120, 10)
        Me.PhaseConductorT.Name = "PhaseConductorT"
        Me.PhaseConductorT.Size = New System.Drawing.Size(80, 23)
        Me.PhaseConductorT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Material", "dradaRio", "Options : Copper / Aluminium", Nothing, CType(resources.GetObject("PhaseConductorT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PhaseConductorT.TabIndex = 1
        Me.PhaseConductorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorT.WatermarkText = "Phase Conductor Material"
        '
        'ToLocationT
        '
        Me.ToLocationT.Border.Class = "TextBoxBorder"
        Me.ToLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ToLocationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ToLocationT, True)
        Me.ToLocationT.Location = New System.Drawing.Point(100, 190)
        Me.ToLocationT.Name = "ToLocationT"
        Me.ToLocationT.PreventEnterBeep = True
        Me.ToLocationT.Size = New System.Drawing.Size(370, 22)
        Me.ToLocationT.TabIndex = 431
        Me.ToLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ToLocationT.WatermarkText = "To Location"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 220)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(630, 260)
        Me.RemarksT.TabIndex = 432
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'FromLocationT
        '
        Me.FromLocationT.Border.Class = "TextBoxBorder"
        Me.FromLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FromLocationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FromLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FromLocationT, True)
        Me.FromLocationT.Location = New System.Drawing.Point(100, 160)
        Me.FromLocationT.Name = "FromLocationT"
        Me.FromLocationT.PreventEnterBeep = True
        Me.FromLocationT.Size = New System.Drawing.Size(370, 22)
        Me.FromLocationT.TabIndex = 430
        Me.FromLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FromLocationT.WatermarkText = "From Loaction"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(630, 22)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 17
        Me.RevisionNoT.Items.AddRange(New Object() {Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25, Me.ComboItem26})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 100)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(190, 23)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 428
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "R0"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "R1"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "R2"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "R3"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "R4"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "R5"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "R6"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "R7"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "R8"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "R9"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "R10"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(190, 22)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AllowUserToOrderColumns = True
        Me.SavedDataGridT.AllowUserToResizeRows = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SrNo, Me.ProjectName, Me.DesignID, Me.FromLocation, Me.ToLocation, Me.LoadT, Me.SizeT, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle21
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.SavedDataGridT.RowHeadersWidth = 30
        Me.SavedDataGridT.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(738, 493)
        Me.SavedDataGridT.TabIndex = 0
        '
        'SrNo
        '
        Me.SrNo.HeaderText = "Sr No"
        Me.SrNo.Name = "SrNo"
        Me.SrNo.ReadOnly = True
        Me.SrNo.Visible = False
        Me.SrNo.Width = 5
        '
        'ProjectName
        '
        Me.ProjectName.FillWeight = 62.07396!
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.Visible = False
        Me.ProjectName.Width = 5
        '
        'DesignID
        '
        Me.DesignID.FillWeight = 62.07396!
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.Width = 80
        '
        'FromLocation
        '
        Me.FromLocation.FillWeight = 62.07396!
        Me.FromLocation.HeaderText = "From Location"
        Me.FromLocation.Name = "FromLocation"
        Me.FromLocation.ReadOnly = True
        '
        'ToLocation
        '
        Me.ToLocation.FillWeight = 62.07396!
        Me.ToLocation.HeaderText = "To Location"
        Me.ToLocation.Name = "ToLocation"
        Me.ToLocation.ReadOnly = True
        '
        'LoadT
        '
        Me.LoadT.FillWeight = 62.07396!
        Me.LoadT.HeaderText = "Load"
        Me.LoadT.Name = "LoadT"
        Me.LoadT.ReadOnly = True
        Me.LoadT.Width = 80
        '
        'SizeT
        '
        Me.SizeT.FillWeight = 365.4822!
        Me.SizeT.HeaderText = "Size"
        Me.SizeT.Name = "SizeT"
        Me.SizeT.ReadOnly = True
        Me.SizeT.Width = 180
        '
        'RevisionNo
        '
        Me.RevisionNo.FillWeight = 62.07396!
        Me.RevisionNo.HeaderText = "Rev No"
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.Width = 60
        '
        'RevisionDate
        '
        Me.RevisionDate.FillWeight = 62.07396!
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.Width = 90
        '
        'PhaseConductorMaterialTTT
        '
        Me.PhaseConductorMaterialTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorMaterialTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorMaterialTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTTT.DisplayMember = "Text"
        Me.PhaseConductorMaterialTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorMaterialTTT.DropDownHeight = 100
        Me.PhaseConductorMaterialTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorMaterialTTT.DropDownWidth = 150
        Me.PhaseConductorMaterialTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductorMaterialTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorMaterialTTT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorMaterialTTT, True)
        Me.PhaseConductorMaterialTTT.IntegralHeight = False
        Me.PhaseConductorMaterialTTT.ItemHeight = 17
        Me.PhaseConductorMaterialTTT.Items.AddRange(New Object() {Me.ComboItem12, Me.ComboItem13})
        Me.PhaseConductorMaterialTTT.Location = New System.Drawing.Point(620, 10)
        Me.PhaseConductorMaterialTTT.Name = "PhaseConductorMaterialTTT"
        Me.PhaseConductorMaterialTTT.Size = New System.Drawing.Size(110, 23)
        Me.PhaseConductorMaterialTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorMaterialTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PhaseConductorMaterialTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PhaseConductorMaterialTTT.TabIndex = 403
        Me.PhaseConductorMaterialTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorMaterialTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorMaterialTTT.WatermarkText = "Phase Conductor Material"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "AL"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "CU"
        '
        'PhaseConductorShapeTTT
        '
        Me.PhaseConductorShapeTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorShapeTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorShapeTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorShapeTTT.DisplayMember = "Text"
        Me.PhaseConductorShapeTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorShapeTTT.DropDownHeight = 100
        Me.PhaseConductorShapeTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorShapeTTT.DropDownWidth = 150
        Me.PhaseConductorShapeTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductorShapeTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorShapeTTT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorShapeTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorShapeTTT, True)
        Me.PhaseConductorShapeTTT.IntegralHeight = False
        Me.PhaseConductorShapeTTT.ItemHeight = 17
        Me.PhaseConductorShapeTTT.Items.AddRange(New Object() {Me.ComboItem14, Me.ComboItem15})
        Me.PhaseConductorShapeTTT.Location = New System.Drawing.Point(620, 40)
        Me.PhaseConductorShapeTTT.Name = "PhaseConductorShapeTTT"
        Me.PhaseConductorShapeTTT.Size = New System.Drawing.Size(110, 23)
        Me.PhaseConductorShapeTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorShapeTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Shape", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PhaseConductorShapeTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PhaseConductorShapeTTT.TabIndex = 404
        Me.PhaseConductorShapeTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorShapeTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorShapeTTT.WatermarkText = "Phase Conductor Shape"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "SECTORAL"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "ROUND"
        '
        'InsulationTypeTTT
        '
        Me.InsulationTypeTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulationTypeTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationTypeTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeTTT.DisplayMember = "Text"
        Me.InsulationTypeTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulationTypeTTT.DropDownHeight = 100
        Me.InsulationTypeTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulationTypeTTT.DropDownWidth = 150
        Me.InsulationTypeTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulationTypeTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeTTT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulationTypeTTT, True)
        Me.InsulationTypeTTT.IntegralHeight = False
        Me.InsulationTypeTTT.ItemHeight = 17
        Me.InsulationTypeTTT.Items.AddRange(New Object() {Me.ComboItem27, Me.ComboItem28})
        Me.InsulationTypeTTT.Location = New System.Drawing.Point(620, 70)
        Me.InsulationTypeTTT.Name = "InsulationTypeTTT"
        Me.InsulationTypeTTT.Size = New System.Drawing.Size(110, 23)
        Me.InsulationTypeTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulationTypeTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Insulation", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InsulationTypeTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.InsulationTypeTTT.TabIndex = 405
        Me.InsulationTypeTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulationTypeTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeTTT.WatermarkText = "Phase Conductor Insulation"
        '
        'ComboItem27
        '
        Me.ComboItem27.Text = "XLPE"
        '
        'ComboItem28
        '
        Me.ComboItem28.Text = "PVC"
        '
        'PhaseConductorStrandsTTT
        '
        Me.PhaseConductorStrandsTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorStrandsTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorStrandsTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorStrandsTTT.DisplayMember = "Text"
        Me.PhaseConductorStrandsTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorStrandsTTT.DropDownHeight = 100
        Me.PhaseConductorStrandsTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorStrandsTTT.DropDownWidth = 150
        Me.PhaseConductorStrandsTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductorStrandsTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorStrandsTTT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorStrandsTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorStrandsTTT, True)
        Me.PhaseConductorStrandsTTT.IntegralHeight = False
        Me.PhaseConductorStrandsTTT.ItemHeight = 17
        Me.PhaseConductorStrandsTTT.Items.AddRange(New Object() {Me.ComboItem29, Me.ComboItem30})
        Me.PhaseConductorStrandsTTT.Location = New System.Drawing.Point(620, 100)
        Me.PhaseConductorStrandsTTT.Name = "PhaseConductorStrandsTTT"
        Me.PhaseConductorStrandsTTT.Size = New System.Drawing.Size(110, 23)
        Me.PhaseConductorStrandsTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorStrandsTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Strands", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PhaseConductorStrandsTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PhaseConductorStrandsTTT.TabIndex = 406
        Me.PhaseConductorStrandsTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorStrandsTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorStrandsTTT.WatermarkText = "Phase Conductor Strands"
        '
        'ComboItem29
        '
        Me.ComboItem29.Text = "STRANDED"
        '
        'ComboItem30
        '
        Me.ComboItem30.Text = "RIGID"
        '
        'CoreTTT
        '
        Me.CoreTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CoreTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoreTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CoreTTT.DisplayMember = "Text"
        Me.CoreTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CoreTTT.DropDownHeight = 100
        Me.CoreTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CoreTTT.DropDownWidth = 150
        Me.CoreTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CoreTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreTTT.ForeColor = System.Drawing.Color.Blue
        Me.CoreTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CoreTTT, True)
        Me.CoreTTT.IntegralHeight = False
        Me.CoreTTT.ItemHeight = 17
        Me.CoreTTT.Items.AddRange(New Object() {Me.ComboItem31, Me.ComboItem32, Me.ComboItem33, Me.ComboItem34, Me.ComboItem35})
        Me.CoreTTT.Location = New System.Drawing.Point(620, 130)
        Me.CoreTTT.Name = "CoreTTT"
        Me.CoreTTT.Size = New System.Drawing.Size(110, 23)
        Me.CoreTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.CoreTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Core", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("CoreTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.CoreTTT.TabIndex = 407
        Me.CoreTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CoreTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreTTT.WatermarkText = "Core"
        '
        'ComboItem31
        '
        Me.ComboItem31.Text = "1C"
        '
        'ComboItem32
        '
        Me.ComboItem32.Text = "2C"
        '
        'ComboItem33
        '
        Me.ComboItem33.Text = "3C"
        '
        'ComboItem34
        '
        Me.ComboItem34.Text = "3.5C"
        '
        'ComboItem35
        '
        Me.ComboItem35.Text = "4C"
        '
        'FillersTTT
        '
        Me.FillersTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FillersTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FillersTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FillersTTT.DisplayMember = "Text"
        Me.FillersTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FillersTTT.DropDownHeight = 100
        Me.FillersTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FillersTTT.DropDownWidth = 150
        Me.FillersTTT.Enabled = False
        Me.FillersTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.FillersTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillersTTT.ForeColor = System.Drawing.Color.Blue
        Me.FillersTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FillersTTT, True)
        Me.FillersTTT.IntegralHeight = False
        Me.FillersTTT.ItemHeight = 17
        Me.FillersTTT.Items.AddRange(New Object() {Me.ComboItem36, Me.ComboItem37})
        Me.FillersTTT.Location = New System.Drawing.Point(620, 160)
        Me.FillersTTT.Name = "FillersTTT"
        Me.FillersTTT.Size = New System.Drawing.Size(110, 23)
        Me.FillersTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.FillersTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Fillers", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("FillersTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.FillersTTT.TabIndex = 408
        Me.FillersTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FillersTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillersTTT.WatermarkText = "Fillers"
        '
        'ComboItem36
        '
        Me.ComboItem36.Text = "PVC"
        '
        'ComboItem37
        '
        Me.ComboItem37.Text = "POLYPROPELENE"
        '
        'InnerSheathTTT
        '
        Me.InnerSheathTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InnerSheathTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InnerSheathTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InnerSheathTTT.DisplayMember = "Text"
        Me.InnerSheathTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InnerSheathTTT.DropDownHeight = 100
        Me.InnerSheathTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InnerSheathTTT.DropDownWidth = 150
        Me.InnerSheathTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InnerSheathTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InnerSheathTTT.ForeColor = System.Drawing.Color.Blue
        Me.InnerSheathTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InnerSheathTTT, True)
        Me.InnerSheathTTT.IntegralHeight = False
        Me.InnerSheathTTT.ItemHeight = 17
        Me.InnerSheathTTT.Items.AddRange(New Object() {Me.ComboItem38, Me.ComboItem39})
        Me.InnerSheathTTT.Location = New System.Drawing.Point(620, 190)
        Me.InnerSheathTTT.Name = "InnerSheathTTT"
        Me.InnerSheathTTT.Size = New System.Drawing.Size(110, 23)
        Me.InnerSheathTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.InnerSheathTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Inner Sheath", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InnerSheathTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.InnerSheathTTT.TabIndex = 409
        Me.InnerSheathTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InnerSheathTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InnerSheathTTT.WatermarkText = "Inner Sheath"
        '
        'ComboItem38
        '
        Me.ComboItem38.Text = "PVC ST-2"
        '
        'ComboItem39
        '
        Me.ComboItem39.Text = "XLPE"
        '
        'ArmourTypeTTT
        '
        Me.ArmourTypeTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ArmourTypeTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourTypeTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourTypeTTT.DisplayMember = "Text"
        Me.ArmourTypeTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ArmourTypeTTT.DropDownHeight = 100
        Me.ArmourTypeTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmourTypeTTT.DropDownWidth = 150
        Me.ArmourTypeTTT.Enabled = False
        Me.ArmourTypeTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ArmourTypeTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeTTT.ForeColor = System.Drawing.Color.Blue
        Me.ArmourTypeTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ArmourTypeTTT, True)
        Me.ArmourTypeTTT.IntegralHeight = False
        Me.ArmourTypeTTT.ItemHeight = 17
        Me.ArmourTypeTTT.Items.AddRange(New Object() {Me.ComboItem40, Me.ComboItem41})
        Me.ArmourTypeTTT.Location = New System.Drawing.Point(619, 218)
        Me.ArmourTypeTTT.Name = "ArmourTypeTTT"
        Me.ArmourTypeTTT.Size = New System.Drawing.Size(111, 23)
        Me.ArmourTypeTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.ArmourTypeTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Armour Type", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("ArmourTypeTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ArmourTypeTTT.TabIndex = 410
        Me.ArmourTypeTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ArmourTypeTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeTTT.WatermarkText = "Armour Type"
        '
        'ComboItem40
        '
        Me.ComboItem40.Text = "ROUND WIRE"
        '
        'ComboItem41
        '
        Me.ComboItem41.Text = "STRIP"
        '
        'ArmourMaterialTTT
        '
        Me.ArmourMaterialTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ArmourMaterialTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourMaterialTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourMaterialTTT.DisplayMember = "Text"
        Me.ArmourMaterialTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ArmourMaterialTTT.DropDownHeight = 100
        Me.ArmourMaterialTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmourMaterialTTT.DropDownWidth = 150
        Me.ArmourMaterialTTT.Enabled = False
        Me.ArmourMaterialTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ArmourMaterialTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourMaterialTTT.ForeColor = System.Drawing.Color.Blue
        Me.ArmourMaterialTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ArmourMaterialTTT, True)
        Me.ArmourMaterialTTT.IntegralHeight = False
        Me.ArmourMaterialTTT.ItemHeight = 17
        Me.ArmourMaterialTTT.Items.AddRange(New Object() {Me.ComboItem42, Me.ComboItem43})
        Me.ArmourMaterialTTT.Location = New System.Drawing.Point(620, 250)
        Me.ArmourMaterialTTT.Name = "ArmourMaterialTTT"
        Me.ArmourMaterialTTT.Size = New System.Drawing.Size(110, 23)
        Me.ArmourMaterialTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.ArmourMaterialTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Armour Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("ArmourMaterialTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ArmourMaterialTTT.TabIndex = 411
        Me.ArmourMaterialTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ArmourMaterialTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourMaterialTTT.WatermarkText = "Armour Material"
        '
        'ComboItem42
        '
        Me.ComboItem42.Text = "GI"
        '
        'ComboItem43
        '
        Me.ComboItem43.Text = "AL"
        '
        'OuterSheathTTT
        '
        Me.OuterSheathTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OuterSheathTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OuterSheathTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OuterSheathTTT.DisplayMember = "Text"
        Me.OuterSheathTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OuterSheathTTT.DropDownHeight = 100
        Me.OuterSheathTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OuterSheathTTT.DropDownWidth = 150
        Me.OuterSheathTTT.Enabled = False
        Me.OuterSheathTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.OuterSheathTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OuterSheathTTT.ForeColor = System.Drawing.Color.Blue
        Me.OuterSheathTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OuterSheathTTT, True)
        Me.OuterSheathTTT.IntegralHeight = False
        Me.OuterSheathTTT.ItemHeight = 17
        Me.OuterSheathTTT.Items.AddRange(New Object() {Me.ComboItem44, Me.ComboItem45})
        Me.OuterSheathTTT.Location = New System.Drawing.Point(620, 280)
        Me.OuterSheathTTT.Name = "OuterSheathTTT"
        Me.OuterSheathTTT.Size = New System.Drawing.Size(110, 23)
        Me.OuterSheathTTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.OuterSheathTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Outer Sheath", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("OuterSheathTTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.OuterSheathTTT.TabIndex = 412
        Me.OuterSheathTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OuterSheathTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OuterSheathTTT.WatermarkText = "Outer Sheath"
        '
        'ComboItem44
        '
        Me.ComboItem44.Text = "PVC ST-2"
        '
        'ComboItem45
        '
        Me.ComboItem45.Text = "XLPE"
        '
        'FillersCheckTTT
        '
        Me.FillersCheckTTT.AutoSize = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FillersCheckTTT, True)
        Me.FillersCheckTTT.Location = New System.Drawing.Point(600, 160)
        Me.FillersCheckTTT.Name = "FillersCheckTTT"
        Me.FillersCheckTTT.Size = New System.Drawing.Size(15, 14)
        Me.FillersCheckTTT.TabIndex = 650
        Me.FillersCheckTTT.UseVisualStyleBackColor = True
        '
        'ArmourCheckTTT
        '
        Me.ArmourCheckTTT.AutoSize = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ArmourCheckTTT, True)
        Me.ArmourCheckTTT.Location = New System.Drawing.Point(600, 220)
        Me.ArmourCheckTTT.Name = "ArmourCheckTTT"
        Me.ArmourCheckTTT.Size = New System.Drawing.Size(15, 14)
        Me.ArmourCheckTTT.TabIndex = 651
        Me.ArmourCheckTTT.UseVisualStyleBackColor = True
        '
        'OuterSheathCheckTTT
        '
        Me.OuterSheathCheckTTT.AutoSize = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OuterSheathCheckTTT, True)
        Me.OuterSheathCheckTTT.Location = New System.Drawing.Point(600, 280)
        Me.OuterSheathCheckTTT.Name = "OuterSheathCheckTTT"
        Me.OuterSheathCheckTTT.Size = New System.Drawing.Size(15, 14)
        Me.OuterSheathCheckTTT.TabIndex = 652
        Me.OuterSheathCheckTTT.UseVisualStyleBackColor = True
        '
        'StartingVoltageDropLimitT
        '
        Me.StartingVoltageDropLimitT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartingVoltageDropLimitT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.StartingVoltageDropLimitT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartingVoltageDropLimitT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StartingVoltageDropLimitT.DisplayFormat = "##0.###"
        Me.StartingVoltageDropLimitT.Enabled = False
        Me.StartingVoltageDropLimitT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingVoltageDropLimitT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.StartingVoltageDropLimitT, True)
        Me.StartingVoltageDropLimitT.Increment = 1.0R
        Me.StartingVoltageDropLimitT.Location = New System.Drawing.Point(120, 40)
        Me.StartingVoltageDropLimitT.MaxValue = 25.0R
        Me.StartingVoltageDropLimitT.MinValue = 1.0R
        Me.StartingVoltageDropLimitT.Name = "StartingVoltageDropLimitT"
        Me.StartingVoltageDropLimitT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.StartingVoltageDropLimitT, New DevComponents.DotNetBar.SuperTooltipInfo("Voltage Drop Limit During Motor Starting", "dradaRio", "Input Range: 1% To 25%", Nothing, Nothing, CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.StartingVoltageDropLimitT.TabIndex = 30
        Me.StartingVoltageDropLimitT.Value = 15.0R
        Me.StartingVoltageDropLimitT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.StartingVoltageDropLimitT.WatermarkText = "Starting Power Factor"
        '
        'InrushAmpT
        '
        Me.InrushAmpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InrushAmpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InrushAmpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InrushAmpT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InrushAmpT.DisplayFormat = "##0.###"
        Me.InrushAmpT.Enabled = False
        Me.InrushAmpT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InrushAmpT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.InrushAmpT, True)
        Me.InrushAmpT.Increment = 1.0R
        Me.InrushAmpT.Location = New System.Drawing.Point(320, 40)
        Me.InrushAmpT.MaxValue = 7.2R
        Me.InrushAmpT.MinValue = 1.0R
        Me.InrushAmpT.Name = "InrushAmpT"
        Me.InrushAmpT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InrushAmpT, New DevComponents.DotNetBar.SuperTooltipInfo("Inrush Current During Motor Starting", "dradaRio", resources.GetString("InrushAmpT.SuperTooltip"), Nothing, Nothing, CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.InrushAmpT.TabIndex = 31
        Me.InrushAmpT.Value = 6.0R
        Me.InrushAmpT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InrushAmpT.WatermarkText = "Starting Power Factor"
        '
        'LoadFactorT
        '
        Me.LoadFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadFactorT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LoadFactorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LoadFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadFactorT.DisplayFormat = "##0.###"
        Me.LoadFactorT.Enabled = False
        Me.LoadFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LoadFactorT, True)
        Me.LoadFactorT.Increment = 1.0R
        Me.LoadFactorT.Location = New System.Drawing.Point(570, 40)
        Me.LoadFactorT.MaxValue = 1.0R
        Me.LoadFactorT.MinValue = 0.001R
        Me.LoadFactorT.Name = "LoadFactorT"
        Me.LoadFactorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LoadFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("% Load Factor Of Motor", "dradaRio", "Input Range: 0.001 To 1.0", Nothing, Nothing, CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LoadFactorT.TabIndex = 32
        Me.LoadFactorT.Value = 0.9R
        Me.LoadFactorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadFactorT.WatermarkText = "Starting Power Factor"
        '
        'StarterT
        '
        Me.StarterT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StarterT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StarterT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StarterT.DisplayMember = "Text"
        Me.StarterT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StarterT.DropDownHeight = 100
        Me.StarterT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StarterT.DropDownWidth = 150
        Me.StarterT.Enabled = False
        Me.StarterT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.StarterT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterT.ForeColor = System.Drawing.Color.Blue
        Me.StarterT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.StarterT, True)
        Me.StarterT.IntegralHeight = False
        Me.StarterT.ItemHeight = 17
        Me.StarterT.Items.AddRange(New Object() {Me.eDDOLT, Me.eDSDMT, Me.eDSDST, Me.eDSST, Me.eDVFDT})
        Me.StarterT.Location = New System.Drawing.Point(320, 10)
        Me.StarterT.Name = "StarterT"
        Me.StarterT.Size = New System.Drawing.Size(80, 23)
        Me.StarterT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.StarterT, New DevComponents.DotNetBar.SuperTooltipInfo("Starting Method Of Motor", "dradaRio", "Select From List", Nothing, Nothing, CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.StarterT.TabIndex = 28
        Me.StarterT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.StarterT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterT.WatermarkText = "Starter"
        '
        'eDDOLT
        '
        Me.eDDOLT.Text = "DOL"
        '
        'eDSDMT
        '
        Me.eDSDMT.Text = "STAR - DELTA (MOTOR SIDE)"
        '
        'eDSDST
        '
        Me.eDSDST.Text = "STAR - DELTA (SUPPLY SIDE)"
        '
        'eDSST
        '
        Me.eDSST.Text = "SOFT STARTER"
        '
        'eDVFDT
        '
        Me.eDVFDT.Text = "VFD"
        '
        'StartingPFT
        '
        Me.StartingPFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartingPFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.StartingPFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StartingPFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StartingPFT.DisplayFormat = "##0.###"
        Me.StartingPFT.Enabled = False
        Me.StartingPFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartingPFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.StartingPFT, True)
        Me.StartingPFT.Increment = 1.0R
        Me.StartingPFT.Location = New System.Drawing.Point(570, 10)
        Me.StartingPFT.MaxValue = 0.5R
        Me.StartingPFT.MinValue = 0.001R
    End Sub

End Class
