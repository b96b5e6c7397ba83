Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarCalculationALF))
        Me.eDCurrentCarryingCapCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDCurrentCarryingCapCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDCurrentCarryingCapCloseB.Values.Text = ""
        Me.KryptonLabel21.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel21.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 4
        Me.KryptonLabel21.Values.Image = CType(resources.GetObject("KryptonLabel21.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel21.Values.Text = "dradaRio"
        '
        'eDMechanicalInsulatorFlyPanel
        '
        Me.eDMechanicalInsulatorFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDMechanicalInsulatorFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDMechanicalInsulatorFlyPanel.IsSplitterFixed = True
        Me.eDMechanicalInsulatorFlyPanel.Location = New System.Drawing.Point(840, 370)
        Me.eDMechanicalInsulatorFlyPanel.Name = "eDMechanicalInsulatorFlyPanel"
        Me.eDMechanicalInsulatorFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDMechanicalInsulatorFlyPanel.Panel1
        '
        Me.eDMechanicalInsulatorFlyPanel.Panel1.Controls.Add(Me.eDMechanicalInsulatorCloseB)
        Me.eDMechanicalInsulatorFlyPanel.Panel1.Controls.Add(Me.KryptonLabel100)
        Me.eDMechanicalInsulatorFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDMechanicalInsulatorFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDMechanicalInsulatorFlyPanel.Panel2
        '
        Me.eDMechanicalInsulatorFlyPanel.Panel2.Controls.Add(Me.KryptonHeaderGroup2)
        Me.eDMechanicalInsulatorFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDMechanicalInsulatorFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDMechanicalInsulatorFlyPanel.Size = New System.Drawing.Size(810, 96)
        Me.eDMechanicalInsulatorFlyPanel.SplitterDistance = 25
        Me.eDMechanicalInsulatorFlyPanel.SplitterWidth = 0
        Me.eDMechanicalInsulatorFlyPanel.TabIndex = 646
        '
        'eDMechanicalInsulatorCloseB
        '
        Me.eDMechanicalInsulatorCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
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
        'KryptonLabel100
        '
        Me.KryptonLabel100.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel100.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel100.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel100.Name = "KryptonLabel100"
        Me.KryptonLabel100.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel100.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel100.TabIndex = 4
        Me.KryptonLabel100.Values.Image = CType(resources.GetObject("KryptonLabel100.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel100.Values.Text = "dradaRio"
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel60)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.MechanicalSuitablityofSupportInsulatorCT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.TolerableForceOnInsulatorTT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel70)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel71)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel73)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel76)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel77)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel78)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.FactorofSaftyforInsulatorTT)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel80)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel81)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(810, 71)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup2.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup2.TabIndex = 591
        Me.KryptonHeaderGroup2.Tag = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Mechanical Suitablity of Support Insulator"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Room Air Change Requirement"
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
        Me.MechanicalSuitablityofSupportInsulatorCT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.MechanicalSuitablityofSupportInsulatorCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MechanicalSuitablityofSupportInsulatorCT.ForeColor = System.Drawing.Color.Blue
        Me.MechanicalSuitablityofSupportInsulatorCT.Increment = 0.001R
        Me.MechanicalSuitablityofSupportInsulatorCT.Location = New System.Drawing.Point(450, 10)
        Me.MechanicalSuitablityofSupportInsulatorCT.Name = "MechanicalSuitablityofSupportInsulatorCT"
        Me.MechanicalSuitablityofSupportInsulatorCT.Size = New System.Drawing.Size(350, 23)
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
        Me.TolerableForceOnInsulatorTT.DisplayFormat = "#######0.##"
        Me.TolerableForceOnInsulatorTT.Enabled = False
        Me.TolerableForceOnInsulatorTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.TolerableForceOnInsulatorTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TolerableForceOnInsulatorTT.ForeColor = System.Drawing.Color.Blue
        Me.TolerableForceOnInsulatorTT.Increment = 0.001R
        Me.TolerableForceOnInsulatorTT.Location = New System.Drawing.Point(130, 10)
        Me.TolerableForceOnInsulatorTT.Name = "TolerableForceOnInsulatorTT"
        Me.TolerableForceOnInsulatorTT.Size = New System.Drawing.Size(80, 23)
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
        Me.KryptonLabel78.Location = New System.Drawing.Point(260, 10)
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
        Me.FactorofSaftyforInsulatorTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.FactorofSaftyforInsulatorTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FactorofSaftyforInsulatorTT.ForeColor = System.Drawing.Color.Blue
        Me.FactorofSaftyforInsulatorTT.Increment = 0.001R
        Me.FactorofSaftyforInsulatorTT.Location = New System.Drawing.Point(360, 10)
        Me.FactorofSaftyforInsulatorTT.Name = "FactorofSaftyforInsulatorTT"
        Me.FactorofSaftyforInsulatorTT.Size = New System.Drawing.Size(80, 23)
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
        'eDCurrentCarryingCapHG
        '
        Me.eDCurrentCarryingCapHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDCurrentCarryingCapHG.HeaderVisibleSecondary = False
        Me.eDCurrentCarryingCapHG.Location = New System.Drawing.Point(10, 523)
        Me.eDCurrentCarryingCapHG.Name = "eDCurrentCarryingCapHG"
        '
        'eDCurrentCarryingCapHG.Panel
        '
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel23)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.DoubleInput1)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.DoubleInput2)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel36)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel37)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel43)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel74)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel75)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel79)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.DoubleInput3)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel82)
        Me.eDCurrentCarryingCapHG.Panel.Controls.Add(Me.KryptonLabel83)
        Me.eDCurrentCarryingCapHG.Size = New System.Drawing.Size(810, 22)
        Me.eDCurrentCarryingCapHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDCurrentCarryingCapHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDCurrentCarryingCapHG.TabIndex = 645
        Me.eDCurrentCarryingCapHG.Tag = ""
        Me.eDCurrentCarryingCapHG.ValuesPrimary.Heading = "Voltage Drop Calculation"
        Me.eDCurrentCarryingCapHG.ValuesPrimary.Image = CType(resources.GetObject("eDCurrentCarryingCapHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDCurrentCarryingCapHG.ValuesSecondary.Heading = ""
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel23.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel23.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 476
        Me.KryptonLabel23.Values.Text = "kg"
        '
        'DoubleInput1
        '
        Me.DoubleInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DoubleInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DoubleInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DoubleInput1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DoubleInput1.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DoubleInput1.DisabledForeColor = System.Drawing.Color.Blue
        Me.DoubleInput1.Enabled = False
        Me.DoubleInput1.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.DoubleInput1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleInput1.ForeColor = System.Drawing.Color.Blue
        Me.DoubleInput1.Increment = 0.001R
        Me.DoubleInput1.Location = New System.Drawing.Point(470, 10)
        Me.DoubleInput1.Name = "DoubleInput1"
        Me.DoubleInput1.Size = New System.Drawing.Size(340, 23)
        Me.DoubleInput1.TabIndex = 475
        Me.DoubleInput1.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.DoubleInput1.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DoubleInput1.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleInput1.WatermarkText = "CT"
        '
        'DoubleInput2
        '
        Me.DoubleInput2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DoubleInput2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DoubleInput2.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DoubleInput2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DoubleInput2.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DoubleInput2.DisabledForeColor = System.Drawing.Color.Blue
        Me.DoubleInput2.Enabled = False
        Me.DoubleInput2.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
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
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel36.Location = New System.Drawing.Point(-110, -550)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel36.TabIndex = 372
        Me.KryptonLabel36.Values.Text = "Load Current"
        '
        'KryptonLabel37
        '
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
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel43.Location = New System.Drawing.Point(370, -550)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel43.TabIndex = 380
        Me.KryptonLabel43.Values.Text = "Material Constant K"
        '
        'KryptonLabel74
        '
        Me.KryptonLabel74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel74.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel74.Location = New System.Drawing.Point(140, -550)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel74.TabIndex = 374
        Me.KryptonLabel74.Values.Text = "Actual Current"
        '
        'KryptonLabel75
        '
        Me.KryptonLabel75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel75.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel75.Location = New System.Drawing.Point(140, -520)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(84, 36)
        Me.KryptonLabel75.TabIndex = 449
        Me.KryptonLabel75.Values.Text = "Temp. Rise At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fault"
        '
        'KryptonLabel79
        '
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
        '
        'DoubleInput3
        '
        Me.DoubleInput3.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DoubleInput3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DoubleInput3.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DoubleInput3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DoubleInput3.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DoubleInput3.DisabledForeColor = System.Drawing.Color.Blue
        Me.DoubleInput3.Enabled = False
        Me.DoubleInput3.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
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
        '
        'KryptonLabel82
        '
        Me.KryptonLabel82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel82.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel82.Location = New System.Drawing.Point(-110, -520)
        Me.KryptonLabel82.Name = "KryptonLabel82"
        Me.KryptonLabel82.Size = New System.Drawing.Size(120, 36)
        Me.KryptonLabel82.TabIndex = 447
        Me.KryptonLabel82.Values.Text = "Temp. Coeff. of Resi." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "At 20 D Cen."
        '
        'KryptonLabel83
        '
        Me.KryptonLabel83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel83.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel83.Location = New System.Drawing.Point(370, -520)
        Me.KryptonLabel83.Name = "KryptonLabel83"
        Me.KryptonLabel83.Size = New System.Drawing.Size(116, 20)
        Me.KryptonLabel83.TabIndex = 451
        Me.KryptonLabel83.Values.Text = "Min. BusBar for S.C."
        '
        'eDMechanicalInsulatorHG
        '
        Me.eDMechanicalInsulatorHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDMechanicalInsulatorHG.HeaderVisibleSecondary = False
        Me.eDMechanicalInsulatorHG.Location = New System.Drawing.Point(10, 495)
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
        Me.eDMechanicalInsulatorHG.TabIndex = 644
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
        Me.DesignCT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Enter
        Me.DesignCT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignCT.ForeColor = System.Drawing.Color.Blue
        Me.DesignCT.Increment = 0.001R
        Me.DesignCT.Location = New System.Drawing.Point(10, 552)
        Me.DesignCT.Name = "DesignCT"
        Me.DesignCT.Size = New System.Drawing.Size(810, 23)
        Me.DesignCT.TabIndex = 590
        Me.DesignCT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.DesignCT.WatermarkColor = System.Drawing.Color.Red
        Me.DesignCT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignCT.WatermarkText = "CT"
        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(829, 583)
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
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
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
        Me.ProjectDetailsG.Size = New System.Drawing.Size(810, 460)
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
        Me.SaveB.ToolTipImage = My.Resources.Resources.dradaRio16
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
    End Sub

End Class
