Partial Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarTrunkCalculationF))
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(180, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 388
        Me.Label6.Values.Text = "Volts"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 33)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 252
        Me.Label2.Values.Text = "Operating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(450, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 33)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 372
        Me.Label4.Values.Text = "Operating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Power Factor"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(450, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 374
        Me.Label5.Values.Text = "Length"
        '
        'BusbarSelectionG
        '
        Me.BusbarSelectionG.AllowButtonSpecToolTips = True
        Me.BusbarSelectionG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDSelectBusbarB})
        Me.BusbarSelectionG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.BusbarSelectionG.HeaderVisibleSecondary = False
        Me.BusbarSelectionG.Location = New System.Drawing.Point(10, 110)
        Me.BusbarSelectionG.Name = "BusbarSelectionG"
        '
        'BusbarSelectionG.Panel
        '
        Me.BusbarSelectionG.Panel.Controls.Add(Me.eDBusbarPoleConfigurationHG)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.Label10)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.BusbarResistanceTT)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.Label12)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.BusbarImpedanceTT)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.Label9)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.Label8)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.Label15)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.Label11)
        Me.BusbarSelectionG.Panel.Controls.Add(Me.BusbarReactanceTT)
        Me.BusbarSelectionG.Size = New System.Drawing.Size(660, 100)
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BusbarSelectionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarSelectionG.TabIndex = 2
        Me.BusbarSelectionG.Tag = ""
        Me.BusbarSelectionG.ValuesPrimary.Description = "[Not Selected]"
        Me.BusbarSelectionG.ValuesPrimary.Heading = "Busbar Selection"
        Me.BusbarSelectionG.ValuesPrimary.Image = Nothing
        Me.BusbarSelectionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDSelectBusbarB
        '
        Me.eDSelectBusbarB.Image = CType(resources.GetObject("eDSelectBusbarB.Image"), System.Drawing.Image)
        Me.eDSelectBusbarB.Text = "Select Busbar"
        Me.eDSelectBusbarB.ToolTipBody = "Press Here To Select / Change"
        Me.eDSelectBusbarB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSelectBusbarB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSelectBusbarB.ToolTipTitle = "dradaRio"
        Me.eDSelectBusbarB.UniqueName = "83423440767D4C0B6A9B8DF0229E6FB8"
        '
        'eDBusbarPoleConfigurationHG
        '
        Me.eDBusbarPoleConfigurationHG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDBusbarPoleConfigurationHG.HeaderVisibleSecondary = False
        Me.eDBusbarPoleConfigurationHG.Location = New System.Drawing.Point(10, 40)
        Me.eDBusbarPoleConfigurationHG.Name = "eDBusbarPoleConfigurationHG"
        Me.eDBusbarPoleConfigurationHG.Size = New System.Drawing.Size(640, 24)
        Me.eDBusbarPoleConfigurationHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDBusbarPoleConfigurationHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDBusbarPoleConfigurationHG.TabIndex = 9
        Me.eDBusbarPoleConfigurationHG.Tag = ""
        Me.eDBusbarPoleConfigurationHG.ValuesPrimary.Heading = "Busbar Pole Configuration"
        Me.eDBusbarPoleConfigurationHG.ValuesPrimary.Image = CType(resources.GetObject("eDBusbarPoleConfigurationHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDBusbarPoleConfigurationHG.ValuesSecondary.Heading = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(240, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 390
        Me.Label10.Values.Text = "Reactance"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 388
        Me.Label12.Values.Text = "Resistance"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(450, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 392
        Me.Label9.Values.Text = "Impedance"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(180, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 394
        Me.Label8.Values.Text = "µΩ/Mtr"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(610, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 396
        Me.Label15.Values.Text = "µΩ/Mtr"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(390, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 395
        Me.Label11.Values.Text = "µΩ/Mtr"
        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Enabled = False
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(679, 539)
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
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.EquipmentIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(660, 520)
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
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(9, 4)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(84, 18)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 424
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(99, 4)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(550, 22)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(99, 34)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(550, 22)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(9, 64)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(64, 18)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(9, 124)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(85, 18)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 432
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(9, 34)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(65, 18)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(9, 94)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(86, 18)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(9, 184)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(58, 18)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(9, 154)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(74, 18)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 430
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.ImageSmall = CType(resources.GetObject("RetrieveTabT.ImageSmall"), System.Drawing.Image)
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(679, 539)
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
        Me.StoredCalculationG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(660, 520)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.eDSelectedBusbarPFlyPanel)
        Me.KryptonPage1.Controls.Add(Me.eDBusbarPoleConfigurationPanel)
        Me.KryptonPage1.Controls.Add(Me.eDTapOffLoadFlyPanel)
        Me.KryptonPage1.Controls.Add(Me.eDSelectBusbarDGT)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(679, 539)
        Me.KryptonPage1.Text = "1"
        Me.KryptonPage1.TextTitle = "1"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "645836349D5D4A243C89F2BE9259EEE2"
        Me.KryptonPage1.Visible = False
        '
        'eDSelectedBusbarPFlyPanel
        '
        Me.eDSelectedBusbarPFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDSelectedBusbarPFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDSelectedBusbarPFlyPanel.IsSplitterFixed = True
        Me.eDSelectedBusbarPFlyPanel.Location = New System.Drawing.Point(300, 10)
        Me.eDSelectedBusbarPFlyPanel.Name = "eDSelectedBusbarPFlyPanel"
        Me.eDSelectedBusbarPFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDSelectedBusbarPFlyPanel.Panel1
        '
        Me.eDSelectedBusbarPFlyPanel.Panel1.Controls.Add(Me.eDResultantParametersFlyCloseB)
        Me.eDSelectedBusbarPFlyPanel.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.eDSelectedBusbarPFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDSelectedBusbarPFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDSelectedBusbarPFlyPanel.Panel2
        '
        Me.eDSelectedBusbarPFlyPanel.Panel2.Controls.Add(Me.KryptonHeaderGroup1)
        Me.eDSelectedBusbarPFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDSelectedBusbarPFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDSelectedBusbarPFlyPanel.Size = New System.Drawing.Size(780, 330)
        Me.eDSelectedBusbarPFlyPanel.SplitterDistance = 25
        Me.eDSelectedBusbarPFlyPanel.SplitterWidth = 0
        Me.eDSelectedBusbarPFlyPanel.TabIndex = 645
        '
        'eDResultantParametersFlyCloseB
        '
        Me.eDResultantParametersFlyCloseB.ButtonStyle = CType(3, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDResultantParametersFlyCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDResultantParametersFlyCloseB.Location = New System.Drawing.Point(751, 0)
        Me.eDResultantParametersFlyCloseB.Name = "eDResultantParametersFlyCloseB"
        Me.eDResultantParametersFlyCloseB.Size = New System.Drawing.Size(29, 25)
        Me.eDResultantParametersFlyCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDResultantParametersFlyCloseB.TabIndex = 9
        Me.eDResultantParametersFlyCloseB.Values.Image = CType(resources.GetObject("eDResultantParametersFlyCloseB.Values.Image"), System.Drawing.Image)
        Me.eDResultantParametersFlyCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDResultantParametersFlyCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDResultantParametersFlyCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDResultantParametersFlyCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDResultantParametersFlyCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDResultantParametersFlyCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDResultantParametersFlyCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDResultantParametersFlyCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDResultantParametersFlyCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDResultantParametersFlyCloseB.Values.Text = ""
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 4
        Me.KryptonLabel2.Values.Image = CType(resources.GetObject("KryptonLabel2.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel2.Values.Text = "dradaRio"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup1.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel3)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.VoltageRatingTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.SupplierTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.LabelX32)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ShortCktWCTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.CurrentRatingTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.InsulationTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.PoleConfigurationTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.PhaseConductorMaterialTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.EEarthConductorTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.IEarthConductorTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.IPRatingTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.NeutralConductorTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label65)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label57)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label59)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label50)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.EEartCondQuaTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label60)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.OverallWidthTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label58)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.WeightTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.NeutralCrossSecAreaTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.PhaseConductorCossAreaTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label54)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label56)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label55)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.EEartCondDimTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label17)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.IEartCondCossAreaTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.OverallHeightTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label20)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.EEartCondCossAreaTT)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(780, 305)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Width = 1
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeaderGroup1.TabIndex = 629
        Me.KryptonHeaderGroup1.Tag = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Selected Busbar Parameters"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(270, 250)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(90, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 511
        Me.KryptonLabel3.Values.Text = "Voltage Rating"
        '
        'VoltageRatingTT
        '
        '
        '
        '
        Me.VoltageRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VoltageRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VoltageRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VoltageRatingTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.VoltageRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.VoltageRatingTT.DisplayFormat = "#######0.#########"
        Me.VoltageRatingTT.Enabled = False
        Me.VoltageRatingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageRatingTT.Increment = 1.0R
        Me.VoltageRatingTT.Location = New System.Drawing.Point(390, 250)
        Me.VoltageRatingTT.MinValue = -1.7976R
        Me.VoltageRatingTT.Name = "VoltageRatingTT"
        Me.VoltageRatingTT.Size = New System.Drawing.Size(80, 22)
        Me.VoltageRatingTT.TabIndex = 512
        Me.VoltageRatingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.VoltageRatingTT.WatermarkText = "Voltage Rating"
        '
    End Sub

End Class
