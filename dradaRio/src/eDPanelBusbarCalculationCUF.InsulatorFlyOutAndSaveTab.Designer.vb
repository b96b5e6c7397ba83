Partial Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarCalculationCUF))
        Me.DoubleInput1.WatermarkText = "CT"
        Me.DoubleInput2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DoubleInput2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DoubleInput2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DoubleInput2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DoubleInput2.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DoubleInput2.DisabledForeColor = System.Drawing.Color.Blue
        Me.DoubleInput2.Enabled = False
        Me.DoubleInput2.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.[Select]
        Me.DoubleInput2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleInput2.ForeColor = System.Drawing.Color.Blue
        Me.DoubleInput2.Increment = 0.001R
        Me.DoubleInput2.Location = New System.Drawing.Point(130, 10)
        Me.DoubleInput2.Name = "DoubleInput2"
        Me.DoubleInput2.Size = New System.Drawing.Size(80, 22)
        Me.DoubleInput2.TabIndex = 373
        Me.DoubleInput2.Value = 0.815R
        Me.DoubleInput2.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DoubleInput2.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleInput2.WatermarkText = "Busbar Length"
        Me.KryptonLabel36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel36.Location = New System.Drawing.Point(-110, -550)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel36.TabIndex = 372
        Me.KryptonLabel36.Values.Text = "Load Current"
        Me.KryptonLabel37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel37.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(95, 33)
        Me.KryptonLabel37.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel37.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.TabIndex = 372
        Me.KryptonLabel37.Values.Text = "Tolerable Force" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On Insulator"
        Me.KryptonLabel43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel43.Location = New System.Drawing.Point(370, -550)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel43.TabIndex = 380
        Me.KryptonLabel43.Values.Text = "Material Constant K"
        Me.KryptonLabel74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel74.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel74.Location = New System.Drawing.Point(140, -550)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel74.TabIndex = 374
        Me.KryptonLabel74.Values.Text = "Actual Current"
        Me.KryptonLabel75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel75.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel75.Location = New System.Drawing.Point(140, -520)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(84, 36)
        Me.KryptonLabel75.TabIndex = 449
        Me.KryptonLabel75.Values.Text = "Temp. Rise At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fault"
        Me.KryptonLabel79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel79.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel79.Location = New System.Drawing.Point(280, 10)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(90, 33)
        Me.KryptonLabel79.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel79.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel79.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel79.TabIndex = 374
        Me.KryptonLabel79.Values.Text = "Factor of Safty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for Insulator"
        Me.DoubleInput3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DoubleInput3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DoubleInput3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DoubleInput3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DoubleInput3.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DoubleInput3.DisabledForeColor = System.Drawing.Color.Blue
        Me.DoubleInput3.Enabled = False
        Me.DoubleInput3.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.[Select]
        Me.DoubleInput3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleInput3.ForeColor = System.Drawing.Color.Blue
        Me.DoubleInput3.Increment = 0.001R
        Me.DoubleInput3.Location = New System.Drawing.Point(380, 10)
        Me.DoubleInput3.Name = "DoubleInput3"
        Me.DoubleInput3.Size = New System.Drawing.Size(80, 22)
        Me.DoubleInput3.TabIndex = 375
        Me.DoubleInput3.Value = 10.0R
        Me.DoubleInput3.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DoubleInput3.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleInput3.WatermarkText = "Busbar Length"
        Me.KryptonLabel82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel82.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel82.Location = New System.Drawing.Point(-110, -520)
        Me.KryptonLabel82.Name = "KryptonLabel82"
        Me.KryptonLabel82.Size = New System.Drawing.Size(120, 36)
        Me.KryptonLabel82.TabIndex = 447
        Me.KryptonLabel82.Values.Text = "Temp. Coeff. of Resi." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "At 20 D Cen."
        Me.KryptonLabel83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel83.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel83.Location = New System.Drawing.Point(370, -520)
        Me.KryptonLabel83.Name = "KryptonLabel83"
        Me.KryptonLabel83.Size = New System.Drawing.Size(116, 20)
        Me.KryptonLabel83.TabIndex = 451
        Me.KryptonLabel83.Values.Text = "Min. BusBar for S.C."
        '
        'eDMechanicalInsulatorFlyPanel
        '
        Me.eDMechanicalInsulatorFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDMechanicalInsulatorFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDMechanicalInsulatorFlyPanel.IsSplitterFixed = True
        Me.eDMechanicalInsulatorFlyPanel.Location = New System.Drawing.Point(840, 82)
        Me.eDMechanicalInsulatorFlyPanel.Name = "eDMechanicalInsulatorFlyPanel"
        Me.eDMechanicalInsulatorFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDMechanicalInsulatorFlyPanel.Panel1
        '
        Me.eDMechanicalInsulatorFlyPanel.Panel1.Controls.Add(Me.eDMechanicalInsulatorCloseB)
        Me.eDMechanicalInsulatorFlyPanel.Panel1.Controls.Add(Me.KryptonLabel19)
        Me.eDMechanicalInsulatorFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDMechanicalInsulatorFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDMechanicalInsulatorFlyPanel.Panel2
        '
        Me.eDMechanicalInsulatorFlyPanel.Panel2.Controls.Add(Me.MechanicalSuitablityofSupportInsulatorG)
        Me.eDMechanicalInsulatorFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDMechanicalInsulatorFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDMechanicalInsulatorFlyPanel.Size = New System.Drawing.Size(810, 98)
        Me.eDMechanicalInsulatorFlyPanel.SplitterDistance = 25
        Me.eDMechanicalInsulatorFlyPanel.SplitterWidth = 0
        Me.eDMechanicalInsulatorFlyPanel.TabIndex = 642
        '
        'eDMechanicalInsulatorCloseB
        '
        Me.eDMechanicalInsulatorCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonSpec
        Me.eDMechanicalInsulatorCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDMechanicalInsulatorCloseB.Location = New System.Drawing.Point(785, 0)
        Me.eDMechanicalInsulatorCloseB.Name = "eDMechanicalInsulatorCloseB"
        Me.eDMechanicalInsulatorCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDMechanicalInsulatorCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDMechanicalInsulatorCloseB.TabIndex = 9
        Me.eDMechanicalInsulatorCloseB.Values.Image = CType(resources.GetObject("eDMechanicalInsulatorCloseB.Values.Image"), System.Drawing.Image)
        Me.eDMechanicalInsulatorCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDMechanicalInsulatorCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDMechanicalInsulatorCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDMechanicalInsulatorCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDMechanicalInsulatorCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDMechanicalInsulatorCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDMechanicalInsulatorCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDMechanicalInsulatorCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDMechanicalInsulatorCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDMechanicalInsulatorCloseB.Values.Text = ""
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel19.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 4
        Me.KryptonLabel19.Values.Image = CType(resources.GetObject("KryptonLabel19.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel19.Values.Text = "dradaRio"
        '
        'MechanicalSuitablityofSupportInsulatorG
        '
        Me.MechanicalSuitablityofSupportInsulatorG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MechanicalSuitablityofSupportInsulatorG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.MechanicalSuitablityofSupportInsulatorG.HeaderVisibleSecondary = False
        Me.MechanicalSuitablityofSupportInsulatorG.Location = New System.Drawing.Point(0, 0)
        Me.MechanicalSuitablityofSupportInsulatorG.Name = "MechanicalSuitablityofSupportInsulatorG"
        '
        'MechanicalSuitablityofSupportInsulatorG.Panel
        '
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel60)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.MechanicalSuitablityofSupportInsulatorCT)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.TolerableForceOnInsulatorTT)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel70)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel71)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel73)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel76)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel77)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel78)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.FactorofSaftyforInsulatorTT)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel80)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel81)
        Me.MechanicalSuitablityofSupportInsulatorG.Size = New System.Drawing.Size(810, 73)
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.MechanicalSuitablityofSupportInsulatorG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MechanicalSuitablityofSupportInsulatorG.TabIndex = 591
        Me.MechanicalSuitablityofSupportInsulatorG.Tag = ""
        Me.MechanicalSuitablityofSupportInsulatorG.ValuesPrimary.Heading = "Mechanical Suitablity of Support Insulator"
        Me.MechanicalSuitablityofSupportInsulatorG.ValuesPrimary.Image = Nothing
        Me.MechanicalSuitablityofSupportInsulatorG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel60.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel60.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel60.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel60.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel60.TabIndex = 476
        Me.KryptonLabel60.Values.Text = "kg"
        '
        'MechanicalSuitablityofSupportInsulatorCT
        '
        Me.MechanicalSuitablityofSupportInsulatorCT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MechanicalSuitablityofSupportInsulatorCT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MechanicalSuitablityofSupportInsulatorCT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MechanicalSuitablityofSupportInsulatorCT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MechanicalSuitablityofSupportInsulatorCT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MechanicalSuitablityofSupportInsulatorCT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MechanicalSuitablityofSupportInsulatorCT.Enabled = False
        Me.MechanicalSuitablityofSupportInsulatorCT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.[Select]
        Me.MechanicalSuitablityofSupportInsulatorCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MechanicalSuitablityofSupportInsulatorCT.ForeColor = System.Drawing.Color.Blue
        Me.MechanicalSuitablityofSupportInsulatorCT.Increment = 0.001R
        Me.MechanicalSuitablityofSupportInsulatorCT.Location = New System.Drawing.Point(470, 10)
        Me.MechanicalSuitablityofSupportInsulatorCT.Name = "MechanicalSuitablityofSupportInsulatorCT"
        Me.MechanicalSuitablityofSupportInsulatorCT.Size = New System.Drawing.Size(330, 23)
        Me.MechanicalSuitablityofSupportInsulatorCT.TabIndex = 475
        Me.MechanicalSuitablityofSupportInsulatorCT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.MechanicalSuitablityofSupportInsulatorCT.WatermarkColor = System.Drawing.Color.Red
        Me.MechanicalSuitablityofSupportInsulatorCT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MechanicalSuitablityofSupportInsulatorCT.WatermarkText = "CT"
        '
        'TolerableForceOnInsulatorTT
        '
        Me.TolerableForceOnInsulatorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TolerableForceOnInsulatorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TolerableForceOnInsulatorTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TolerableForceOnInsulatorTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TolerableForceOnInsulatorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TolerableForceOnInsulatorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TolerableForceOnInsulatorTT.DisplayFormat = "#######0.###"
        Me.TolerableForceOnInsulatorTT.Enabled = False
        Me.TolerableForceOnInsulatorTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.[Select]
        Me.TolerableForceOnInsulatorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TolerableForceOnInsulatorTT.ForeColor = System.Drawing.Color.Blue
        Me.TolerableForceOnInsulatorTT.Increment = 0.001R
        Me.TolerableForceOnInsulatorTT.Location = New System.Drawing.Point(130, 10)
        Me.TolerableForceOnInsulatorTT.Name = "TolerableForceOnInsulatorTT"
        Me.TolerableForceOnInsulatorTT.Size = New System.Drawing.Size(80, 22)
        Me.TolerableForceOnInsulatorTT.TabIndex = 373
        Me.TolerableForceOnInsulatorTT.Value = 0.815R
        Me.TolerableForceOnInsulatorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TolerableForceOnInsulatorTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TolerableForceOnInsulatorTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel70.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel70.Location = New System.Drawing.Point(-110, -550)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel70.TabIndex = 372
        Me.KryptonLabel70.Values.Text = "Load Current"
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel71.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel71.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(95, 33)
        Me.KryptonLabel71.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel71.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel71.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel71.TabIndex = 372
        Me.KryptonLabel71.Values.Text = "Tolerable Force" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On Insulator"
        '
        'KryptonLabel73
        '
        Me.KryptonLabel73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel73.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel73.Location = New System.Drawing.Point(370, -550)
        Me.KryptonLabel73.Name = "KryptonLabel73"
        Me.KryptonLabel73.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel73.TabIndex = 380
        Me.KryptonLabel73.Values.Text = "Material Constant K"
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel76.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel76.Location = New System.Drawing.Point(140, -550)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel76.TabIndex = 374
        Me.KryptonLabel76.Values.Text = "Actual Current"
        '
        'KryptonLabel77
        '
        Me.KryptonLabel77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel77.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel77.Location = New System.Drawing.Point(140, -520)
        Me.KryptonLabel77.Name = "KryptonLabel77"
        Me.KryptonLabel77.Size = New System.Drawing.Size(84, 36)
        Me.KryptonLabel77.TabIndex = 449
        Me.KryptonLabel77.Values.Text = "Temp. Rise At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fault"
        '
        'KryptonLabel78
        '
        Me.KryptonLabel78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel78.Location = New System.Drawing.Point(280, 10)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(97, 33)
        Me.KryptonLabel78.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel78.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.TabIndex = 374
        Me.KryptonLabel78.Values.Text = "Factor of Safety" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for Insulator"
        '
        'FactorofSaftyforInsulatorTT
        '
        Me.FactorofSaftyforInsulatorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FactorofSaftyforInsulatorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FactorofSaftyforInsulatorTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FactorofSaftyforInsulatorTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FactorofSaftyforInsulatorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FactorofSaftyforInsulatorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FactorofSaftyforInsulatorTT.DisplayFormat = "#######0.##"
        Me.FactorofSaftyforInsulatorTT.Enabled = False
        Me.FactorofSaftyforInsulatorTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.[Select]
        Me.FactorofSaftyforInsulatorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FactorofSaftyforInsulatorTT.ForeColor = System.Drawing.Color.Blue
        Me.FactorofSaftyforInsulatorTT.Increment = 0.001R
        Me.FactorofSaftyforInsulatorTT.Location = New System.Drawing.Point(380, 10)
        Me.FactorofSaftyforInsulatorTT.Name = "FactorofSaftyforInsulatorTT"
        Me.FactorofSaftyforInsulatorTT.Size = New System.Drawing.Size(80, 22)
        Me.FactorofSaftyforInsulatorTT.TabIndex = 375
        Me.FactorofSaftyforInsulatorTT.Value = 10.0R
        Me.FactorofSaftyforInsulatorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FactorofSaftyforInsulatorTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FactorofSaftyforInsulatorTT.WatermarkText = "Busbar Length"
        '
        'KryptonLabel80
        '
        Me.KryptonLabel80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel80.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel80.Location = New System.Drawing.Point(-110, -520)
        Me.KryptonLabel80.Name = "KryptonLabel80"
        Me.KryptonLabel80.Size = New System.Drawing.Size(120, 36)
        Me.KryptonLabel80.TabIndex = 447
        Me.KryptonLabel80.Values.Text = "Temp. Coeff. of Resi." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "At 20 D Cen."
        '
        'KryptonLabel81
        '
        Me.KryptonLabel81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel81.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel81.Location = New System.Drawing.Point(370, -520)
        Me.KryptonLabel81.Name = "KryptonLabel81"
        Me.KryptonLabel81.Size = New System.Drawing.Size(116, 20)
        Me.KryptonLabel81.TabIndex = 451
        Me.KryptonLabel81.Values.Text = "Min. BusBar for S.C."
        '
        'eDMechanicalInsulatorHG
        '
        Me.eDMechanicalInsulatorHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDMechanicalInsulatorHG.HeaderVisibleSecondary = False
        Me.eDMechanicalInsulatorHG.Location = New System.Drawing.Point(10, 490)
        Me.eDMechanicalInsulatorHG.Name = "eDMechanicalInsulatorHG"
        Me.eDMechanicalInsulatorHG.Size = New System.Drawing.Size(810, 22)
        Me.eDMechanicalInsulatorHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDMechanicalInsulatorHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDMechanicalInsulatorHG.TabIndex = 638
        Me.eDMechanicalInsulatorHG.Tag = ""
        Me.eDMechanicalInsulatorHG.ValuesPrimary.Heading = "Mechanical Suitablity of Support Insulator"
        Me.eDMechanicalInsulatorHG.ValuesPrimary.Image = CType(resources.GetObject("eDMechanicalInsulatorHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDMechanicalInsulatorHG.ValuesSecondary.Heading = ""
        '
        'DesignCT
        '
        Me.DesignCT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DesignCT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignCT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DesignCT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DesignCT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DesignCT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DesignCT.Enabled = False
        Me.DesignCT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.[Select]
        Me.DesignCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignCT.ForeColor = System.Drawing.Color.Blue
        Me.DesignCT.Increment = 0.001R
        Me.DesignCT.Location = New System.Drawing.Point(10, 550)
        Me.DesignCT.Name = "DesignCT"
        Me.DesignCT.Size = New System.Drawing.Size(810, 23)
        Me.DesignCT.TabIndex = 590
        Me.DesignCT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.DesignCT.WatermarkColor = System.Drawing.Color.Red
        Me.DesignCT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignCT.WatermarkText = "CT"
        '
        ' SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(829, 584)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextDescription = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipImage = CType(resources.GetObject("SavedTabT.ToolTipImage"), System.Drawing.Image)
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        '
        'ProjectDetailsG
        '
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(810, 570)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDetailsG.TabIndex = 614
        Me.ProjectDetailsG.Tag = ""
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        Me.ProjectDetailsG.ValuesSecondary.Heading = ""
        '
        'SaveB
        '
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "93E3B6E887C34CC352A2BD58BB1E09EF"
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(700, 23)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'EquipmentIDT
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(700, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(90, 20)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 424
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        ' eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(62, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'RemarksT
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(700, 100)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        ' eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(92, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'DesignIDT
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(700, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(700, 23)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        ' eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(69, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(70, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        ' eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
    End Sub

End Class
