Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.DeratingFactorG.ValuesPrimary.Heading = "Derating Factor Calculation"
        Me.DeratingFactorG.ValuesPrimary.Image = Nothing
        Me.DeratingFactorG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel18.Location = New System.Drawing.Point(220, 10)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(90, 18)
        Me.KryptonLabel18.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 252
        Me.KryptonLabel18.Values.Text = "Ambient Temp"
        Me.KryptonLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel17.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(71, 33)
        Me.KryptonLabel17.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 289
        Me.KryptonLabel17.Values.Text = "Installation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Method"
        Me.KryptonLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel27.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(81, 18)
        Me.KryptonLabel27.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 459
        Me.KryptonLabel27.Values.Text = "Group Factor"
        Me.KryptonLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel19.Location = New System.Drawing.Point(440, 10)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel19.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 439
        Me.KryptonLabel19.Values.Text = "°C"
        Me.KryptonLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel26.Location = New System.Drawing.Point(220, 70)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(72, 18)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 457
        Me.KryptonLabel26.Values.Text = "Over All DF"
        Me.KryptonLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel16.Location = New System.Drawing.Point(480, 70)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(75, 18)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 442
        Me.KryptonLabel16.Values.Text = "Selected DF"
        Me.KryptonLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel24.Location = New System.Drawing.Point(480, 40)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(78, 33)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 453
        Me.KryptonLabel24.Values.Text = "Soil Thermal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resistivity"
        Me.KryptonLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel25.Location = New System.Drawing.Point(690, 40)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(42, 33)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 454
        Me.KryptonLabel25.Values.Text = "°C-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cm/W"
        Me.KryptonLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel20.Location = New System.Drawing.Point(220, 40)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(82, 18)
        Me.KryptonLabel20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 445
        Me.KryptonLabel20.Values.Text = "Laying Depth"
        Me.KryptonLabel22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel22.Location = New System.Drawing.Point(480, 10)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(85, 18)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel22.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 449
        Me.KryptonLabel22.Values.Text = "Ground Temp"
        Me.KryptonLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel23.Location = New System.Drawing.Point(690, 10)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 450
        Me.KryptonLabel23.Values.Text = "°C"
        Me.KryptonLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel21.Location = New System.Drawing.Point(440, 40)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 448
        Me.KryptonLabel21.Values.Text = "mm"
        Me.ShortCircuitRatingG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ShortCircuitRatingG.HeaderVisibleSecondary = False
        Me.ShortCircuitRatingG.Location = New System.Drawing.Point(400, 190)
        Me.ShortCircuitRatingG.Name = "ShortCircuitRatingG"
        '
        'ShortCircuitRatingG.Panel
        '
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.TripTimeT)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.KryptonLabel14)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.SCCurrentT)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.KryptonLabel30)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.KryptonLabel13)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.ShortCircuitRatingG.Size = New System.Drawing.Size(350, 70)
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortCircuitRatingG.TabIndex = 469
        Me.ShortCircuitRatingG.Tag = ""
        Me.ShortCircuitRatingG.ValuesPrimary.Heading = "Short Circuit Rating"
        Me.ShortCircuitRatingG.ValuesPrimary.Image = Nothing
        Me.ShortCircuitRatingG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel14.Location = New System.Drawing.Point(310, 10)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(30, 18)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 444
        Me.KryptonLabel14.Values.Text = "Sec"
        Me.KryptonLabel30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel30.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(81, 18)
        Me.KryptonLabel30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.TabIndex = 252
        Me.KryptonLabel30.Values.Text = "S. C. Current"
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel13.Location = New System.Drawing.Point(160, 10)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 439
        Me.KryptonLabel13.Values.Text = "kA"
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(180, 10)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(63, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 442
        Me.KryptonLabel8.Values.Text = "Trip Time"
        Me.NominalVoltageDropG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.NominalVoltageDropG.HeaderVisibleSecondary = False
        Me.NominalVoltageDropG.Location = New System.Drawing.Point(10, 190)
        Me.NominalVoltageDropG.Name = "NominalVoltageDropG"
        '
        'NominalVoltageDropG.Panel
        '
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.CableLengthT)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.KryptonLabel15)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.NominalVoltageDropLimitT)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.KryptonLabel9)
        Me.NominalVoltageDropG.Size = New System.Drawing.Size(380, 70)
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropG.TabIndex = 468
        Me.NominalVoltageDropG.Tag = ""
        Me.NominalVoltageDropG.ValuesPrimary.Heading = "Nominal Voltage Drop"
        Me.NominalVoltageDropG.ValuesPrimary.Image = Nothing
        Me.NominalVoltageDropG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel15.Location = New System.Drawing.Point(350, 10)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(29, 18)
        Me.KryptonLabel15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 444
        Me.KryptonLabel15.Values.Text = "Mtr"
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(200, 10)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(82, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 442
        Me.KryptonLabel7.Values.Text = "Cable Length"
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel10.Location = New System.Drawing.Point(180, 10)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 439
        Me.KryptonLabel10.Values.Text = "%"
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(100, 33)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 252
        Me.KryptonLabel9.Values.Text = "Nominal Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drop Limit"
        Me.CurrentCarringCapacityG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.CurrentCarringCapacityG.HeaderVisibleSecondary = False
        Me.CurrentCarringCapacityG.Location = New System.Drawing.Point(10, 115)
        Me.CurrentCarringCapacityG.Name = "CurrentCarringCapacityG"
        '
        'CurrentCarringCapacityG.Panel
        '
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingVoltageT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingPFT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.UnitT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingLoadT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label2)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label24)
        Me.CurrentCarringCapacityG.Size = New System.Drawing.Size(740, 65)
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentCarringCapacityG.TabIndex = 467
        Me.CurrentCarringCapacityG.Tag = ""
        Me.CurrentCarringCapacityG.ValuesPrimary.Heading = "Current Carrying Capacity"
        Me.CurrentCarringCapacityG.ValuesPrimary.Image = Nothing
        Me.CurrentCarringCapacityG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(480, 10)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(81, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 442
        Me.KryptonLabel6.Values.Text = "Operating PF"
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel11.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(109, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 289
        Me.KryptonLabel11.Values.Text = "Operating Voltage"
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(220, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 252
        Me.Label2.Values.Text = "Operating  Load"
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(200, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 439
        Me.Label24.Values.Text = "V"
        Me.CableConfigurationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.CableConfigurationG.HeaderVisibleSecondary = False
        Me.CableConfigurationG.Location = New System.Drawing.Point(10, 10)
        Me.CableConfigurationG.Name = "CableConfigurationG"
        '
        'CableConfigurationG.Panel
        '
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.CableConfigurationG.Panel.Controls.Add(Me.PhaseT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.CableConfigurationG.Panel.Controls.Add(Me.ArmourT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.CableConfigurationG.Panel.Controls.Add(Me.CoreT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.CableConfigurationG.Panel.Controls.Add(Me.ArmourTypeT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.CableConfigurationG.Panel.Controls.Add(Me.InsulationTypeT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.Label11)
        Me.CableConfigurationG.Panel.Controls.Add(Me.PhaseConductorT)
        Me.CableConfigurationG.Size = New System.Drawing.Size(740, 95)
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableConfigurationG.TabIndex = 1
        Me.CableConfigurationG.Tag = ""
        Me.CableConfigurationG.ValuesPrimary.Description = "Design ID: None"
        Me.CableConfigurationG.ValuesPrimary.Heading = "Cable Configuration"
        Me.CableConfigurationG.ValuesPrimary.Image = Nothing
        Me.CableConfigurationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(480, 40)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(43, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 299
        Me.KryptonLabel5.Values.Text = "Phase"
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(220, 40)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(51, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 297
        Me.KryptonLabel4.Values.Text = "Armour"
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(36, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 295
        Me.KryptonLabel3.Values.Text = "Core"
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(480, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(81, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 293
        Me.KryptonLabel2.Values.Text = "Armour Type"
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(220, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(95, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 291
        Me.KryptonLabel1.Values.Text = "Insulation Type"
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 33)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 289
        Me.Label11.Values.Text = "Phase Conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Material"
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.eDCalculatedParameters)
        Me.ResultsTabT.Controls.Add(Me.ResultantParametersG)
        Me.ResultsTabT.Controls.Add(Me.SelectCableG)
        Me.ResultsTabT.Controls.Add(Me.CalculatedParameterG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(759, 539)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        Me.eDCalculatedParameters.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDCalculatedParameters.HeaderVisibleSecondary = False
        Me.eDCalculatedParameters.Location = New System.Drawing.Point(10, 510)
        Me.eDCalculatedParameters.Name = "eDCalculatedParameters"
        Me.eDCalculatedParameters.Size = New System.Drawing.Size(740, 22)
        Me.eDCalculatedParameters.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculatedParameters.TabIndex = 643
        Me.eDCalculatedParameters.Tag = ""
        Me.eDCalculatedParameters.ValuesPrimary.Heading = "More Parameters Of Selected Cable"
        Me.eDCalculatedParameters.ValuesPrimary.Image = CType(resources.GetObject("eDCalculatedParameters.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDCalculatedParameters.ValuesSecondary.Heading = ""
        Me.ResultantParametersG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.IS732ComplianceB})
        Me.ResultantParametersG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ResultantParametersG.HeaderVisibleSecondary = False
        Me.ResultantParametersG.Location = New System.Drawing.Point(10, 390)
        Me.ResultantParametersG.Name = "ResultantParametersG"
        '
        'ResultantParametersG.Panel
        '
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel75)
        Me.ResultantParametersG.Panel.Controls.Add(Me.StartingVoltageDropTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel70)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesSelectedTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel69)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesSVDTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel68)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesVDTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel67)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesSCRTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel71)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NominalVoltageDropTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel72)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel73)
        Me.ResultantParametersG.Panel.Controls.Add(Me.NoOfCablesLoadTT)
        Me.ResultantParametersG.Panel.Controls.Add(Me.KryptonLabel74)
        Me.ResultantParametersG.Size = New System.Drawing.Size(740, 115)
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Red
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Red
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ResultantParametersG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultantParametersG.TabIndex = 564
        Me.ResultantParametersG.Tag = ""
        Me.ResultantParametersG.ValuesPrimary.Heading = "Cable Selections"
        Me.ResultantParametersG.ValuesPrimary.Image = Nothing
        Me.ResultantParametersG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.IS732ComplianceB.Image = CType(resources.GetObject("IS732ComplianceB.Image"), System.Drawing.Image)
        Me.IS732ComplianceB.Text = "IS 732 : 2019 Compliance"
        Me.IS732ComplianceB.UniqueName = "38DD549AED674D234D894E02D83B8EE4"
        Me.KryptonLabel75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel75.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel75.Location = New System.Drawing.Point(610, 60)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel75.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel75.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel75.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel75.TabIndex = 461
        Me.KryptonLabel75.Values.Text = "%"
        '
        'StartingVoltageDropTT
        '
        Me.StartingVoltageDropTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StartingVoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.StartingVoltageDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartingVoltageDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
    End Sub
End Class
