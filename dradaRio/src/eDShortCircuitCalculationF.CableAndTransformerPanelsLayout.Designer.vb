Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDShortCircuitCalculationF))
        Me.eDDataGridT.ColumnHeadersHeight = 40
        Me.eDDataGridT.ContextMenuStrip = Me.eDKCMAddSelectElement
        Me.eDDataGridT.DefaultCellBehavior = CType((eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.XPSortOnly Or eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.XPFilterOnly), eDGridViewFilterControl.ADGVColumnHeaderCellBehavior)
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eDDataGridT.DefaultCellStyle = DataGridViewCellStyle2
        Me.eDDataGridT.DefaultDateTimeGrouping = CType((eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.SortByDateTime Or eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.ByMonth), eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping)
        Me.eDDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDDataGridT.EnableHeadersVisualStyles = False
        Me.eDDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.eDDataGridT.Location = New System.Drawing.Point(600, 0)
        Me.eDDataGridT.MultiSelect = False
        Me.eDDataGridT.Name = "eDDataGridT"
        Me.eDDataGridT.ReadOnly = True
        DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.eDDataGridT.RowHeadersWidth = 30
        Me.eDDataGridT.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.eDDataGridT.RowTemplate.Height = 20
        Me.eDDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDDataGridT.Size = New System.Drawing.Size(70, 378)
        Me.eDDataGridT.TabIndex = 470
        '
        'PC
        '
        Me.PC.AccessibleName = "PanelConductor"
        Me.PC.CanvasColor = System.Drawing.SystemColors.Control
        Me.PC.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PC.ContextMenuStrip = Me.eDKCMAddSelectElement
        Me.PC.Controls.Add(Me.PCRatingT)
        Me.PC.Controls.Add(Me.eDKL7)
        Me.PC.Controls.Add(Me.KryptonLabel2)
        Me.PC.Controls.Add(Me.KryptonLabel21)
        Me.PC.Controls.Add(Me.PCQtyT)
        Me.PC.Controls.Add(Me.PCkAscT)
        Me.PC.Controls.Add(Me.PCSystemVoltageT)
        Me.PC.Controls.Add(Me.KryptonLabel22)
        Me.PC.Controls.Add(Me.eDKL9)
        Me.PC.Controls.Add(Me.KryptonLabel19)
        Me.PC.Controls.Add(Me.PCLengthT)
        Me.PC.Controls.Add(Me.PCMVAscT)
        Me.PC.Controls.Add(Me.KryptonLabel1)
        Me.PC.Controls.Add(Me.KryptonLabel20)
        Me.PC.Controls.Add(Me.eDKL8)
        Me.PC.Controls.Add(Me.KryptonLabel17)
        Me.PC.Controls.Add(Me.KryptonLabel13)
        Me.PC.Controls.Add(Me.PCImpedancePUT)
        Me.PC.Controls.Add(Me.KryptonLabel16)
        Me.PC.Controls.Add(Me.KryptonLabel18)
        Me.PC.Controls.Add(Me.PCImpedanceOhmT)
        Me.PC.Controls.Add(Me.PCRatedVoltageT)
        Me.PC.Controls.Add(Me.eDImpedanceUnitT)
        Me.PC.Controls.Add(Me.KryptonLabel9)
        Me.PC.Controls.Add(Me.KryptonLabel15)
        Me.PC.Controls.Add(Me.PCPIDT)
        Me.PC.DisabledBackColor = System.Drawing.Color.Empty
        Me.PC.Dock = System.Windows.Forms.DockStyle.Left
        Me.PC.Location = New System.Drawing.Point(300, 0)
        Me.PC.Name = "PC"
        Me.PC.Size = New System.Drawing.Size(300, 378)
        Me.PC.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PC.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PC.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PC.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PC.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PC.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PC.Style.GradientAngle = 90
        Me.PC.TabIndex = 462
        '
        'eDKL7
        '
        Me.eDKL7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL7.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL7.Location = New System.Drawing.Point(10, 20)
        Me.eDKL7.Name = "eDKL7"
        Me.eDKL7.Size = New System.Drawing.Size(57, 20)
        Me.eDKL7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL7.TabIndex = 387
        Me.eDKL7.Values.Text = "Quantity"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(10, 60)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(99, 36)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.TabIndex = 391
        Me.KryptonLabel2.Values.Text = "Nominal System" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel21.Location = New System.Drawing.Point(220, 340)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(25, 20)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel21.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel21.TabIndex = 452
        Me.KryptonLabel21.Values.Text = "kA"
        '
        'PCQtyT
        '
        Me.PCQtyT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PCQtyT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCQtyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCQtyT.DisplayMember = "Text"
        Me.PCQtyT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PCQtyT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PCQtyT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCQtyT.ForeColor = System.Drawing.Color.Blue
        Me.PCQtyT.FormattingEnabled = True
        Me.PCQtyT.ItemHeight = 17
        Me.PCQtyT.Location = New System.Drawing.Point(120, 20)
        Me.PCQtyT.Name = "PCQtyT"
        Me.PCQtyT.Size = New System.Drawing.Size(90, 23)
        Me.PCQtyT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PCQtyT, New DevComponents.DotNetBar.SuperTooltipInfo("Quantity", "dradaRio", resources.GetString("PCQtyT.SuperTooltip"), Nothing, CType(resources.GetObject("PCQtyT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PCQtyT.TabIndex = 400
        Me.PCQtyT.Text = "1"
        Me.PCQtyT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCQtyT.WatermarkText = "Base kV"
        '
        'PCkAscT
        '
        '
        '
        '
        Me.PCkAscT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PCkAscT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PCkAscT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCkAscT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCkAscT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCkAscT.DisplayFormat = "###0.##"
        Me.PCkAscT.Enabled = False
        Me.PCkAscT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCkAscT.ForeColor = System.Drawing.Color.Blue
        Me.PCkAscT.Increment = 1.0R
        Me.PCkAscT.Location = New System.Drawing.Point(120, 340)
        Me.PCkAscT.MaxValue = 10000.0R
        Me.PCkAscT.MinValue = 0.0R
        Me.PCkAscT.Name = "PCkAscT"
        Me.PCkAscT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PCkAscT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PCkAscT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PCkAscT.TabIndex = 408
        Me.PCkAscT.WatermarkText = "kAsc"
        '
        'PCSystemVoltageT
        '
        '
        '
        '
        Me.PCSystemVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PCSystemVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PCSystemVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCSystemVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCSystemVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCSystemVoltageT.DisplayFormat = "#0.####"
        Me.PCSystemVoltageT.Enabled = False
        Me.PCSystemVoltageT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCSystemVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.PCSystemVoltageT.Increment = 1.0R
        Me.PCSystemVoltageT.Location = New System.Drawing.Point(120, 60)
        Me.PCSystemVoltageT.MaxValue = 10000.0R
        Me.PCSystemVoltageT.MinValue = 0.0001R
        Me.PCSystemVoltageT.Name = "PCSystemVoltageT"
        Me.PCSystemVoltageT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PCSystemVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PCSystemVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PCSystemVoltageT.TabIndex = 401
        Me.PCSystemVoltageT.Value = 11.0R
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel22.Location = New System.Drawing.Point(10, 340)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel22.TabIndex = 453
        Me.KryptonLabel22.Values.Text = "S. C. Current"
        '
        'eDKL9
        '
        Me.eDKL9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL9.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL9.Location = New System.Drawing.Point(10, 140)
        Me.eDKL9.Name = "eDKL9"
        Me.eDKL9.Size = New System.Drawing.Size(48, 20)
        Me.eDKL9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL9.TabIndex = 388
        Me.eDKL9.Values.Text = "Length"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel19.Location = New System.Drawing.Point(220, 300)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel19.TabIndex = 449
        Me.KryptonLabel19.Values.Text = "MVA"
        '
        'PCLengthT
        '
        '
        '
        '
        Me.PCLengthT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PCLengthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PCLengthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCLengthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCLengthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCLengthT.DisplayFormat = "####0.##"
        Me.PCLengthT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCLengthT.ForeColor = System.Drawing.Color.Blue
        Me.PCLengthT.Increment = 1.0R
        Me.PCLengthT.Location = New System.Drawing.Point(120, 140)
        Me.PCLengthT.MaxValue = 10000.0R
        Me.PCLengthT.MinValue = 1.0R
        Me.PCLengthT.Name = "PCLengthT"
        Me.PCLengthT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PCLengthT, New DevComponents.DotNetBar.SuperTooltipInfo("Length", "dradaRio", "Length of MV Cable / LV Cable / Busbar / Overhead Conductor", Nothing, CType(resources.GetObject("PCLengthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PCLengthT.TabIndex = 403
        Me.PCLengthT.Value = 10.0R
        '
        'PCMVAscT
        '
        '
        '
        '
        Me.PCMVAscT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PCMVAscT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PCMVAscT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCMVAscT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCMVAscT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCMVAscT.DisplayFormat = "####0.##"
        Me.PCMVAscT.Enabled = False
        Me.PCMVAscT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMVAscT.ForeColor = System.Drawing.Color.Blue
        Me.PCMVAscT.Increment = 1.0R
        Me.PCMVAscT.Location = New System.Drawing.Point(120, 300)
        Me.PCMVAscT.MaxValue = 10000.0R
        Me.PCMVAscT.MinValue = 0.0R
        Me.PCMVAscT.Name = "PCMVAscT"
        Me.PCMVAscT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PCMVAscT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PCMVAscT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PCMVAscT.TabIndex = 407
        Me.PCMVAscT.WatermarkText = "MVAsc"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(220, 60)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.TabIndex = 390
        Me.KryptonLabel1.Values.Text = "kV"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel20.Location = New System.Drawing.Point(10, 300)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.TabIndex = 450
        Me.KryptonLabel20.Values.Text = "S. C. Level"
        '
        'eDKL8
        '
        Me.eDKL8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL8.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL8.Location = New System.Drawing.Point(220, 140)
        Me.eDKL8.Name = "eDKL8"
        Me.eDKL8.Size = New System.Drawing.Size(30, 20)
        Me.eDKL8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL8.TabIndex = 387
        Me.eDKL8.Values.Text = "Mtr"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(220, 260)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(26, 20)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.TabIndex = 446
        Me.KryptonLabel17.Values.Text = "PU"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel13.Location = New System.Drawing.Point(10, 180)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel13.TabIndex = 394
        Me.KryptonLabel13.Values.Text = "Rating"
        '
        'PCImpedancePUT
        '
        '
        '
        '
        Me.PCImpedancePUT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PCImpedancePUT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PCImpedancePUT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCImpedancePUT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCImpedancePUT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCImpedancePUT.DisplayFormat = "#0.####"
        Me.PCImpedancePUT.Enabled = False
        Me.PCImpedancePUT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCImpedancePUT.ForeColor = System.Drawing.Color.Blue
        Me.PCImpedancePUT.Increment = 1.0R
        Me.PCImpedancePUT.Location = New System.Drawing.Point(120, 260)
        Me.PCImpedancePUT.MaxValue = 10000.0R
        Me.PCImpedancePUT.MinValue = 0.0R
        Me.PCImpedancePUT.Name = "PCImpedancePUT"
        Me.PCImpedancePUT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PCImpedancePUT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PCImpedancePUT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PCImpedancePUT.TabIndex = 406
        Me.PCImpedancePUT.WatermarkText = "PU"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(10, 220)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.TabIndex = 397
        Me.KryptonLabel16.Values.Text = "Impedance"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel18.Location = New System.Drawing.Point(10, 260)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.TabIndex = 447
        Me.KryptonLabel18.Values.Text = "Impedance"
        '
        'PCImpedanceOhmT
        '
        '
        '
        '
        Me.PCImpedanceOhmT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PCImpedanceOhmT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PCImpedanceOhmT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCImpedanceOhmT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCImpedanceOhmT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCImpedanceOhmT.DisplayFormat = "#0.####"
        Me.PCImpedanceOhmT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCImpedanceOhmT.ForeColor = System.Drawing.Color.Blue
        Me.PCImpedanceOhmT.Increment = 1.0R
        Me.PCImpedanceOhmT.Location = New System.Drawing.Point(120, 220)
        Me.PCImpedanceOhmT.MaxValue = 1000.0R
        Me.PCImpedanceOhmT.MinValue = 0.0001R
        Me.PCImpedanceOhmT.Name = "PCImpedanceOhmT"
        Me.PCImpedanceOhmT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PCImpedanceOhmT, New DevComponents.DotNetBar.SuperTooltipInfo("Total Impedance", "dradaRio", "Enter Total Value Of Impedance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For MV & LV Cables, Busbar & OVerhead Conductor: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total Impedance in Ohm IRESPECTIVE of " & _
                " length and quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Transformer: % Impedance Value of One Transformer", Nothing, CType(resources.GetObject("PCImpedanceOhmT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PCImpedanceOhmT.TabIndex = 405
        Me.PCImpedanceOhmT.Value = 10.4R
        '
        'eDImpedanceUnitT
        '
        Me.eDImpedanceUnitT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDImpedanceUnitT.ForeColor = System.Drawing.Color.Maroon
        Me.eDImpedanceUnitT.Location = New System.Drawing.Point(220, 220)
        Me.eDImpedanceUnitT.Name = "eDImpedanceUnitT"
        Me.eDImpedanceUnitT.Size = New System.Drawing.Size(37, 20)
        Me.eDImpedanceUnitT.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDImpedanceUnitT.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDImpedanceUnitT.TabIndex = 396
        Me.eDImpedanceUnitT.Values.Text = "Ohm"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(220, 100)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.TabIndex = 441
        Me.KryptonLabel9.Values.Text = "kV"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel15.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel15.TabIndex = 442
        Me.KryptonLabel15.Values.Text = "Rated Voltage"
        '
        'PCPIDT
        '
        '
        '
        '
        Me.PCPIDT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PCPIDT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PCPIDT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PCPIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PCPIDT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PCPIDT.DisplayFormat = "######0"
        Me.PCPIDT.Enabled = False
        Me.PCPIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCPIDT.ForeColor = System.Drawing.Color.Blue
        Me.PCPIDT.Increment = 1.0R
        Me.PCPIDT.Location = New System.Drawing.Point(220, 20)
        Me.PCPIDT.MaxValue = 10000.0R
        Me.PCPIDT.MinValue = -100.0R
        Me.PCPIDT.Name = "PCPIDT"
        Me.PCPIDT.Size = New System.Drawing.Size(70, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PCPIDT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PCPIDT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PCPIDT.TabIndex = 409
        Me.PCPIDT.Value = 11.0R
        Me.PCPIDT.Visible = False
        '
        'PTR
        '
        Me.PTR.AccessibleName = "PanelTR"
        Me.PTR.CanvasColor = System.Drawing.SystemColors.Control
        Me.PTR.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PTR.ContextMenuStrip = Me.eDKCMAddSelectElement
        Me.PTR.Controls.Add(Me.PTRPrimaryVoltageT)
        Me.PTR.Controls.Add(Me.PTRRatingT)
        Me.PTR.Controls.Add(Me.KryptonLabel40)
        Me.PTR.Controls.Add(Me.PTRSecondaryVoltageT)
        Me.PTR.Controls.Add(Me.KryptonLabel23)
        Me.PTR.Controls.Add(Me.KryptonLabel24)
        Me.PTR.Controls.Add(Me.KryptonLabel25)
        Me.PTR.Controls.Add(Me.PTRQtyT)
        Me.PTR.Controls.Add(Me.PTRkAscT)
        Me.PTR.Controls.Add(Me.PTRSystemVoltageT)
        Me.PTR.Controls.Add(Me.KryptonLabel26)
        Me.PTR.Controls.Add(Me.KryptonLabel27)
        Me.PTR.Controls.Add(Me.KryptonLabel28)
        Me.PTR.Controls.Add(Me.PTRMVAscT)
        Me.PTR.Controls.Add(Me.KryptonLabel29)
        Me.PTR.Controls.Add(Me.KryptonLabel30)
        Me.PTR.Controls.Add(Me.KryptonLabel31)
        Me.PTR.Controls.Add(Me.KryptonLabel32)
        Me.PTR.Controls.Add(Me.KryptonLabel33)
        Me.PTR.Controls.Add(Me.PTRImpedancePUT)
        Me.PTR.Controls.Add(Me.KryptonLabel34)
        Me.PTR.Controls.Add(Me.KryptonLabel35)
        Me.PTR.Controls.Add(Me.PTRImpedanceOhmT)
        Me.PTR.Controls.Add(Me.KryptonLabel36)
        Me.PTR.Controls.Add(Me.KryptonLabel37)
        Me.PTR.Controls.Add(Me.KryptonLabel38)
        Me.PTR.Controls.Add(Me.PTRPIDT)
        Me.PTR.DisabledBackColor = System.Drawing.Color.Empty
        Me.PTR.Dock = System.Windows.Forms.DockStyle.Left
        Me.PTR.Location = New System.Drawing.Point(0, 0)
        Me.PTR.Name = "PTR"
        Me.PTR.Size = New System.Drawing.Size(300, 378)
        Me.PTR.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PTR.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PTR.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PTR.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PTR.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PTR.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PTR.Style.GradientAngle = 90
        Me.PTR.TabIndex = 475
        '
        'PTRPrimaryVoltageT
        '
        '
        '
        '
        Me.PTRPrimaryVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRPrimaryVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRPrimaryVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRPrimaryVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRPrimaryVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRPrimaryVoltageT.DisplayFormat = "######0.####"
        Me.PTRPrimaryVoltageT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRPrimaryVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.PTRPrimaryVoltageT.Increment = 1.0R
        Me.PTRPrimaryVoltageT.Location = New System.Drawing.Point(120, 100)
        Me.PTRPrimaryVoltageT.MaxValue = 1000000.0R
        Me.PTRPrimaryVoltageT.MinValue = 0.0001R
        Me.PTRPrimaryVoltageT.Name = "PTRPrimaryVoltageT"
        Me.PTRPrimaryVoltageT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRPrimaryVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Length", "dradaRio", "Length of MV Cable / LV Cable / Busbar / Overhead Conductor", Nothing, CType(resources.GetObject("PTRPrimaryVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PTRPrimaryVoltageT.TabIndex = 302
        Me.PTRPrimaryVoltageT.Value = 11.0R
        Me.PTRPrimaryVoltageT.WatermarkText = "Primary Voltage"
        '
        'PTRRatingT
        '
        '
        '
        '
        Me.PTRRatingT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRRatingT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRRatingT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRRatingT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRRatingT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRRatingT.DisplayFormat = "######0"
        Me.PTRRatingT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRRatingT.ForeColor = System.Drawing.Color.Blue
        Me.PTRRatingT.Increment = 1.0R
        Me.PTRRatingT.Location = New System.Drawing.Point(120, 180)
        Me.PTRRatingT.MaxValue = 750000.0R
        Me.PTRRatingT.MinValue = 1.0R
        Me.PTRRatingT.Name = "PTRRatingT"
        Me.PTRRatingT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRRatingT, New DevComponents.DotNetBar.SuperTooltipInfo("Length", "dradaRio", "Length of MV Cable / LV Cable / Busbar / Overhead Conductor", Nothing, CType(resources.GetObject("PTRRatingT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PTRRatingT.TabIndex = 304
        Me.PTRRatingT.Value = 1000.0R
        Me.PTRRatingT.WatermarkText = "kVA Rating"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel40.Location = New System.Drawing.Point(220, 180)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(32, 20)
        Me.KryptonLabel40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel40.TabIndex = 454
        Me.KryptonLabel40.Values.Text = "kVA"
        '
        'PTRSecondaryVoltageT
        '
        '
        '
        '
        Me.PTRSecondaryVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRSecondaryVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRSecondaryVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRSecondaryVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRSecondaryVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRSecondaryVoltageT.DisplayFormat = "######0.####"
        Me.PTRSecondaryVoltageT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRSecondaryVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.PTRSecondaryVoltageT.Increment = 1.0R
        Me.PTRSecondaryVoltageT.Location = New System.Drawing.Point(120, 140)
        Me.PTRSecondaryVoltageT.MaxValue = 1000000.0R
        Me.PTRSecondaryVoltageT.MinValue = 0.0001R
        Me.PTRSecondaryVoltageT.Name = "PTRSecondaryVoltageT"
        Me.PTRSecondaryVoltageT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRSecondaryVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Length", "dradaRio", "Length of MV Cable / LV Cable / Busbar / Overhead Conductor", Nothing, CType(resources.GetObject("PTRSecondaryVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PTRSecondaryVoltageT.TabIndex = 303
        Me.PTRSecondaryVoltageT.Value = 0.433R
        Me.PTRSecondaryVoltageT.WatermarkText = "Secondary Voltage"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel23.Location = New System.Drawing.Point(10, 20)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel23.TabIndex = 387
        Me.KryptonLabel23.Values.Text = "Quantity"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel24.Location = New System.Drawing.Point(10, 60)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(99, 36)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel24.TabIndex = 391
        Me.KryptonLabel24.Values.Text = "Nominal System" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel25.Location = New System.Drawing.Point(220, 340)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(25, 20)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel25.TabIndex = 452
        Me.KryptonLabel25.Values.Text = "kA"
        '
        'PTRQtyT
        '
        Me.PTRQtyT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PTRQtyT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRQtyT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRQtyT.DisplayMember = "Text"
        Me.PTRQtyT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PTRQtyT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PTRQtyT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRQtyT.ForeColor = System.Drawing.Color.Blue
        Me.PTRQtyT.FormattingEnabled = True
        Me.PTRQtyT.ItemHeight = 17
        Me.PTRQtyT.Location = New System.Drawing.Point(120, 20)
        Me.PTRQtyT.Name = "PTRQtyT"
        Me.PTRQtyT.Size = New System.Drawing.Size(90, 23)
        Me.PTRQtyT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRQtyT, New DevComponents.DotNetBar.SuperTooltipInfo("Quantity", "dradaRio", resources.GetString("PTRQtyT.SuperTooltip"), Nothing, CType(resources.GetObject("PTRQtyT.SuperTooltip1"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PTRQtyT.TabIndex = 300
        Me.PTRQtyT.Text = "1"
        Me.PTRQtyT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRQtyT.WatermarkText = "Base kV"
        '
        'PTRkAscT
        '
        '
        '
        '
        Me.PTRkAscT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRkAscT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRkAscT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRkAscT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRkAscT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRkAscT.DisplayFormat = "###0.##"
        Me.PTRkAscT.Enabled = False
        Me.PTRkAscT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRkAscT.ForeColor = System.Drawing.Color.Blue
        Me.PTRkAscT.Increment = 1.0R
        Me.PTRkAscT.Location = New System.Drawing.Point(120, 340)
        Me.PTRkAscT.MaxValue = 10000.0R
        Me.PTRkAscT.MinValue = 0.0R
        Me.PTRkAscT.Name = "PTRkAscT"
        Me.PTRkAscT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRkAscT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PTRkAscT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PTRkAscT.TabIndex = 308
        Me.PTRkAscT.WatermarkText = "kAsc"
        '
        'PTRSystemVoltageT
        '
        '
        '
        '
        Me.PTRSystemVoltageT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRSystemVoltageT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRSystemVoltageT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRSystemVoltageT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRSystemVoltageT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRSystemVoltageT.DisplayFormat = "#0.####"
        Me.PTRSystemVoltageT.Enabled = False
        Me.PTRSystemVoltageT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRSystemVoltageT.ForeColor = System.Drawing.Color.Blue
        Me.PTRSystemVoltageT.Increment = 1.0R
        Me.PTRSystemVoltageT.Location = New System.Drawing.Point(120, 60)
        Me.PTRSystemVoltageT.MaxValue = 10000.0R
        Me.PTRSystemVoltageT.MinValue = 0.0001R
        Me.PTRSystemVoltageT.Name = "PTRSystemVoltageT"
        Me.PTRSystemVoltageT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRSystemVoltageT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PTRSystemVoltageT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.PTRSystemVoltageT.TabIndex = 301
        Me.PTRSystemVoltageT.Value = 11.0R
    End Sub

End Class
