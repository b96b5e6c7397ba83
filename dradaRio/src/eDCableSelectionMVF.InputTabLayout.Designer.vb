Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionMVF))

        Me.StarterT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.StarterT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterT.ForeColor = System.Drawing.Color.Blue
        Me.StarterT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.StarterT, True)
        Me.StarterT.IntegralHeight = False
        Me.StarterT.ItemHeight = 17
        Me.StarterT.Items.AddRange(New Object() {eDDOLT, eDVFDT, eDSST})
        Me.StarterT.Location = New System.Drawing.Point(320, 10)
        Me.StarterT.Name = "StarterT"
        Me.StarterT.Size = New System.Drawing.Size(80, 23)
        Me.StarterT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.StarterT, New DevComponents.DotNetBar.SuperTooltipInfo("Starting Method Of Motor", "dradaRio", "Select From List", Nothing, Nothing, CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.StarterT.TabIndex = 30
        Me.StarterT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.StarterT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterT.WatermarkText = "Starter"
        '
        'eDDOLT
        '
        Me.eDDOLT.Text = "DOL"
        '
        'eDVFDT
        '
        Me.eDVFDT.Text = "VFD"
        '
        'eDSST
        '
        Me.eDSST.Text = "SOFT STARTER"
        '
        'SwitchGearDFT
        '
        Me.SwitchGearDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchGearDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SwitchGearDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SwitchGearDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SwitchGearDFT.DisplayFormat = "##0.###"
        Me.SwitchGearDFT.Enabled = False
        Me.SwitchGearDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearDFT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.SwitchGearDFT, True)
        Me.SwitchGearDFT.Increment = 1.0R
        Me.SwitchGearDFT.Location = New System.Drawing.Point(130, 40)
        Me.SwitchGearDFT.MaxValue = 1.0R
        Me.SwitchGearDFT.MinValue = 0.001R
        Me.SwitchGearDFT.Name = "SwitchGearDFT"
        Me.SwitchGearDFT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.SwitchGearDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Switchgear Derating Factor", "dradaRio", "Refer Manufacturer's Temperature Deration Chart" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Input Range: 0.5 To 1.0", Nothing, Nothing, CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SwitchGearDFT.TabIndex = 456
        Me.SwitchGearDFT.Value = 0.8R
        Me.SwitchGearDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SwitchGearDFT.WatermarkText = "Derated Factor"
        '
        'SwitchGearT
        '
        Me.SwitchGearT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SwitchGearT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SwitchGearT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SwitchGearT.DisplayMember = "Text"
        Me.SwitchGearT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SwitchGearT.DropDownHeight = 100
        Me.SwitchGearT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SwitchGearT.DropDownWidth = 150
        Me.SwitchGearT.Enabled = False
        Me.SwitchGearT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.SwitchGearT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearT.ForeColor = System.Drawing.Color.Blue
        Me.SwitchGearT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.SwitchGearT, True)
        Me.SwitchGearT.IntegralHeight = False
        Me.SwitchGearT.ItemHeight = 17
        Me.SwitchGearT.Location = New System.Drawing.Point(130, 10)
        Me.SwitchGearT.Name = "SwitchGearT"
        Me.SwitchGearT.Size = New System.Drawing.Size(80, 23)
        Me.SwitchGearT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.SwitchGearT, New DevComponents.DotNetBar.SuperTooltipInfo("Protecting Switchgear On Input Of Cable", "dradaRio", "Select Type Of Switchgear From List", Nothing, CType(resources.GetObject("SwitchGearT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SwitchGearT.TabIndex = 455
        Me.SwitchGearT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SwitchGearT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchGearT.WatermarkText = "SwitchGear"
        '
        'MaximumCableSizeT
        '
        Me.MaximumCableSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaximumCableSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaximumCableSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaximumCableSizeT.DisplayMember = "Text"
        Me.MaximumCableSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MaximumCableSizeT.DropDownHeight = 100
        Me.MaximumCableSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaximumCableSizeT.DropDownWidth = 150
        Me.MaximumCableSizeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.MaximumCableSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumCableSizeT.ForeColor = System.Drawing.Color.Blue
        Me.MaximumCableSizeT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.MaximumCableSizeT, True)
        Me.MaximumCableSizeT.IntegralHeight = False
        Me.MaximumCableSizeT.ItemHeight = 17
        Me.MaximumCableSizeT.Location = New System.Drawing.Point(230, 100)
        Me.MaximumCableSizeT.Name = "MaximumCableSizeT"
        Me.MaximumCableSizeT.Size = New System.Drawing.Size(80, 23)
        Me.MaximumCableSizeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.MaximumCableSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("Maximum Cable Size Permitted", "dradaRio", "Select Cable Size From List", Nothing, CType(resources.GetObject("MaximumCableSizeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MaximumCableSizeT.TabIndex = 453
        Me.MaximumCableSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MaximumCableSizeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumCableSizeT.WatermarkText = "Maximum Cable Size Permitted"
        '
        'MinimumCableSizeT
        '
        Me.MinimumCableSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MinimumCableSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MinimumCableSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinimumCableSizeT.DisplayMember = "Text"
        Me.MinimumCableSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MinimumCableSizeT.DropDownHeight = 100
        Me.MinimumCableSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MinimumCableSizeT.DropDownWidth = 150
        Me.MinimumCableSizeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.MinimumCableSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumCableSizeT.ForeColor = System.Drawing.Color.Blue
        Me.MinimumCableSizeT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.MinimumCableSizeT, True)
        Me.MinimumCableSizeT.IntegralHeight = False
        Me.MinimumCableSizeT.ItemHeight = 17
        Me.MinimumCableSizeT.Location = New System.Drawing.Point(230, 70)
        Me.MinimumCableSizeT.Name = "MinimumCableSizeT"
        Me.MinimumCableSizeT.Size = New System.Drawing.Size(80, 23)
        Me.MinimumCableSizeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.MinimumCableSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("Minimum Cable Size Permitted", "dradaRio", "Select Cable Size From List", Nothing, CType(resources.GetObject("MinimumCableSizeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MinimumCableSizeT.TabIndex = 452
        Me.MinimumCableSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MinimumCableSizeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumCableSizeT.WatermarkText = "Minimum Cable Size Permitted"
        '
        'MaxNoCablesPermittedT
        '
        Me.MaxNoCablesPermittedT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaxNoCablesPermittedT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaxNoCablesPermittedT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MaxNoCablesPermittedT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaxNoCablesPermittedT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaxNoCablesPermittedT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaxNoCablesPermittedT.DisplayFormat = "0.##"
        Me.MaxNoCablesPermittedT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.MaxNoCablesPermittedT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxNoCablesPermittedT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MaxNoCablesPermittedT, True)
        Me.MaxNoCablesPermittedT.Increment = 0.01R
        Me.MaxNoCablesPermittedT.Location = New System.Drawing.Point(230, 40)
        Me.MaxNoCablesPermittedT.MaxValue = 50.0R
        Me.MaxNoCablesPermittedT.MinValue = 1.0R
        Me.MaxNoCablesPermittedT.Name = "MaxNoCablesPermittedT"
        Me.MaxNoCablesPermittedT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MaxNoCablesPermittedT, New DevComponents.DotNetBar.SuperTooltipInfo("No. Of Cables", "dradaRio", "Max. quantity of Cables Permitted In The Calculation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range: 1 To 99", Nothing, CType(resources.GetObject("MaxNoCablesPermittedT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MaxNoCablesPermittedT.TabIndex = 451
        Me.MaxNoCablesPermittedT.Value = 10.0R
        Me.MaxNoCablesPermittedT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MaxNoCablesPermittedT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxNoCablesPermittedT.WatermarkText = "% 3rd Harmonic Current"
        '
        'ThirdHarmonicPT
        '
        Me.ThirdHarmonicPT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ThirdHarmonicPT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThirdHarmonicPT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ThirdHarmonicPT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ThirdHarmonicPT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ThirdHarmonicPT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ThirdHarmonicPT.DisplayFormat = "0.##"
        Me.ThirdHarmonicPT.Enabled = False
        Me.ThirdHarmonicPT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ThirdHarmonicPT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdHarmonicPT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.ThirdHarmonicPT, True)
        Me.ThirdHarmonicPT.Increment = 0.01R
        Me.ThirdHarmonicPT.Location = New System.Drawing.Point(200, 5)
        Me.ThirdHarmonicPT.MaxValue = 50.0R
        Me.ThirdHarmonicPT.MinValue = 0.01R
        Me.ThirdHarmonicPT.Name = "ThirdHarmonicPT"
        Me.ThirdHarmonicPT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.ThirdHarmonicPT, New DevComponents.DotNetBar.SuperTooltipInfo("3rd Harmonic Current (% of Fundamental Current)", "dradaRio", "Reference Details Below", Nothing, CType(resources.GetObject("ThirdHarmonicPT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ThirdHarmonicPT.TabIndex = 24
        Me.ThirdHarmonicPT.Value = 1.0R
        Me.ThirdHarmonicPT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ThirdHarmonicPT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdHarmonicPT.WatermarkText = "% 3rd Harmonic Current"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AllowUserToOrderColumns = True
        Me.SavedDataGridT.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DesignID, Me.FromLocation, Me.ToLocation, Me.LoadT, Me.SizeT, Me.RevisionNo, Me.RevisionDate, Me.ProjectName})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SavedDataGridT.RowHeadersWidth = 30
        Me.SavedDataGridT.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(738, 513)
        Me.SavedDataGridT.TabIndex = 1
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
        'ProjectName
        '
        Me.ProjectName.FillWeight = 62.07396!
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.Visible = False
        Me.ProjectName.Width = 5
        '
        'SupplierT
        '
        Me.SupplierT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SupplierT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SupplierT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SupplierT.DisplayMember = "Text"
        Me.SupplierT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SupplierT.DropDownHeight = 100
        Me.SupplierT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SupplierT.DropDownWidth = 150
        Me.SupplierT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.SupplierT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierT.ForeColor = System.Drawing.Color.Blue
        Me.SupplierT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.SupplierT, True)
        Me.SupplierT.IntegralHeight = False
        Me.SupplierT.ItemHeight = 17
        Me.SupplierT.Location = New System.Drawing.Point(230, 130)
        Me.SupplierT.Name = "SupplierT"
        Me.SupplierT.Size = New System.Drawing.Size(80, 23)
        Me.SupplierT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.SupplierT, New DevComponents.DotNetBar.SuperTooltipInfo("Maximum Cable Size Permitted", "dradaRio", "Select Cable Size From List", Nothing, CType(resources.GetObject("SupplierT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SupplierT.TabIndex = 454
        Me.SupplierT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SupplierT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierT.WatermarkText = "Maximum Cable Size Permitted"
        '
        'MinNoCablesPermittedT
        '
        Me.MinNoCablesPermittedT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MinNoCablesPermittedT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MinNoCablesPermittedT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MinNoCablesPermittedT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MinNoCablesPermittedT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MinNoCablesPermittedT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinNoCablesPermittedT.DisplayFormat = "0.##"
        Me.MinNoCablesPermittedT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.MinNoCablesPermittedT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinNoCablesPermittedT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.MinNoCablesPermittedT, True)
        Me.MinNoCablesPermittedT.Increment = 0.01R
        Me.MinNoCablesPermittedT.Location = New System.Drawing.Point(230, 10)
        Me.MinNoCablesPermittedT.MaxValue = 50.0R
        Me.MinNoCablesPermittedT.MinValue = 1.0R
        Me.MinNoCablesPermittedT.Name = "MinNoCablesPermittedT"
        Me.MinNoCablesPermittedT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.MinNoCablesPermittedT, New DevComponents.DotNetBar.SuperTooltipInfo("No. Of Cables", "dradaRio", "Max. quantity of Cables Permitted In The Calculation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range: 1 To 99", Nothing, CType(resources.GetObject("MinNoCablesPermittedT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MinNoCablesPermittedT.TabIndex = 450
        Me.MinNoCablesPermittedT.Value = 1.0R
        Me.MinNoCablesPermittedT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MinNoCablesPermittedT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinNoCablesPermittedT.WatermarkText = "% 3rd Harmonic Current"
        '
        'eDTabControl
        '
        eDTabControl.AllowPageReorder = False
        eDTabControl.Bar.BarMinimumHeight = 45
        eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {ResultB})
        eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        eDTabControl.Location = New System.Drawing.Point(0, 0)
        eDTabControl.Name = "eDTabControl"
        eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {InputTabT, ResultsTabT, SavedTabT, RetrieveTabT, ConfiTabT, T1TabT, T2TabT, T3TabT})
        eDTabControl.SelectedIndex = 0
        eDTabControl.Size = New System.Drawing.Size(809, 562)
        eDTabControl.TabIndex = 411
        eDTabControl.Text = "KryptonNavigator3"
        eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.eDCalculationOptionsHG)
        Me.InputTabT.Controls.Add(Me.eDHarmonicsLoadDetailsHG)
        Me.InputTabT.Controls.Add(Me.eDPDConfigurastonHG)
        Me.InputTabT.Controls.Add(Me.MotorisedLoadG)
        Me.InputTabT.Controls.Add(Me.DeratingFactorG)
        Me.InputTabT.Controls.Add(Me.ShortCircuitRatingG)
        Me.InputTabT.Controls.Add(Me.NominalVoltageDropG)
        Me.InputTabT.Controls.Add(Me.CurrentCarringCapacityG)
        Me.InputTabT.Controls.Add(Me.CableConfigurationG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(759, 560)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'eDCalculationOptionsHG
        '
        Me.eDCalculationOptionsHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDCalculationOptionsHG.HeaderVisibleSecondary = False
        Me.eDCalculationOptionsHG.Location = New System.Drawing.Point(510, 530)
        Me.eDCalculationOptionsHG.Name = "eDCalculationOptionsHG"
        Me.eDCalculationOptionsHG.Size = New System.Drawing.Size(240, 22)
        Me.eDCalculationOptionsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculationOptionsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculationOptionsHG.TabIndex = 474
        Me.eDCalculationOptionsHG.Tag = ""
        Me.eDCalculationOptionsHG.ValuesPrimary.Heading = "Calculation Options"
        Me.eDCalculationOptionsHG.ValuesPrimary.Image = CType(resources.GetObject("eDCalculationOptionsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDCalculationOptionsHG.ValuesSecondary.Heading = ""
        '
        'eDHarmonicsLoadDetailsHG
        '
        Me.eDHarmonicsLoadDetailsHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDHarmonicsLoadDetailsHG.HeaderVisibleSecondary = False
        Me.eDHarmonicsLoadDetailsHG.Location = New System.Drawing.Point(260, 530)
        Me.eDHarmonicsLoadDetailsHG.Name = "eDHarmonicsLoadDetailsHG"
        Me.eDHarmonicsLoadDetailsHG.Size = New System.Drawing.Size(240, 22)
        Me.eDHarmonicsLoadDetailsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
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
        Me.eDHarmonicsLoadDetailsHG.TabIndex = 473
        Me.eDHarmonicsLoadDetailsHG.Tag = ""
        Me.eDHarmonicsLoadDetailsHG.ValuesPrimary.Heading = "Harmonics Load Details"
        Me.eDHarmonicsLoadDetailsHG.ValuesPrimary.Image = CType(resources.GetObject("eDHarmonicsLoadDetailsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDHarmonicsLoadDetailsHG.ValuesSecondary.Heading = ""
        '
        'eDPDConfigurastonHG
        '
        Me.eDPDConfigurastonHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDPDConfigurastonHG.HeaderVisibleSecondary = False
        Me.eDPDConfigurastonHG.Location = New System.Drawing.Point(10, 530)
        Me.eDPDConfigurastonHG.Name = "eDPDConfigurastonHG"
        Me.eDPDConfigurastonHG.Size = New System.Drawing.Size(240, 22)
        Me.eDPDConfigurastonHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPDConfigurastonHG.TabIndex = 472
        Me.eDPDConfigurastonHG.Tag = ""
        Me.eDPDConfigurastonHG.ValuesPrimary.Heading = "Protective Device Configuration"
        Me.eDPDConfigurastonHG.ValuesPrimary.Image = CType(resources.GetObject("eDPDConfigurastonHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDPDConfigurastonHG.ValuesSecondary.Heading = ""
        '
        'MotorisedLoadG
        '
        Me.MotorisedLoadG.AllowButtonSpecToolTips = True
        Me.MotorisedLoadG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.MotorisedCB})
        Me.MotorisedLoadG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.MotorisedLoadG.HeaderVisibleSecondary = False
        Me.MotorisedLoadG.Location = New System.Drawing.Point(10, 420)
        Me.MotorisedLoadG.Name = "MotorisedLoadG"
        '
        'MotorisedLoadG.Panel
        '
        Me.MotorisedLoadG.Panel.Controls.Add(Me.StarterT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.StartingVoltageDropLimitT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.InrushAmpT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.LoadFactorT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.StartingPFT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.MotorEfficiencyT)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.Label25)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel99)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel98)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel33)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel32)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel31)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel29)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel28)
        Me.MotorisedLoadG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.MotorisedLoadG.Size = New System.Drawing.Size(740, 100)
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.MotorisedLoadG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorisedLoadG.TabIndex = 471
        Me.MotorisedLoadG.Tag = ""
        Me.MotorisedLoadG.ValuesPrimary.Heading = "Motorised Load Calculation"
        Me.MotorisedLoadG.ValuesPrimary.Image = Nothing
        Me.MotorisedLoadG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'MotorisedCB
        '
        Me.MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.MotorisedCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.MotorisedCB.Image = CType(resources.GetObject("MotorisedCB.Image"), System.Drawing.Image)
        Me.MotorisedCB.ToolTipBody = "Select In Case Of Motorised Load"
        Me.MotorisedCB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.MotorisedCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.MotorisedCB.ToolTipTitle = "dradaRio"
        Me.MotorisedCB.UniqueName = "F81CEDE0000441FE788C7697FF2B2DA2"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(400, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 33)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 457
        Me.Label25.Values.Text = "x of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FL Current"
        '
        'KryptonLabel99
        '
        Me.KryptonLabel99.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel99.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel99.Location = New System.Drawing.Point(200, 40)
        Me.KryptonLabel99.Name = "KryptonLabel99"
        Me.KryptonLabel99.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel99.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel99.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel99.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel99.TabIndex = 456
        Me.KryptonLabel99.Values.Text = "%"
        '
        'KryptonLabel98
        '
        Me.KryptonLabel98.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel98.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel98.Location = New System.Drawing.Point(200, 10)
        Me.KryptonLabel98.Name = "KryptonLabel98"
        Me.KryptonLabel98.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel98.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel98.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel98.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel98.TabIndex = 455
        Me.KryptonLabel98.Values.Text = "%"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel33.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(98, 33)
        Me.KryptonLabel33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.TabIndex = 454
        Me.KryptonLabel33.Values.Text = "Starting Voltage " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drop Limit"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel32.Location = New System.Drawing.Point(220, 40)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.TabIndex = 452
        Me.KryptonLabel32.Values.Text = "Inrush Amp"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel31.Location = New System.Drawing.Point(480, 40)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.TabIndex = 450
        Me.KryptonLabel31.Values.Text = "Load Factor"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel29.Location = New System.Drawing.Point(480, 10)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(91, 33)
        Me.KryptonLabel29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.TabIndex = 448
        Me.KryptonLabel29.Values.Text = "Starting Power" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factor"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel28.Location = New System.Drawing.Point(220, 10)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(48, 18)
        Me.KryptonLabel28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.TabIndex = 256
        Me.KryptonLabel28.Values.Text = "Starter"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(97, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 254
        Me.KryptonLabel12.Values.Text = "Motor Efficiency"
        '
        'DeratingFactorG
        '
        Me.DeratingFactorG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.DeratingFactorG.HeaderVisibleSecondary = False
        Me.DeratingFactorG.Location = New System.Drawing.Point(10, 290)
        Me.DeratingFactorG.Name = "DeratingFactorG"
        '
        'DeratingFactorG.Panel
        '
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel18)
    End Sub
End Class
