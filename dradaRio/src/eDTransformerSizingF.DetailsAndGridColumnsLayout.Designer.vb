Partial Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDTransformerSizingF))
        '
        'QuantityT
        '
        Me.QuantityT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.QuantityT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.QuantityT, True)
        Me.QuantityT.Increment = 0.001R
        Me.QuantityT.Location = New System.Drawing.Point(793, 35)
        Me.QuantityT.MaxValue = 999.0R
        Me.QuantityT.MinValue = 1.0R
        Me.QuantityT.Name = "QuantityT"
        Me.QuantityT.Size = New System.Drawing.Size(61, 22)
        eDSuperTooltip.SetSuperTooltip(Me.QuantityT, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("QuantityT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.QuantityT.TabIndex = 389
        Me.QuantityT.Value = 1.0R
        Me.QuantityT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityT.WatermarkText = "Quantity"
        '
        'LoadFactorT
        '
        Me.LoadFactorT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.LoadFactorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadFactorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadFactorT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LoadFactorT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadFactorT.DisabledBackColor = System.Drawing.Color.White
        Me.LoadFactorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadFactorT.DisplayFormat = "#0.##"
        Me.LoadFactorT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadFactorT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.LoadFactorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.LoadFactorT, True)
        Me.LoadFactorT.Increment = 0.001R
        Me.LoadFactorT.Location = New System.Drawing.Point(713, 35)
        Me.LoadFactorT.MaxValue = 1.0R
        Me.LoadFactorT.MinValue = 0.001R
        Me.LoadFactorT.Name = "LoadFactorT"
        Me.LoadFactorT.Size = New System.Drawing.Size(74, 22)
        eDSuperTooltip.SetSuperTooltip(Me.LoadFactorT, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("LoadFactorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.LoadFactorT.TabIndex = 388
        Me.LoadFactorT.Value = 0.9R
        Me.LoadFactorT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFactorT.WatermarkText = "Load Factor"
        '
        'TRDemandLoadPF
        '
        Me.TRDemandLoadPF.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.TRDemandLoadPF.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRDemandLoadPF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRDemandLoadPF.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRDemandLoadPF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRDemandLoadPF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TRDemandLoadPF.DisabledForeColor = System.Drawing.Color.Blue
        Me.TRDemandLoadPF.DisplayFormat = "#0.###"
        Me.TRDemandLoadPF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRDemandLoadPF.Enabled = False
        Me.TRDemandLoadPF.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.TRDemandLoadPF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRDemandLoadPF.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRDemandLoadPF, True)
        Me.TRDemandLoadPF.Increment = 0.001R
        Me.TRDemandLoadPF.Location = New System.Drawing.Point(843, 3)
        Me.TRDemandLoadPF.MaxValue = 1.0R
        Me.TRDemandLoadPF.MinValue = 0.001R
        Me.TRDemandLoadPF.Name = "TRDemandLoadPF"
        Me.TRDemandLoadPF.Size = New System.Drawing.Size(52, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRDemandLoadPF, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRDemandLoadPF.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.TRDemandLoadPF.TabIndex = 653
        Me.TRDemandLoadPF.Value = 0.001R
        Me.TRDemandLoadPF.WatermarkAlignment = CType(2, DevComponents.Editors.eTextAlignment)
        Me.TRDemandLoadPF.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRDemandLoadPF.WatermarkText = "0"
        '
        'TRDemandLoadAmp
        '
        Me.TRDemandLoadAmp.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.TRDemandLoadAmp.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRDemandLoadAmp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRDemandLoadAmp.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRDemandLoadAmp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRDemandLoadAmp.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TRDemandLoadAmp.DisabledForeColor = System.Drawing.Color.Blue
        Me.TRDemandLoadAmp.DisplayFormat = "#####0.###"
        Me.TRDemandLoadAmp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRDemandLoadAmp.Enabled = False
        Me.TRDemandLoadAmp.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.TRDemandLoadAmp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRDemandLoadAmp.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRDemandLoadAmp, True)
        Me.TRDemandLoadAmp.Increment = 0.001R
        Me.TRDemandLoadAmp.Location = New System.Drawing.Point(673, 3)
        Me.TRDemandLoadAmp.MaxValue = 99999.0R
        Me.TRDemandLoadAmp.MinValue = 0.0R
        Me.TRDemandLoadAmp.Name = "TRDemandLoadAmp"
        Me.TRDemandLoadAmp.Size = New System.Drawing.Size(74, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRDemandLoadAmp, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRDemandLoadAmp.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.TRDemandLoadAmp.TabIndex = 652
        Me.TRDemandLoadAmp.WatermarkAlignment = CType(2, DevComponents.Editors.eTextAlignment)
        Me.TRDemandLoadAmp.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRDemandLoadAmp.WatermarkText = "0"
        '
        'TRDemandLoadkVA
        '
        Me.TRDemandLoadkVA.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.TRDemandLoadkVA.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRDemandLoadkVA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRDemandLoadkVA.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRDemandLoadkVA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRDemandLoadkVA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TRDemandLoadkVA.DisabledForeColor = System.Drawing.Color.Blue
        Me.TRDemandLoadkVA.DisplayFormat = "#####0.###"
        Me.TRDemandLoadkVA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRDemandLoadkVA.Enabled = False
        Me.TRDemandLoadkVA.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.TRDemandLoadkVA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRDemandLoadkVA.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRDemandLoadkVA, True)
        Me.TRDemandLoadkVA.Increment = 0.001R
        Me.TRDemandLoadkVA.Location = New System.Drawing.Point(553, 3)
        Me.TRDemandLoadkVA.MaxValue = 99999.0R
        Me.TRDemandLoadkVA.MinValue = 0.0R
        Me.TRDemandLoadkVA.Name = "TRDemandLoadkVA"
        Me.TRDemandLoadkVA.Size = New System.Drawing.Size(74, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRDemandLoadkVA, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRDemandLoadkVA.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.TRDemandLoadkVA.TabIndex = 651
        Me.TRDemandLoadkVA.WatermarkAlignment = CType(2, DevComponents.Editors.eTextAlignment)
        Me.TRDemandLoadkVA.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRDemandLoadkVA.WatermarkText = "0"
        '
        'TRDemandLoadkW
        '
        Me.TRDemandLoadkW.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.TRDemandLoadkW.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRDemandLoadkW.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRDemandLoadkW.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRDemandLoadkW.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRDemandLoadkW.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TRDemandLoadkW.DisabledForeColor = System.Drawing.Color.Blue
        Me.TRDemandLoadkW.DisplayFormat = "#####0.###"
        Me.TRDemandLoadkW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRDemandLoadkW.Enabled = False
        Me.TRDemandLoadkW.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.TRDemandLoadkW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRDemandLoadkW.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRDemandLoadkW, True)
        Me.TRDemandLoadkW.Increment = 0.001R
        Me.TRDemandLoadkW.Location = New System.Drawing.Point(433, 3)
        Me.TRDemandLoadkW.MaxValue = 99999.0R
        Me.TRDemandLoadkW.MinValue = 0.0R
        Me.TRDemandLoadkW.Name = "TRDemandLoadkW"
        Me.TRDemandLoadkW.Size = New System.Drawing.Size(74, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRDemandLoadkW, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRDemandLoadkW.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.TRDemandLoadkW.TabIndex = 650
        Me.TRDemandLoadkW.WatermarkAlignment = CType(2, DevComponents.Editors.eTextAlignment)
        Me.TRDemandLoadkW.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRDemandLoadkW.WatermarkText = "0"
        '
        'TRConnectedLoadkW
        '
        Me.TRConnectedLoadkW.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.TRConnectedLoadkW.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TRConnectedLoadkW.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TRConnectedLoadkW.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TRConnectedLoadkW.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRConnectedLoadkW.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TRConnectedLoadkW.DisabledForeColor = System.Drawing.Color.Blue
        Me.TRConnectedLoadkW.DisplayFormat = "#####0.###"
        Me.TRConnectedLoadkW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRConnectedLoadkW.Enabled = False
        Me.TRConnectedLoadkW.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.TRConnectedLoadkW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRConnectedLoadkW.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TRConnectedLoadkW, True)
        Me.TRConnectedLoadkW.Increment = 0.001R
        Me.TRConnectedLoadkW.Location = New System.Drawing.Point(213, 3)
        Me.TRConnectedLoadkW.MaxValue = 99999.0R
        Me.TRConnectedLoadkW.MinValue = 0.0R
        Me.TRConnectedLoadkW.Name = "TRConnectedLoadkW"
        Me.TRConnectedLoadkW.Size = New System.Drawing.Size(74, 22)
        eDSuperTooltip.SetSuperTooltip(Me.TRConnectedLoadkW, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("TRConnectedLoadkW.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.TRConnectedLoadkW.TabIndex = 649
        Me.TRConnectedLoadkW.WatermarkAlignment = CType(2, DevComponents.Editors.eTextAlignment)
        Me.TRConnectedLoadkW.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRConnectedLoadkW.WatermarkText = "0"
        '
        'TransformerIDT
        '
        Me.TransformerIDT.Border.Class = "TextBoxBorder"
        Me.TransformerIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TransformerIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TransformerIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransformerIDT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.TransformerIDT, True)
        Me.TransformerIDT.Location = New System.Drawing.Point(100, 100)
        Me.TransformerIDT.Name = "TransformerIDT"
        Me.TransformerIDT.PreventEnterBeep = True
        Me.TransformerIDT.Size = New System.Drawing.Size(790, 22)
        Me.TransformerIDT.TabIndex = 438
        Me.TransformerIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TransformerIDT.WatermarkText = "Transformer ID"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(790, 22)
        Me.DesignIDT.TabIndex = 429
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 16
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(260, 22)
        Me.RevisionNoT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RevisionNoT.TabIndex = 431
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
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(790, 60)
        Me.RemarksT.TabIndex = 427
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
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
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.RevisionDateT.Size = New System.Drawing.Size(260, 22)
        Me.RevisionDateT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RevisionDateT.TabIndex = 433
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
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
        Me.SavedDataGridT.Size = New System.Drawing.Size(898, 443)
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
        'PDF
        '
        Me.PDF.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.PDF.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PDF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PDF.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PDF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PDF.DisabledBackColor = System.Drawing.Color.White
        Me.PDF.DisabledForeColor = System.Drawing.Color.Blue
        Me.PDF.DisplayFormat = "#0.###"
        Me.PDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PDF.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PDF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDF.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.PDF, True)
        Me.PDF.Increment = 0.001R
        Me.PDF.Location = New System.Drawing.Point(753, 3)
        Me.PDF.MaxValue = 1.0R
        Me.PDF.MinValue = 0.001R
        Me.PDF.Name = "PDF"
        Me.PDF.Size = New System.Drawing.Size(53, 22)
        eDSuperTooltip.SetSuperTooltip(Me.PDF, New DevComponents.DotNetBar.SuperTooltipInfo("Panel Diversity Factor", "dradaRio", "Panel Feeder Diversity Factor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Input Range: 0.01 To 1.0", Nothing, CType(resources.GetObject("PDF.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.PDF.TabIndex = 655
        Me.PDF.Value = 0.8R
        Me.PDF.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDF.WatermarkText = "Load Factor"
        '
        'eDTRDF
        '
        Me.eDTRDF.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.eDTRDF.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.eDTRDF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eDTRDF.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.eDTRDF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eDTRDF.DisabledBackColor = System.Drawing.Color.White
        Me.eDTRDF.DisabledForeColor = System.Drawing.Color.Blue
        Me.eDTRDF.DisplayFormat = "#0.###"
        Me.eDTRDF.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.eDTRDF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDTRDF.ForeColor = System.Drawing.Color.Blue
        eDHighlighter.SetHighlightOnFocus(Me.eDTRDF, True)
        Me.eDTRDF.Increment = 0.001R
        Me.eDTRDF.Location = New System.Drawing.Point(190, 10)
        Me.eDTRDF.MaxValue = 1.0R
        Me.eDTRDF.MinValue = 0.001R
        Me.eDTRDF.Name = "eDTRDF"
        Me.eDTRDF.Size = New System.Drawing.Size(80, 22)
        eDSuperTooltip.SetSuperTooltip(Me.eDTRDF, New DevComponents.DotNetBar.SuperTooltipInfo("Frequency", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDTRDF.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.White))
        Me.eDTRDF.TabIndex = 656
        Me.eDTRDF.Value = 0.8R
        Me.eDTRDF.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDTRDF.WatermarkText = "Load Factor"
        '
        'eDFName
        '
        Me.eDFName.HeaderText = "Feeder Name"
        Me.eDFName.Name = "eDFName"
        Me.eDFName.ReadOnly = True
        Me.eDFName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'eDFType
        '
        Me.eDFType.HeaderText = "Type"
        Me.eDFType.Name = "eDFType"
        Me.eDFType.ReadOnly = True
        Me.eDFType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'eDFLoad
        '
        Me.eDFLoad.HeaderText = "Load"
        Me.eDFLoad.Name = "eDFLoad"
        Me.eDFLoad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDFLoad.Width = 50
        '
        'eDFUnit
        '
        Me.eDFUnit.HeaderText = "Load Unit"
        Me.eDFUnit.Name = "eDFUnit"
        Me.eDFUnit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDFUnit.Width = 50
        '
        'eDFPhase
        '
        Me.eDFPhase.HeaderText = "Phase"
        Me.eDFPhase.Name = "eDFPhase"
        Me.eDFPhase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDFPhase.Width = 50
        '
        'eDLF
        '
        Me.eDLF.HeaderText = "Load Factor"
        Me.eDLF.Name = "eDLF"
        Me.eDLF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDLF.Width = 50
        '
        'eDDF
        '
        Me.eDDF.HeaderText = "Diversity Factor"
        Me.eDDF.Name = "eDDF"
        Me.eDDF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDDF.Width = 50
        '
        'eDPF
        '
        Me.eDPF.HeaderText = "Power Factor"
        Me.eDPF.Name = "eDPF"
        Me.eDPF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDPF.Width = 50
        '
        'eDFRun
        '
        Me.eDFRun.HeaderText = "Run Feeder"
        Me.eDFRun.Name = "eDFRun"
        Me.eDFRun.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDFRun.Width = 50
        '
        'eDFStandby
        '
        Me.eDFStandby.HeaderText = "Standby Feeders"
        Me.eDFStandby.Name = "eDFStandby"
        Me.eDFStandby.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDFStandby.Width = 50
        '
        'eDFInter
        '
        Me.eDFInter.HeaderText = "Intermittent Feeders"
        Me.eDFInter.Name = "eDFInter"
        Me.eDFInter.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eDFInter.Width = 50
        '
        'eDTVID
        '
        Me.eDTVID.Header = "Element Name"
        Me.eDTVID.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVID.TooltipText = "Element Name"
        Me.eDTVID.Width = 100
        '
        'eDTVType
        '
        Me.eDTVType.Header = "Type"
        Me.eDTVType.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVType.TooltipText = "Element Type"
        Me.eDTVType.Width = 80
        '
        'eDTVRating
        '
        Me.eDTVRating.Header = "Rating"
        Me.eDTVRating.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVRating.TooltipText = "Element Rating"
        Me.eDTVRating.Width = 80
        '
        'eDTVRatedVoltage
        '
        Me.eDTVRatedVoltage.Header = "Rated Voltage"
        Me.eDTVRatedVoltage.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVRatedVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVRatedVoltage.TooltipText = "Rated Voltage"
        Me.eDTVRatedVoltage.Width = 75
        '
        'eDTVSystemVoltage
        '
        Me.eDTVSystemVoltage.Header = "Nominal System Voltage"
        Me.eDTVSystemVoltage.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVSystemVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVSystemVoltage.TooltipText = "Nominal System Voltage"
        Me.eDTVSystemVoltage.Width = 75
        '
        'eDTVQty
        '
        Me.eDTVQty.Header = "Quantity"
        Me.eDTVQty.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVQty.TooltipText = "Quantity"
        '
        'eDTVLength
        '
        Me.eDTVLength.Header = "Length (Mtr)"
        Me.eDTVLength.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVLength.TooltipText = "Length (Mtr) - Applicable To Cables & Busbars Only"
        Me.eDTVLength.Width = 60
        '
        'eDTVImpedanceOhm
        '
        Me.eDTVImpedanceOhm.Header = "Imp (Ohm)"
        Me.eDTVImpedanceOhm.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVImpedanceOhm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVImpedanceOhm.TooltipText = "Impedance (Ohm)"
        Me.eDTVImpedanceOhm.Width = 60
        '
        'eDTVImpedancePU
        '
        Me.eDTVImpedancePU.Header = "Imp (pu)"
        Me.eDTVImpedancePU.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVImpedancePU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVImpedancePU.TooltipText = "Impedance (pu)"
        Me.eDTVImpedancePU.Width = 60
        '
        'eDTVSCMVA
        '
        Me.eDTVSCMVA.Header = "S.C. (MVA)"
        Me.eDTVSCMVA.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVSCMVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVSCMVA.TooltipText = "S.C. (MVA)"
        Me.eDTVSCMVA.Width = 70
        '
        'eDTVSCkA
        '
        Me.eDTVSCkA.Header = "S.C. (kA)"
        Me.eDTVSCkA.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVSCkA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVSCkA.TooltipText = "S.C. (kA)"
        Me.eDTVSCkA.Width = 70
        '
        'eDTVUniqueName
        '
        Me.eDTVUniqueName.Header = "Name"
        Me.eDTVUniqueName.IsVisible = False
        Me.eDTVUniqueName.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVUniqueName.TooltipText = "Unique Name"
        Me.eDTVUniqueName.Width = 0
        '
        'eDTVPID
        '
        Me.eDTVPID.Header = "PID"
        Me.eDTVPID.IsVisible = False
        Me.eDTVPID.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVPID.TooltipText = "PID"
        Me.eDTVPID.Width = 0
        '
        'eDTVInBus
        '
        Me.eDTVInBus.Header = "In Bus"
        Me.eDTVInBus.IsVisible = False
        Me.eDTVInBus.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVInBus.TooltipText = Nothing
        '
        'eDTVOutBus
        '
        Me.eDTVOutBus.Header = "Out Bus"
        Me.eDTVOutBus.IsVisible = False
        Me.eDTVOutBus.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVOutBus.TooltipText = Nothing
        '
        'eDNID
        '
        Me.eDNID.DataPropertyName = "eDElementID"
        Me.eDNID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNID.IncrementalSearchEnabled = True
        Me.eDNID.LeftMargin = 3
        Me.eDNID.ParentColumn = Me.eDTVID
        '
        'eDNType
        '
        Me.eDNType.DataPropertyName = "eDElementType"
        Me.eDNType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNType.IncrementalSearchEnabled = True
        Me.eDNType.LeftMargin = 3
        Me.eDNType.ParentColumn = Me.eDTVType
        '
        'eDNRating
        '
        Me.eDNRating.DataPropertyName = "eDElementRating"
        Me.eDNRating.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNRating.IncrementalSearchEnabled = True
        Me.eDNRating.LeftMargin = 3
        Me.eDNRating.ParentColumn = Me.eDTVRating
        '
        'eDNRatedVoltage
        '
        Me.eDNRatedVoltage.DataPropertyName = "eDElementRatedVoltage"
        Me.eDNRatedVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNRatedVoltage.IncrementalSearchEnabled = True
        Me.eDNRatedVoltage.LeftMargin = 3
        Me.eDNRatedVoltage.ParentColumn = Me.eDTVRatedVoltage
        Me.eDNRatedVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eDNSystemVoltage
        '
        Me.eDNSystemVoltage.DataPropertyName = "eDElementSystemVoltage"
        Me.eDNSystemVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNSystemVoltage.IncrementalSearchEnabled = True
        Me.eDNSystemVoltage.LeftMargin = 3
        Me.eDNSystemVoltage.ParentColumn = Me.eDTVSystemVoltage
        Me.eDNSystemVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eDNQty
        '
        Me.eDNQty.DataPropertyName = "eDElementQty"
        Me.eDNQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNQty.IncrementalSearchEnabled = True
        Me.eDNQty.LeftMargin = 3
        Me.eDNQty.ParentColumn = Me.eDTVQty
        Me.eDNQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eDNLength
        '
        Me.eDNLength.DataPropertyName = "eDElementLength"
        Me.eDNLength.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNLength.IncrementalSearchEnabled = True
        Me.eDNLength.LeftMargin = 3
        Me.eDNLength.ParentColumn = Me.eDTVLength
        Me.eDNLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eDNImpedanceOhm
        '
        Me.eDNImpedanceOhm.DataPropertyName = "eDElementImpedanceOhm"
        Me.eDNImpedanceOhm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNImpedanceOhm.IncrementalSearchEnabled = True
        Me.eDNImpedanceOhm.LeftMargin = 3
        Me.eDNImpedanceOhm.ParentColumn = Me.eDTVImpedanceOhm
        Me.eDNImpedanceOhm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eDNImpedancePU
        '
        Me.eDNImpedancePU.DataPropertyName = "eDElementImpedancePU"
        Me.eDNImpedancePU.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNImpedancePU.IncrementalSearchEnabled = True
        Me.eDNImpedancePU.LeftMargin = 3
        Me.eDNImpedancePU.ParentColumn = Me.eDTVImpedancePU
        Me.eDNImpedancePU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eDNSCMVA
        '
        Me.eDNSCMVA.DataPropertyName = "eDElementMVAsc"
        Me.eDNSCMVA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNSCMVA.IncrementalSearchEnabled = True
        Me.eDNSCMVA.LeftMargin = 3
        Me.eDNSCMVA.ParentColumn = Me.eDTVSCMVA
        Me.eDNSCMVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eDNSCkA
        '
        Me.eDNSCkA.DataPropertyName = "eDElementkASC"
        Me.eDNSCkA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNSCkA.IncrementalSearchEnabled = True
        Me.eDNSCkA.LeftMargin = 3
        Me.eDNSCkA.ParentColumn = Me.eDTVSCkA
        Me.eDNSCkA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eDNUniqueName
        '
        Me.eDNUniqueName.DataPropertyName = "eDElementName"
        Me.eDNUniqueName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNUniqueName.IncrementalSearchEnabled = True
        Me.eDNUniqueName.LeftMargin = 3
        Me.eDNUniqueName.ParentColumn = Me.eDTVUniqueName
        '
        'eDNPID
        '
        Me.eDNPID.DataPropertyName = "eDElementPID"
        Me.eDNPID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNPID.IncrementalSearchEnabled = True
        Me.eDNPID.LeftMargin = 3
        Me.eDNPID.ParentColumn = Me.eDTVPID
        '
        'eDNInBus
        '
        Me.eDNInBus.DataPropertyName = "eDInBus"
        Me.eDNInBus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNInBus.IncrementalSearchEnabled = True
        Me.eDNInBus.LeftMargin = 3
        Me.eDNInBus.ParentColumn = Me.eDTVInBus
        '
        'eDNOutBus
        '
        Me.eDNOutBus.DataPropertyName = "eDOutBus"
        Me.eDNOutBus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNOutBus.IncrementalSearchEnabled = True
        Me.eDNOutBus.LeftMargin = 3
        Me.eDNOutBus.ParentColumn = Me.eDTVOutBus
        '
        'ElementName
        '
        Me.ElementName.Header = "Element Name"
        Me.ElementName.SortOrder = System.Windows.Forms.SortOrder.None
        Me.ElementName.TooltipText = Nothing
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
        Me.eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.OneTabT})
        Me.eDTabControl.SelectedIndex = 0
    End Sub

End Class
