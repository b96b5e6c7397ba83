Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionIECF))
        Me.CLDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLDT.ForeColor = System.Drawing.Color.Blue
        Me.CLDT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CLDT, True)
        Me.CLDT.ItemHeight = 17
        Me.CLDT.Items.AddRange(New Object() {Me.ComboItem39, Me.ComboItem40, Me.ComboItem41, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8})
        Me.CLDT.Location = New System.Drawing.Point(10, 100)
        Me.CLDT.Name = "CLDT"
        Me.CLDT.Size = New System.Drawing.Size(180, 23)
        Me.CLDT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.CLDT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("CLDT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.CLDT.TabIndex = 29
        Me.CLDT.WatermarkColor = System.Drawing.Color.Blue
        Me.CLDT.WatermarkText = "Shielding, Grounding, Isolation conditions of internal systems for protection aga" & _
    "inst flash ON I/C line"
        '
        'ComboItem39
        '
        Me.ComboItem39.Text = "External Line Unshilded"
        '
        'ComboItem40
        '
        Me.ComboItem40.Text = "Buried Line Unshilded"
        '
        'ComboItem41
        '
        Me.ComboItem41.Text = "Multi Grounded Neutral Power Line"
        '
        'eDRevisionR2
        '
        Me.eDRevisionR2.Text = "Shielded Buried Line (Power / Telecom) & Shield not bonded to Equipment Bonds"
        '
        'eDRevisionR3
        '
        Me.eDRevisionR3.Text = "Shielded Arial Line (Power / Telecom) & Shield not bonded to Equipment Bonds"
        '
        'eDRevisionR4
        '
        Me.eDRevisionR4.Text = "Shielded Buried Line (Power / Telecom) & Shield Bonded Equipment Bonds"
        '
        'eDRevisionR5
        '
        Me.eDRevisionR5.Text = "Shielded Arial Line (Power / Telecom) & Shield Bonded to Equipment Bonds"
        '
        'eDRevisionR6
        '
        Me.eDRevisionR6.Text = "Lightning Protective Cable in Lightning Protected Cable Duct & Shield Bonded to Eq" & _
    "uipment Bonds"
        '
        'eDRevisionR7
        '
        Me.eDRevisionR7.Text = "No External Line"
        '
        'eDRevisionR8
        '
        Me.eDRevisionR8.Text = "Any Type & Isolating Interface"
        '
        'PSPDT
        '
        Me.PSPDT.DisplayMember = "Text"
        Me.PSPDT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PSPDT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PSPDT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PSPDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PSPDT.ForeColor = System.Drawing.Color.Blue
        Me.PSPDT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PSPDT, True)
        Me.PSPDT.ItemHeight = 17
        Me.PSPDT.Items.AddRange(New Object() {Me.ComboItem34, Me.ComboItem35, Me.ComboItem36, Me.ComboItem37, Me.ComboItem38})
        Me.PSPDT.Location = New System.Drawing.Point(10, 70)
        Me.PSPDT.Name = "PSPDT"
        Me.PSPDT.Size = New System.Drawing.Size(180, 23)
        Me.PSPDT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PSPDT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("PSPDT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PSPDT.TabIndex = 28
        Me.PSPDT.WatermarkColor = System.Drawing.Color.Blue
        Me.PSPDT.WatermarkText = "Protection Measures against failure of internal system(SPD installations)"
        '
        'ComboItem34
        '
        Me.ComboItem34.Text = "No Coordinated SPD System"
        '
        'ComboItem35
        '
        Me.ComboItem35.Text = "III-IV "
        '
        'ComboItem36
        '
        Me.ComboItem36.Text = "II"
        '
        'ComboItem37
        '
        Me.ComboItem37.Text = "I"
        '
        'ComboItem38
        '
        Me.ComboItem38.Text = "Installation With Good SPD System"
        '
        'PBT
        '
        Me.PBT.DisplayMember = "Text"
        Me.PBT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PBT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PBT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PBT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBT.ForeColor = System.Drawing.Color.Blue
        Me.PBT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PBT, True)
        Me.PBT.ItemHeight = 17
        Me.PBT.Items.AddRange(New Object() {Me.ComboItem27, Me.ComboItem28, Me.ComboItem29, Me.eDRevisionR0, Me.eDRevisionR1, Me.ComboItem32, Me.ComboItem33})
        Me.PBT.Location = New System.Drawing.Point(10, 40)
        Me.PBT.Name = "PBT"
        Me.PBT.Size = New System.Drawing.Size(180, 23)
        Me.PBT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PBT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("PBT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PBT.TabIndex = 27
        Me.PBT.WatermarkColor = System.Drawing.Color.Blue
        Me.PBT.WatermarkText = "Protection Measures to reduce physical demage to structure"
        '
        'ComboItem27
        '
        Me.ComboItem27.Text = "Structure Not Protected"
        '
        'ComboItem28
        '
        Me.ComboItem28.Text = "Protection With LPS IV"
        '
        'ComboItem29
        '
        Me.ComboItem29.Text = "Protection With LPS III"
        '
        'eDRevisionR0
        '
        Me.eDRevisionR0.Text = "Protection With LPS II"
        '
        'eDRevisionR1
        '
        Me.eDRevisionR1.Text = "Protection With LPS I"
        '
        'ComboItem32
        '
        Me.ComboItem32.Text = "Protection With LPS I + Building Structure + Continuous Metal/RCC"
        '
        'ComboItem33
        '
        Me.ComboItem33.Text = "Protection With Metal Roof + Air Termination"
        '
        'PTAT
        '
        Me.PTAT.DisplayMember = "Text"
        Me.PTAT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PTAT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PTAT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PTAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTAT.ForeColor = System.Drawing.Color.Blue
        Me.PTAT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PTAT, True)
        Me.PTAT.ItemHeight = 17
        Me.PTAT.Items.AddRange(New Object() {Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25, Me.ComboItem26})
        Me.PTAT.Location = New System.Drawing.Point(10, 10)
        Me.PTAT.Name = "PTAT"
        Me.PTAT.Size = New System.Drawing.Size(180, 23)
        Me.PTAT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTAT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("PTAT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PTAT.TabIndex = 26
        Me.PTAT.WatermarkColor = System.Drawing.Color.Blue
        Me.PTAT.WatermarkText = "Protection Measures against Touch and Step Voltages to human beings"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "No Protection Measures"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "Warning Notices"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "Electrical Insulations of Exposed Parts"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "Effective Soil Equipotentialisation"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "Physical Restrictions or Building Framework Used as A Downconductor System"
        '
        'PLI
        '
        Me.PLI.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PLI.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PLI.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PLI.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PLI.DisabledBackColor = System.Drawing.Color.Silver
        Me.PLI.DisabledForeColor = System.Drawing.Color.Blue
        Me.PLI.DisplayFormat = "### ### ##0.00000"
        Me.PLI.Enabled = False
        Me.PLI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLI.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PLI, True)
        Me.PLI.Increment = 1.0R
        Me.PLI.Location = New System.Drawing.Point(10, 10)
        Me.PLI.Name = "PLI"
        Me.PLI.Size = New System.Drawing.Size(80, 22)
        Me.PLI.TabIndex = 408
        Me.PLI.WatermarkColor = System.Drawing.Color.Blue
        '
        'PLD
        '
        Me.PLD.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PLD.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PLD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PLD.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PLD.DisabledBackColor = System.Drawing.Color.Silver
        Me.PLD.DisabledForeColor = System.Drawing.Color.Blue
        Me.PLD.DisplayFormat = "### ### ##0.00000"
        Me.PLD.Enabled = False
        Me.PLD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLD.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PLD, True)
        Me.PLD.Increment = 1.0R
        Me.PLD.Location = New System.Drawing.Point(10, 100)
        Me.PLD.Name = "PLD"
        Me.PLD.Size = New System.Drawing.Size(80, 22)
        Me.PLD.TabIndex = 407
        Me.PLD.WatermarkColor = System.Drawing.Color.Blue
        '
        'PEB
        '
        Me.PEB.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PEB.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PEB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PEB.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PEB.DisabledBackColor = System.Drawing.Color.Silver
        Me.PEB.DisabledForeColor = System.Drawing.Color.Blue
        Me.PEB.DisplayFormat = "### ### ##0.00000"
        Me.PEB.Enabled = False
        Me.PEB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PEB.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PEB, True)
        Me.PEB.Increment = 1.0R
        Me.PEB.Location = New System.Drawing.Point(10, 70)
        Me.PEB.Name = "PEB"
        Me.PEB.Size = New System.Drawing.Size(80, 22)
        Me.PEB.TabIndex = 406
        Me.PEB.WatermarkColor = System.Drawing.Color.Blue
        '
        'PTU
        '
        Me.PTU.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PTU.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTU.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PTU.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PTU.DisabledBackColor = System.Drawing.Color.Silver
        Me.PTU.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTU.DisplayFormat = "### ### ##0.00000"
        Me.PTU.Enabled = False
        Me.PTU.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTU.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PTU, True)
        Me.PTU.Increment = 1.0R
        Me.PTU.Location = New System.Drawing.Point(10, 40)
        Me.PTU.Name = "PTU"
        Me.PTU.Size = New System.Drawing.Size(80, 22)
        Me.PTU.TabIndex = 405
        Me.PTU.WatermarkColor = System.Drawing.Color.Blue
        '
        'KS4
        '
        Me.KS4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.KS4.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KS4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.KS4.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KS4.DisabledBackColor = System.Drawing.Color.Silver
        Me.KS4.DisabledForeColor = System.Drawing.Color.Blue
        Me.KS4.DisplayFormat = "### ### ##0.00000"
        Me.KS4.Enabled = False
        Me.KS4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KS4.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.KS4, True)
        Me.KS4.Increment = 1.0R
        Me.KS4.Location = New System.Drawing.Point(10, 10)
        Me.KS4.Name = "KS4"
        Me.KS4.Size = New System.Drawing.Size(80, 22)
        Me.KS4.TabIndex = 404
        Me.KS4.WatermarkColor = System.Drawing.Color.Blue
        '
        'KS3
        '
        Me.KS3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.KS3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KS3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.KS3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KS3.DisabledBackColor = System.Drawing.Color.Silver
        Me.KS3.DisabledForeColor = System.Drawing.Color.Blue
        Me.KS3.DisplayFormat = "### ### ##0.00000"
        Me.KS3.Enabled = False
        Me.KS3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KS3.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.KS3, True)
        Me.KS3.Increment = 1.0R
        Me.KS3.Location = New System.Drawing.Point(10, 40)
        Me.KS3.Name = "KS3"
        Me.KS3.Size = New System.Drawing.Size(80, 22)
        Me.KS3.TabIndex = 403
        Me.KS3.WatermarkColor = System.Drawing.Color.Blue
        '
        'CLI
        '
        Me.CLI.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CLI.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CLI.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.CLI.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CLI.DisabledBackColor = System.Drawing.Color.Silver
        Me.CLI.DisabledForeColor = System.Drawing.Color.Blue
        Me.CLI.DisplayFormat = "### ### ##0.00000"
        Me.CLI.Enabled = False
        Me.CLI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLI.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CLI, True)
        Me.CLI.Increment = 1.0R
        Me.CLI.Location = New System.Drawing.Point(10, 10)
        Me.CLI.Name = "CLI"
        Me.CLI.Size = New System.Drawing.Size(80, 22)
        Me.CLI.TabIndex = 402
        Me.CLI.WatermarkColor = System.Drawing.Color.Blue
        '
        'CLD
        '
        Me.CLD.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CLD.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CLD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.CLD.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CLD.DisabledBackColor = System.Drawing.Color.Silver
        Me.CLD.DisabledForeColor = System.Drawing.Color.Blue
        Me.CLD.DisplayFormat = "### ### ##0.00000"
        Me.CLD.Enabled = False
        Me.CLD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLD.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CLD, True)
        Me.CLD.Increment = 1.0R
        Me.CLD.Location = New System.Drawing.Point(10, 100)
        Me.CLD.Name = "CLD"
        Me.CLD.Size = New System.Drawing.Size(80, 22)
        Me.CLD.TabIndex = 401
        Me.CLD.WatermarkColor = System.Drawing.Color.Blue
        '
        'PSPD
        '
        Me.PSPD.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PSPD.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PSPD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PSPD.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PSPD.DisabledBackColor = System.Drawing.Color.Silver
        Me.PSPD.DisabledForeColor = System.Drawing.Color.Blue
        Me.PSPD.DisplayFormat = "### ### ##0.00000"
        Me.PSPD.Enabled = False
        Me.PSPD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PSPD.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PSPD, True)
        Me.PSPD.Increment = 1.0R
        Me.PSPD.Location = New System.Drawing.Point(10, 70)
        Me.PSPD.Name = "PSPD"
        Me.PSPD.Size = New System.Drawing.Size(80, 22)
        Me.PSPD.TabIndex = 400
        Me.PSPD.WatermarkColor = System.Drawing.Color.Blue
        '
        'PB
        '
        Me.PB.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PB.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PB.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PB.DisabledBackColor = System.Drawing.Color.Silver
        Me.PB.DisabledForeColor = System.Drawing.Color.Blue
        Me.PB.DisplayFormat = "### ### ##0.00000"
        Me.PB.Enabled = False
        Me.PB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PB, True)
        Me.PB.Increment = 1.0R
        Me.PB.Location = New System.Drawing.Point(10, 40)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(80, 22)
        Me.PB.TabIndex = 399
        Me.PB.WatermarkColor = System.Drawing.Color.Blue
        '
        'PTA
        '
        Me.PTA.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.PTA.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PTA.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PTA.DisabledBackColor = System.Drawing.Color.Silver
        Me.PTA.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTA.DisplayFormat = "### ### ##0.00000"
        Me.PTA.Enabled = False
        Me.PTA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTA.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PTA, True)
        Me.PTA.Increment = 1.0R
        Me.PTA.Location = New System.Drawing.Point(10, 10)
        Me.PTA.Name = "PTA"
        Me.PTA.Size = New System.Drawing.Size(80, 22)
        Me.PTA.TabIndex = 398
        Me.PTA.WatermarkColor = System.Drawing.Color.Blue
        '
        'KS4T
        '
        Me.KS4T.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.KS4T.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KS4T.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.KS4T.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KS4T.DisplayFormat = "####0.####"
        Me.KS4T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KS4T.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.KS4T, True)
        Me.KS4T.Increment = 1.0R
        Me.KS4T.Location = New System.Drawing.Point(10, 10)
        Me.KS4T.MaxValue = 1000.0R
        Me.KS4T.MinValue = 0.01R
        Me.KS4T.Name = "KS4T"
        Me.KS4T.Size = New System.Drawing.Size(180, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.KS4T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("KS4T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.KS4T.TabIndex = 32
        Me.KS4T.Value = 1.0R
        Me.KS4T.WatermarkColor = System.Drawing.Color.DarkGray
        Me.KS4T.WatermarkText = "Internal Wiring Impulse Withstand Voltage"
        '
        'LO4T
        '
        Me.LO4T.DisplayMember = "Text"
        Me.LO4T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LO4T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LO4T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LO4T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LO4T.ForeColor = System.Drawing.Color.Blue
        Me.LO4T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LO4T, True)
        Me.LO4T.ItemHeight = 17
        Me.LO4T.Items.AddRange(New Object() {Me.ComboItem140, Me.ComboItem137, Me.ComboItem138, Me.ComboItem139})
        Me.LO4T.Location = New System.Drawing.Point(10, 70)
        Me.LO4T.Name = "LO4T"
        Me.LO4T.Size = New System.Drawing.Size(180, 23)
        Me.LO4T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LO4T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LO4T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LO4T.TabIndex = 49
        Me.LO4T.WatermarkColor = System.Drawing.Color.Blue
        Me.LO4T.WatermarkText = "Loss of Internal System of structure - Type of Structure (D3)"
        '
        'ComboItem140
        '
        Me.ComboItem140.Text = "Risk of Explosion"
        '
        'ComboItem137
        '
        Me.ComboItem137.Text = "Hospital, Industrial, Office, Hotel, Commercial"
        '
        'ComboItem138
        '
        Me.ComboItem138.Text = "Museum, Agriculture, School, Church, Public Entertainment"
        '
        'ComboItem139
        '
        Me.ComboItem139.Text = "Others"
        '
        'LF4T
        '
        Me.LF4T.DisplayMember = "Text"
        Me.LF4T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LF4T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LF4T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LF4T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF4T.ForeColor = System.Drawing.Color.Blue
        Me.LF4T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LF4T, True)
        Me.LF4T.ItemHeight = 17
        Me.LF4T.Items.AddRange(New Object() {Me.ComboItem133, Me.ComboItem134, Me.ComboItem135, Me.ComboItem136})
        Me.LF4T.Location = New System.Drawing.Point(10, 40)
        Me.LF4T.Name = "LF4T"
        Me.LF4T.Size = New System.Drawing.Size(180, 23)
        Me.LF4T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LF4T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LF4T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LF4T.TabIndex = 48
        Me.LF4T.WatermarkColor = System.Drawing.Color.Blue
        Me.LF4T.WatermarkText = "Loss of Physical Demage to the structure - Type of Structure (D2)"
        '
        'ComboItem133
        '
        Me.ComboItem133.Text = "Risk of Explosion"
        '
        'ComboItem134
        '
        Me.ComboItem134.Text = "Hospital, Industrial, Museum, Agricultural"
        '
        'ComboItem135
        '
        Me.ComboItem135.Text = "Hotel, School, Office, Church, Public Entertainment, Commercial"
        '
        'ComboItem136
        '
        Me.ComboItem136.Text = "Others"
        '
        'LT4T
        '
        Me.LT4T.DisplayMember = "Text"
        Me.LT4T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LT4T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LT4T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LT4T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT4T.ForeColor = System.Drawing.Color.Blue
        Me.LT4T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LT4T, True)
        Me.LT4T.ItemHeight = 17
        Me.LT4T.Items.AddRange(New Object() {Me.ComboItem132})
        Me.LT4T.Location = New System.Drawing.Point(10, 10)
        Me.LT4T.Name = "LT4T"
        Me.LT4T.Size = New System.Drawing.Size(180, 23)
        Me.LT4T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LT4T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LT4T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LT4T.TabIndex = 47
        Me.LT4T.WatermarkColor = System.Drawing.Color.Blue
        Me.LT4T.WatermarkText = "Loss of Human Life - Type of Structure (D1)"
        '
        'ComboItem132
        '
        Me.ComboItem132.Text = "All Types Where Only Animals are Present"
        '
        'LF3T
        '
        Me.LF3T.DisplayMember = "Text"
        Me.LF3T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LF3T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LF3T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LF3T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF3T.ForeColor = System.Drawing.Color.Blue
        Me.LF3T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LF3T, True)
        Me.LF3T.ItemHeight = 17
        Me.LF3T.Items.AddRange(New Object() {Me.ComboItem51, Me.ComboItem131})
        Me.LF3T.Location = New System.Drawing.Point(10, 10)
        Me.LF3T.Name = "LF3T"
        Me.LF3T.Size = New System.Drawing.Size(180, 23)
        Me.LF3T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LF3T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LF3T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LF3T.TabIndex = 46
        Me.LF3T.WatermarkColor = System.Drawing.Color.Blue
        Me.LF3T.WatermarkText = "Loss of Physical Demage to the structure - Type of Structure (D2)"
        '
        'ComboItem51
        '
        Me.ComboItem51.Text = "None"
        '
        'ComboItem131
        '
        Me.ComboItem131.Text = "Museums, Gallaries"
        '
        'LO2T
        '
        Me.LO2T.DisplayMember = "Text"
        Me.LO2T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LO2T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LO2T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LO2T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LO2T.ForeColor = System.Drawing.Color.Blue
        Me.LO2T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LO2T, True)
        Me.LO2T.ItemHeight = 17
        Me.LO2T.Items.AddRange(New Object() {Me.ComboItem129, Me.ComboItem130})
        Me.LO2T.Location = New System.Drawing.Point(10, 40)
        Me.LO2T.Name = "LO2T"
        Me.LO2T.Size = New System.Drawing.Size(180, 23)
        Me.LO2T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LO2T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LO2T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LO2T.TabIndex = 45
        Me.LO2T.WatermarkColor = System.Drawing.Color.Blue
        Me.LO2T.WatermarkText = "Loss of Internal System of structure - Type of Structure (D3)"
        '
        'ComboItem129
        '
        Me.ComboItem129.Text = "Gas, Water, Power Supply"
        '
        'ComboItem130
        '
        Me.ComboItem130.Text = "TV, Telecommunication Line"
        '
        'LF2T
        '
        Me.LF2T.DisplayMember = "Text"
        Me.LF2T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LF2T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LF2T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LF2T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF2T.ForeColor = System.Drawing.Color.Blue
        Me.LF2T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LF2T, True)
        Me.LF2T.ItemHeight = 17
        Me.LF2T.Items.AddRange(New Object() {Me.ComboItem127, Me.ComboItem128})
        Me.LF2T.Location = New System.Drawing.Point(10, 10)
        Me.LF2T.Name = "LF2T"
        Me.LF2T.Size = New System.Drawing.Size(180, 23)
        Me.LF2T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LF2T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LF2T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LF2T.TabIndex = 44
        Me.LF2T.WatermarkColor = System.Drawing.Color.Blue
        Me.LF2T.WatermarkText = "Loss of Physical Demage to the structure - Type of structure (D2)"
        '
        'ComboItem127
        '
        Me.ComboItem127.Text = "Gas, Water, Power Supply"
        '
        'ComboItem128
        '
        Me.ComboItem128.Text = "TV, Telecommunication Line"
        '
        'HZT
        '
        Me.HZT.DisplayMember = "Text"
        Me.HZT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.HZT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HZT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.HZT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HZT.ForeColor = System.Drawing.Color.Blue
        Me.HZT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.HZT, True)
        Me.HZT.ItemHeight = 17
        Me.HZT.Items.AddRange(New Object() {Me.ComboItem122, Me.ComboItem123, Me.ComboItem124, Me.ComboItem125, Me.ComboItem126})
        Me.HZT.Location = New System.Drawing.Point(10, 190)
        Me.HZT.Name = "HZT"
        Me.HZT.Size = New System.Drawing.Size(180, 23)
        Me.HZT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.HZT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("HZT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.HZT.TabIndex = 43
        Me.HZT.WatermarkColor = System.Drawing.Color.Blue
        Me.HZT.WatermarkText = "Increment Factor - Special Hazards inside structure"
        '
        'ComboItem122
        '
        Me.ComboItem122.Text = "No Special Hazards"
        '
        'ComboItem123
        '
        Me.ComboItem123.Text = "Low Level Panic"
        '
        'ComboItem124
        '
        Me.ComboItem124.Text = "Average Level Panic"
        '
        'ComboItem125
        '
        Me.ComboItem125.Text = "Evacuation Difficulty"
        '
        'ComboItem126
        '
        Me.ComboItem126.Text = "High Level Panic"
        '
        'RFT
        '
        Me.RFT.DisplayMember = "Text"
        Me.RFT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RFT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RFT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.RFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RFT.ForeColor = System.Drawing.Color.Blue
        Me.RFT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RFT, True)
        Me.RFT.ItemHeight = 17
        Me.RFT.Items.AddRange(New Object() {Me.ComboItem114, Me.ComboItem115, Me.ComboItem116, Me.ComboItem117, Me.ComboItem118, Me.ComboItem119, Me.ComboItem121})
        Me.RFT.Location = New System.Drawing.Point(10, 160)
        Me.RFT.Name = "RFT"
        Me.RFT.Size = New System.Drawing.Size(180, 23)
        Me.RFT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RFT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("RFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.RFT.TabIndex = 42
        Me.RFT.WatermarkColor = System.Drawing.Color.Blue
        Me.RFT.WatermarkText = "Reduction Factor - Rise of Fire or explosion of structure"
        '
        'ComboItem114
        '
        Me.ComboItem114.Text = "Explosion - Zone 0, 20 and Solid Explosive"
        '
        'ComboItem115
        '
        Me.ComboItem115.Text = "Explosion - Zone 1, 21"
        '
        'ComboItem116
        '
        Me.ComboItem116.Text = "Explosion - Zone 2, 22"
        '
        'ComboItem117
        '
        Me.ComboItem117.Text = "Fire - High"
        '
        'ComboItem118
        '
        Me.ComboItem118.Text = "Fire - Ordinary"
        '
        'ComboItem119
        '
        Me.ComboItem119.Text = "Fire - Low"
        '
        'ComboItem121
        '
        Me.ComboItem121.Text = "Explosion / Fire - None"
        '
        'RPT
        '
        Me.RPT.DisplayMember = "Text"
        Me.RPT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RPT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RPT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.RPT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPT.ForeColor = System.Drawing.Color.Blue
        Me.RPT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RPT, True)
        Me.RPT.ItemHeight = 17
        Me.RPT.Items.AddRange(New Object() {Me.ComboItem111, Me.ComboItem112, Me.ComboItem113})
        Me.RPT.Location = New System.Drawing.Point(10, 130)
        Me.RPT.Name = "RPT"
        Me.RPT.Size = New System.Drawing.Size(180, 23)
        Me.RPT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RPT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("RPT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.RPT.TabIndex = 41
        Me.RPT.WatermarkColor = System.Drawing.Color.Blue
        Me.RPT.WatermarkText = "Reduction Factor - Provision Against Consequences of Fire in structure"
        '
        'ComboItem111
        '
        Me.ComboItem111.Text = "No Provision"
        '
        'ComboItem112
        '
        Me.ComboItem112.Text = "Extingushers / Manual Extinguishers / Manual Alarm / Hydrant / Escape Routes"
        '
        'ComboItem113
        '
        Me.ComboItem113.Text = "Fixed Automatic Extingushers / Automatic Alarm"
        '
        'RTT
        '
        Me.RTT.DisplayMember = "Text"
        Me.RTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.RTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTT.ForeColor = System.Drawing.Color.Blue
        Me.RTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RTT, True)
        Me.RTT.ItemHeight = 17
        Me.RTT.Items.AddRange(New Object() {Me.ComboItem107, Me.ComboItem108, Me.ComboItem109, Me.ComboItem110})
        Me.RTT.Location = New System.Drawing.Point(10, 100)
        Me.RTT.Name = "RTT"
        Me.RTT.Size = New System.Drawing.Size(180, 23)
        Me.RTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.RTT, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("RTT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.RTT.TabIndex = 40
        Me.RTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RTT.WatermarkText = "Reduction Factor - Type of Floor Surface of the structure"
        '
        'ComboItem107
        '
        Me.ComboItem107.Text = "Agriculture , Concrete"
        '
        'ComboItem108
        '
        Me.ComboItem108.Text = "Marble, Ceramic"
        '
        'ComboItem109
        '
        Me.ComboItem109.Text = "Gravel, Moquette, Carpets"
        '
        'ComboItem110
        '
        Me.ComboItem110.Text = "Asphalt, Linoleum, Wood"
        '
        'LO1T
        '
        Me.LO1T.DisplayMember = "Text"
        Me.LO1T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LO1T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LO1T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LO1T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LO1T.ForeColor = System.Drawing.Color.Blue
        Me.LO1T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LO1T, True)
        Me.LO1T.ItemHeight = 17
        Me.LO1T.Items.AddRange(New Object() {Me.ComboItem104, Me.ComboItem105, Me.ComboItem106})
        Me.LO1T.Location = New System.Drawing.Point(10, 70)
        Me.LO1T.Name = "LO1T"
        Me.LO1T.Size = New System.Drawing.Size(180, 23)
        Me.LO1T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LO1T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LO1T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LO1T.TabIndex = 39
        Me.LO1T.WatermarkColor = System.Drawing.Color.Blue
        Me.LO1T.WatermarkText = "Loss of Internal System of structure - Type of Structure (D3)"
        '
        'ComboItem104
        '
        Me.ComboItem104.Text = "Risk of Explosion"
        '
        'ComboItem105
        '
        Me.ComboItem105.Text = "Intensive Care Unit & Operation Block of Hospital"
        '
        'ComboItem106
        '
        Me.ComboItem106.Text = "Other Parts of Hospital"
        '
        'LF1T
        '
        Me.LF1T.DisplayMember = "Text"
        Me.LF1T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LF1T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LF1T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LF1T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LF1T.ForeColor = System.Drawing.Color.Blue
        Me.LF1T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LF1T, True)
        Me.LF1T.ItemHeight = 17
        Me.LF1T.Items.AddRange(New Object() {Me.ComboItem99, Me.ComboItem100, Me.ComboItem101, Me.ComboItem102, Me.ComboItem103})
        Me.LF1T.Location = New System.Drawing.Point(10, 40)
        Me.LF1T.Name = "LF1T"
        Me.LF1T.Size = New System.Drawing.Size(180, 23)
        Me.LF1T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LF1T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LF1T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LF1T.TabIndex = 38
        Me.LF1T.WatermarkColor = System.Drawing.Color.Blue
        Me.LF1T.WatermarkText = "Loss of Physical Demage to the structure  - Type of Structure (D2)"
        '
        'ComboItem99
        '
        Me.ComboItem99.Text = "Risk of Explosion"
        '
        'ComboItem100
        '
        Me.ComboItem100.Text = "Hospital / Hotel / School / Civil Building"
        '
        'ComboItem101
        '
        Me.ComboItem101.Text = "Public Entertainment / Church / Museum"
        '
        'ComboItem102
        '
        Me.ComboItem102.Text = "Industrial / Commercial"
        '
        'ComboItem103
        '
        Me.ComboItem103.Text = "Others"
        '
        'LT1T
        '
        Me.LT1T.DisplayMember = "Text"
        Me.LT1T.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LT1T.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LT1T.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LT1T.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LT1T.ForeColor = System.Drawing.Color.Blue
        Me.LT1T.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LT1T, True)
        Me.LT1T.ItemHeight = 17
        Me.LT1T.Items.AddRange(New Object() {Me.ComboItem98})
        Me.LT1T.Location = New System.Drawing.Point(10, 10)
        Me.LT1T.Name = "LT1T"
        Me.LT1T.Size = New System.Drawing.Size(180, 23)
        Me.LT1T.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDSuperTooltip.SetSuperTooltip(Me.LT1T, New DevComponents.DotNetBar.SuperTooltipInfo("", "dradaRio", "", Nothing, CType(resources.GetObject("LT1T.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.LT1T.TabIndex = 37
        Me.LT1T.WatermarkColor = System.Drawing.Color.Blue
        Me.LT1T.WatermarkText = "Loss of Human Life - Type of Structure (D1)"
        '
        'ComboItem98
        '
        Me.ComboItem98.Text = "All Types"
        '
        'EquipmentIDT
        '
        '
        '
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(750, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
        '
        '
        '
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(750, 100)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
        '
        '
        '
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(750, 23)
        Me.DesignIDT.TabIndex = 427
    End Sub

End Class
