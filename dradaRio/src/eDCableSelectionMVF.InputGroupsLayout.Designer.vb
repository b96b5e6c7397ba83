Partial Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionMVF))
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel17)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel27)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel19)
        Me.DeratingFactorG.Panel.Controls.Add(Me.OverAllDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.InstalationMethodT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel26)
        Me.DeratingFactorG.Panel.Controls.Add(Me.GroupFactorDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.SoilDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.AmbientTempT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.SoilThermalT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel16)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel24)
        Me.DeratingFactorG.Panel.Controls.Add(Me.SelectedDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel25)
        Me.DeratingFactorG.Panel.Controls.Add(Me.AmbientTempDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.GroundDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel20)
        Me.DeratingFactorG.Panel.Controls.Add(Me.GroundTempT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.LayingDepthT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel22)
        Me.DeratingFactorG.Panel.Controls.Add(Me.LayingDFT)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel23)
        Me.DeratingFactorG.Panel.Controls.Add(Me.KryptonLabel21)
        Me.DeratingFactorG.Size = New System.Drawing.Size(740, 120)
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.DeratingFactorG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeratingFactorG.TabIndex = 470
        Me.DeratingFactorG.Tag = ""
        Me.DeratingFactorG.ValuesPrimary.Heading = "Derating Factor Calculation"
        Me.DeratingFactorG.ValuesPrimary.Image = Nothing
        Me.DeratingFactorG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel18
        '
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
        '
        'KryptonLabel17
        '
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
        '
        'KryptonLabel27
        '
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
        '
        'KryptonLabel19
        '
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
        '
        'KryptonLabel26
        '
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
        '
        'KryptonLabel16
        '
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
        '
        'KryptonLabel24
        '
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
        '
        'KryptonLabel25
        '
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
        '
        'KryptonLabel20
        '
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
        '
        'KryptonLabel22
        '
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
        '
        'KryptonLabel23
        '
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
        '
        'KryptonLabel21
        '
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
        '
        'ShortCircuitRatingG
        '
        Me.ShortCircuitRatingG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackgroundEtched
        Me.ShortCircuitRatingG.HeaderVisibleSecondary = False
        Me.ShortCircuitRatingG.Location = New System.Drawing.Point(400, 210)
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
        Me.ShortCircuitRatingG.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        '
        'KryptonLabel14
        '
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
        '
        'KryptonLabel30
        '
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
        '
        'KryptonLabel13
        '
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
        '
        'KryptonLabel8
        '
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
        '
        'NominalVoltageDropG
        '
        Me.NominalVoltageDropG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackgroundEtched
        Me.NominalVoltageDropG.HeaderVisibleSecondary = False
        Me.NominalVoltageDropG.Location = New System.Drawing.Point(10, 210)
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
        Me.NominalVoltageDropG.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        '
        'KryptonLabel15
        '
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
        '
        'KryptonLabel7
        '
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
        '
        'KryptonLabel10
        '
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
        '
        'KryptonLabel9
        '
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
        '
        'CurrentCarringCapacityG
        '
        Me.CurrentCarringCapacityG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackgroundEtched
        Me.CurrentCarringCapacityG.HeaderVisibleSecondary = False
        Me.CurrentCarringCapacityG.Location = New System.Drawing.Point(10, 140)
        Me.CurrentCarringCapacityG.Name = "CurrentCarringCapacityG"
        '
        'CurrentCarringCapacityG.Panel
        '
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingPFT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.UnitT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingLoadT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label2)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingVoltageT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label24)
        Me.CurrentCarringCapacityG.Size = New System.Drawing.Size(740, 60)
        Me.CurrentCarringCapacityG.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        '
        'KryptonLabel6
        '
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
        '
        'KryptonLabel11
        '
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
        '
        'Label2
        '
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
        '
        'Label24
        '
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
        '
        'CableConfigurationG
        '
        Me.CableConfigurationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackgroundEtched
        Me.CableConfigurationG.HeaderVisibleSecondary = False
        Me.CableConfigurationG.Location = New System.Drawing.Point(10, 10)
        Me.CableConfigurationG.Name = "CableConfigurationG"
        '
        'CableConfigurationG.Panel
        '
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel85)
        Me.CableConfigurationG.Panel.Controls.Add(Me.KryptonLabel84)
        Me.CableConfigurationG.Panel.Controls.Add(Me.ScreneedT)
        Me.CableConfigurationG.Panel.Controls.Add(Me.SystemT)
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
        Me.CableConfigurationG.Size = New System.Drawing.Size(745, 120)
        Me.CableConfigurationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        '
        'KryptonLabel85
        '
        Me.KryptonLabel85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel85.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel85.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel85.Name = "KryptonLabel85"
        Me.KryptonLabel85.Size = New System.Drawing.Size(61, 18)
        Me.KryptonLabel85.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel85.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel85.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel85.TabIndex = 651
        Me.KryptonLabel85.Values.Text = "Screneed"
        '
        'KryptonLabel84
        '
        Me.KryptonLabel84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel84.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel84.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel84.Name = "KryptonLabel84"
        Me.KryptonLabel84.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel84.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel84.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel84.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel84.TabIndex = 301
        Me.KryptonLabel84.Values.Text = "System"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(220, 70)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(43, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 299
        Me.KryptonLabel5.Values.Text = "Phase"
        '
        'KryptonLabel4
        '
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
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(480, 10)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(36, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 295
        Me.KryptonLabel3.Values.Text = "Core"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(480, 40)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(81, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 293
        Me.KryptonLabel2.Values.Text = "Armour Type"
        '
        'KryptonLabel1
        '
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
        '
        'Label11
        '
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
        '
        'ResultsTabT
        '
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
        Me.ResultsTabT.Size = New System.Drawing.Size(759, 560)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'eDCalculatedParameters
        '
        Me.eDCalculatedParameters.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackgroundEtched
        Me.eDCalculatedParameters.HeaderVisibleSecondary = False
        Me.eDCalculatedParameters.Location = New System.Drawing.Point(10, 530)
        Me.eDCalculatedParameters.Name = "eDCalculatedParameters"
        Me.eDCalculatedParameters.Size = New System.Drawing.Size(740, 22)
        Me.eDCalculatedParameters.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDCalculatedParameters.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCalculatedParameters.TabIndex = 565
        Me.eDCalculatedParameters.Tag = ""
    End Sub
End Class
