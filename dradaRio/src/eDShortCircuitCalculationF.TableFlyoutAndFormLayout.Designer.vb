Partial Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDShortCircuitCalculationF))
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel26.Location = New System.Drawing.Point(10, 340)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.TabIndex = 453
        Me.KryptonLabel26.Values.Text = "S. C. Current"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel27.Location = New System.Drawing.Point(10, 140)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(113, 20)
        Me.KryptonLabel27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.TabIndex = 388
        Me.KryptonLabel27.Values.Text = "Secondary Voltage"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel28.Location = New System.Drawing.Point(220, 300)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel28.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel28.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel28.TabIndex = 449
        Me.KryptonLabel28.Values.Text = "MVA"
        '
        'PTRMVAscT
        '
        '
        '
        '
        Me.PTRMVAscT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRMVAscT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRMVAscT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRMVAscT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRMVAscT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRMVAscT.DisplayFormat = "####0.##"
        Me.PTRMVAscT.Enabled = False
        Me.PTRMVAscT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRMVAscT.ForeColor = System.Drawing.Color.Blue
        Me.PTRMVAscT.Increment = 1.0R
        Me.PTRMVAscT.Location = New System.Drawing.Point(120, 300)
        Me.PTRMVAscT.MaxValue = 10000.0R
        Me.PTRMVAscT.MinValue = 0.0R
        Me.PTRMVAscT.Name = "PTRMVAscT"
        Me.PTRMVAscT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRMVAscT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PTRMVAscT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.PTRMVAscT.TabIndex = 307
        Me.PTRMVAscT.WatermarkText = "MVAsc"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel29.Location = New System.Drawing.Point(220, 60)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel29.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel29.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel29.TabIndex = 390
        Me.KryptonLabel29.Values.Text = "kV"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel30.Location = New System.Drawing.Point(10, 300)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel30.TabIndex = 450
        Me.KryptonLabel30.Values.Text = "S. C. Level"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel31.Location = New System.Drawing.Point(220, 140)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel31.TabIndex = 387
        Me.KryptonLabel31.Values.Text = "kV"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel32.Location = New System.Drawing.Point(220, 260)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(26, 20)
        Me.KryptonLabel32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel32.TabIndex = 446
        Me.KryptonLabel32.Values.Text = "PU"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel33.Location = New System.Drawing.Point(10, 180)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(115, 20)
        Me.KryptonLabel33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel33.TabIndex = 394
        Me.KryptonLabel33.Values.Text = "Transformer Rating"
        '
        'PTRImpedancePUT
        '
        '
        '
        '
        Me.PTRImpedancePUT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRImpedancePUT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRImpedancePUT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRImpedancePUT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRImpedancePUT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRImpedancePUT.DisplayFormat = "#0.####"
        Me.PTRImpedancePUT.Enabled = False
        Me.PTRImpedancePUT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRImpedancePUT.ForeColor = System.Drawing.Color.Blue
        Me.PTRImpedancePUT.Increment = 1.0R
        Me.PTRImpedancePUT.Location = New System.Drawing.Point(120, 260)
        Me.PTRImpedancePUT.MaxValue = 10000.0R
        Me.PTRImpedancePUT.MinValue = 0.0R
        Me.PTRImpedancePUT.Name = "PTRImpedancePUT"
        Me.PTRImpedancePUT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRImpedancePUT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PTRImpedancePUT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.PTRImpedancePUT.TabIndex = 306
        Me.PTRImpedancePUT.WatermarkText = "PU"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel34.Location = New System.Drawing.Point(10, 220)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel34.TabIndex = 397
        Me.KryptonLabel34.Values.Text = "Impedance"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel35.Location = New System.Drawing.Point(10, 260)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel35.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel35.TabIndex = 447
        Me.KryptonLabel35.Values.Text = "Impedance"
        '
        'PTRImpedanceOhmT
        '
        '
        '
        '
        Me.PTRImpedanceOhmT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRImpedanceOhmT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRImpedanceOhmT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRImpedanceOhmT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRImpedanceOhmT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRImpedanceOhmT.DisplayFormat = "#0.####"
        Me.PTRImpedanceOhmT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRImpedanceOhmT.ForeColor = System.Drawing.Color.Blue
        Me.PTRImpedanceOhmT.Increment = 1.0R
        Me.PTRImpedanceOhmT.Location = New System.Drawing.Point(120, 220)
        Me.PTRImpedanceOhmT.MaxValue = 1000.0R
        Me.PTRImpedanceOhmT.MinValue = 0.0001R
        Me.PTRImpedanceOhmT.Name = "PTRImpedanceOhmT"
        Me.PTRImpedanceOhmT.Size = New System.Drawing.Size(90, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRImpedanceOhmT, New DevComponents.DotNetBar.SuperTooltipInfo("Total Impedance", "dradaRio", "Enter Total Value Of Impedance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For MV & LV Cables, Busbar & OVerhead Conductor: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total Impedance in Ohm IRESPECTIVE of  length and quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Transformer: % Impedance Value of One Transformer", Nothing, CType(resources.GetObject("PTRImpedanceOhmT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.PTRImpedanceOhmT.TabIndex = 305
        Me.PTRImpedanceOhmT.Value = 10.4R
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel36.Location = New System.Drawing.Point(220, 220)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(21, 20)
        Me.KryptonLabel36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel36.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel36.TabIndex = 396
        Me.KryptonLabel36.Values.Text = "%"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel37.Location = New System.Drawing.Point(220, 100)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel37.TabIndex = 441
        Me.KryptonLabel37.Values.Text = "kV"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel38.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel38.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel38.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel38.TabIndex = 442
        Me.KryptonLabel38.Values.Text = "Primary Voltage"
        '
        'PTRPIDT
        '
        '
        '
        '
        Me.PTRPIDT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PTRPIDT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PTRPIDT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PTRPIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PTRPIDT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PTRPIDT.DisplayFormat = "######0"
        Me.PTRPIDT.Enabled = False
        Me.PTRPIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRPIDT.ForeColor = System.Drawing.Color.Blue
        Me.PTRPIDT.Increment = 1.0R
        Me.PTRPIDT.Location = New System.Drawing.Point(220, 20)
        Me.PTRPIDT.MaxValue = 10000.0R
        Me.PTRPIDT.MinValue = -100.0R
        Me.PTRPIDT.Name = "PTRPIDT"
        Me.PTRPIDT.Size = New System.Drawing.Size(70, 23)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PTRPIDT, New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("PTRPIDT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.PTRPIDT.TabIndex = 309
        Me.PTRPIDT.Value = 11.0R
        Me.PTRPIDT.Visible = False
        '
        'eDSelectDataTab
        '
        Me.eDSelectDataTab.AttachedControl = Me.eDPanelHoldData
        Me.eDSelectDataTab.FixedTabSize = New System.Drawing.Size(300, 0)
        Me.eDSelectDataTab.GlobalItem = False
        Me.eDSelectDataTab.Name = "eDSelectDataTab"
        Me.eDSelectDataTab.SelectedTabFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDSelectDataTab.Text = "Select Data"
        Me.eDSelectDataTab.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'eDCalculateCustomDataB
        '
        Me.eDCalculateCustomDataB.Icon = CType(resources.GetObject("eDCalculateCustomDataB.Icon"), System.Drawing.Icon)
        Me.eDCalculateCustomDataB.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.eDCalculateCustomDataB.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.eDCalculateCustomDataB.Name = "eDCalculateCustomDataB"
        Me.eDSuperTooltip.SetSuperTooltip(Me.eDCalculateCustomDataB, New DevComponents.DotNetBar.SuperTooltipInfo("Calculate Data", "dradaRio", "Click To Calculate On Custom Data", Nothing, CType(resources.GetObject("eDCalculateCustomDataB.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        '
        'eDSelectCalculateLibraryDataB
        '
        Me.eDSelectCalculateLibraryDataB.Icon = CType(resources.GetObject("eDSelectCalculateLibraryDataB.Icon"), System.Drawing.Icon)
        Me.eDSelectCalculateLibraryDataB.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.eDSelectCalculateLibraryDataB.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.eDSelectCalculateLibraryDataB.Name = "eDSelectCalculateLibraryDataB"
        Me.eDSuperTooltip.SetSuperTooltip(Me.eDSelectCalculateLibraryDataB, New DevComponents.DotNetBar.SuperTooltipInfo("Select & Calculate Library Data ", "dradaRio", "Click To Calculate On Library Data", Nothing, CType(resources.GetObject("eDSelectCalculateLibraryDataB.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        '
        'eDAddChangeDataB
        '
        Me.eDAddChangeDataB.Icon = CType(resources.GetObject("eDAddChangeDataB.Icon"), System.Drawing.Icon)
        Me.eDAddChangeDataB.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.eDAddChangeDataB.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.eDAddChangeDataB.Name = "eDAddChangeDataB"
        Me.eDSuperTooltip.SetSuperTooltip(Me.eDAddChangeDataB, New DevComponents.DotNetBar.SuperTooltipInfo("Add Data To Network", "dradaRio", "Click To Add Calculated Data To Network", Nothing, CType(resources.GetObject("eDAddChangeDataB.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray))
        '
        'eDChangeDataBIcon
        '
        Me.eDChangeDataBIcon.Icon = CType(resources.GetObject("eDChangeDataBIcon.Icon"), System.Drawing.Icon)
        Me.eDChangeDataBIcon.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.eDChangeDataBIcon.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.eDChangeDataBIcon.Name = "eDChangeDataBIcon"
        Me.eDChangeDataBIcon.Visible = False
        '
        'eDAddDataBIcon
        '
        Me.eDAddDataBIcon.Icon = CType(resources.GetObject("eDAddDataBIcon.Icon"), System.Drawing.Icon)
        Me.eDAddDataBIcon.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.eDAddDataBIcon.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.eDAddDataBIcon.Name = "eDAddDataBIcon"
        Me.eDAddDataBIcon.Visible = False
        '
        'TwoTabT
        '
        Me.TwoTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.TwoTabT.Controls.Add(Me.eDTableFlyPanel)
        Me.TwoTabT.Flags = 65534
        Me.TwoTabT.LastVisibleSet = True
        Me.TwoTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.TwoTabT.Name = "TwoTabT"
        Me.TwoTabT.Size = New System.Drawing.Size(819, 519)
        Me.TwoTabT.Text = "2"
        Me.TwoTabT.ToolTipTitle = "Page ToolTip"
        Me.TwoTabT.UniqueName = "70099DBB89664E8E0B85F241EEA123E7"
        Me.TwoTabT.Visible = False
        '
        'eDTableFlyPanel
        '
        Me.eDTableFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDTableFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDTableFlyPanel.IsSplitterFixed = True
        Me.eDTableFlyPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDTableFlyPanel.Name = "eDTableFlyPanel"
        Me.eDTableFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDTableFlyPanel.Panel1
        '
        Me.eDTableFlyPanel.Panel1.Controls.Add(Me.eDTableFlySelectB)
        Me.eDTableFlyPanel.Panel1.Controls.Add(Me.eDTableFlyCloseB)
        Me.eDTableFlyPanel.Panel1.Controls.Add(Me.KryptonLabel6)
        Me.eDTableFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDTableFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDTableFlyPanel.Panel2
        '
        Me.eDTableFlyPanel.Panel2.Controls.Add(Me.eDTableDataView)
        Me.eDTableFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDTableFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDTableFlyPanel.Size = New System.Drawing.Size(420, 291)
        Me.eDTableFlyPanel.SplitterDistance = 25
        Me.eDTableFlyPanel.SplitterWidth = 0
        Me.eDTableFlyPanel.TabIndex = 630
        '
        'eDTableFlySelectB
        '
        Me.eDTableFlySelectB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDTableFlySelectB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDTableFlySelectB.Location = New System.Drawing.Point(362, 0)
        Me.eDTableFlySelectB.Name = "eDTableFlySelectB"
        Me.eDTableFlySelectB.Size = New System.Drawing.Size(29, 25)
        Me.eDTableFlySelectB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDTableFlySelectB.TabIndex = 10
        Me.eDTableFlySelectB.Values.Image = CType(resources.GetObject("eDTableFlySelectB.Values.Image"), System.Drawing.Image)
        Me.eDTableFlySelectB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDTableFlySelectB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDTableFlySelectB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDTableFlySelectB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDTableFlySelectB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDTableFlySelectB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDTableFlySelectB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDTableFlySelectB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDTableFlySelectB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDTableFlySelectB.Values.Text = ""
        '
        'eDTableFlyCloseB
        '
        Me.eDTableFlyCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDTableFlyCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDTableFlyCloseB.Location = New System.Drawing.Point(391, 0)
        Me.eDTableFlyCloseB.Name = "eDTableFlyCloseB"
        Me.eDTableFlyCloseB.Size = New System.Drawing.Size(29, 25)
        Me.eDTableFlyCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDTableFlyCloseB.TabIndex = 9
        Me.eDTableFlyCloseB.Values.Image = CType(resources.GetObject("eDTableFlyCloseB.Values.Image"), System.Drawing.Image)
        Me.eDTableFlyCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDTableFlyCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDTableFlyCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDTableFlyCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDTableFlyCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDTableFlyCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDTableFlyCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDTableFlyCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDTableFlyCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDTableFlyCloseB.Values.Text = ""
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel6.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 4
        Me.KryptonLabel6.Values.Image = CType(resources.GetObject("KryptonLabel6.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel6.Values.Text = "dradaRio"
        '
        'eDTableDataView
        '
        Me.eDTableDataView.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.eDTableDataView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.eDTableDataView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTableDataView.FullRowSelect = True
        Me.eDTableDataView.GridLines = True
        Me.eDTableDataView.HotTracking = True
        Me.eDTableDataView.HoverSelection = True
        Me.eDTableDataView.LabelEdit = True
        Me.eDTableDataView.Location = New System.Drawing.Point(0, 0)
        Me.eDTableDataView.MultiSelect = False
        Me.eDTableDataView.Name = "eDTableDataView"
        Me.eDTableDataView.Size = New System.Drawing.Size(420, 266)
        Me.eDTableDataView.TabIndex = 503
        Me.eDTableDataView.UseCompatibleStateImageBehavior = False
        Me.eDTableDataView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Short Circuit Apparent Power European Practice (MV)"
        Me.ColumnHeader1.Width = 125
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Short Circuit Apparent Power As Per Current European Practice (M"
        Me.ColumnHeader2.Width = 113
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Short Circuit Apparent Power North American Practice (MV)"
        Me.ColumnHeader3.Width = 171
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'NodeIcon1
        '
        Me.NodeIcon1.LeftMargin = 1
        Me.NodeIcon1.ParentColumn = Nothing
        Me.NodeIcon1.ScaleMode = eDTreeColumnView.Controls.Tree.ImageScaleMode.Clip
        '
        'Type
        '
        Me.Type.Header = "Type"
        Me.Type.SortOrder = System.Windows.Forms.SortOrder.None
        Me.Type.TooltipText = Nothing
        '
        'eDTableFlyout
        '
        Me.eDTableFlyout.Content = Me.eDTableFlyPanel
        Me.eDTableFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eDTableFlyout.DropShadow = False
        Me.eDTableFlyout.Parent = Me
        Me.eDTableFlyout.PointerSide = DevComponents.DotNetBar.Controls.ePointerSide.Left
        Me.eDTableFlyout.TargetControl = Me.SourceSCLevelT
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSuperToolTipB.UniqueName = "D47B1CE1F7714D555C98A214FD1E3216"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.UniqueName = "D3D9A3EBBD634F35629A031DA84B7DA7"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "1E32AC4E806C4C79119CFD9B3459A96A"
        Me.eDSaveProject.Visible = False
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "4CD7A128B94441996A8657B9F76CD5AE"
        '
        'eDColumnNameCM
        '
        Me.eDColumnNameCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDColumnNameCM.Name = "eDOpenContextMenuStrip"
        Me.eDColumnNameCM.Size = New System.Drawing.Size(61, 4)
        '
        'eDShortCircuitCalculationF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(869, 521)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDShortCircuitCalculationF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "dradaRio -Distribution Network Short Circuit Calculations"
        CType(Me.SourceSCLevelT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseMVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XByRT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseImpedancePUTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceImpedancePUTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceSCkATT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceSCMVATT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceRatedVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceDG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubTrReactanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RatingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesReactorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCLevelTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpVoltageTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoOfSourceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalSourceSCMVATT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalSourceSCkATT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceGridG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SourceGridG.Panel.ResumeLayout(False)
        CType(Me.SourceGridG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SourceGridG.ResumeLayout(False)
        Me.eDKCMAddElement.ResumeLayout(False)
        Me.eDKCMAddChangeDeleteElement.ResumeLayout(False)
        Me.eDKCMAddSelectElement.ResumeLayout(False)
        CType(Me.InputsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.Panel.ResumeLayout(False)
        Me.InputsG.Panel.PerformLayout()
        CType(Me.InputsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputsG.ResumeLayout(False)
        CType(Me.OutputG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.Panel.ResumeLayout(False)
        Me.OutputG.Panel.PerformLayout()
        CType(Me.OutputG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutputG.ResumeLayout(False)
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.SLDG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SLDG.Panel.ResumeLayout(False)
        Me.SLDG.Panel.PerformLayout()
        CType(Me.SLDG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SLDG.ResumeLayout(False)
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.PerformLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.SourceTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SourceTabT.ResumeLayout(False)
        CType(Me.eDPECNBurialFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPECNBurialFlyPanel.ResumeLayout(False)
        CType(Me.SourceSCG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SourceSCG.Panel.ResumeLayout(False)
        Me.SourceSCG.Panel.PerformLayout()
        CType(Me.SourceSCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SourceSCG.ResumeLayout(False)
        CType(Me.OneTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OneTabT.ResumeLayout(False)
        CType(Me.eDKPAddChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKPAddChange.ResumeLayout(False)
        Me.eDPanelHoldData.ResumeLayout(False)
        Me.eDPanelHoldLibrary.ResumeLayout(False)
        CType(Me.eDDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PC.ResumeLayout(False)
        Me.PC.PerformLayout()
        CType(Me.PCkAscT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCSystemVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCLengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCMVAscT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCImpedancePUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCImpedanceOhmT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCPIDT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PTR.ResumeLayout(False)
        Me.PTR.PerformLayout()
        CType(Me.PTRPrimaryVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRRatingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRSecondaryVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRkAscT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRSystemVoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRMVAscT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRImpedancePUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRImpedanceOhmT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRPIDT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TwoTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TwoTabT.ResumeLayout(False)
        CType(Me.eDTableFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTableFlyPanel.Panel1.ResumeLayout(False)
        Me.eDTableFlyPanel.Panel1.PerformLayout()
        CType(Me.eDTableFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTableFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDTableFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTableFlyPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
