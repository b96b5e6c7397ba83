Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionIECF))
        Me.PLACET.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PLACET.WatermarkText = "Location Reference"
        Me.RTOL.BackColor = System.Drawing.Color.Transparent
        Me.RTOL.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RTOL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RTOL.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RTOL.DisabledBackColor = System.Drawing.Color.Silver
        Me.RTOL.DisabledForeColor = System.Drawing.Color.Blue
        Me.RTOL.DisplayFormat = "### ### ##0.000000000"
        Me.RTOL.Enabled = False
        Me.RTOL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTOL.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RTOL, True)
        Me.RTOL.Increment = 1.0R
        Me.RTOL.Location = New System.Drawing.Point(10, 10)
        Me.RTOL.Name = "RTOL"
        Me.RTOL.Size = New System.Drawing.Size(80, 22)
        Me.RTOL.TabIndex = 375
        Me.RTOL.WatermarkColor = System.Drawing.Color.Blue
        Me.H.BackColor = System.Drawing.Color.Transparent
        Me.H.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.H.DisplayFormat = "##0.###"
        Me.H.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.H, True)
        Me.H.Increment = 1.0R
        Me.H.Location = New System.Drawing.Point(10, 100)
        Me.H.MaxValue = 999.0R
        Me.H.MinValue = 1.0R
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.H, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("H.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.H.TabIndex = 7
        Me.H.Value = 35.09R
        Me.H.WatermarkColor = System.Drawing.Color.DarkGray
        Me.H.WatermarkText = "Height"
        Me.W.BackColor = System.Drawing.Color.Transparent
        Me.W.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.W.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.W.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.W.DisplayFormat = "##0.###"
        Me.W.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.W, True)
        Me.W.Increment = 1.0R
        Me.W.Location = New System.Drawing.Point(10, 70)
        Me.W.MaxValue = 999.0R
        Me.W.MinValue = 1.0R
        Me.W.Name = "W"
        Me.W.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.W, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("W.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.W.TabIndex = 6
        Me.W.Value = 48.0R
        Me.W.WatermarkColor = System.Drawing.Color.DarkGray
        Me.W.WatermarkText = "Width"
        Me.L.BackColor = System.Drawing.Color.Transparent
        Me.L.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.L.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.L.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.L.DisplayFormat = "##0.###"
        Me.L.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.L, True)
        Me.L.Increment = 1.0R
        Me.L.Location = New System.Drawing.Point(10, 40)
        Me.L.MaxValue = 1000.0R
        Me.L.MinValue = 1.0R
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.L, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("L.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.L.TabIndex = 5
        Me.L.Value = 60.0R
        Me.L.WatermarkColor = System.Drawing.Color.DarkGray
        Me.L.WatermarkText = "Length"
        Me.PLACEVALUET.BackColor = System.Drawing.Color.Transparent
        Me.PLACEVALUET.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PLACEVALUET.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PLACEVALUET.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PLACEVALUET.DisabledBackColor = System.Drawing.Color.Silver
        Me.PLACEVALUET.DisabledForeColor = System.Drawing.Color.Blue
        Me.PLACEVALUET.DisplayFormat = "####0"
        Me.PLACEVALUET.Enabled = False
        Me.PLACEVALUET.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLACEVALUET.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PLACEVALUET, True)
        Me.PLACEVALUET.Increment = 1.0R
        Me.PLACEVALUET.Location = New System.Drawing.Point(10, 70)
        Me.PLACEVALUET.Name = "PLACEVALUET"
        Me.PLACEVALUET.Size = New System.Drawing.Size(80, 23)
        Me.PLACEVALUET.TabIndex = 4
        Me.PLACEVALUET.Value = 11.0R
        Me.PLACEVALUET.WatermarkColor = System.Drawing.Color.Blue
        '
        'BLDGNAME
        '
        Me.BLDGNAME.Border.Class = "TextBoxBorder"
        Me.BLDGNAME.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BLDGNAME.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLDGNAME.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.BLDGNAME, True)
        Me.BLDGNAME.Location = New System.Drawing.Point(10, 10)
        Me.BLDGNAME.Name = "BLDGNAME"
        Me.BLDGNAME.PreventEnterBeep = True
        Me.BLDGNAME.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.BLDGNAME, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("BLDGNAME.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.BLDGNAME.TabIndex = 1
        Me.BLDGNAME.Text = "Control Room"
        Me.BLDGNAME.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BLDGNAME.WatermarkText = "Structure/Building Location"
        Me.KS2T.BackColor = System.Drawing.Color.Transparent
        Me.KS2T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KS2T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KS2T.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KS2T.DisabledBackColor = System.Drawing.Color.Silver
        Me.KS2T.DisabledForeColor = System.Drawing.Color.Blue
        Me.KS2T.DisplayFormat = "### ### ##0.####"
        Me.KS2T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KS2T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.KS2T, True)
        Me.KS2T.Increment = 1.0R
        Me.KS2T.Location = New System.Drawing.Point(10, 40)
        Me.KS2T.Name = "KS2T"
        Me.KS2T.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.KS2T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("KS2T.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.KS2T.TabIndex = 25
        Me.KS2T.Value = 1.0R
        Me.KS2T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.KS2T.WatermarkText = "Wiring Factor - KS2T"
        Me.KS1T.BackColor = System.Drawing.Color.Transparent
        Me.KS1T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KS1T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KS1T.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KS1T.DisabledBackColor = System.Drawing.Color.Silver
        Me.KS1T.DisabledForeColor = System.Drawing.Color.Blue
        Me.KS1T.DisplayFormat = "### ### ##0.####"
        Me.KS1T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KS1T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.KS1T, True)
        Me.KS1T.Increment = 1.0R
        Me.KS1T.Location = New System.Drawing.Point(10, 10)
        Me.KS1T.MinValue = 1.0R
        Me.KS1T.Name = "KS1T"
        Me.KS1T.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.KS1T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("KS1T.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.KS1T.TabIndex = 24
        Me.KS1T.Value = 1.0R
        Me.KS1T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.KS1T.WatermarkText = "Internal Wiring Factor - KS1T"
        Me.TD.BackColor = System.Drawing.Color.Transparent
        Me.TD.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TD.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TD.DisabledBackColor = System.Drawing.Color.Silver
        Me.TD.DisabledForeColor = System.Drawing.Color.Blue
        Me.TD.DisplayFormat = "##0"
        Me.TD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TD.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TD, True)
        Me.TD.Increment = 1.0R
        Me.TD.Location = New System.Drawing.Point(10, 130)
        Me.TD.MaxValue = 365.0R
        Me.TD.MinValue = 1.0R
        Me.TD.Name = "TD"
        Me.TD.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.TD, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("TD.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.TD.TabIndex = 18
        Me.TD.Value = 26.0R
        Me.TD.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TD.WatermarkText = "No. of Thunderstorm Days/Year"
        '
        'CET
        '
        Me.CET.DisplayMember = "Text"
        Me.CET.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CET.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CET.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CET.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CET.ForeColor = System.Drawing.Color.Blue
        Me.CET.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CET, True)
        Me.CET.ItemHeight = 17
        Me.CET.Items.AddRange(New Object() {Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17})
        Me.CET.Location = New System.Drawing.Point(10, 100)
        Me.CET.Name = "CET"
        Me.CET.Size = New System.Drawing.Size(180, 23)
        Me.CET.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.CET, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CET.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.CET.TabIndex = 17
        Me.CET.WatermarkColor = System.Drawing.Color.Blue
        Me.CET.WatermarkText = "Incoming Line Environmental"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "Rural"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "Suburban"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "Urban"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "Urban with Tall Buildings"
        '
        'CTT
        '
        Me.CTT.DisplayMember = "Text"
        Me.CTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CTT.ForeColor = System.Drawing.Color.Blue
        Me.CTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CTT, True)
        Me.CTT.ItemHeight = 17
        Me.CTT.Items.AddRange(New Object() {Me.ComboItem11, Me.ComboItem12, Me.ComboItem13})
        Me.CTT.Location = New System.Drawing.Point(10, 70)
        Me.CTT.Name = "CTT"
        Me.CTT.Size = New System.Drawing.Size(180, 23)
        Me.CTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.CTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CTT.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.CTT.TabIndex = 16
        Me.CTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CTT.WatermarkText = "Incoming Line Type"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "LV Power"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "Telecommunication or Data Line"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "HV Power"
        '
        'CIT
        '
        Me.CIT.DisplayMember = "Text"
        Me.CIT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CIT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CIT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CIT.ForeColor = System.Drawing.Color.Blue
        Me.CIT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CIT, True)
        Me.CIT.ItemHeight = 16
        Me.CIT.Items.AddRange(New Object() {Me.ComboItem8, Me.ComboItem9, Me.ComboItem10})
        Me.CIT.Location = New System.Drawing.Point(10, 40)
        Me.CIT.Name = "CIT"
        Me.CIT.Size = New System.Drawing.Size(180, 22)
        Me.CIT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.CIT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CIT.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.CIT.TabIndex = 15
        Me.CIT.WatermarkColor = System.Drawing.Color.Blue
        Me.CIT.WatermarkText = "Line Installation Factor"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Arial"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "Buried"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "Buried with Mesh Earth Terminations"
        '
        'CDT
        '
        Me.CDT.DisplayMember = "Text"
        Me.CDT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CDT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CDT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDT.ForeColor = System.Drawing.Color.Blue
        Me.CDT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CDT, True)
        Me.CDT.ItemHeight = 16
        Me.CDT.Items.AddRange(New Object() {Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7})
        Me.CDT.Location = New System.Drawing.Point(10, 10)
        Me.CDT.Name = "CDT"
        Me.CDT.Size = New System.Drawing.Size(180, 22)
        Me.CDT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.CDT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CDT.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.CDT.TabIndex = 14
        Me.CDT.WatermarkColor = System.Drawing.Color.Blue
        Me.CDT.WatermarkText = "Structure/Building Location"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Structure Surrounded by Higher Objects"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Structure Surrounded by Similar or Lower Objects"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Isolated Structure-No Other Objects Nearby"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Isolated Structure On Top Of a Hill or a Hillock"
        '
        'CDJ
        '
        Me.CDJ.BackColor = System.Drawing.Color.Transparent
        Me.CDJ.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CDJ.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CDJ.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CDJ.DisabledBackColor = System.Drawing.Color.Silver
        Me.CDJ.DisabledForeColor = System.Drawing.Color.Blue
        Me.CDJ.DisplayFormat = "### ### ##0.0000"
        Me.CDJ.Enabled = False
        Me.CDJ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDJ.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CDJ, True)
        Me.CDJ.Increment = 1.0R
        Me.CDJ.Location = New System.Drawing.Point(10, 100)
        Me.CDJ.Name = "CDJ"
        Me.CDJ.Size = New System.Drawing.Size(80, 22)
        Me.CDJ.TabIndex = 395
        Me.CDJ.WatermarkColor = System.Drawing.Color.Blue
        Me.HADJ.BackColor = System.Drawing.Color.Transparent
        Me.HADJ.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HADJ.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HADJ.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HADJ.DisplayFormat = "##0.###"
        Me.HADJ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HADJ.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.HADJ, True)
        Me.HADJ.Increment = 1.0R
        Me.HADJ.Location = New System.Drawing.Point(10, 70)
        Me.HADJ.MaxValue = 1000.0R
        Me.HADJ.MinValue = 0.0R
        Me.HADJ.Name = "HADJ"
        Me.HADJ.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.HADJ, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("HADJ.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.HADJ.TabIndex = 22
        Me.HADJ.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HADJ.WatermarkText = "Building Height"
        Me.WADJ.BackColor = System.Drawing.Color.Transparent
        Me.WADJ.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.WADJ.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WADJ.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.WADJ.DisplayFormat = "##0.###"
        Me.WADJ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WADJ.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.WADJ, True)
        Me.WADJ.Increment = 1.0R
        Me.WADJ.Location = New System.Drawing.Point(10, 40)
        Me.WADJ.MaxValue = 1000.0R
        Me.WADJ.MinValue = 0.0R
        Me.WADJ.Name = "WADJ"
        Me.WADJ.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.WADJ, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("WADJ.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.WADJ.TabIndex = 21
        Me.WADJ.WatermarkColor = System.Drawing.Color.DarkGray
        Me.WADJ.WatermarkText = "Building Width"
        Me.LADJ.BackColor = System.Drawing.Color.Transparent
        Me.LADJ.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LADJ.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LADJ.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LADJ.DisplayFormat = "##0.###"
        Me.LADJ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LADJ.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LADJ, True)
        Me.LADJ.Increment = 1.0R
        Me.LADJ.Location = New System.Drawing.Point(10, 10)
        Me.LADJ.MaxValue = 1000.0R
        Me.LADJ.MinValue = 0.0R
        Me.LADJ.Name = "LADJ"
        Me.LADJ.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LADJ, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LADJ.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.LADJ.TabIndex = 20
        Me.LADJ.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LADJ.WatermarkText = "Building Length"
        Me.LL.BackColor = System.Drawing.Color.Transparent
        Me.LL.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LL.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LL.DisplayFormat = "### ### ##0.####"
        Me.LL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LL.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LL, True)
        Me.LL.Increment = 1.0R
        Me.LL.Location = New System.Drawing.Point(10, 160)
        Me.LL.Name = "LL"
        Me.LL.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LL, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LL.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.LL.TabIndex = 19
        Me.LL.Value = 25.0R
        Me.LL.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LL.WatermarkText = "Length of External line section"
        Me.KS2.BackColor = System.Drawing.Color.Transparent
        Me.KS2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KS2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KS2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KS2.DisabledBackColor = System.Drawing.Color.Silver
        Me.KS2.DisabledForeColor = System.Drawing.Color.Blue
        Me.KS2.DisplayFormat = "### ### ##0.0000"
        Me.KS2.Enabled = False
        Me.KS2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KS2.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.KS2, True)
        Me.KS2.Increment = 1.0R
        Me.KS2.Location = New System.Drawing.Point(10, 40)
        Me.KS2.Name = "KS2"
        Me.KS2.Size = New System.Drawing.Size(80, 22)
        Me.KS2.TabIndex = 387
        Me.KS2.WatermarkColor = System.Drawing.Color.Blue
        Me.KS1.BackColor = System.Drawing.Color.Transparent
        Me.KS1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KS1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KS1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KS1.DisabledBackColor = System.Drawing.Color.Silver
        Me.KS1.DisabledForeColor = System.Drawing.Color.Blue
        Me.KS1.DisplayFormat = "### ### ##0.0000"
        Me.KS1.Enabled = False
        Me.KS1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KS1.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.KS1, True)
        Me.KS1.Increment = 1.0R
        Me.KS1.Location = New System.Drawing.Point(10, 10)
        Me.KS1.Name = "KS1"
        Me.KS1.Size = New System.Drawing.Size(80, 22)
        Me.KS1.TabIndex = 386
        Me.KS1.WatermarkColor = System.Drawing.Color.Blue
        Me.CE.BackColor = System.Drawing.Color.Transparent
        Me.CE.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CE.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CE.DisabledBackColor = System.Drawing.Color.Silver
        Me.CE.DisabledForeColor = System.Drawing.Color.Blue
        Me.CE.DisplayFormat = "### ### ##0.0000"
        Me.CE.Enabled = False
        Me.CE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CE.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CE, True)
        Me.CE.Increment = 1.0R
        Me.CE.Location = New System.Drawing.Point(10, 100)
        Me.CE.Name = "CE"
        Me.CE.Size = New System.Drawing.Size(80, 22)
        Me.CE.TabIndex = 385
        Me.CE.WatermarkColor = System.Drawing.Color.Blue
        Me.CT.BackColor = System.Drawing.Color.Transparent
        Me.CT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CT.DisabledBackColor = System.Drawing.Color.Silver
        Me.CT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CT.DisplayFormat = "### ### ##0.0000"
        Me.CT.Enabled = False
        Me.CT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CT, True)
        Me.CT.Increment = 1.0R
        Me.CT.Location = New System.Drawing.Point(10, 70)
        Me.CT.Name = "CT"
        Me.CT.Size = New System.Drawing.Size(80, 22)
        Me.CT.TabIndex = 384
        Me.CT.WatermarkColor = System.Drawing.Color.Blue
        Me.CI.BackColor = System.Drawing.Color.Transparent
        Me.CI.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CI.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CI.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CI.DisabledBackColor = System.Drawing.Color.Silver
        Me.CI.DisabledForeColor = System.Drawing.Color.Blue
        Me.CI.DisplayFormat = "### ### ##0.0000"
        Me.CI.Enabled = False
        Me.CI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CI.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CI, True)
        Me.CI.Increment = 1.0R
        Me.CI.Location = New System.Drawing.Point(10, 40)
        Me.CI.Name = "CI"
        Me.CI.Size = New System.Drawing.Size(80, 22)
        Me.CI.TabIndex = 383
        Me.CI.WatermarkColor = System.Drawing.Color.Blue
        Me.CD.BackColor = System.Drawing.Color.Transparent
        Me.CD.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CD.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CD.DisabledBackColor = System.Drawing.Color.Silver
        Me.CD.DisabledForeColor = System.Drawing.Color.Blue
        Me.CD.DisplayFormat = "### ### ##0.0000"
        Me.CD.Enabled = False
        Me.CD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CD.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CD, True)
        Me.CD.Increment = 1.0R
        Me.CD.Location = New System.Drawing.Point(10, 10)
        Me.CD.Name = "CD"
        Me.CD.Size = New System.Drawing.Size(80, 22)
        Me.CD.TabIndex = 382
        Me.CD.WatermarkColor = System.Drawing.Color.Blue
        '
        'CLIT
        '
        Me.CLIT.DisplayMember = "Text"
        Me.CLIT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CLIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CLIT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CLIT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLIT.ForeColor = System.Drawing.Color.Blue
        Me.CLIT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CLIT, True)
        Me.CLIT.ItemHeight = 17
        Me.CLIT.Items.AddRange(New Object() {Me.eDRevisionR9, Me.eDRevisionR10, Me.eDRevisionR11, Me.ComboItem52, Me.ComboItem53, Me.ComboItem54, Me.ComboItem55, Me.ComboItem56, Me.ComboItem57, Me.ComboItem58})
        Me.CLIT.Location = New System.Drawing.Point(10, 10)
        Me.CLIT.Name = "CLIT"
        Me.CLIT.Size = New System.Drawing.Size(180, 23)
        Me.CLIT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.CLIT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CLIT.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.CLIT.TabIndex = 30
        Me.CLIT.WatermarkColor = System.Drawing.Color.Blue
        Me.CLIT.WatermarkText = "Shielding, Grounding, Isolation conditions of internal of incoming line"
        '
        'eDRevisionR9
        '
        Me.eDRevisionR9.Text = "External Line Unshilded"
        '
        'eDRevisionR10
        '
        Me.eDRevisionR10.Text = "Buried Line Unshilded"
        '
        'eDRevisionR11
        '
        Me.eDRevisionR11.Text = "Multi Grounded Neutral Power Line"
        '
        'ComboItem52
        '
        Me.ComboItem52.Text = "Shielded Buried Line (Power / Telecom) & Shield not bonded to Equipment Bonds"
        '
        'ComboItem53
        '
        Me.ComboItem53.Text = "Shielded Arial Line (Power / Telecom) & Shield not bonded to Equipment Bonds"
        '
        'ComboItem54
        '
        Me.ComboItem54.Text = "Shielded Buried Line (Power / Telecom) & Shield Bonded Equipment Bonds"
        '
        'ComboItem55
        '
        Me.ComboItem55.Text = "Shielded Arial Line (Power / Telecom) & Shield Bonded to Equipment Bonds"
        '
        'ComboItem56
        '
        Me.ComboItem56.Text = "Lightning Protective Cable in Lightning Protected Cable Duct & Shield Bonded to Eq" &
    "uipment Bonds"
        '
        'ComboItem57
        '
        Me.ComboItem57.Text = "No External Line"
        '
        'ComboItem58
        '
        Me.ComboItem58.Text = "Any Type & Isolating Interface"
        '
        'PLIT
        '
        Me.PLIT.DisplayMember = "Text"
        Me.PLIT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PLIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PLIT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PLIT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLIT.ForeColor = System.Drawing.Color.Blue
        Me.PLIT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PLIT, True)
        Me.PLIT.ItemHeight = 17
        Me.PLIT.Items.AddRange(New Object() {Me.ComboItem88, Me.ComboItem89, Me.ComboItem90, Me.ComboItem91, Me.ComboItem92, Me.ComboItem93, Me.ComboItem94, Me.ComboItem95, Me.ComboItem96, Me.ComboItem97})
        Me.PLIT.Location = New System.Drawing.Point(10, 10)
        Me.PLIT.Name = "PLIT"
        Me.PLIT.Size = New System.Drawing.Size(180, 23)
        Me.PLIT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PLIT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("PLIT.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PLIT.TabIndex = 36
        Me.PLIT.WatermarkColor = System.Drawing.Color.Blue
        Me.PLIT.WatermarkText = "Incoming line type and impulse withstand voltage"
        '
        'ComboItem88
        '
        Me.ComboItem88.Text = "Power Lines Impulse Withstand Voltage UW  = 1.0 kV"
        '
        'ComboItem89
        '
        Me.ComboItem89.Text = "Power Lines Impulse Withstand Voltage UW  = 1.5 kV"
        '
        'ComboItem90
        '
        Me.ComboItem90.Text = "Power Lines Impulse Withstand Voltage UW  = 2.5 kV"
        '
        'ComboItem91
        '
        Me.ComboItem91.Text = "Power Lines Impulse Withstand Voltage UW  = 4.0 kV"
        '
        'ComboItem92
        '
        Me.ComboItem92.Text = "Power Lines Impulse Withstand Voltage UW  = 6.0 kV"
        '
        'ComboItem93
        '
        Me.ComboItem93.Text = "TLC Lines Impulse Withstand Voltage UW  = 1.0 kV"
        '
        'ComboItem94
        '
        Me.ComboItem94.Text = "TLC Lines Impulse Withstand Voltage UW  = 1.5 kV"
        '
        'ComboItem95
        '
        Me.ComboItem95.Text = "TLC Lines Impulse Withstand Voltage UW  = 2.5 kV"
        '
        'ComboItem96
        '
        Me.ComboItem96.Text = "TLC Lines Impulse Withstand Voltage UW  = 4.0 kV"
        '
        'ComboItem97
        '
        Me.ComboItem97.Text = "TLC Lines Impulse Withstand Voltage UW  = 6.0 kV"
        '
        'PLDT
        '
        Me.PLDT.DisplayMember = "Text"
        Me.PLDT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PLDT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PLDT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PLDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLDT.ForeColor = System.Drawing.Color.Blue
        Me.PLDT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PLDT, True)
        Me.PLDT.ItemHeight = 17
        Me.PLDT.Items.AddRange(New Object() {Me.ComboItem72, Me.ComboItem73, Me.ComboItem74, Me.ComboItem75, Me.ComboItem76, Me.ComboItem77, Me.ComboItem78, Me.ComboItem79, Me.ComboItem80, Me.ComboItem81, Me.ComboItem82, Me.ComboItem83, Me.ComboItem84, Me.ComboItem85, Me.ComboItem86, Me.ComboItem87})
        Me.PLDT.Location = New System.Drawing.Point(10, 100)
        Me.PLDT.Name = "PLDT"
        Me.PLDT.Size = New System.Drawing.Size(180, 23)
        Me.PLDT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PLDT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("PLDT.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PLDT.TabIndex = 35
        Me.PLDT.WatermarkColor = System.Drawing.Color.Blue
        Me.PLDT.WatermarkText = "Routing, Shielding and Bonding Condition"
        '
        'ComboItem72
        '
        Me.ComboItem72.Text = "Arial or Buried line - Not Bonded"
        '
        'ComboItem73
        '
        Me.ComboItem73.Text = "5 Ohm/km < Rs < 20 Ohm/Km & Uw = 1 kV"
        '
        'ComboItem74
        '
        Me.ComboItem74.Text = "5 Ohm/km < Rs < 20 Ohm/Km & Uw = 1.5 kV"
        '
        'ComboItem75
        '
        Me.ComboItem75.Text = "5 Ohm/km < Rs < 20 Ohm/Km & Uw = 2.5 kV"
        '
        'ComboItem76
        '
        Me.ComboItem76.Text = "5 Ohm/km < Rs < 20 Ohm/Km & Uw = 4 kV"
        '
        'ComboItem77
        '
        Me.ComboItem77.Text = "5 Ohm/km < Rs < 20 Ohm/Km & Uw = 6 kV"
        '
        'ComboItem78
        '
        Me.ComboItem78.Text = "1 Ohm/km < Rs < 5 Ohm/Km & Uw = 1 kV"
        '
        'ComboItem79
        '
        Me.ComboItem79.Text = "1 Ohm/km < Rs < 5 Ohm/Km & Uw = 1.5 kV"
        '
        'ComboItem80
        '
        Me.ComboItem80.Text = "1 Ohm/km < Rs < 5 Ohm/Km & Uw = 2.5 kV"
        '
        'ComboItem81
        '
        Me.ComboItem81.Text = "1 Ohm/km < Rs < 5 Ohm/Km & Uw = 4 kV"
        '
        'ComboItem82
        '
        Me.ComboItem82.Text = "1 Ohm/km < Rs < 5 Ohm/Km & Uw = 6 kV"
        '
        'ComboItem83
        '
        Me.ComboItem83.Text = "Rs < 1 Ohm/Km & Uw = 1 Kv"
        '
        'ComboItem84
        '
        Me.ComboItem84.Text = "Rs < 1 Ohm/Km & Uw = 1.5 kV"
        '
        'ComboItem85
        '
        Me.ComboItem85.Text = "Rs < 1 Ohm/Km & Uw = 2.5 kV"
        '
        'ComboItem86
        '
        Me.ComboItem86.Text = "Rs < 1 Ohm/Km & Uw = 4 kV"
        '
        'ComboItem87
        '
        Me.ComboItem87.Text = "Rs < 1 Ohm/Km & Uw = 6 kV"
        '
        'PEBT
        '
        Me.PEBT.DisplayMember = "Text"
        Me.PEBT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PEBT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PEBT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PEBT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PEBT.ForeColor = System.Drawing.Color.Blue
        Me.PEBT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PEBT, True)
        Me.PEBT.ItemHeight = 17
        Me.PEBT.Items.AddRange(New Object() {Me.ComboItem67, Me.ComboItem68, Me.ComboItem69, Me.ComboItem70, Me.ComboItem71})
        Me.PEBT.Location = New System.Drawing.Point(10, 70)
        Me.PEBT.Name = "PEBT"
        Me.PEBT.Size = New System.Drawing.Size(180, 23)
        Me.PEBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PEBT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("PEBT.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PEBT.TabIndex = 34
        Me.PEBT.WatermarkColor = System.Drawing.Color.Blue
        Me.PEBT.WatermarkText = "SPD System Installation at entering incoming line"
        '
        'ComboItem67
        '
        Me.ComboItem67.Text = "No SPD System"
        '
        'ComboItem68
        '
        Me.ComboItem68.Text = "III-IV"
        '
        'ComboItem69
        '
        Me.ComboItem69.Text = "II"
        '
        'ComboItem70
        '
        Me.ComboItem70.Text = "I"
        '
        'ComboItem71
        '
        Me.ComboItem71.Text = "Installation With Good SPD System"
        '
        'PTUT
        '
        Me.PTUT.DisplayMember = "Text"
        Me.PTUT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PTUT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PTUT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PTUT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTUT.ForeColor = System.Drawing.Color.Blue
        Me.PTUT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PTUT, True)
        Me.PTUT.ItemHeight = 17
        Me.PTUT.Items.AddRange(New Object() {Me.ComboItem63, Me.ComboItem64, Me.ComboItem65, Me.ComboItem66})
        Me.PTUT.Location = New System.Drawing.Point(10, 40)
        Me.PTUT.Name = "PTUT"
        Me.PTUT.Size = New System.Drawing.Size(180, 23)
        Me.PTUT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTUT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("PTUT.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.PTUT.TabIndex = 33
        Me.PTUT.WatermarkColor = System.Drawing.Color.Blue
        Me.PTUT.WatermarkText = "Protection Measures against Touch and Step Voltages  to human beings for flash to" &
    " entering I/C line"
        '
        'ComboItem63
        '
        Me.ComboItem63.Text = "No Protection Measures"
        '
        'ComboItem64
        '
        Me.ComboItem64.Text = "Warning Notices"
        '
        'ComboItem65
        '
        Me.ComboItem65.Text = "Electrical Insullation"
        '
        'ComboItem66
        '
        Me.ComboItem66.Text = "Physical Restrictions"
        '
        'KS3T
        '
        Me.KS3T.DisplayMember = "Text"
        Me.KS3T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.KS3T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KS3T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.KS3T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KS3T.ForeColor = System.Drawing.Color.Blue
        Me.KS3T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.KS3T, True)
        Me.KS3T.ItemHeight = 17
        Me.KS3T.Items.AddRange(New Object() {Me.ComboItem59, Me.ComboItem60, Me.ComboItem61, Me.ComboItem62})
        Me.KS3T.Location = New System.Drawing.Point(10, 40)
        Me.KS3T.Name = "KS3T"
        Me.KS3T.Size = New System.Drawing.Size(180, 23)
        Me.KS3T.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.KS3T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("KS3T.SuperTooltip"), Global.System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.System))
        Me.KS3T.TabIndex = 31
        Me.KS3T.WatermarkColor = System.Drawing.Color.Blue
        Me.KS3T.WatermarkText = "Internal Wiring Characteristics"
        '
        'ComboItem59
        '
        Me.ComboItem59.Text = "Unshielded Cable - No Routing Precaution in Order to Avoid Loops"
        '
        'ComboItem60
        '
        Me.ComboItem60.Text = "Unshielded Cable - Routing Precaution in Order to Avoid Large Loops"
        '
        'ComboItem61
        '
        Me.ComboItem61.Text = "Unshielded Cable - Routing Precaution in Order to Avoid Loops"
        '
        'ComboItem62
        '
        Me.ComboItem62.Text = "Shielded Cables and Cables Running in Metal Conduits"
        '
        'CLDT
        '
        Me.CLDT.DisplayMember = "Text"
        Me.CLDT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CLDT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CLDT.FocusHighlightColor = System.Drawing.SystemColors.Highlight

    End Sub
End Class
