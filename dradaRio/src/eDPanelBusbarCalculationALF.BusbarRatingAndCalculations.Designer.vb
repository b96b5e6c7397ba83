Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'SCCT
        '
        Me.SCCT.WatermarkColor = System.Drawing.Color.Red
        Me.SCCT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCCT.WatermarkText = "CT"
        '
        'FinalTempRiseTT
        '
        Me.FinalTempRiseTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FinalTempRiseTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FinalTempRiseTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FinalTempRiseTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FinalTempRiseTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FinalTempRiseTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FinalTempRiseTT.DisplayFormat = "#####0.###"
        Me.FinalTempRiseTT.Enabled = False
        Me.FinalTempRiseTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.FinalTempRiseTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTempRiseTT.ForeColor = System.Drawing.Color.Blue
        Me.FinalTempRiseTT.Increment = 0.001R
        Me.FinalTempRiseTT.Location = New System.Drawing.Point(130, 40)
        Me.FinalTempRiseTT.Name = "FinalTempRiseTT"
        Me.FinalTempRiseTT.Size = New System.Drawing.Size(80, 23)
        Me.FinalTempRiseTT.TabIndex = 448
        Me.FinalTempRiseTT.Value = 10.0R
        Me.FinalTempRiseTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FinalTempRiseTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTempRiseTT.WatermarkText = "Busbar Length"
        '
        'ElectrodynamicForceTT
        '
        Me.ElectrodynamicForceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ElectrodynamicForceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElectrodynamicForceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ElectrodynamicForceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElectrodynamicForceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ElectrodynamicForceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ElectrodynamicForceTT.DisplayFormat = "#####0.###"
        Me.ElectrodynamicForceTT.Enabled = False
        Me.ElectrodynamicForceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.ElectrodynamicForceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElectrodynamicForceTT.ForeColor = System.Drawing.Color.Blue
        Me.ElectrodynamicForceTT.Increment = 0.001R
        Me.ElectrodynamicForceTT.Location = New System.Drawing.Point(130, 10)
        Me.ElectrodynamicForceTT.Name = "ElectrodynamicForceTT"
        Me.ElectrodynamicForceTT.Size = New System.Drawing.Size(80, 23)
        Me.ElectrodynamicForceTT.TabIndex = 373
        Me.ElectrodynamicForceTT.Value = 10.0R
        Me.ElectrodynamicForceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ElectrodynamicForceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElectrodynamicForceTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel42.Location = New System.Drawing.Point(210, 40)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.TabIndex = 462
        Me.KryptonLabel42.Values.Text = "°C"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Maroon
        Me.Label58.Location = New System.Drawing.Point(260, 10)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(91, 18)
        Me.Label58.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label58.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.TabIndex = 374
        Me.Label58.Values.Text = "Bending Stress"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel40.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(45, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel40.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 454
        Me.KryptonLabel40.Values.Text = "N/Mtr."
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Maroon
        Me.Label59.Location = New System.Drawing.Point(10, 10)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(93, 33)
        Me.Label59.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label59.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.TabIndex = 372
        Me.Label59.Values.Text = "Electrodynamic " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Force"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Maroon
        Me.Label54.Location = New System.Drawing.Point(10, 40)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(101, 18)
        Me.Label54.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label54.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.TabIndex = 447
        Me.Label54.Values.Text = "Final Temp. Rise"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Maroon
        Me.Label60.Location = New System.Drawing.Point(520, 10)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(102, 18)
        Me.Label60.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label60.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.TabIndex = 380
        Me.Label60.Values.Text = "BB Section Force"
        '
        'BBSectionForceTT
        '
        Me.BBSectionForceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BBSectionForceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BBSectionForceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BBSectionForceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BBSectionForceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BBSectionForceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BBSectionForceTT.DisplayFormat = "#####0.###"
        Me.BBSectionForceTT.Enabled = False
        Me.BBSectionForceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.BBSectionForceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBSectionForceTT.ForeColor = System.Drawing.Color.Blue
        Me.BBSectionForceTT.Increment = 0.001R
        Me.BBSectionForceTT.Location = New System.Drawing.Point(640, 10)
        Me.BBSectionForceTT.Name = "BBSectionForceTT"
        Me.BBSectionForceTT.Size = New System.Drawing.Size(80, 23)
        Me.BBSectionForceTT.TabIndex = 446
        Me.BBSectionForceTT.Value = 10.0R
        Me.BBSectionForceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BBSectionForceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBSectionForceTT.WatermarkText = "Busbar Length"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(720, 10)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 18)
        Me.Label56.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.TabIndex = 445
        Me.Label56.Values.Text = "kg"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(440, 10)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(50, 18)
        Me.Label57.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.TabIndex = 443
        Me.Label57.Values.Text = "kg/cm²"
        '
        'BendingStressTT
        '
        Me.BendingStressTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BendingStressTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BendingStressTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BendingStressTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BendingStressTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BendingStressTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BendingStressTT.DisplayFormat = "#####0.###"
        Me.BendingStressTT.Enabled = False
        Me.BendingStressTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.BendingStressTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BendingStressTT.ForeColor = System.Drawing.Color.Blue
        Me.BendingStressTT.Increment = 0.001R
        Me.BendingStressTT.Location = New System.Drawing.Point(360, 10)
        Me.BendingStressTT.Name = "BendingStressTT"
        Me.BendingStressTT.Size = New System.Drawing.Size(80, 23)
        Me.BendingStressTT.TabIndex = 375
        Me.BendingStressTT.Value = 10.0R
        Me.BendingStressTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BendingStressTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BendingStressTT.WatermarkText = "Busbar Length"
        '
        'BusbarRatingG
        '
        Me.BusbarRatingG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.BusbarRatingG.HeaderVisibleSecondary = False
        Me.BusbarRatingG.Location = New System.Drawing.Point(10, 115)
        Me.BusbarRatingG.Name = "BusbarRatingG"
        '
        'BusbarRatingG.Panel
        '
        Me.BusbarRatingG.Panel.Controls.Add(Me.RatedAmpacityTT)
        Me.BusbarRatingG.Panel.Controls.Add(Me.ResistanceTT)
        Me.BusbarRatingG.Panel.Controls.Add(Me.KryptonLabel57)
        Me.BusbarRatingG.Panel.Controls.Add(Me.KryptonLabel39)
        Me.BusbarRatingG.Panel.Controls.Add(Me.HeightPerBusbarTT)
        Me.BusbarRatingG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label49)
        Me.BusbarRatingG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label41)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label50)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label42)
        Me.BusbarRatingG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.BusbarRatingG.Panel.Controls.Add(Me.WidthPerBusbarTT)
        Me.BusbarRatingG.Panel.Controls.Add(Me.KryptonLabel9)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label48)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label43)
        Me.BusbarRatingG.Panel.Controls.Add(Me.PhaseXSectionTT)
        Me.BusbarRatingG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label47)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label44)
        Me.BusbarRatingG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label46)
        Me.BusbarRatingG.Panel.Controls.Add(Me.Label45)
        Me.BusbarRatingG.Panel.Controls.Add(Me.NeutralXSectionTT)
        Me.BusbarRatingG.Size = New System.Drawing.Size(810, 90)
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BusbarRatingG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarRatingG.TabIndex = 586
        Me.BusbarRatingG.Tag = ""
        Me.BusbarRatingG.ValuesPrimary.Heading = "Busbar Rating"
        Me.BusbarRatingG.ValuesPrimary.Image = Nothing
        Me.BusbarRatingG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'RatedAmpacityTT
        '
        Me.RatedAmpacityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RatedAmpacityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RatedAmpacityTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RatedAmpacityTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RatedAmpacityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RatedAmpacityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RatedAmpacityTT.DisplayFormat = "#####0.###"
        Me.RatedAmpacityTT.Enabled = False
        Me.RatedAmpacityTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.RatedAmpacityTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RatedAmpacityTT.ForeColor = System.Drawing.Color.Blue
        Me.RatedAmpacityTT.Increment = 0.001R
        Me.RatedAmpacityTT.Location = New System.Drawing.Point(130, 10)
        Me.RatedAmpacityTT.Name = "RatedAmpacityTT"
        Me.RatedAmpacityTT.Size = New System.Drawing.Size(80, 23)
        Me.RatedAmpacityTT.TabIndex = 373
        Me.RatedAmpacityTT.Value = 10.0R
        Me.RatedAmpacityTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RatedAmpacityTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RatedAmpacityTT.WatermarkText = "Busbar Length"
        '
        'ResistanceTT
        '
        Me.ResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ResistanceTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ResistanceTT.DisplayFormat = "#####0.###"
        Me.ResistanceTT.Enabled = False
        Me.ResistanceTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.ResistanceTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistanceTT.ForeColor = System.Drawing.Color.Blue
        Me.ResistanceTT.Increment = 0.001R
        Me.ResistanceTT.Location = New System.Drawing.Point(130, 40)
        Me.ResistanceTT.Name = "ResistanceTT"
        Me.ResistanceTT.Size = New System.Drawing.Size(80, 23)
        Me.ResistanceTT.TabIndex = 448
        Me.ResistanceTT.Value = 10.0R
        Me.ResistanceTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ResistanceTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistanceTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel57.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel57.Location = New System.Drawing.Point(210, 30)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(49, 33)
        Me.KryptonLabel57.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel57.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel57.TabIndex = 462
        Me.KryptonLabel57.Values.Text = "µΩ/Mtr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/phase"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel39.Location = New System.Drawing.Point(720, 10)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel39.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel39.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.TabIndex = 455
        Me.KryptonLabel39.Values.Text = "mm²"
        '
        'HeightPerBusbarTT
        '
        Me.HeightPerBusbarTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HeightPerBusbarTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HeightPerBusbarTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HeightPerBusbarTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HeightPerBusbarTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HeightPerBusbarTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.HeightPerBusbarTT.DisplayFormat = "#####0.###"
        Me.HeightPerBusbarTT.Enabled = False
        Me.HeightPerBusbarTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.HeightPerBusbarTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightPerBusbarTT.ForeColor = System.Drawing.Color.Blue
        Me.HeightPerBusbarTT.Increment = 0.001R
        Me.HeightPerBusbarTT.Location = New System.Drawing.Point(640, 40)
        Me.HeightPerBusbarTT.Name = "HeightPerBusbarTT"
        Me.HeightPerBusbarTT.Size = New System.Drawing.Size(80, 23)
        Me.HeightPerBusbarTT.TabIndex = 454
        Me.HeightPerBusbarTT.Value = 10.0R
        Me.HeightPerBusbarTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HeightPerBusbarTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightPerBusbarTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel12.Location = New System.Drawing.Point(0, -100)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel12.TabIndex = 372
        Me.KryptonLabel12.Values.Text = "Load Current"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(10, 10)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(96, 18)
        Me.Label49.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label49.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.TabIndex = 372
        Me.Label49.Values.Text = "Rated Ampacity"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel11.Location = New System.Drawing.Point(480, -100)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel11.TabIndex = 380
        Me.KryptonLabel11.Values.Text = "Material Constant K"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(720, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 18)
        Me.Label41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.TabIndex = 453
        Me.Label41.Values.Text = "mm"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(520, 10)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(105, 18)
        Me.Label50.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label50.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.TabIndex = 380
        Me.Label50.Values.Text = "Neutral X Section"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(440, 40)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(31, 18)
        Me.Label42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.TabIndex = 452
        Me.Label42.Values.Text = "mm"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(250, -100)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.TabIndex = 374
        Me.KryptonLabel10.Values.Text = "Actual Current"
        '
        'WidthPerBusbarTT
        '
        Me.WidthPerBusbarTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.WidthPerBusbarTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WidthPerBusbarTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.WidthPerBusbarTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WidthPerBusbarTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WidthPerBusbarTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.WidthPerBusbarTT.DisplayFormat = "#####0.###"
        Me.WidthPerBusbarTT.Enabled = False
        Me.WidthPerBusbarTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.WidthPerBusbarTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthPerBusbarTT.ForeColor = System.Drawing.Color.Blue
        Me.WidthPerBusbarTT.Increment = 0.001R
        Me.WidthPerBusbarTT.Location = New System.Drawing.Point(360, 40)
        Me.WidthPerBusbarTT.Name = "WidthPerBusbarTT"
        Me.WidthPerBusbarTT.Size = New System.Drawing.Size(80, 23)
        Me.WidthPerBusbarTT.TabIndex = 450
        Me.WidthPerBusbarTT.Value = 10.0R
        Me.WidthPerBusbarTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.WidthPerBusbarTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthPerBusbarTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel9.Location = New System.Drawing.Point(250, -70)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(84, 36)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel9.TabIndex = 449
        Me.KryptonLabel9.Values.Text = "Temp. Rise At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fault"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Maroon
        Me.Label48.Location = New System.Drawing.Point(260, 10)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(97, 18)
        Me.Label48.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label48.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.TabIndex = 374
        Me.Label48.Values.Text = "Phase X Section"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(260, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 18)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 449
        Me.Label43.Values.Text = "Width/Busbar"
        '
        'PhaseXSectionTT
        '
        Me.PhaseXSectionTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseXSectionTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PhaseXSectionTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseXSectionTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseXSectionTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseXSectionTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseXSectionTT.DisplayFormat = "#####0.###"
        Me.PhaseXSectionTT.Enabled = False
        Me.PhaseXSectionTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.PhaseXSectionTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseXSectionTT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseXSectionTT.Increment = 0.001R
        Me.PhaseXSectionTT.Location = New System.Drawing.Point(360, 10)
        Me.PhaseXSectionTT.Name = "PhaseXSectionTT"
        Me.PhaseXSectionTT.Size = New System.Drawing.Size(80, 23)
        Me.PhaseXSectionTT.TabIndex = 375
        Me.PhaseXSectionTT.Value = 10.0R
        Me.PhaseXSectionTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseXSectionTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseXSectionTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(0, -70)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(120, 36)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.TabIndex = 447
        Me.KryptonLabel8.Values.Text = "Temp. Coeff. of Resi." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "At 20 D Cen."
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(440, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 18)
        Me.Label47.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label47.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.TabIndex = 443
        Me.Label47.Values.Text = "mm²"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(10, 40)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 33)
        Me.Label44.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.TabIndex = 447
        Me.Label44.Values.Text = "DC Resistance at" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "20 °C"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(480, -70)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(116, 20)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.TabIndex = 451
        Me.KryptonLabel7.Values.Text = "Min. BusBar for S.C."
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(210, 10)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(39, 18)
        Me.Label46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.TabIndex = 445
        Me.Label46.Values.Text = "Amp."
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(520, 40)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(88, 18)
        Me.Label45.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label45.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.TabIndex = 451
        Me.Label45.Values.Text = "Height/Busbar"
        '
        'NeutralXSectionTT
        '
        Me.NeutralXSectionTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NeutralXSectionTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NeutralXSectionTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NeutralXSectionTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NeutralXSectionTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NeutralXSectionTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NeutralXSectionTT.DisplayFormat = "#####0.###"
        Me.NeutralXSectionTT.Enabled = False
        Me.NeutralXSectionTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Group
        Me.NeutralXSectionTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralXSectionTT.ForeColor = System.Drawing.Color.Blue
        Me.NeutralXSectionTT.Increment = 0.001R
        Me.NeutralXSectionTT.Location = New System.Drawing.Point(640, 10)
        Me.NeutralXSectionTT.Name = "NeutralXSectionTT"
        Me.NeutralXSectionTT.Size = New System.Drawing.Size(80, 23)
        Me.NeutralXSectionTT.TabIndex = 446
        Me.NeutralXSectionTT.Value = 10.0R
        Me.NeutralXSectionTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NeutralXSectionTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeutralXSectionTT.WatermarkText = "Busbar Length"
        '
        'CalculationsG
        '
        Me.CalculationsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.CalculationsG.HeaderVisibleSecondary = False
        Me.CalculationsG.Location = New System.Drawing.Point(10, 10)
        Me.CalculationsG.Name = "CalculationsG"
        '
        'CalculationsG.Panel
        '
        Me.CalculationsG.Panel.Controls.Add(Me.TempCoeffofResiTT)
        Me.CalculationsG.Panel.Controls.Add(Me.Label36)
        Me.CalculationsG.Panel.Controls.Add(Me.KryptonLabel34)
        Me.CalculationsG.Panel.Controls.Add(Me.LoadCurrentTT)
        Me.CalculationsG.Panel.Controls.Add(Me.KryptonLabel38)
        Me.CalculationsG.Panel.Controls.Add(Me.KryptonLabel35)
        Me.CalculationsG.Panel.Controls.Add(Me.MinBusBarforSCTT)
        Me.CalculationsG.Panel.Controls.Add(Me.Label14)
        Me.CalculationsG.Panel.Controls.Add(Me.Label16)
        Me.CalculationsG.Panel.Controls.Add(Me.TempRiseAtFaultTT)
        Me.CalculationsG.Panel.Controls.Add(Me.Label13)
        Me.CalculationsG.Panel.Controls.Add(Me.Label34)
        Me.CalculationsG.Panel.Controls.Add(Me.ActualCurrentTT)
        Me.CalculationsG.Panel.Controls.Add(Me.Label40)
        Me.CalculationsG.Panel.Controls.Add(Me.MaterialConstantKTT)
        Me.CalculationsG.Panel.Controls.Add(Me.Label37)
        Me.CalculationsG.Size = New System.Drawing.Size(810, 101)
        Me.CalculationsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculationsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculationsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculationsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculationsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculationsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculationsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
