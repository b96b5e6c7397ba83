Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionIECF))
        Me.RTHeritageTT.Location = New System.Drawing.Point(10, 100)
        Me.RTHeritageTT.MinValue = 0R
        Me.RTHeritageTT.Name = "RTHeritageTT"
        Me.RTHeritageTT.Size = New System.Drawing.Size(130, 22)
        Me.RTHeritageTT.TabIndex = 537
        Me.RTHeritageTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RTHeritageTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RTHeritageTT.WatermarkText = "N.A."
        '
        'RVHeritageTT
        '
        Me.RVHeritageTT.BackColor = System.Drawing.Color.Transparent
        Me.RVHeritageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RVHeritageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RVHeritageTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RVHeritageTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.RVHeritageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.RVHeritageTT.DisplayFormat = "########0.########"
        Me.RVHeritageTT.Enabled = False
        Me.RVHeritageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RVHeritageTT.ForeColor = System.Drawing.Color.Blue
        Me.RVHeritageTT.Increment = 1.0R
        Me.RVHeritageTT.Location = New System.Drawing.Point(10, 40)
        Me.RVHeritageTT.MinValue = 0R
        Me.RVHeritageTT.Name = "RVHeritageTT"
        Me.RVHeritageTT.Size = New System.Drawing.Size(130, 22)
        Me.RVHeritageTT.TabIndex = 533
        Me.RVHeritageTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.RVHeritageTT.WatermarkColor = System.Drawing.Color.Blue
        Me.RVHeritageTT.WatermarkText = "N.A."
        '
        'R1HeritageTT
        '
        Me.R1HeritageTT.BackColor = System.Drawing.Color.Transparent
        Me.R1HeritageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.R1HeritageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.R1HeritageTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.R1HeritageTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.R1HeritageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.R1HeritageTT.DisplayFormat = "########0.########"
        Me.R1HeritageTT.Enabled = False
        Me.R1HeritageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R1HeritageTT.ForeColor = System.Drawing.Color.Blue
        Me.R1HeritageTT.Increment = 1.0R
        Me.R1HeritageTT.Location = New System.Drawing.Point(10, 70)
        Me.R1HeritageTT.MinValue = 0R
        Me.R1HeritageTT.Name = "R1HeritageTT"
        Me.R1HeritageTT.Size = New System.Drawing.Size(130, 22)
        Me.R1HeritageTT.TabIndex = 536
        Me.R1HeritageTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.R1HeritageTT.WatermarkColor = System.Drawing.Color.Blue
        Me.R1HeritageTT.WatermarkText = "N.A."
        '
        'KryptonHeaderGroup86
        '
        Me.KryptonHeaderGroup86.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup86.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup86.Location = New System.Drawing.Point(780, 10)
        Me.KryptonHeaderGroup86.Name = "KryptonHeaderGroup86"
        '
        'KryptonHeaderGroup86.Panel
        '
        Me.KryptonHeaderGroup86.Panel.Controls.Add(Me.LabelX250)
        Me.KryptonHeaderGroup86.Size = New System.Drawing.Size(90, 60)
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup86.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup86.TabIndex = 682
        Me.KryptonHeaderGroup86.Tag = ""
        Me.KryptonHeaderGroup86.ValuesPrimary.Heading = "EQ/TABLE"
        Me.KryptonHeaderGroup86.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup86.ValuesSecondary.Heading = "Values"
        '
        'LabelX250
        '
        Me.LabelX250.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX250.ForeColor = System.Drawing.Color.Black
        Me.LabelX250.Location = New System.Drawing.Point(10, 10)
        Me.LabelX250.Name = "LabelX250"
        Me.LabelX250.Size = New System.Drawing.Size(50, 18)
        Me.LabelX250.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX250.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX250.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX250.TabIndex = 439
        Me.LabelX250.Values.Text = "Eq. C.9"
        '
        'KryptonHeaderGroup87
        '
        Me.KryptonHeaderGroup87.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup87.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup87.Location = New System.Drawing.Point(710, 10)
        Me.KryptonHeaderGroup87.Name = "KryptonHeaderGroup87"
        '
        'KryptonHeaderGroup87.Panel
        '
        Me.KryptonHeaderGroup87.Panel.Controls.Add(Me.LabelX244)
        Me.KryptonHeaderGroup87.Size = New System.Drawing.Size(70, 60)
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup87.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup87.TabIndex = 681
        Me.KryptonHeaderGroup87.Tag = ""
        Me.KryptonHeaderGroup87.ValuesPrimary.Heading = "LEGEND"
        Me.KryptonHeaderGroup87.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup87.ValuesSecondary.Heading = "Values"
        '
        'LabelX244
        '
        Me.LabelX244.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX244.ForeColor = System.Drawing.Color.Magenta
        Me.LabelX244.Location = New System.Drawing.Point(10, 10)
        Me.LabelX244.Name = "LabelX244"
        Me.LabelX244.Size = New System.Drawing.Size(26, 18)
        Me.LabelX244.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.LabelX244.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.LabelX244.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX244.TabIndex = 433
        Me.LabelX244.Values.Text = "D2"
        '
        'KryptonHeaderGroup88
        '
        Me.KryptonHeaderGroup88.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup88.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup88.Location = New System.Drawing.Point(560, 10)
        Me.KryptonHeaderGroup88.Name = "KryptonHeaderGroup88"
        '
        'KryptonHeaderGroup88.Panel
        '
        Me.KryptonHeaderGroup88.Panel.Controls.Add(Me.D2HeritageTT)
        Me.KryptonHeaderGroup88.Size = New System.Drawing.Size(150, 60)
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup88.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup88.TabIndex = 680
        Me.KryptonHeaderGroup88.Tag = ""
        Me.KryptonHeaderGroup88.ValuesPrimary.Heading = "VALUE"
        Me.KryptonHeaderGroup88.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup88.ValuesSecondary.Heading = "Values"
        '
        'D2HeritageTT
        '
        Me.D2HeritageTT.BackColor = System.Drawing.Color.Transparent
        Me.D2HeritageTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.D2HeritageTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.D2HeritageTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.D2HeritageTT.DisabledBackColor = System.Drawing.Color.Silver
        Me.D2HeritageTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.D2HeritageTT.DisplayFormat = "########0.########"
        Me.D2HeritageTT.Enabled = False
        Me.D2HeritageTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2HeritageTT.ForeColor = System.Drawing.Color.Blue
        Me.D2HeritageTT.Increment = 1.0R
        Me.D2HeritageTT.Location = New System.Drawing.Point(10, 10)
        Me.D2HeritageTT.MinValue = 0R
        Me.D2HeritageTT.Name = "D2HeritageTT"
        Me.D2HeritageTT.Size = New System.Drawing.Size(130, 22)
        Me.D2HeritageTT.TabIndex = 446
        Me.D2HeritageTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Right
        Me.D2HeritageTT.WatermarkColor = System.Drawing.Color.Blue
        Me.D2HeritageTT.WatermarkText = "N.A."
        '
        'KryptonHeaderGroup19
        '
        Me.KryptonHeaderGroup19.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup19.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup19.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup19.Name = "KryptonHeaderGroup19"
        '
        'KryptonHeaderGroup19.Panel
        '
        Me.KryptonHeaderGroup19.Panel.Controls.Add(Me.LabelX237)
        Me.KryptonHeaderGroup19.Size = New System.Drawing.Size(550, 60)
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup19.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup19.TabIndex = 678
        Me.KryptonHeaderGroup19.Tag = ""
        Me.KryptonHeaderGroup19.ValuesPrimary.Heading = "LOSS TO CULTURAL HERITAGE-L3 "
        Me.KryptonHeaderGroup19.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup19.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'LabelX237
        '
        Me.LabelX237.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelX237.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX237.Location = New System.Drawing.Point(10, 10)
        Me.LabelX237.Name = "LabelX237"
        Me.LabelX237.Size = New System.Drawing.Size(295, 18)
        Me.LabelX237.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX237.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX237.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX237.TabIndex = 425
        Me.LabelX237.Values.Text = "Loss in structure related to physical damage (LB,LV)"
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
        Me.SavedTabT.Size = New System.Drawing.Size(879, 559)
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
        Me.ProjectDetailsG.Panel.Controls.Add(Me.KryptonLabel1)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(860, 540)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.ProjectNameT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(750, 23)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 424
        Me.KryptonLabel1.Values.Text = "Project Name "
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(10, 190)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(62, 20)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 426
        Me.KryptonLabel2.Values.Text = "Remarks"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 436
        Me.KryptonLabel3.Values.Text = "Equipment ID"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(750, 23)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 428
        Me.KryptonLabel4.Values.Text = "Design ID"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 434
        Me.KryptonLabel5.Values.Text = "Design By"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 160)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 430
        Me.KryptonLabel6.Values.Text = "Revision No"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 432
        Me.KryptonLabel7.Values.Text = "Revision Date"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.ImageSmall = CType(resources.GetObject("RetrieveTabT.ImageSmall"), System.Drawing.Image)
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(879, 559)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipImage = CType(resources.GetObject("RetrieveTabT.ToolTipImage"), System.Drawing.Image)
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(860, 540)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoredCalculationG.TabIndex = 575
        Me.StoredCalculationG.Tag = ""
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        Me.StoredCalculationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'OpenB
        '
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipImage = CType(resources.GetObject("OpenB.ToolTipImage"), System.Drawing.Image)
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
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
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellCustom1
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.KryptonPage1})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(929, 561)
        Me.eDTabControl.TabIndex = 412
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.eDFlyPanel)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(879, 559)
        Me.KryptonPage1.Text = "1"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "102A46CF1641406EF792E4EB288510EE"
        Me.KryptonPage1.Visible = False
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.MinimumTooltipSize = New System.Drawing.Size(300, 24)
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "F9480624C75349DD319EF82D36C0663C"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "A5BD2AFD38764DA805B7858C4DE71905"
        '
        'eDOpenProject
        '
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "E88BB762C49F4C527898BD5B7766B1C4"
        '
        'eDSaveProject
        '
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "9EEE49694B8C4149D28165B2D5858851"
        Me.eDSaveProject.Visible = False
        '
        'eDFlyOut
        '
        Me.eDFlyOut.BackColor = System.Drawing.SystemColors.Control
        Me.eDFlyOut.CloseMode = CType((DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ClickOutside Or DevComponents.DotNetBar.Controls.eFlyoutCloseMode.ParentFormDeactivate), DevComponents.DotNetBar.Controls.eFlyoutCloseMode)
        Me.eDFlyOut.Content = Me.eDFlyPanel
        Me.eDFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseOver
        Me.eDFlyOut.DropShadow = False
        Me.eDFlyOut.PointerSide = DevComponents.DotNetBar.Controls.ePointerSide.Top
        Me.eDFlyOut.TargetControl = Me.PLACET
        '
        'eDLightningProtectionIECF
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(929, 561)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDLightningProtectionIECF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateActive.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateActive.Border.Width = 0
        Me.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateCommon.Border.Width = 0
        Me.StateInactive.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.StateInactive.Header.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Border.Width = 0
        Me.Tag = "Data Modified"
        Me.Text = "dradaRio - Lightning Protection IEC-62305"
        Me.TextExtra = ""
        CType(Me.BLDGNO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTOL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLACEVALUET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KS2T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KS1T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HADJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WADJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LADJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PEB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSPD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KS4T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanel.Panel1.ResumeLayout(False)
        Me.eDFlyPanel.Panel1.PerformLayout()
        CType(Me.eDFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDFlyPanel.ResumeLayout(False)
        CType(Me.eDHarmonicsLoadDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicsLoadDetailsG.Panel.ResumeLayout(False)
        CType(Me.eDHarmonicsLoadDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDHarmonicsLoadDetailsG.ResumeLayout(False)
        CType(Me.eDDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.eDKInputTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDKInputTabs.ResumeLayout(False)
        CType(Me.StructureDetailsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StructureDetailsTabT.ResumeLayout(False)

    End Sub

End Class
