Partial Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle160 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle163 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle161 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle164 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle165 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle162 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle166 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle168 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDEarthingNetworkCalculationF))
        '
        'PipeMaterialT
        '
        Me.PipeMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.PipeMaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PipeMaterialT, True)
        Me.PipeMaterialT.ItemHeight = 17
        Me.PipeMaterialT.Items.AddRange(New Object() {Me.ComboItem5, Me.ComboItem6})
        Me.PipeMaterialT.Location = New System.Drawing.Point(130, 10)
        Me.PipeMaterialT.Name = "PipeMaterialT"
        Me.PipeMaterialT.Size = New System.Drawing.Size(80, 23)
        Me.PipeMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PipeMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Pipe Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PipeMaterialT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PipeMaterialT.TabIndex = 18
        Me.PipeMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PipeMaterialT.WatermarkText = "Pipe Material"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "GI"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Cu"
        '
        'PipePerfortionT
        '
        '
        '
        '
        Me.PipePerfortionT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipePerfortionT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipePerfortionT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipePerfortionT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipePerfortionT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipePerfortionT.DisplayFormat = "#0.###"
        Me.PipePerfortionT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipePerfortionT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PipePerfortionT, True)
        Me.PipePerfortionT.Increment = 1.0R
        Me.PipePerfortionT.Location = New System.Drawing.Point(130, 70)
        Me.PipePerfortionT.MaxValue = 20.0R
        Me.PipePerfortionT.MinValue = 0.001R
        Me.PipePerfortionT.Name = "PipePerfortionT"
        Me.PipePerfortionT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PipePerfortionT, New DevComponents.DotNetBar.SuperTooltipInfo("Pipe %Perforation", "dradaRio", "Range: 0.001 To 10 %", Nothing, CType(resources.GetObject("PipePerfortionT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PipePerfortionT.TabIndex = 20
        Me.PipePerfortionT.Value = 5.0R
        Me.PipePerfortionT.WatermarkText = "Pipe %Perforation"
        '
        'PipeDiametersT
        '
        '
        '
        '
        Me.PipeDiametersT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeDiametersT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeDiametersT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeDiametersT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeDiametersT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeDiametersT.DisplayFormat = "###0.##"
        Me.PipeDiametersT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeDiametersT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PipeDiametersT, True)
        Me.PipeDiametersT.Increment = 1.0R
        Me.PipeDiametersT.Location = New System.Drawing.Point(530, 40)
        Me.PipeDiametersT.MaxValue = 120.0R
        Me.PipeDiametersT.MinValue = 10.0R
        Me.PipeDiametersT.Name = "PipeDiametersT"
        Me.PipeDiametersT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PipeDiametersT, New DevComponents.DotNetBar.SuperTooltipInfo("Diameter of PIPE", "dradaRio", "Range: 10 To 120 mm", Nothing, CType(resources.GetObject("PipeDiametersT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PipeDiametersT.TabIndex = 19
        Me.PipeDiametersT.Value = 40.0R
        Me.PipeDiametersT.WatermarkText = "Pipe Diameter"
        '
        'PipeLengthT
        '
        '
        '
        '
        Me.PipeLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeLengthT.DisplayFormat = "####0.##"
        Me.PipeLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PipeLengthT, True)
        Me.PipeLengthT.Increment = 1.0R
        Me.PipeLengthT.Location = New System.Drawing.Point(130, 40)
        Me.PipeLengthT.MaxValue = 20000.0R
        Me.PipeLengthT.MinValue = 1000.0R
        Me.PipeLengthT.Name = "PipeLengthT"
        Me.PipeLengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PipeLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length of PIPE", "dradaRio", "Range: 1000 To 20,000 mm", Nothing, CType(resources.GetObject("PipeLengthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PipeLengthT.TabIndex = 17
        Me.PipeLengthT.Value = 3000.0R
        Me.PipeLengthT.WatermarkText = "Pipe Length"
        '
        'RodLengthT
        '
        '
        '
        '
        Me.RodLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodLengthT.DisplayFormat = "####0.##"
        Me.RodLengthT.Enabled = False
        Me.RodLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RodLengthT, True)
        Me.RodLengthT.Increment = 1.0R
        Me.RodLengthT.Location = New System.Drawing.Point(130, 40)
        Me.RodLengthT.MaxValue = 20000.0R
        Me.RodLengthT.MinValue = 1000.0R
        Me.RodLengthT.Name = "RodLengthT"
        Me.RodLengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RodLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length of ROD", "dradaRio", "Range: 1000 To 20,000 mm", Nothing, CType(resources.GetObject("RodLengthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.RodLengthT.TabIndex = 23
        Me.RodLengthT.Value = 3000.0R
        Me.RodLengthT.WatermarkText = "Rod Length"
        '
        'RodMaterialT
        '
        Me.RodMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodMaterialT.DisplayMember = "Text"
        Me.RodMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RodMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RodMaterialT.Enabled = False
        Me.RodMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.RodMaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RodMaterialT, True)
        Me.RodMaterialT.ItemHeight = 17
        Me.RodMaterialT.Items.AddRange(New Object() {Me.ComboItem13, Me.ComboItem25})
        Me.RodMaterialT.Location = New System.Drawing.Point(130, 10)
        Me.RodMaterialT.Name = "RodMaterialT"
        Me.RodMaterialT.Size = New System.Drawing.Size(80, 23)
        Me.RodMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.RodMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Rod Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("RodMaterialT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.RodMaterialT.TabIndex = 24
        Me.RodMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RodMaterialT.WatermarkText = "Rod Material"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "GI"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "Cu"
        '
        'RodNoOfPitsT
        '
        '
        '
        '
        Me.RodNoOfPitsT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodNoOfPitsT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodNoOfPitsT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodNoOfPitsT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodNoOfPitsT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodNoOfPitsT.DisplayFormat = "####0.##"
        Me.RodNoOfPitsT.Enabled = False
        Me.RodNoOfPitsT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodNoOfPitsT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RodNoOfPitsT, True)
        Me.RodNoOfPitsT.Increment = 1.0R
        Me.RodNoOfPitsT.Location = New System.Drawing.Point(530, 10)
        Me.RodNoOfPitsT.MaxValue = 9999.0R
        Me.RodNoOfPitsT.MinValue = 1.0R
        Me.RodNoOfPitsT.Name = "RodNoOfPitsT"
        Me.RodNoOfPitsT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RodNoOfPitsT, New DevComponents.DotNetBar.SuperTooltipInfo("Earthing Stations", "dradaRio", "Range: 2 To 9999 Nos.", Nothing, CType(resources.GetObject("RodNoOfPitsT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.RodNoOfPitsT.TabIndex = 26
        Me.RodNoOfPitsT.Value = 2.0R
        Me.RodNoOfPitsT.WatermarkText = "Rod Station Qty"
        '
        'RodDiametersT
        '
        '
        '
        '
        Me.RodDiametersT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodDiametersT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodDiametersT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodDiametersT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodDiametersT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodDiametersT.DisplayFormat = "##0.##"
        Me.RodDiametersT.Enabled = False
        Me.RodDiametersT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodDiametersT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RodDiametersT, True)
        Me.RodDiametersT.Increment = 1.0R
        Me.RodDiametersT.Location = New System.Drawing.Point(530, 40)
        Me.RodDiametersT.MaxValue = 120.0R
        Me.RodDiametersT.MinValue = 10.0R
        Me.RodDiametersT.Name = "RodDiametersT"
        Me.RodDiametersT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RodDiametersT, New DevComponents.DotNetBar.SuperTooltipInfo("Diameter of ROD", "dradaRio", "Range: 10 To 120 mm", Nothing, CType(resources.GetObject("RodDiametersT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.RodDiametersT.TabIndex = 25
        Me.RodDiametersT.Value = 40.0R
        Me.RodDiametersT.WatermarkText = "Rod Diameter"
        '
        'MeshSizeT
        '
        Me.MeshSizeT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MeshSizeT.DisplayMember = "Text"
        Me.MeshSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MeshSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MeshSizeT.Enabled = False
        Me.MeshSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeshSizeT.ForeColor = System.Drawing.Color.Blue
        Me.MeshSizeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.MeshSizeT, True)
        Me.MeshSizeT.ItemHeight = 17
        Me.MeshSizeT.Location = New System.Drawing.Point(530, 70)
        Me.MeshSizeT.Name = "MeshSizeT"
        Me.MeshSizeT.Size = New System.Drawing.Size(80, 23)
        Me.MeshSizeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.MeshSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Burial In Ground) Size", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("MeshSizeT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MeshSizeT.TabIndex = 643
        Me.MeshSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MeshSizeT.WatermarkText = "PEC Network (Burial In Ground) Size"
        '
        'MeshLengthT
        '
        '
        '
        '
        Me.MeshLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MeshLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MeshLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MeshLengthT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MeshLengthT.DisplayFormat = "####0.##"
        Me.MeshLengthT.Enabled = False
        Me.MeshLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeshLengthT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MeshLengthT, True)
        Me.MeshLengthT.Increment = 1.0R
        Me.MeshLengthT.Location = New System.Drawing.Point(130, 40)
        Me.MeshLengthT.MaxValue = 10000.0R
        Me.MeshLengthT.MinValue = 0.01R
        Me.MeshLengthT.Name = "MeshLengthT"
        Me.MeshLengthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MeshLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length of ROD", "dradaRio", "Range: 1000 To 20,000 mm", Nothing, CType(resources.GetObject("MeshLengthT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MeshLengthT.TabIndex = 23
        Me.MeshLengthT.Value = 20.0R
        Me.MeshLengthT.WatermarkText = "Rod Length"
        '
        'MeshMaterialT
        '
        Me.MeshMaterialT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MeshMaterialT.DisplayMember = "Text"
        Me.MeshMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MeshMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MeshMaterialT.Enabled = False
        Me.MeshMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeshMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.MeshMaterialT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.MeshMaterialT, True)
        Me.MeshMaterialT.ItemHeight = 17
        Me.MeshMaterialT.Items.AddRange(New Object() {Me.ComboItem18, Me.ComboItem19})
        Me.MeshMaterialT.Location = New System.Drawing.Point(130, 10)
        Me.MeshMaterialT.Name = "MeshMaterialT"
        Me.MeshMaterialT.Size = New System.Drawing.Size(80, 23)
        Me.MeshMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.MeshMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Rod Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("MeshMaterialT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MeshMaterialT.TabIndex = 24
        Me.MeshMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MeshMaterialT.WatermarkText = "Rod Material"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "GI"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "Cu"
        '
        'MeshNoOfPitsT
        '
        '
        '
        '
        Me.MeshNoOfPitsT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MeshNoOfPitsT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MeshNoOfPitsT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MeshNoOfPitsT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.MeshNoOfPitsT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MeshNoOfPitsT.DisplayFormat = "####0.##"
        Me.MeshNoOfPitsT.Enabled = False
        Me.MeshNoOfPitsT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeshNoOfPitsT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MeshNoOfPitsT, True)
        Me.MeshNoOfPitsT.Increment = 1.0R
        Me.MeshNoOfPitsT.Location = New System.Drawing.Point(530, 10)
        Me.MeshNoOfPitsT.MaxValue = 9999.0R
        Me.MeshNoOfPitsT.MinValue = 1.0R
        Me.MeshNoOfPitsT.Name = "MeshNoOfPitsT"
        Me.MeshNoOfPitsT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MeshNoOfPitsT, New DevComponents.DotNetBar.SuperTooltipInfo("Earthing Stations", "dradaRio", "Range: 2 To 9999 Nos.", Nothing, CType(resources.GetObject("MeshNoOfPitsT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MeshNoOfPitsT.TabIndex = 26
        Me.MeshNoOfPitsT.Value = 1.0R
        Me.MeshNoOfPitsT.WatermarkText = "Rod Station Qty"
        '
        'MeshAreaT
        '
        '
        '
        '
        Me.MeshAreaT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MeshAreaT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MeshAreaT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MeshAreaT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MeshAreaT.DisplayFormat = "##0.##"
        Me.MeshAreaT.Enabled = False
        Me.MeshAreaT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeshAreaT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.MeshAreaT, True)
        Me.MeshAreaT.Increment = 1.0R
        Me.MeshAreaT.Location = New System.Drawing.Point(530, 40)
        Me.MeshAreaT.MaxValue = 10000.0R
        Me.MeshAreaT.MinValue = 0.001R
        Me.MeshAreaT.Name = "MeshAreaT"
        Me.MeshAreaT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.MeshAreaT, New DevComponents.DotNetBar.SuperTooltipInfo("Diameter of ROD", "dradaRio", "Range: 10 To 120 mm", Nothing, CType(resources.GetObject("MeshAreaT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.MeshAreaT.TabIndex = 25
        Me.MeshAreaT.Value = 4.0R
        Me.MeshAreaT.WatermarkText = "Rod Diameter"
        '
        'SCClearingTimeT
        '
        '
        '
        '
        Me.SCClearingTimeT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCClearingTimeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCClearingTimeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCClearingTimeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCClearingTimeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCClearingTimeT.DisplayFormat = "#0.###"
        Me.SCClearingTimeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCClearingTimeT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SCClearingTimeT, True)
        Me.SCClearingTimeT.Increment = 1.0R
        Me.SCClearingTimeT.Location = New System.Drawing.Point(130, 40)
        Me.SCClearingTimeT.MaxValue = 10.0R
        Me.SCClearingTimeT.MinValue = 0.001R
        Me.SCClearingTimeT.Name = "SCClearingTimeT"
        Me.SCClearingTimeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SCClearingTimeT, New DevComponents.DotNetBar.SuperTooltipInfo("Earth Fault Clearing Time (Reference Table For LV Installation)", "dradaRio", "", CType(resources.GetObject("SCClearingTimeT.SuperTooltip"), System.Drawing.Image), CType(resources.GetObject("SCClearingTimeT.SuperTooltip1"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SCClearingTimeT.TabIndex = 440
        Me.SCClearingTimeT.Value = 1.0R
        Me.SCClearingTimeT.WatermarkText = "Earth Fault Current"
        '
        'EarthingSystemRRT
        '
        '
        '
        '
        Me.EarthingSystemRRT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EarthingSystemRRT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EarthingSystemRRT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EarthingSystemRRT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EarthingSystemRRT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EarthingSystemRRT.DisplayFormat = "##0.##"
        Me.EarthingSystemRRT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarthingSystemRRT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EarthingSystemRRT, True)
        Me.EarthingSystemRRT.Increment = 1.0R
        Me.EarthingSystemRRT.Location = New System.Drawing.Point(530, 40)
        Me.EarthingSystemRRT.MaxValue = 100.0R
        Me.EarthingSystemRRT.MinValue = 0.01R
        Me.EarthingSystemRRT.Name = "EarthingSystemRRT"
        Me.EarthingSystemRRT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.EarthingSystemRRT, New DevComponents.DotNetBar.SuperTooltipInfo("Earth Fault Current", "dradaRio", "Fault Current at Equipment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range : 1 To 100kA.", Nothing, CType(resources.GetObject("EarthingSystemRRT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.EarthingSystemRRT.TabIndex = 391
        Me.EarthingSystemRRT.Value = 1.0R
        Me.EarthingSystemRRT.WatermarkText = "Earth Fault Current"
        '
        'SCCurrentT
        '
        '
        '
        '
        Me.SCCurrentT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SCCurrentT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCCurrentT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCCurrentT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCCurrentT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCCurrentT.DisplayFormat = "##0.##"
        Me.SCCurrentT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCurrentT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SCCurrentT, True)
        Me.SCCurrentT.Increment = 1.0R
        Me.SCCurrentT.Location = New System.Drawing.Point(530, 10)
        Me.SCCurrentT.MaxValue = 100.0R
        Me.SCCurrentT.MinValue = 1.0R
        Me.SCCurrentT.Name = "SCCurrentT"
        Me.SCCurrentT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SCCurrentT, New DevComponents.DotNetBar.SuperTooltipInfo("Earth Fault Current", "dradaRio", "Fault Current at Equipment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range : 1 To 100kA.", Nothing, CType(resources.GetObject("SCCurrentT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SCCurrentT.TabIndex = 8
        Me.SCCurrentT.Value = 10.0R
        Me.SCCurrentT.WatermarkText = "Earth Fault Current"
        '
        'SoilResistivityT
        '
        '
        '
        '
        Me.SoilResistivityT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SoilResistivityT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SoilResistivityT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SoilResistivityT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SoilResistivityT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SoilResistivityT.DisplayFormat = "##0.##"
        Me.SoilResistivityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoilResistivityT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SoilResistivityT, True)
        Me.SoilResistivityT.Increment = 1.0R
        Me.SoilResistivityT.Location = New System.Drawing.Point(130, 10)
        Me.SoilResistivityT.MaxValue = 9999.0R
        Me.SoilResistivityT.MinValue = 1.0R
        Me.SoilResistivityT.Name = "SoilResistivityT"
        Me.SoilResistivityT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.SoilResistivityT, New DevComponents.DotNetBar.SuperTooltipInfo("Soil Resistivity", "dradaRio", "Range : 0.001 To 9999 Ω-Mtr.", Nothing, CType(resources.GetObject("SoilResistivityT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.SoilResistivityT.TabIndex = 7
        Me.SoilResistivityT.Value = 25.0R
        Me.SoilResistivityT.WatermarkText = "Soil Resistivity"
        '
        'PECBGDataGrid
        '
        Me.PECBGDataGrid.AllowUserToAddRows = False
        DataGridViewCellStyle160.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle160.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle160.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle160.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle160.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle160.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle160.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PECBGDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle160
        Me.PECBGDataGrid.ColumnHeadersHeight = 30
        Me.PECBGDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PECBGMaterialShapeGT, Me.PECBGMaterialGT, Me.PECBGBuriedLengthGT, Me.PECBGSizeGT, Me.PECBGNoofConductorGT, Me.PECBGDepthofBurialGT, Me.PECBGResistanceGT, Me.PECBGHeatDissipaAreaGT})
        DataGridViewCellStyle163.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle163.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle163.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle163.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle163.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle163.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        DataGridViewCellStyle163.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PECBGDataGrid.DefaultCellStyle = DataGridViewCellStyle163
        Me.PECBGDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PECBGDataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.PECBGDataGrid.EnableHeadersVisualStyles = False
        Me.PECBGDataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.PECBGDataGrid, True)
        Me.PECBGDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.PECBGDataGrid.MultiSelect = False
        Me.PECBGDataGrid.Name = "PECBGDataGrid"
        Me.PECBGDataGrid.ReadOnly = True
        DataGridViewCellStyle161.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle161.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle161.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle161.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle161.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle161.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle161.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PECBGDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle161
        Me.PECBGDataGrid.RowHeadersWidth = 20
        Me.PECBGDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PECBGDataGrid.Size = New System.Drawing.Size(668, 121)
        Me.PECBGDataGrid.TabIndex = 387
        '
        'PECBGMaterialShapeGT
        '
        Me.PECBGMaterialShapeGT.HeaderText = "Material Shape"
        Me.PECBGMaterialShapeGT.MinimumWidth = 22
        Me.PECBGMaterialShapeGT.Name = "PECBGMaterialShapeGT"
        Me.PECBGMaterialShapeGT.ReadOnly = True
        Me.PECBGMaterialShapeGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.PECBGMaterialShapeGT.Width = 80
        '
        'PECBGMaterialGT
        '
        Me.PECBGMaterialGT.HeaderText = "Material"
        Me.PECBGMaterialGT.MinimumWidth = 22
        Me.PECBGMaterialGT.Name = "PECBGMaterialGT"
        Me.PECBGMaterialGT.ReadOnly = True
        Me.PECBGMaterialGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.PECBGMaterialGT.Width = 80
        '
        'PECBGBuriedLengthGT
        '
        Me.PECBGBuriedLengthGT.HeaderText = "Buried Length (Mtr)"
        Me.PECBGBuriedLengthGT.MinimumWidth = 22
        Me.PECBGBuriedLengthGT.Name = "PECBGBuriedLengthGT"
        Me.PECBGBuriedLengthGT.ReadOnly = True
        Me.PECBGBuriedLengthGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.PECBGBuriedLengthGT.Width = 60
        '
        'PECBGSizeGT
        '
        Me.PECBGSizeGT.HeaderText = "Size"
        Me.PECBGSizeGT.MinimumWidth = 22
        Me.PECBGSizeGT.Name = "PECBGSizeGT"
        Me.PECBGSizeGT.ReadOnly = True
        Me.PECBGSizeGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.PECBGSizeGT.Width = 80
        '
        'PECBGNoofConductorGT
        '
        Me.PECBGNoofConductorGT.HeaderText = "No. of Conductor"
        Me.PECBGNoofConductorGT.MinimumWidth = 22
        Me.PECBGNoofConductorGT.Name = "PECBGNoofConductorGT"
        Me.PECBGNoofConductorGT.ReadOnly = True
        Me.PECBGNoofConductorGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.PECBGNoofConductorGT.Width = 80
        '
        'PECBGDepthofBurialGT
        '
        Me.PECBGDepthofBurialGT.HeaderText = "Depth of Burial (mm)"
        Me.PECBGDepthofBurialGT.MinimumWidth = 22
        Me.PECBGDepthofBurialGT.Name = "PECBGDepthofBurialGT"
        Me.PECBGDepthofBurialGT.ReadOnly = True
        Me.PECBGDepthofBurialGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.PECBGDepthofBurialGT.Width = 80
        '
        'PECBGResistanceGT
        '
        DataGridViewCellStyle162.Format = "###0.####"
        DataGridViewCellStyle162.NullValue = Nothing
        Me.PECBGResistanceGT.DefaultCellStyle = DataGridViewCellStyle162
        Me.PECBGResistanceGT.HeaderText = "Resistance (Ω)"
        Me.PECBGResistanceGT.MinimumWidth = 22
        Me.PECBGResistanceGT.Name = "PECBGResistanceGT"
        Me.PECBGResistanceGT.ReadOnly = True
        Me.PECBGResistanceGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.PECBGResistanceGT.Width = 80
        '
        'PECBGHeatDissipaAreaGT
        '
        DataGridViewCellStyle166.Format = "###0.####"
        Me.PECBGHeatDissipaAreaGT.DefaultCellStyle = DataGridViewCellStyle166
        Me.PECBGHeatDissipaAreaGT.HeaderText = "Heat Dissipation Area (Mtr²)"
        Me.PECBGHeatDissipaAreaGT.MinimumWidth = 22
        Me.PECBGHeatDissipaAreaGT.Name = "PECBGHeatDissipaAreaGT"
        Me.PECBGHeatDissipaAreaGT.ReadOnly = True
        Me.PECBGHeatDissipaAreaGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.PECBGHeatDissipaAreaGT.Width = 80
        '
        'EquipmentIDT
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(560, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(560, 390)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(560, 23)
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
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        DataGridViewCellStyle164.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle164.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle164.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle164.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle164.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle164.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle164.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle164
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle165.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle165.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle165.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle165.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle165.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle165.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle165.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle165
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle168.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle168.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle168.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle168.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle168.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle168.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle168.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle168
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(668, 593)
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
        'ComboItem9
        '
        Me.ComboItem9.Text = "Cu"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "GI"
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        '
        '
        '
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None

    End Sub
End Class
