Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit
Imports eDGridViewFilterControl
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Navigator

Partial Class eDEarthingNetworkCalculationF
    Inherits KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDEarthingNetworkCalculationF))
        Me.PECNBNoOfConductorT.Value = 2.0R
        Me.PECNBNoOfConductorT.WatermarkText = "PEC Network (Non-Burial) No of Conductor"
        Me.PECNBSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBSizeT.DisplayMember = "Text"
        Me.PECNBSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECNBSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECNBSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBSizeT.ForeColor = System.Drawing.Color.Blue
        Me.PECNBSizeT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.PECNBSizeT, True)
        Me.PECNBSizeT.ItemHeight = 17
        Me.PECNBSizeT.Items.AddRange(New Object() {Me.ComboItem14, Me.ComboItem15})
        Me.PECNBSizeT.Location = New System.Drawing.Point(570, 10)
        Me.PECNBSizeT.Name = "PECNBSizeT"
        Me.PECNBSizeT.Size = New System.Drawing.Size(80, 23)
        Me.PECNBSizeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.PECNBSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Non-Burial) Size", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECNBSizeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECNBSizeT.TabIndex = 47
        Me.PECNBSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECNBSizeT.WatermarkText = "PEC Network (Non-Burial) Size"
        Me.ComboItem14.Text = "1"
        Me.ComboItem15.Text = "3"
        Me.PECNBMaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECNBMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBMaterialT.DisplayMember = "Text"
        Me.PECNBMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECNBMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECNBMaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECNBMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.PECNBMaterialT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.PECNBMaterialT, True)
        Me.PECNBMaterialT.ItemHeight = 17
        Me.PECNBMaterialT.Items.AddRange(New Object() {Me.ComboItem10, Me.ComboItem11, Me.ComboItem27})
        Me.PECNBMaterialT.Location = New System.Drawing.Point(110, 10)
        Me.PECNBMaterialT.Name = "PECNBMaterialT"
        Me.PECNBMaterialT.Size = New System.Drawing.Size(80, 23)
        Me.PECNBMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.PECNBMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Non-Burial) Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECNBMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECNBMaterialT.TabIndex = 45
        Me.PECNBMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECNBMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBMaterialT.WatermarkText = "PEC Network (Non-Burial) Material"
        Me.ComboItem10.Text = "STEEL"
        Me.ComboItem11.Text = "AL"
        Me.ComboItem27.Text = "CU"
        Me.PECNBShapeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECNBShapeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBShapeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBShapeT.DisplayMember = "Text"
        Me.PECNBShapeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECNBShapeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECNBShapeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECNBShapeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBShapeT.ForeColor = System.Drawing.Color.Blue
        Me.PECNBShapeT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.PECNBShapeT, True)
        Me.PECNBShapeT.ItemHeight = 17
        Me.PECNBShapeT.Location = New System.Drawing.Point(330, 10)
        Me.PECNBShapeT.Name = "PECNBShapeT"
        Me.PECNBShapeT.Size = New System.Drawing.Size(80, 23)
        Me.PECNBShapeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.PECNBShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Non-Burial) Material Shape", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECNBShapeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECNBShapeT.TabIndex = 46
        Me.PECNBShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECNBShapeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBShapeT.WatermarkText = "PEC Network (Non-Burial) Material Shape"
        Me.PECNBConductorLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PECNBConductorLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECNBConductorLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECNBConductorLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBConductorLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBConductorLengthT.DisplayFormat = "####0.##"
        Me.PECNBConductorLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBConductorLengthT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PECNBConductorLengthT, True)
        Me.PECNBConductorLengthT.Increment = 1.0R
        Me.PECNBConductorLengthT.Location = New System.Drawing.Point(330, 40)
        Me.PECNBConductorLengthT.MaxValue = 99999.0R
        Me.PECNBConductorLengthT.MinValue = 1.0R
        Me.PECNBConductorLengthT.Name = "PECNBConductorLengthT"
        Me.PECNBConductorLengthT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PECNBConductorLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length of Conductor", "dradaRio", "Range: 1 To 99,999 Mtr.", Nothing, CType(resources.GetObject("PECNBConductorLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECNBConductorLengthT.TabIndex = 49
        Me.PECNBConductorLengthT.Value = 100.0R
        Me.PECNBConductorLengthT.WatermarkText = "PEC Network (Non-Burial) Conductor Length"
        Me.PECNBResiAt20T.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PECNBResiAt20T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECNBResiAt20T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECNBResiAt20T.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECNBResiAt20T.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECNBResiAt20T.DisplayFormat = "### ### ##0.##"
        Me.PECNBResiAt20T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECNBResiAt20T.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PECNBResiAt20T, True)
        Me.PECNBResiAt20T.Increment = 1.0R
        Me.PECNBResiAt20T.Location = New System.Drawing.Point(330, 70)
        Me.PECNBResiAt20T.Name = "PECNBResiAt20T"
        Me.PECNBResiAt20T.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PECNBResiAt20T, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PECNBResiAt20T.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECNBResiAt20T.TabIndex = 52
        Me.PECNBResiAt20T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECNBResiAt20T.WatermarkText = "PEC Network (Non-Burial) Resistivity at 20 °C"
        Me.PipeStationQtyHDATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeStationQtyHDATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeStationQtyHDATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeStationQtyHDATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeStationQtyHDATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeStationQtyHDATT.DisplayFormat = "####0.###"
        Me.PipeStationQtyHDATT.Enabled = False
        Me.PipeStationQtyHDATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeStationQtyHDATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PipeStationQtyHDATT, True)
        Me.PipeStationQtyHDATT.Increment = 1.0R
        Me.PipeStationQtyHDATT.Location = New System.Drawing.Point(130, 90)
        Me.PipeStationQtyHDATT.Name = "PipeStationQtyHDATT"
        Me.PipeStationQtyHDATT.Size = New System.Drawing.Size(80, 22)
        Me.PipeStationQtyHDATT.TabIndex = 655
        Me.PipeResiTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeResiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeResiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeResiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeResiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeResiTT.DisplayFormat = "####0.###"
        Me.PipeResiTT.Enabled = False
        Me.PipeResiTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeResiTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PipeResiTT, True)
        Me.PipeResiTT.Increment = 1.0R
        Me.PipeResiTT.Location = New System.Drawing.Point(130, 50)
        Me.PipeResiTT.Name = "PipeResiTT"
        Me.PipeResiTT.Size = New System.Drawing.Size(80, 22)
        Me.PipeResiTT.TabIndex = 653
        Me.PipeHDATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeHDATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeHDATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeHDATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeHDATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeHDATT.DisplayFormat = "####0.###"
        Me.PipeHDATT.Enabled = False
        Me.PipeHDATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeHDATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PipeHDATT, True)
        Me.PipeHDATT.Increment = 1.0R
        Me.PipeHDATT.Location = New System.Drawing.Point(130, 10)
        Me.PipeHDATT.Name = "PipeHDATT"
        Me.PipeHDATT.Size = New System.Drawing.Size(80, 22)
        Me.PipeHDATT.TabIndex = 648
        Me.PipeStationQtyResiTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeStationQtyResiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeStationQtyResiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeStationQtyResiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeStationQtyResiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeStationQtyResiTT.DisplayFormat = "####0.###"
        Me.PipeStationQtyResiTT.Enabled = False
        Me.PipeStationQtyResiTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeStationQtyResiTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PipeStationQtyResiTT, True)
        Me.PipeStationQtyResiTT.Increment = 1.0R
        Me.PipeStationQtyResiTT.Location = New System.Drawing.Point(130, 130)
        Me.PipeStationQtyResiTT.Name = "PipeStationQtyResiTT"
        Me.PipeStationQtyResiTT.Size = New System.Drawing.Size(80, 22)
        Me.PipeStationQtyResiTT.TabIndex = 649
        Me.RodStationQtyHDATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodStationQtyHDATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodStationQtyHDATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodStationQtyHDATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodStationQtyHDATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodStationQtyHDATT.DisplayFormat = "####0.###"
        Me.RodStationQtyHDATT.Enabled = False
        Me.RodStationQtyHDATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodStationQtyHDATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RodStationQtyHDATT, True)
        Me.RodStationQtyHDATT.Increment = 1.0R
        Me.RodStationQtyHDATT.Location = New System.Drawing.Point(130, 90)
        Me.RodStationQtyHDATT.Name = "RodStationQtyHDATT"
        Me.RodStationQtyHDATT.Size = New System.Drawing.Size(80, 22)
        Me.RodStationQtyHDATT.TabIndex = 645
        Me.RodResiTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodResiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodResiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodResiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodResiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodResiTT.DisplayFormat = "####0.###"
        Me.RodResiTT.Enabled = False
        Me.RodResiTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodResiTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RodResiTT, True)
        Me.RodResiTT.Increment = 1.0R
        Me.RodResiTT.Location = New System.Drawing.Point(130, 50)
        Me.RodResiTT.Name = "RodResiTT"
        Me.RodResiTT.Size = New System.Drawing.Size(80, 22)
        Me.RodResiTT.TabIndex = 642
        Me.RodHDATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodHDATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodHDATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodHDATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodHDATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodHDATT.DisplayFormat = "####0.###"
        Me.RodHDATT.Enabled = False
        Me.RodHDATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodHDATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RodHDATT, True)
        Me.RodHDATT.Increment = 1.0R
        Me.RodHDATT.Location = New System.Drawing.Point(130, 10)
        Me.RodHDATT.Name = "RodHDATT"
        Me.RodHDATT.Size = New System.Drawing.Size(80, 22)
        Me.RodHDATT.TabIndex = 434
        Me.RodStationQtyResiTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RodStationQtyResiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RodStationQtyResiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RodStationQtyResiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RodStationQtyResiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RodStationQtyResiTT.DisplayFormat = "####0.###"
        Me.RodStationQtyResiTT.Enabled = False
        Me.RodStationQtyResiTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RodStationQtyResiTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RodStationQtyResiTT, True)
        Me.RodStationQtyResiTT.Increment = 1.0R
        Me.RodStationQtyResiTT.Location = New System.Drawing.Point(130, 130)
        Me.RodStationQtyResiTT.Name = "RodStationQtyResiTT"
        Me.RodStationQtyResiTT.Size = New System.Drawing.Size(80, 22)
        Me.RodStationQtyResiTT.TabIndex = 435
        Me.PlateStationQtyHDATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateStationQtyHDATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateStationQtyHDATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateStationQtyHDATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateStationQtyHDATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PlateStationQtyHDATT.DisplayFormat = "####0.###"
        Me.PlateStationQtyHDATT.Enabled = False
        Me.PlateStationQtyHDATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateStationQtyHDATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PlateStationQtyHDATT, True)
        Me.PlateStationQtyHDATT.Increment = 1.0R
        Me.PlateStationQtyHDATT.Location = New System.Drawing.Point(130, 90)
        Me.PlateStationQtyHDATT.Name = "PlateStationQtyHDATT"
        Me.PlateStationQtyHDATT.Size = New System.Drawing.Size(80, 22)
        Me.PlateStationQtyHDATT.TabIndex = 655
        Me.PlateResiTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateResiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateResiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateResiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateResiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PlateResiTT.DisplayFormat = "####0.###"
        Me.PlateResiTT.Enabled = False
        Me.PlateResiTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateResiTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PlateResiTT, True)
        Me.PlateResiTT.Increment = 1.0R
        Me.PlateResiTT.Location = New System.Drawing.Point(130, 50)
        Me.PlateResiTT.Name = "PlateResiTT"
        Me.PlateResiTT.Size = New System.Drawing.Size(80, 22)
        Me.PlateResiTT.TabIndex = 653
        Me.PlateHDATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateHDATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateHDATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateHDATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateHDATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PlateHDATT.DisplayFormat = "####0.###"
        Me.PlateHDATT.Enabled = False
        Me.PlateHDATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateHDATT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PlateHDATT, True)
        Me.PlateHDATT.Increment = 1.0R
        Me.PlateHDATT.Location = New System.Drawing.Point(130, 10)
        Me.PlateHDATT.Name = "PlateHDATT"
        Me.PlateHDATT.Size = New System.Drawing.Size(80, 22)
        Me.PlateHDATT.TabIndex = 648
        Me.PlateStationQtyResiTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateStationQtyResiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateStationQtyResiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateStationQtyResiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateStationQtyResiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PlateStationQtyResiTT.DisplayFormat = "####0.###"
        Me.PlateStationQtyResiTT.Enabled = False
        Me.PlateStationQtyResiTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateStationQtyResiTT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PlateStationQtyResiTT, True)
        Me.PlateStationQtyResiTT.Increment = 1.0R
        Me.PlateStationQtyResiTT.Location = New System.Drawing.Point(130, 130)
        Me.PlateStationQtyResiTT.Name = "PlateStationQtyResiTT"
        Me.PlateStationQtyResiTT.Size = New System.Drawing.Size(80, 22)
        Me.PlateStationQtyResiTT.TabIndex = 649
        Me.PECBGBurriedLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PECBGBurriedLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECBGBurriedLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECBGBurriedLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECBGBurriedLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECBGBurriedLengthT.DisplayFormat = "###0.##"
        Me.PECBGBurriedLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECBGBurriedLengthT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PECBGBurriedLengthT, True)
        Me.PECBGBurriedLengthT.Increment = 1.0R
        Me.PECBGBurriedLengthT.Location = New System.Drawing.Point(110, 160)
        Me.PECBGBurriedLengthT.MaxValue = 9999.0R
        Me.PECBGBurriedLengthT.MinValue = 1.0R
        Me.PECBGBurriedLengthT.Name = "PECBGBurriedLengthT"
        Me.PECBGBurriedLengthT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PECBGBurriedLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Burial In Ground) Buried Length", "dradaRio", "Range: 1 To 9999 mm", Nothing, CType(resources.GetObject("PECBGBurriedLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECBGBurriedLengthT.TabIndex = 32
        Me.PECBGBurriedLengthT.Value = 100.0R
        Me.PECBGBurriedLengthT.WatermarkText = "PEC Network (Burial In Ground) Buried Length"
        Me.PECBGMaterialShapeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECBGMaterialShapeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECBGMaterialShapeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECBGMaterialShapeT.DisplayMember = "Text"
        Me.PECBGMaterialShapeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECBGMaterialShapeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECBGMaterialShapeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECBGMaterialShapeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECBGMaterialShapeT.ForeColor = System.Drawing.Color.Blue
        Me.PECBGMaterialShapeT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.PECBGMaterialShapeT, True)
        Me.PECBGMaterialShapeT.ItemHeight = 17
        Me.PECBGMaterialShapeT.Location = New System.Drawing.Point(110, 10)
        Me.PECBGMaterialShapeT.Name = "PECBGMaterialShapeT"
        Me.PECBGMaterialShapeT.Size = New System.Drawing.Size(80, 23)
        Me.PECBGMaterialShapeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.PECBGMaterialShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Burial In Ground) Material Shape", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECBGMaterialShapeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECBGMaterialShapeT.TabIndex = 27
        Me.PECBGMaterialShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECBGMaterialShapeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECBGMaterialShapeT.WatermarkText = "PEC Network (Burial In Ground) Material Shape"
        Me.PECBGMaterialT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PECBGMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECBGMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECBGMaterialT.DisplayMember = "Text"
        Me.PECBGMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECBGMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECBGMaterialT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PECBGMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECBGMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.PECBGMaterialT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.PECBGMaterialT, True)
        Me.PECBGMaterialT.ItemHeight = 17
        Me.PECBGMaterialT.Items.AddRange(New Object() {Me.ComboItem16, Me.ComboItem17, Me.ComboItem26})
        Me.PECBGMaterialT.Location = New System.Drawing.Point(110, 40)
        Me.PECBGMaterialT.Name = "PECBGMaterialT"
        Me.PECBGMaterialT.Size = New System.Drawing.Size(80, 23)
        Me.PECBGMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.PECBGMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Burial In Ground) Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECBGMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECBGMaterialT.TabIndex = 28
        Me.PECBGMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECBGMaterialT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECBGMaterialT.WatermarkText = "PEC Network (Burial In Ground) Material"
        Me.ComboItem16.Text = "STEEL"
        Me.ComboItem17.Text = "AL"
        Me.ComboItem26.Text = "CU"
        Me.PECBGSizeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECBGSizeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECBGSizeT.DisplayMember = "Text"
        Me.PECBGSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PECBGSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PECBGSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECBGSizeT.ForeColor = System.Drawing.Color.Blue
        Me.PECBGSizeT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.PECBGSizeT, True)
        Me.PECBGSizeT.ItemHeight = 17
        Me.PECBGSizeT.Location = New System.Drawing.Point(110, 100)
        Me.PECBGSizeT.Name = "PECBGSizeT"
        Me.PECBGSizeT.Size = New System.Drawing.Size(80, 23)
        Me.PECBGSizeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.PECBGSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Burial In Ground) Size", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PECBGSizeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECBGSizeT.TabIndex = 30
        Me.PECBGSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PECBGSizeT.WatermarkText = "PEC Network (Burial In Ground) Size"
        Me.PECBGNoOfConductorT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PECBGNoOfConductorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECBGNoOfConductorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECBGNoOfConductorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECBGNoOfConductorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECBGNoOfConductorT.DisplayFormat = "0.##"
        Me.PECBGNoOfConductorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECBGNoOfConductorT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PECBGNoOfConductorT, True)
        Me.PECBGNoOfConductorT.Increment = 1.0R
        Me.PECBGNoOfConductorT.Location = New System.Drawing.Point(110, 70)
        Me.PECBGNoOfConductorT.MaxValue = 5.0R
        Me.PECBGNoOfConductorT.MinValue = 1.0R
        Me.PECBGNoOfConductorT.Name = "PECBGNoOfConductorT"
        Me.PECBGNoOfConductorT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PECBGNoOfConductorT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Burial In Ground) No of Conductor", "dradaRio", "Range: 1 To 5 Nos.", Nothing, CType(resources.GetObject("PECBGNoOfConductorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECBGNoOfConductorT.TabIndex = 29
        Me.PECBGNoOfConductorT.Value = 2.0R
        Me.PECBGNoOfConductorT.WatermarkText = "PEC Network (Burial In Ground) No of Conductor"
        Me.PECBGDepthOfBurialT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PECBGDepthOfBurialT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PECBGDepthOfBurialT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PECBGDepthOfBurialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PECBGDepthOfBurialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PECBGDepthOfBurialT.DisplayFormat = "##0.##"
        Me.PECBGDepthOfBurialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PECBGDepthOfBurialT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PECBGDepthOfBurialT, True)
        Me.PECBGDepthOfBurialT.Increment = 1.0R
        Me.PECBGDepthOfBurialT.Location = New System.Drawing.Point(110, 130)
        Me.PECBGDepthOfBurialT.MaxValue = 1000.0R
        Me.PECBGDepthOfBurialT.MinValue = 1.0R
        Me.PECBGDepthOfBurialT.Name = "PECBGDepthOfBurialT"
        Me.PECBGDepthOfBurialT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PECBGDepthOfBurialT, New DevComponents.DotNetBar.SuperTooltipInfo("PEC Network (Burial In Ground) Depth of Burial", "dradaRio", "Range: 1 To 1000 mm", Nothing, CType(resources.GetObject("PECBGDepthOfBurialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PECBGDepthOfBurialT.TabIndex = 31
        Me.PECBGDepthOfBurialT.Value = 300.0R
        Me.PECBGDepthOfBurialT.WatermarkText = "PEC Network (Burial In Ground) Depth of Burial"
        Me.PlateNoOfPitsT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateNoOfPitsT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateNoOfPitsT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateNoOfPitsT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateNoOfPitsT.DisplayFormat = "####0.##"
        Me.PlateNoOfPitsT.Enabled = False
        Me.PlateNoOfPitsT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateNoOfPitsT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PlateNoOfPitsT, True)
        Me.PlateNoOfPitsT.Increment = 1.0R
        Me.PlateNoOfPitsT.Location = New System.Drawing.Point(530, 10)
        Me.PlateNoOfPitsT.MaxValue = 9999.0R
        Me.PlateNoOfPitsT.MinValue = 1.0R
        Me.PlateNoOfPitsT.Name = "PlateNoOfPitsT"
        Me.PlateNoOfPitsT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PlateNoOfPitsT, New DevComponents.DotNetBar.SuperTooltipInfo("Earthing Stations", "dradaRio", "Range: 2 To 9999 Nos.", Nothing, CType(resources.GetObject("PlateNoOfPitsT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PlateNoOfPitsT.TabIndex = 15
        Me.PlateNoOfPitsT.Value = 2.0R
        Me.PlateNoOfPitsT.WatermarkText = "Plate Station Qty"
        Me.PlateLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateLengthT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateLengthT.DisplayFormat = "###0.##"
        Me.PlateLengthT.Enabled = False
        Me.PlateLengthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateLengthT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PlateLengthT, True)
        Me.PlateLengthT.Increment = 1.0R
        Me.PlateLengthT.Location = New System.Drawing.Point(130, 40)
        Me.PlateLengthT.MaxValue = 1500.0R
        Me.PlateLengthT.MinValue = 200.0R
        Me.PlateLengthT.Name = "PlateLengthT"
        Me.PlateLengthT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PlateLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Plate Length", "dradaRio", "Range : 200 To 1500mm.", Nothing, CType(resources.GetObject("PlateLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PlateLengthT.TabIndex = 11
        Me.PlateLengthT.Value = 600.0R
        Me.PlateLengthT.WatermarkText = "Plate Length"
        Me.PlateThiknessT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateThiknessT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateThiknessT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateThiknessT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateThiknessT.DisplayFormat = "#0.##"
        Me.PlateThiknessT.Enabled = False
        Me.PlateThiknessT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateThiknessT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PlateThiknessT, True)
        Me.PlateThiknessT.Increment = 1.0R
        Me.PlateThiknessT.Location = New System.Drawing.Point(130, 70)
        Me.PlateThiknessT.MaxValue = 15.0R
        Me.PlateThiknessT.MinValue = 2.0R
        Me.PlateThiknessT.Name = "PlateThiknessT"
        Me.PlateThiknessT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PlateThiknessT, New DevComponents.DotNetBar.SuperTooltipInfo("Plate Thickness", "dradaRio", "Range : 2 To 15 mm.", Nothing, CType(resources.GetObject("PlateThiknessT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PlateThiknessT.TabIndex = 14
        Me.PlateThiknessT.Value = 6.15R
        Me.PlateThiknessT.WatermarkText = "Plate Thickness"
        Me.PlateMaterialT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateMaterialT.DisplayMember = "Text"
        Me.PlateMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PlateMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlateMaterialT.Enabled = False
        Me.PlateMaterialT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateMaterialT.ForeColor = System.Drawing.Color.Blue
        Me.PlateMaterialT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.PlateMaterialT, True)
        Me.PlateMaterialT.ItemHeight = 17
        Me.PlateMaterialT.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4})
        Me.PlateMaterialT.Location = New System.Drawing.Point(130, 10)
        Me.PlateMaterialT.Name = "PlateMaterialT"
        Me.PlateMaterialT.Size = New System.Drawing.Size(80, 23)
        Me.PlateMaterialT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        eDSuperTooltip.SetSuperTooltip(Me.PlateMaterialT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PlateMaterialT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PlateMaterialT.TabIndex = 12
        Me.PlateMaterialT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PlateMaterialT.WatermarkText = "Plate Material"
        Me.ComboItem3.Text = "GI"
        Me.ComboItem4.Text = "Cu"
        Me.PlateWidthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateWidthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateWidthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateWidthT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PlateWidthT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateWidthT.DisplayFormat = "###0.##"
        Me.PlateWidthT.Enabled = False
        Me.PlateWidthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateWidthT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PlateWidthT, True)
        Me.PlateWidthT.Increment = 1.0R
        Me.PlateWidthT.Location = New System.Drawing.Point(530, 40)
        Me.PlateWidthT.MaxValue = 1500.0R
        Me.PlateWidthT.MinValue = 200.0R
        Me.PlateWidthT.Name = "PlateWidthT"
        Me.PlateWidthT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PlateWidthT, New DevComponents.DotNetBar.SuperTooltipInfo("Plate Width", "dradaRio", "Range : 200 To 1500mm.", Nothing, CType(resources.GetObject("PlateWidthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PlateWidthT.TabIndex = 13
        Me.PlateWidthT.Value = 600.0R
        Me.PlateWidthT.WatermarkText = "Plate Width"
        Me.PipeNoOfPitsT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PipeNoOfPitsT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PipeNoOfPitsT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PipeNoOfPitsT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeNoOfPitsT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeNoOfPitsT.DisplayFormat = "####0.##"
        Me.PipeNoOfPitsT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PipeNoOfPitsT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PipeNoOfPitsT, True)
        Me.PipeNoOfPitsT.Increment = 1.0R
        Me.PipeNoOfPitsT.Location = New System.Drawing.Point(530, 10)
        Me.PipeNoOfPitsT.MaxValue = 9999.0R
        Me.PipeNoOfPitsT.MinValue = 1.0R
        Me.PipeNoOfPitsT.Name = "PipeNoOfPitsT"
        Me.PipeNoOfPitsT.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PipeNoOfPitsT, New DevComponents.DotNetBar.SuperTooltipInfo("Earthing Stations", "dradaRio", "Range: 2 To 9999 Nos.", Nothing, CType(resources.GetObject("PipeNoOfPitsT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PipeNoOfPitsT.TabIndex = 21
        Me.PipeNoOfPitsT.Value = 2.0R
        Me.PipeNoOfPitsT.WatermarkText = "Pipe Station Qty"
        Me.PipeMaterialT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PipeMaterialT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PipeMaterialT.DisplayMember = "Text"
        Me.PipeMaterialT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PipeMaterialT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
