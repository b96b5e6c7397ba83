Partial Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarSelectionF))
        Me.eDTabControl.TabIndex = 412
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.eDHarmonicsLoadDetailsHG)
        Me.InputTabT.Controls.Add(Me.eDPDConfigurastonHG)
        Me.InputTabT.Controls.Add(Me.BusbarConfigurationsG)
        Me.InputTabT.Controls.Add(Me.CurrentCarringCapacityG)
        Me.InputTabT.Controls.Add(Me.ShortCircuitRatingG)
        Me.InputTabT.Controls.Add(Me.MotorisedLoadGP)
        Me.InputTabT.Controls.Add(Me.NominalVoltageDropG)
        Me.InputTabT.Controls.Add(Me.InstallationConditionG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(749, 450)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'eDHarmonicsLoadDetailsHG
        '
        Me.eDHarmonicsLoadDetailsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDHarmonicsLoadDetailsHG.HeaderVisibleSecondary = False
        Me.eDHarmonicsLoadDetailsHG.Location = New System.Drawing.Point(380, 420)
        Me.eDHarmonicsLoadDetailsHG.Name = "eDHarmonicsLoadDetailsHG"
        Me.eDHarmonicsLoadDetailsHG.Size = New System.Drawing.Size(360, 22)
        Me.eDHarmonicsLoadDetailsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDHarmonicsLoadDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDHarmonicsLoadDetailsHG.TabIndex = 7
        Me.eDHarmonicsLoadDetailsHG.Tag = ""
        Me.eDHarmonicsLoadDetailsHG.ValuesPrimary.Heading = "Harmonics Load Details"
        Me.eDHarmonicsLoadDetailsHG.ValuesPrimary.Image = CType(resources.GetObject("eDHarmonicsLoadDetailsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDHarmonicsLoadDetailsHG.ValuesSecondary.Heading = ""
        '
        'eDPDConfigurastonHG
        '
        Me.eDPDConfigurastonHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDPDConfigurastonHG.HeaderVisibleSecondary = False
        Me.eDPDConfigurastonHG.Location = New System.Drawing.Point(10, 420)
        Me.eDPDConfigurastonHG.Name = "eDPDConfigurastonHG"
        Me.eDPDConfigurastonHG.Size = New System.Drawing.Size(360, 22)
        Me.eDPDConfigurastonHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDPDConfigurastonHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPDConfigurastonHG.TabIndex = 6
        Me.eDPDConfigurastonHG.Tag = ""
        Me.eDPDConfigurastonHG.ValuesPrimary.Heading = "Protective Device Configuration"
        Me.eDPDConfigurastonHG.ValuesPrimary.Image = CType(resources.GetObject("eDPDConfigurastonHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDPDConfigurastonHG.ValuesSecondary.Heading = ""
        '
        'BusbarConfigurationsG
        '
        Me.BusbarConfigurationsG.AllowButtonSpecToolTips = True
        Me.BusbarConfigurationsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDSelectBusbarConfigurationB})
        Me.BusbarConfigurationsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.BusbarConfigurationsG.HeaderVisibleSecondary = False
        Me.BusbarConfigurationsG.Location = New System.Drawing.Point(10, 120)
        Me.BusbarConfigurationsG.Name = "BusbarConfigurationsG"
        Me.BusbarConfigurationsG.Size = New System.Drawing.Size(730, 25)
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BusbarConfigurationsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarConfigurationsG.TabIndex = 8
        Me.BusbarConfigurationsG.Tag = ""
        Me.BusbarConfigurationsG.ValuesPrimary.Description = "[Not Selected]"
        Me.BusbarConfigurationsG.ValuesPrimary.Heading = "Busbar Configuration"
        Me.BusbarConfigurationsG.ValuesPrimary.Image = CType(resources.GetObject("BusbarConfigurationsG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.BusbarConfigurationsG.ValuesSecondary.Heading = ""
        '
        'eDSelectBusbarConfigurationB
        '
        Me.eDSelectBusbarConfigurationB.Image = CType(resources.GetObject("eDSelectBusbarConfigurationB.Image"), System.Drawing.Image)
        Me.eDSelectBusbarConfigurationB.Text = "Select Busbar Data"
        Me.eDSelectBusbarConfigurationB.ToolTipBody = "Press Here To Select / Change"
        Me.eDSelectBusbarConfigurationB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.eDSelectBusbarConfigurationB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSelectBusbarConfigurationB.ToolTipTitle = "dradaRio"
        Me.eDSelectBusbarConfigurationB.UniqueName = "8921BABED6104762E18811FEFF4F277D"
        '
        'CurrentCarringCapacityG
        '
        Me.CurrentCarringCapacityG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.CurrentCarringCapacityG.HeaderVisibleSecondary = False
        Me.CurrentCarringCapacityG.Location = New System.Drawing.Point(10, 10)
        Me.CurrentCarringCapacityG.Name = "CurrentCarringCapacityG"
        '
        'CurrentCarringCapacityG.Panel
        '
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.PhaseConductorMaterialT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.PoleConfigurationT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.InsulationT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label61)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label62)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingVoltageT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingLoadT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label63)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.OperatingPFT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label64)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.UnitT)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.Label75)
        Me.CurrentCarringCapacityG.Panel.Controls.Add(Me.PhaseT)
        Me.CurrentCarringCapacityG.Size = New System.Drawing.Size(730, 100)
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
        Me.CurrentCarringCapacityG.TabIndex = 1
        Me.CurrentCarringCapacityG.Tag = ""
        Me.CurrentCarringCapacityG.ValuesPrimary.Heading = "Operating Condition"
        Me.CurrentCarringCapacityG.ValuesPrimary.Image = Nothing
        Me.CurrentCarringCapacityG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(550, 40)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(74, 33)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 455
        Me.KryptonLabel8.Values.Text = "Phase Cond" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Material"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(300, 40)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 452
        Me.KryptonLabel5.Values.Text = "Type"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Maroon
        Me.Label61.Location = New System.Drawing.Point(300, 10)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(43, 18)
        Me.Label61.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label61.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.TabIndex = 256
        Me.Label61.Values.Text = "Phase"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Maroon
        Me.Label62.Location = New System.Drawing.Point(10, 40)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(109, 18)
        Me.Label62.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label62.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.TabIndex = 371
        Me.Label62.Values.Text = "Operating Voltage"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Maroon
        Me.Label63.Location = New System.Drawing.Point(10, 10)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(98, 18)
        Me.Label63.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label63.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.TabIndex = 372
        Me.Label63.Values.Text = "Operating  Load"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Maroon
        Me.Label64.Location = New System.Drawing.Point(550, 10)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(81, 18)
        Me.Label64.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label64.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.TabIndex = 373
        Me.Label64.Values.Text = "Operating PF"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(210, 40)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(37, 18)
        Me.Label75.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label75.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label75.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.TabIndex = 451
        Me.Label75.Values.Text = "Volts"
        '
        'ShortCircuitRatingG
        '
        Me.ShortCircuitRatingG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ShortCircuitRatingG.HeaderVisibleSecondary = False
        Me.ShortCircuitRatingG.Location = New System.Drawing.Point(380, 150)
        Me.ShortCircuitRatingG.Name = "ShortCircuitRatingG"
        '
        'ShortCircuitRatingG.Panel
        '
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.TripTimeT)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.SCCurrentT)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.Label19)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.Label15)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.Label18)
        Me.ShortCircuitRatingG.Panel.Controls.Add(Me.Label16)
        Me.ShortCircuitRatingG.Size = New System.Drawing.Size(360, 70)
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
        Me.ShortCircuitRatingG.TabIndex = 3
        Me.ShortCircuitRatingG.Tag = ""
        Me.ShortCircuitRatingG.ValuesPrimary.Heading = "Short Circuit Rating"
        Me.ShortCircuitRatingG.ValuesPrimary.Image = Nothing
        Me.ShortCircuitRatingG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(160, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 161
        Me.Label19.Values.Text = "kA"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(190, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 156
        Me.Label15.Values.Text = "Trip Time"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(320, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 18)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label18.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.TabIndex = 160
        Me.Label18.Values.Text = "Sec"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(10, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 158
        Me.Label16.Values.Text = "S. C. Current"
        '
        'MotorisedLoadGP
        '
        Me.MotorisedLoadGP.AllowButtonSpecToolTips = True
        Me.MotorisedLoadGP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.MotorisedCB})
        Me.MotorisedLoadGP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.MotorisedLoadGP.HeaderVisibleSecondary = False
        Me.MotorisedLoadGP.Location = New System.Drawing.Point(10, 310)
        Me.MotorisedLoadGP.Name = "MotorisedLoadGP"
        '
        'MotorisedLoadGP.Panel
        '
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.MotorEfficiencyT)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label40)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.StartingVoltageDropLimitT)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label22)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label25)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label41)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.InrushCurrentT)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label24)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label44)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label42)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.LoadFactorT)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.StarterT)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label43)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.Label45)
        Me.MotorisedLoadGP.Panel.Controls.Add(Me.StartingPFT)
        Me.MotorisedLoadGP.Size = New System.Drawing.Size(730, 100)
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.MotorisedLoadGP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorisedLoadGP.TabIndex = 5
        Me.MotorisedLoadGP.Tag = ""
        Me.MotorisedLoadGP.ValuesPrimary.Heading = "Motorised Load Data"
        Me.MotorisedLoadGP.ValuesPrimary.Image = Nothing
        Me.MotorisedLoadGP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'MotorisedCB
        '
        Me.MotorisedCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.MotorisedCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.MotorisedCB.Image = CType(resources.GetObject("MotorisedCB.Image"), System.Drawing.Image)
        Me.MotorisedCB.ToolTipBody = "Select In Case Of Motorised Load"
        Me.MotorisedCB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.MotorisedCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.MotorisedCB.ToolTipTitle = "dradaRio"
        Me.MotorisedCB.UniqueName = "2AD280413A3F4DB132ACA32C52570108"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(10, 10)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(97, 18)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 229
        Me.Label40.Values.Text = "Motor Efficiency"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(210, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 228
        Me.Label22.Values.Text = "%"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(480, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 33)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 242
        Me.Label25.Values.Text = "x of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FL Current"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Maroon
        Me.Label41.Location = New System.Drawing.Point(10, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(98, 33)
        Me.Label41.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.TabIndex = 231
        Me.Label41.Values.Text = "Starting Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drop Limit"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(210, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 241
        Me.Label24.Values.Text = "%"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(550, 10)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(91, 33)
        Me.Label44.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.TabIndex = 237
        Me.Label44.Values.Text = "Starting Power" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factor"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(300, 10)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 18)
        Me.Label42.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.TabIndex = 233
        Me.Label42.Values.Text = "Starter"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(300, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(90, 18)
        Me.Label43.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.TabIndex = 235
        Me.Label43.Values.Text = "Inrush Current"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(550, 40)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(74, 18)
        Me.Label45.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label45.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.TabIndex = 239
        Me.Label45.Values.Text = "Load Factor"
        '
        'NominalVoltageDropG
        '
        Me.NominalVoltageDropG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.NominalVoltageDropG.HeaderVisibleSecondary = False
        Me.NominalVoltageDropG.Location = New System.Drawing.Point(10, 150)
        Me.NominalVoltageDropG.Name = "NominalVoltageDropG"
        '
        'NominalVoltageDropG.Panel
        '
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.NominalVoltageDropLimitT)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.Label3)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.Label77)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.BusbarLengthT)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.Label78)
        Me.NominalVoltageDropG.Panel.Controls.Add(Me.Label4)
        Me.NominalVoltageDropG.Size = New System.Drawing.Size(360, 70)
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
        Me.NominalVoltageDropG.TabIndex = 2
        Me.NominalVoltageDropG.Tag = ""
        Me.NominalVoltageDropG.ValuesPrimary.Heading = "Nominal Voltage Drop"
        Me.NominalVoltageDropG.ValuesPrimary.Image = Nothing
        Me.NominalVoltageDropG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(220, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 33)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 374
        Me.Label3.Values.Text = "Busbar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Length"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Maroon
        Me.Label77.Location = New System.Drawing.Point(10, 10)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(100, 33)
        Me.Label77.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label77.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label77.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.TabIndex = 157
        Me.Label77.Values.Text = "Nominal Voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drop Limit"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(190, 10)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(23, 18)
        Me.Label78.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label78.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.TabIndex = 159
        Me.Label78.Values.Text = "%"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(330, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 375
        Me.Label4.Values.Text = "Mtr"
        '
        'InstallationConditionG
        '
        Me.InstallationConditionG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.InstallationConditionG.HeaderVisibleSecondary = False
        Me.InstallationConditionG.Location = New System.Drawing.Point(10, 230)
        Me.InstallationConditionG.Name = "InstallationConditionG"
        '
        'InstallationConditionG.Panel
        '
        Me.InstallationConditionG.Panel.Controls.Add(Me.FinalTempT)
        Me.InstallationConditionG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.InstallationConditionG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.InstallationConditionG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.InstallationConditionG.Panel.Controls.Add(Me.AmbientTempT)
        Me.InstallationConditionG.Panel.Controls.Add(Me.Label27)
        Me.InstallationConditionG.Panel.Controls.Add(Me.DeratingFactorT)
        Me.InstallationConditionG.Panel.Controls.Add(Me.Label35)
        Me.InstallationConditionG.Size = New System.Drawing.Size(730, 70)
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.InstallationConditionG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstallationConditionG.TabIndex = 4
        Me.InstallationConditionG.Tag = ""
        Me.InstallationConditionG.ValuesPrimary.Heading = "Installation Condition"
        Me.InstallationConditionG.ValuesPrimary.Image = Nothing
        Me.InstallationConditionG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(300, 10)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(81, 33)
    End Sub

End Class
