Partial Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDShortCircuitCalculationF))
        Me.SourceSCkATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SourceSCkATT, True)
        Me.SourceSCkATT.Increment = 0.0001R
        Me.SourceSCkATT.Location = New System.Drawing.Point(175, 108)
        Me.SourceSCkATT.MaxValue = 1000.0R
        Me.SourceSCkATT.MinValue = 0.0001R
        Me.SourceSCkATT.Name = "SourceSCkATT"
        Me.SourceSCkATT.Size = New System.Drawing.Size(93, 23)
        eDSuperTooltip.SetSuperTooltip(Me.SourceSCkATT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("SourceSCkATT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SourceSCkATT.TabIndex = 394
        Me.SourceSCkATT.Value = 1.0R
        Me.SourceSCkATT.WatermarkText = "Base MVA"
        '
        'SourceSCMVATT
        '
        Me.SourceSCMVATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SourceSCMVATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SourceSCMVATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SourceSCMVATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SourceSCMVATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SourceSCMVATT.DisplayFormat = "#######0.#####"
        Me.SourceSCMVATT.Enabled = False
        Me.SourceSCMVATT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceSCMVATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SourceSCMVATT, True)
        Me.SourceSCMVATT.Increment = 0.0001R
        Me.SourceSCMVATT.Location = New System.Drawing.Point(175, 75)
        Me.SourceSCMVATT.MaxValue = 100000.0R
        Me.SourceSCMVATT.MinValue = 0.0001R
        Me.SourceSCMVATT.Name = "SourceSCMVATT"
        Me.SourceSCMVATT.Size = New System.Drawing.Size(93, 23)
        eDSuperTooltip.SetSuperTooltip(Me.SourceSCMVATT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("SourceSCMVATT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SourceSCMVATT.TabIndex = 392
        Me.SourceSCMVATT.Value = 1.0R
        Me.SourceSCMVATT.WatermarkText = "Base MVA"
        '
        'SourceRatedVoltageT
        '
        Me.SourceRatedVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SourceRatedVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SourceRatedVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SourceRatedVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SourceRatedVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SourceRatedVoltageT.DisplayFormat = "####0.####"
        Me.SourceRatedVoltageT.Enabled = False
        Me.SourceRatedVoltageT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceRatedVoltageT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SourceRatedVoltageT, True)
        Me.SourceRatedVoltageT.Increment = 1.0R
        Me.SourceRatedVoltageT.Location = New System.Drawing.Point(597, 43)
        Me.SourceRatedVoltageT.MaxValue = 1000.0R
        Me.SourceRatedVoltageT.MinValue = 0.01R
        Me.SourceRatedVoltageT.Name = "SourceRatedVoltageT"
        Me.SourceRatedVoltageT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SourceRatedVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Source Rated Voltage", "dradaRio", "Range : 0.01 To 1000 kV", Nothing, CType(ComponentResourceManager.GetObject("SourceRatedVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SourceRatedVoltageT.TabIndex = 393
        Me.SourceRatedVoltageT.Value = 11.0R
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle4
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(793, 473)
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
        'SourceDG
        '
        Me.SourceDG.AllowUserToAddRows = False
        Me.SourceDG.AllowUserToDeleteRows = False
        Me.SourceDG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SourceDG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.SourceDG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SourceDG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SSCSourceGT, Me.SSCSourceTypeGT, Me.SSCSourceVoltageGT, Me.SSCSourceSCLGT, Me.SSCSourceImpedanceGT, Me.SSCSourceQtyGT, Me.SSCReactorGT, Me.SSCImpedancePUGT, Me.SSCkAscGT, Me.SSCMVAscGT})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SourceDG.DefaultCellStyle = DataGridViewCellStyle7
        Me.SourceDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SourceDG.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.SourceDG.EnableHeadersVisualStyles = False
        Me.SourceDG.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        eDHighlighter.SetHighlightOnFocus(Me.SourceDG, True)
        Me.SourceDG.Location = New System.Drawing.Point(0, 183)
        Me.SourceDG.MultiSelect = False
        Me.SourceDG.Name = "SourceDG"
        Me.SourceDG.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SourceDG.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.SourceDG.RowHeadersWidth = 30
        Me.SourceDG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SourceDG.Size = New System.Drawing.Size(795, 317)
        Me.SourceDG.TabIndex = 4
        '
        'SSCSourceGT
        '
        Me.SSCSourceGT.HeaderText = "Source Name"
        Me.SSCSourceGT.MinimumWidth = 22
        Me.SSCSourceGT.Name = "SSCSourceGT"
        Me.SSCSourceGT.ReadOnly = True
        Me.SSCSourceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'SSCSourceTypeGT
        '
        Me.SSCSourceTypeGT.HeaderText = "Source Type"
        Me.SSCSourceTypeGT.MinimumWidth = 22
        Me.SSCSourceTypeGT.Name = "SSCSourceTypeGT"
        Me.SSCSourceTypeGT.ReadOnly = True
        Me.SSCSourceTypeGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'SSCSourceVoltageGT
        '
        Me.SSCSourceVoltageGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.SSCSourceVoltageGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle8.Format = "#####0.###"
        Me.SSCSourceVoltageGT.DefaultCellStyle = DataGridViewCellStyle8
        Me.SSCSourceVoltageGT.DisplayFormat = "#####0.###"
        Me.SSCSourceVoltageGT.HeaderText = "Source Voltage (kV)"
        Me.SSCSourceVoltageGT.Increment = 1.0R
        Me.SSCSourceVoltageGT.MinimumWidth = 22
        Me.SSCSourceVoltageGT.Name = "SSCSourceVoltageGT"
        Me.SSCSourceVoltageGT.ReadOnly = True
        Me.SSCSourceVoltageGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SSCSourceVoltageGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'SSCSourceSCLGT
        '
        Me.SSCSourceSCLGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.SSCSourceSCLGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SSCSourceSCLGT.DisplayFormat = "#####0.###"
        Me.SSCSourceSCLGT.HeaderText = "S. C. Level (MVA)"
        Me.SSCSourceSCLGT.Increment = 1.0R
        Me.SSCSourceSCLGT.MinimumWidth = 22
        Me.SSCSourceSCLGT.Name = "SSCSourceSCLGT"
        Me.SSCSourceSCLGT.ReadOnly = True
        Me.SSCSourceSCLGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SSCSourceSCLGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'SSCSourceImpedanceGT
        '
        Me.SSCSourceImpedanceGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.SSCSourceImpedanceGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SSCSourceImpedanceGT.DisplayFormat = "#####0.####"
        Me.SSCSourceImpedanceGT.HeaderText = "Impedance"
        Me.SSCSourceImpedanceGT.Increment = 1.0R
        Me.SSCSourceImpedanceGT.MinimumWidth = 22
        Me.SSCSourceImpedanceGT.Name = "SSCSourceImpedanceGT"
        Me.SSCSourceImpedanceGT.ReadOnly = True
        Me.SSCSourceImpedanceGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SSCSourceImpedanceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'SSCSourceQtyGT
        '
        Me.SSCSourceQtyGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.SSCSourceQtyGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SSCSourceQtyGT.DisplayFormat = "#0"
        Me.SSCSourceQtyGT.HeaderText = "No. Of Source"
        Me.SSCSourceQtyGT.Increment = 1.0R
        Me.SSCSourceQtyGT.MinimumWidth = 22
        Me.SSCSourceQtyGT.Name = "SSCSourceQtyGT"
        Me.SSCSourceQtyGT.ReadOnly = True
        Me.SSCSourceQtyGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SSCSourceQtyGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'SSCReactorGT
        '
        Me.SSCReactorGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.SSCReactorGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SSCReactorGT.DisplayFormat = "#####0.###"
        Me.SSCReactorGT.HeaderText = "Reactor(%)"
        Me.SSCReactorGT.Increment = 1.0R
        Me.SSCReactorGT.MinimumWidth = 22
        Me.SSCReactorGT.Name = "SSCReactorGT"
        Me.SSCReactorGT.ReadOnly = True
        Me.SSCReactorGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SSCReactorGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'SSCImpedancePUGT
        '
        Me.SSCImpedancePUGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.SSCImpedancePUGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SSCImpedancePUGT.DisplayFormat = "#####0.####"
        Me.SSCImpedancePUGT.HeaderText = "Reactance (PU)"
        Me.SSCImpedancePUGT.Increment = 1.0R
        Me.SSCImpedancePUGT.MinimumWidth = 22
        Me.SSCImpedancePUGT.Name = "SSCImpedancePUGT"
        Me.SSCImpedancePUGT.ReadOnly = True
        Me.SSCImpedancePUGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SSCImpedancePUGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'SSCkAscGT
        '
        Me.SSCkAscGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.SSCkAscGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SSCkAscGT.DisplayFormat = "#####0.###"
        Me.SSCkAscGT.HeaderText = "kAsc"
        Me.SSCkAscGT.Increment = 1.0R
        Me.SSCkAscGT.Name = "SSCkAscGT"
        Me.SSCkAscGT.ReadOnly = True
        Me.SSCkAscGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'SSCMVAscGT
        '
        Me.SSCMVAscGT.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.SSCMVAscGT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SSCMVAscGT.DisplayFormat = "#####0.###"
        Me.SSCMVAscGT.HeaderText = "MVAsc"
        Me.SSCMVAscGT.Increment = 1.0R
        Me.SSCMVAscGT.Name = "SSCMVAscGT"
        Me.SSCMVAscGT.ReadOnly = True
        Me.SSCMVAscGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'SubTrReactanceTT
        '
        Me.SubTrReactanceTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SubTrReactanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SubTrReactanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SubTrReactanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SubTrReactanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SubTrReactanceTT.DisplayFormat = "###0.###"
        Me.SubTrReactanceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubTrReactanceTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SubTrReactanceTT, True)
        Me.SubTrReactanceTT.Increment = 1.0R
        Me.SubTrReactanceTT.Location = New System.Drawing.Point(390, 75)
        Me.SubTrReactanceTT.MaxValue = 100.0R
        Me.SubTrReactanceTT.MinValue = 0.001R
        Me.SubTrReactanceTT.Name = "SubTrReactanceTT"
        Me.SubTrReactanceTT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SubTrReactanceTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("SubTrReactanceTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SubTrReactanceTT.TabIndex = 637
        Me.SubTrReactanceTT.Value = 10.0R
        Me.SubTrReactanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SubTrReactanceTT.WatermarkText = "PEC Network (Non-Burial) Resistance"
        '
        'RatingTT
        '
        Me.RatingTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RatingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RatingTT.DisplayFormat = "###0.####"
        Me.RatingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RatingTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RatingTT, True)
        Me.RatingTT.Increment = 1.0R
        Me.RatingTT.Location = New System.Drawing.Point(117, 75)
        Me.RatingTT.MaxValue = 1000.0R
        Me.RatingTT.MinValue = 0.001R
        Me.RatingTT.Name = "RatingTT"
        Me.RatingTT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.RatingTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("RatingTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.RatingTT.TabIndex = 636
        Me.RatingTT.Value = 1.0R
        Me.RatingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RatingTT.WatermarkText = "PEC Network (Non-Burial) Resistance"
        '
        'SeriesReactorTT
        '
        Me.SeriesReactorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SeriesReactorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SeriesReactorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SeriesReactorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SeriesReactorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SeriesReactorTT.DisplayFormat = "###0.###"
        Me.SeriesReactorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesReactorTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SeriesReactorTT, True)
        Me.SeriesReactorTT.Increment = 1.0R
        Me.SeriesReactorTT.Location = New System.Drawing.Point(666, 43)
        Me.SeriesReactorTT.LockUpdateChecked = False
        Me.SeriesReactorTT.MaxValue = 100.0R
        Me.SeriesReactorTT.MinValue = 0.0R
        Me.SeriesReactorTT.Name = "SeriesReactorTT"
        Me.SeriesReactorTT.ShowCheckBox = True
        Me.SeriesReactorTT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SeriesReactorTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("SeriesReactorTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SeriesReactorTT.TabIndex = 635
        Me.SeriesReactorTT.Value = 10.0R
        Me.SeriesReactorTT.WatermarkColor = System.Drawing.Color.DarkGray
        '
        'SCLevelTT
        '
        Me.SCLevelTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCLevelTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCLevelTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCLevelTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCLevelTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCLevelTT.DisplayFormat = "####0.####"
        Me.SCLevelTT.Enabled = False
        Me.SCLevelTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCLevelTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SCLevelTT, True)
        Me.SCLevelTT.Increment = 1.0R
        Me.SCLevelTT.Location = New System.Drawing.Point(117, 43)
        Me.SCLevelTT.MaxValue = 99999.0R
        Me.SCLevelTT.MinValue = 0.001R
        Me.SCLevelTT.Name = "SCLevelTT"
        Me.SCLevelTT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SCLevelTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("SCLevelTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.SCLevelTT.TabIndex = 634
        Me.SCLevelTT.Value = 350.0R
        Me.SCLevelTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SCLevelTT.WatermarkText = "PEC Network (Non-Burial) Resistance"
        '
        'OpVoltageTT
        '
        Me.OpVoltageTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OpVoltageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OpVoltageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OpVoltageTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpVoltageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OpVoltageTT.DisplayFormat = "##0.####"
        Me.OpVoltageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpVoltageTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.OpVoltageTT, True)
        Me.OpVoltageTT.Increment = 1.0R
        Me.OpVoltageTT.Location = New System.Drawing.Point(666, 11)
        Me.OpVoltageTT.MaxValue = 1000.0R
        Me.OpVoltageTT.MinValue = 0.001R
        Me.OpVoltageTT.Name = "OpVoltageTT"
        Me.OpVoltageTT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.OpVoltageTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("OpVoltageTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.OpVoltageTT.TabIndex = 633
        Me.OpVoltageTT.Value = 11.0R
        Me.OpVoltageTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OpVoltageTT.WatermarkText = "PEC Network (Non-Burial) Resistance"
        '
        'SourceTypeTT
        '
        Me.SourceTypeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SourceTypeTT.DisplayMember = "Text"
        Me.SourceTypeTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SourceTypeTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceTypeTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceTypeTT.ForeColor = System.Drawing.Color.Blue
        Me.SourceTypeTT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.SourceTypeTT, True)
        Me.SourceTypeTT.ItemHeight = 18
        Me.SourceTypeTT.Items.AddRange(New Object() {Me.GridCBT, Me.CaptiveCBT})
        Me.SourceTypeTT.Location = New System.Drawing.Point(390, 11)
        Me.SourceTypeTT.Name = "SourceTypeTT"
        Me.SourceTypeTT.Size = New System.Drawing.Size(93, 24)
        Me.SourceTypeTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SourceTypeTT.TabIndex = 632
        Me.SourceTypeTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SourceTypeTT.WatermarkText = "Source Type"
        '
        'GridCBT
        '
        Me.GridCBT.Text = "Grid"
        '
        'CaptiveCBT
        '
        Me.CaptiveCBT.Text = "Captive"
        '
        'SourceNameTT
        '
        '
        '
        '
        Me.SourceNameTT.Border.Class = "TextBoxBorder"
        Me.SourceNameTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SourceNameTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SourceNameTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceNameTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SourceNameTT, True)
        Me.SourceNameTT.Location = New System.Drawing.Point(117, 11)
        Me.SourceNameTT.Name = "SourceNameTT"
        Me.SourceNameTT.PreventEnterBeep = True
        Me.SourceNameTT.Size = New System.Drawing.Size(93, 23)
        Me.SourceNameTT.TabIndex = 631
        Me.SourceNameTT.Text = "Source1"
        Me.SourceNameTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SourceNameTT.WatermarkText = "Equipment ID"
        '
        'NoOfSourceTT
        '
        Me.NoOfSourceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfSourceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfSourceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfSourceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfSourceTT.DisplayFormat = "#0"
        Me.NoOfSourceTT.Enabled = False
        Me.NoOfSourceTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfSourceTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.NoOfSourceTT, True)
        Me.NoOfSourceTT.Increment = 1.0R
        Me.NoOfSourceTT.Location = New System.Drawing.Point(666, 75)
        Me.NoOfSourceTT.MaxValue = 99.0R
        Me.NoOfSourceTT.MinValue = 1.0R
        Me.NoOfSourceTT.Name = "NoOfSourceTT"
        Me.NoOfSourceTT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.NoOfSourceTT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("NoOfSourceTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.NoOfSourceTT.TabIndex = 638
        Me.NoOfSourceTT.Value = 1.0R
        Me.NoOfSourceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoOfSourceTT.WatermarkText = "PEC Network (Non-Burial) OverAll Resistance"
        '
        'TotalSourceSCMVATT
        '
        Me.TotalSourceSCMVATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalSourceSCMVATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalSourceSCMVATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalSourceSCMVATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalSourceSCMVATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalSourceSCMVATT.DisplayFormat = "###0.####"
        Me.TotalSourceSCMVATT.Enabled = False
        Me.TotalSourceSCMVATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalSourceSCMVATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TotalSourceSCMVATT, True)
        Me.TotalSourceSCMVATT.Increment = 1.0R
        Me.TotalSourceSCMVATT.Location = New System.Drawing.Point(297, 118)
        Me.TotalSourceSCMVATT.MaxValue = 100000.0R
        Me.TotalSourceSCMVATT.MinValue = 0.001R
        Me.TotalSourceSCMVATT.Name = "TotalSourceSCMVATT"
        Me.TotalSourceSCMVATT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TotalSourceSCMVATT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("TotalSourceSCMVATT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.TotalSourceSCMVATT.TabIndex = 639
        Me.TotalSourceSCMVATT.Value = 1.0R
        Me.TotalSourceSCMVATT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalSourceSCMVATT.WatermarkText = "PEC Network (Non-Burial) Resistance"
        '
        'TotalSourceSCkATT
        '
        Me.TotalSourceSCkATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalSourceSCkATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalSourceSCkATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalSourceSCkATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalSourceSCkATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalSourceSCkATT.DisplayFormat = "###0.####"
        Me.TotalSourceSCkATT.Enabled = False
        Me.TotalSourceSCkATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalSourceSCkATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TotalSourceSCkATT, True)
        Me.TotalSourceSCkATT.Increment = 1.0R
        Me.TotalSourceSCkATT.Location = New System.Drawing.Point(530, 118)
        Me.TotalSourceSCkATT.MaxValue = 1000.0R
        Me.TotalSourceSCkATT.MinValue = 0.001R
        Me.TotalSourceSCkATT.Name = "TotalSourceSCkATT"
        Me.TotalSourceSCkATT.Size = New System.Drawing.Size(93, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TotalSourceSCkATT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(ComponentResourceManager.GetObject("TotalSourceSCkATT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.TotalSourceSCkATT.TabIndex = 640
        Me.TotalSourceSCkATT.Value = 1.0R
        Me.TotalSourceSCkATT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalSourceSCkATT.WatermarkText = "PEC Network (Non-Burial) Resistance"
        '
        'PCRatedVoltageT
        '
        '
        '
        '
        Me.PCRatedVoltageT.Border.Class = "TextBoxBorder"
        Me.PCRatedVoltageT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCRatedVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCRatedVoltageT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCRatedVoltageT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PCRatedVoltageT, True)
        Me.PCRatedVoltageT.Location = New System.Drawing.Point(120, 100)
        Me.PCRatedVoltageT.Name = "PCRatedVoltageT"
        Me.PCRatedVoltageT.PreventEnterBeep = True
        Me.PCRatedVoltageT.Size = New System.Drawing.Size(90, 23)
        eDSuperTooltip.SetSuperTooltip(Me.PCRatedVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Rated Voltage", "dradaRio", "Select an Equipment whose Rated Voltage shall be more than Nominal System Volt" &
                    "age", Nothing, CType(ComponentResourceManager.GetObject("PCRatedVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PCRatedVoltageT.TabIndex = 401
        Me.PCRatedVoltageT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PCRatedVoltageT.WatermarkText = "Rated Voltage"
        '
        'PCRatingT
        '
        '
        '
        '
        Me.PCRatingT.Border.Class = "TextBoxBorder"
        Me.PCRatingT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCRatingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCRatingT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCRatingT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PCRatingT, True)
        Me.PCRatingT.Location = New System.Drawing.Point(120, 180)
        Me.PCRatingT.Name = "PCRatingT"
        Me.PCRatingT.PreventEnterBeep = True
        Me.PCRatingT.Size = New System.Drawing.Size(90, 23)
        eDSuperTooltip.SetSuperTooltip(Me.PCRatingT, New DevComponents.DotNetBar.SuperTooltipInfo("Rated Voltage", "dradaRio", "Select an Equipment whose Rated Voltage shall be more than Nominal System Volt" &
                    "age", Nothing, CType(ComponentResourceManager.GetObject("PCRatingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PCRatingT.TabIndex = 404
        Me.PCRatingT.Text = "16 sqmm"
        Me.PCRatingT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PCRatingT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PCRatingT.WatermarkText = "Rating"
        '
        'SourceGridG
        '
        Me.SourceGridG.AllowButtonSpecToolTips = True
        Me.SourceGridG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddElementBS, Me.ChangeElementBS, Me.DeleteElementBS})
        Me.SourceGridG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.SourceGridG.HeaderVisibleSecondary = False
        Me.SourceGridG.Location = New System.Drawing.Point(12, 129)
        Me.SourceGridG.Name = "SourceGridG"
        '
        'SourceGridG.Panel
        '
        Me.SourceGridG.Panel.Controls.Add(Me.eDSLDTree)
        Me.SourceGridG.Size = New System.Drawing.Size(795, 380)
        Me.SourceGridG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SourceGridG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SourceGridG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SourceGridG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SourceGridG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SourceGridG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceGridG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SourceGridG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SourceGridG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceGridG.TabIndex = 590
        Me.SourceGridG.Tag = ""
        Me.SourceGridG.ValuesPrimary.Heading = "Feeder Data"
        Me.SourceGridG.ValuesPrimary.Image = Nothing
        Me.SourceGridG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'AddElementBS
        '
        Me.AddElementBS.ContextMenuStrip = Me.eDKCMAddElement
        Me.AddElementBS.Image = CType(ComponentResourceManager.GetObject("AddElementBS.Image"), System.Drawing.Image)
        Me.AddElementBS.Text = "Add"
        Me.AddElementBS.ToolTipBody = "Add Source Data"
        Me.AddElementBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.AddElementBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.AddElementBS.ToolTipTitle = "dradaRio"
        Me.AddElementBS.UniqueName = "5788797B67DD420A65AF6406B821D7F2"
        '
        'eDKCMAddElement
        '
        Me.eDKCMAddElement.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDKCMAddElement.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LVCableToolStripMenuItem, Me.MVCableToolStripMenuItem, Me.TransformerToolStripMenuItem, Me.BusbarToolStripMenuItem, Me.OverheadConductorToolStripMenuItem, Me.EHVCableToolStripMenuItem1})
        Me.eDKCMAddElement.Name = "eDOpenContextMenuStrip"
        Me.eDKCMAddElement.Size = New System.Drawing.Size(189, 136)
        '
        'LVCableToolStripMenuItem
        '
        Me.LVCableToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVCableToolStripMenuItem.Image = CType(ComponentResourceManager.GetObject("LVCableToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LVCableToolStripMenuItem.Name = "LVCableToolStripMenuItem"
        Me.LVCableToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.LVCableToolStripMenuItem.Text = "LV Cable"
        '
        'MVCableToolStripMenuItem
        '
        Me.MVCableToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MVCableToolStripMenuItem.Image = CType(ComponentResourceManager.GetObject("MVCableToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MVCableToolStripMenuItem.Name = "MVCableToolStripMenuItem"
        Me.MVCableToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.MVCableToolStripMenuItem.Text = "MV Cable"
        '
        'TransformerToolStripMenuItem
        '
        Me.TransformerToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransformerToolStripMenuItem.Image = CType(ComponentResourceManager.GetObject("TransformerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TransformerToolStripMenuItem.Name = "TransformerToolStripMenuItem"
        Me.TransformerToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.TransformerToolStripMenuItem.Text = "Transformer"
        '
        'BusbarToolStripMenuItem
        '
        Me.BusbarToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarToolStripMenuItem.Image = CType(ComponentResourceManager.GetObject("BusbarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BusbarToolStripMenuItem.Name = "BusbarToolStripMenuItem"
        Me.BusbarToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.BusbarToolStripMenuItem.Text = "Busbar"
        '
        'OverheadConductorToolStripMenuItem
        '
        Me.OverheadConductorToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverheadConductorToolStripMenuItem.Image = CType(ComponentResourceManager.GetObject("OverheadConductorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OverheadConductorToolStripMenuItem.Name = "OverheadConductorToolStripMenuItem"
        Me.OverheadConductorToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.OverheadConductorToolStripMenuItem.Text = "Overhead Conductor"
        '
        'EHVCableToolStripMenuItem1
        '
        Me.EHVCableToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EHVCableToolStripMenuItem1.Image = CType(ComponentResourceManager.GetObject("EHVCableToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EHVCableToolStripMenuItem1.Name = "EHVCableToolStripMenuItem1"
        Me.EHVCableToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.EHVCableToolStripMenuItem1.Text = "EHV Cable"
        '
        'ChangeElementBS
        '
        Me.ChangeElementBS.ContextMenuStrip = Me.eDKCMAddChangeDeleteElement
        Me.ChangeElementBS.Image = CType(ComponentResourceManager.GetObject("ChangeElementBS.Image"), System.Drawing.Image)
        Me.ChangeElementBS.Text = "Change"
        Me.ChangeElementBS.ToolTipBody = "Chnage Source Data"
        Me.ChangeElementBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ChangeElementBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ChangeElementBS.ToolTipTitle = "dradaRio"
        Me.ChangeElementBS.UniqueName = "861BDBB70C7349A54A9B597E55064AEE"
        '
        'eDKCMAddChangeDeleteElement
        '
        Me.eDKCMAddChangeDeleteElement.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDKCMAddChangeDeleteElement.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDKAddElement, Me.eDS1, Me.eDKChangeElement, Me.eDS2, Me.eDKDeleteElement})
        Me.eDKCMAddChangeDeleteElement.Name = "eDOpenContextMenuStrip"
        Me.eDKCMAddChangeDeleteElement.Size = New System.Drawing.Size(165, 82)
        '
        'eDKAddElement
        '
        Me.eDKAddElement.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDKAddLVCable, Me.eDKAddMVCable, Me.eDKAddTR, Me.eDKAddBusbar, Me.eDKAddOHC, Me.EHVCableToolStripMenuItem})
        Me.eDKAddElement.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKAddElement.Image = CType(ComponentResourceManager.GetObject("eDKAddElement.Image"), System.Drawing.Image)
        Me.eDKAddElement.Name = "eDKAddElement"
        Me.eDKAddElement.Size = New System.Drawing.Size(164, 22)
        Me.eDKAddElement.Text = "Add Element"
        '
        'eDKAddLVCable
        '
        Me.eDKAddLVCable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKAddLVCable.Image = CType(ComponentResourceManager.GetObject("eDKAddLVCable.Image"), System.Drawing.Image)
        Me.eDKAddLVCable.Name = "eDKAddLVCable"
        Me.eDKAddLVCable.Size = New System.Drawing.Size(188, 22)
        Me.eDKAddLVCable.Text = "LV Cable"
        '
        'eDKAddMVCable
        '
        Me.eDKAddMVCable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKAddMVCable.Image = CType(ComponentResourceManager.GetObject("eDKAddMVCable.Image"), System.Drawing.Image)
        Me.eDKAddMVCable.Name = "eDKAddMVCable"
        Me.eDKAddMVCable.Size = New System.Drawing.Size(188, 22)
        Me.eDKAddMVCable.Text = "MV Cable"
        '
        'eDKAddTR
        '
        Me.eDKAddTR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKAddTR.Image = CType(ComponentResourceManager.GetObject("eDKAddTR.Image"), System.Drawing.Image)
        Me.eDKAddTR.Name = "eDKAddTR"
        Me.eDKAddTR.Size = New System.Drawing.Size(188, 22)
        Me.eDKAddTR.Text = "Transformer"
        '
        'eDKAddBusbar
        '
        Me.eDKAddBusbar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
