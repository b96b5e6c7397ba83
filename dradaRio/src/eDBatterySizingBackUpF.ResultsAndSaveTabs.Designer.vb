Partial Class eDBatterySizingBackUpF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingBackUpF))
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 466
        Me.Label5.Values.Text = "Depth of Discharge"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 455
        Me.Label10.Values.Text = "Voltage Rating"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(520, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 464
        Me.Label4.Values.Text = "Capacity Rating Factor"
        '
        'SystemReqHG
        '
        Me.SystemReqHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.SystemReqHG.HeaderVisibleSecondary = False
        Me.SystemReqHG.Location = New System.Drawing.Point(10, 320)
        Me.SystemReqHG.Name = "SystemReqHG"
        '
        'SystemReqHG.Panel
        '
        Me.SystemReqHG.Panel.Controls.Add(Me.Label22)
        Me.SystemReqHG.Panel.Controls.Add(Me.InverterDCVoltageT)
        Me.SystemReqHG.Panel.Controls.Add(Me.Label6)
        Me.SystemReqHG.Panel.Controls.Add(Me.AmbPerOperTempT)
        Me.SystemReqHG.Panel.Controls.Add(Me.Label3)
        Me.SystemReqHG.Panel.Controls.Add(Me.InverterefficiencyT)
        Me.SystemReqHG.Panel.Controls.Add(Me.Label25)
        Me.SystemReqHG.Panel.Controls.Add(Me.Label24)
        Me.SystemReqHG.Panel.Controls.Add(Me.BackupTimeRequiredT)
        Me.SystemReqHG.Panel.Controls.Add(Me.Label23)
        Me.SystemReqHG.Panel.Controls.Add(Me.Label21)
        Me.SystemReqHG.Panel.Controls.Add(Me.OperatingPowerFactorT)
        Me.SystemReqHG.Panel.Controls.Add(Me.Label18)
        Me.SystemReqHG.Size = New System.Drawing.Size(770, 90)
        Me.SystemReqHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SystemReqHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SystemReqHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SystemReqHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SystemReqHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SystemReqHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemReqHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SystemReqHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SystemReqHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemReqHG.TabIndex = 2
        Me.SystemReqHG.Tag = ""
        Me.SystemReqHG.ValuesPrimary.Heading = "System Requirements"
        Me.SystemReqHG.ValuesPrimary.Image = Nothing
        Me.SystemReqHG.ValuesSecondary.Heading = ""
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(490, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 20)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label22.TabIndex = 469
        Me.Label22.Values.Text = "°C"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(520, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 468
        Me.Label6.Values.Text = "Inverter DC Voltage"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(270, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 462
        Me.Label3.Values.Text = "Operating Temp"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(10, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(109, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.TabIndex = 448
        Me.Label25.Values.Text = "Inverter efficiency"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(270, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(126, 18)
        Me.Label24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.TabIndex = 450
        Me.Label24.Values.Text = "Operating PF of Load"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(10, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(133, 18)
        Me.Label23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.TabIndex = 453
        Me.Label23.Values.Text = "Backup Time Required"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(220, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 20)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.TabIndex = 456
        Me.Label21.Values.Text = "Hours"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(730, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 20)
        Me.Label18.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label18.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label18.TabIndex = 457
        Me.Label18.Values.Text = "Volts"
        '
        'InputsG
        '
        Me.InputsG.AllowButtonSpecToolTips = True
        Me.InputsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddDataBS, Me.InsertDataBS, Me.ChangeDataBS, Me.DeleteDataBS})
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(10, 10)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.BatteryDataGridT)
        Me.InputsG.Size = New System.Drawing.Size(770, 300)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.InputsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.InputsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.TabIndex = 1
        Me.InputsG.Tag = ""
        Me.InputsG.ValuesPrimary.Heading = "Inputs"
        Me.InputsG.ValuesPrimary.Image = Nothing
        Me.InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'AddDataBS
        '
        Me.AddDataBS.Image = CType(resources.GetObject("AddDataBS.Image"), System.Drawing.Image)
        Me.AddDataBS.Text = "Add"
        Me.AddDataBS.ToolTipBody = "Add Data"
        Me.AddDataBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.AddDataBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.AddDataBS.ToolTipTitle = "dradaRio"
        Me.AddDataBS.UniqueName = "EF7BAD2ECC3443CF319E1CD2CE6BBD79"
        '
        'InsertDataBS
        '
        Me.InsertDataBS.Image = CType(resources.GetObject("InsertDataBS.Image"), System.Drawing.Image)
        Me.InsertDataBS.Text = "Insert"
        Me.InsertDataBS.ToolTipBody = "Insert Data"
        Me.InsertDataBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.InsertDataBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InsertDataBS.ToolTipTitle = "dradaRio"
        Me.InsertDataBS.UniqueName = "B4F70FBE70144D6F7FB4578578D0FC51"
        '
        'ChangeDataBS
        '
        Me.ChangeDataBS.Image = CType(resources.GetObject("ChangeDataBS.Image"), System.Drawing.Image)
        Me.ChangeDataBS.Text = "Change"
        Me.ChangeDataBS.ToolTipBody = "Change Data"
        Me.ChangeDataBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ChangeDataBS.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ChangeDataBS.ToolTipTitle = "dradaRio"
        Me.ChangeDataBS.UniqueName = "EEE9E0F8D6E14D323EB3C8F40D6AA78C"
        '
        'DeleteDataBS
        '
        Me.DeleteDataBS.Image = CType(resources.GetObject("DeleteDataBS.Image"), System.Drawing.Image)
        Me.DeleteDataBS.Text = "Delete"
        Me.DeleteDataBS.ToolTipBody = "Delete Data"
        Me.DeleteDataBS.UniqueName = "B5CBD15F22C84CE3B98937DBA9C03BB3"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.eDP)
        Me.ResultsTabT.Controls.Add(Me.BatteryAHReqHG)
        Me.ResultsTabT.Controls.Add(Me.MaxDemandHG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(789, 519)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'eDP
        '
        Me.eDP.AllowButtonSpecToolTips = True
        Me.eDP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDShowInViewer})
        Me.eDP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDP.HeaderVisibleSecondary = False
        Me.eDP.Location = New System.Drawing.Point(10, 290)
        Me.eDP.Name = "eDP"
        '
        'eDP.Panel
        '
        Me.eDP.Panel.Controls.Add(Me.eDPB)
        Me.eDP.Size = New System.Drawing.Size(770, 220)
        Me.eDP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDP.TabIndex = 642
        Me.eDP.Tag = ""
        Me.eDP.ValuesPrimary.Heading = "Scheme"
        Me.eDP.ValuesPrimary.Image = Nothing
        Me.eDP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDShowInViewer
        '
        Me.eDShowInViewer.Image = CType(resources.GetObject("eDShowInViewer.Image"), System.Drawing.Image)
        Me.eDShowInViewer.ToolTipBody = "Show In Windows Image Viewer"
        Me.eDShowInViewer.ToolTipImage = CType(resources.GetObject("eDShowInViewer.ToolTipImage"), System.Drawing.Image)
        Me.eDShowInViewer.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDShowInViewer.ToolTipTitle = "dradaRio"
        Me.eDShowInViewer.UniqueName = "AA413ECB5AB24388EBB063BAFBB3416C"
        '
        'eDPB
        '
        Me.eDPB.BackColor = System.Drawing.Color.White
        Me.eDPB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPB.Image = CType(resources.GetObject("eDPB.Image"), System.Drawing.Image)
        Me.eDPB.Location = New System.Drawing.Point(0, 0)
        Me.eDPB.Name = "eDPB"
        Me.eDPB.Size = New System.Drawing.Size(768, 193)
        Me.eDPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.eDPB.TabIndex = 0
        Me.eDPB.TabStop = False
        '
        'BatteryAHReqHG
        '
        Me.BatteryAHReqHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.BatteryAHReqHG.HeaderVisibleSecondary = False
        Me.BatteryAHReqHG.Location = New System.Drawing.Point(10, 180)
        Me.BatteryAHReqHG.Name = "BatteryAHReqHG"
        '
        'BatteryAHReqHG.Panel
        '
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.Label35)
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.TotalBatteriesTT)
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.Label32)
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.Label14)
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.BatteryAHTT)
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.Label16)
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.BatteryParallelTT)
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.Label19)
        Me.BatteryAHReqHG.Panel.Controls.Add(Me.BatterySeriesTT)
        Me.BatteryAHReqHG.Size = New System.Drawing.Size(770, 100)
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BatteryAHReqHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryAHReqHG.TabIndex = 641
        Me.BatteryAHReqHG.Tag = ""
        Me.BatteryAHReqHG.ValuesPrimary.Heading = "Battery AH Required"
        Me.BatteryAHReqHG.ValuesPrimary.Image = Nothing
        Me.BatteryAHReqHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(10, 40)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 18)
        Me.Label35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label35.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.TabIndex = 477
        Me.Label35.Values.Text = "Total Batteries"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(720, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(26, 18)
        Me.Label32.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.TabIndex = 475
        Me.Label32.Values.Text = "AH"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(420, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 455
        Me.Label14.Values.Text = "Battery AH Required"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(420, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(177, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 453
        Me.Label16.Values.Text = "Number of Batteries in Parallel"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(10, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(170, 18)
        Me.Label19.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label19.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.TabIndex = 449
        Me.Label19.Values.Text = "Number of Batteries in Series"
        '
        'MaxDemandHG
        '
        Me.MaxDemandHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.MaxDemandHG.HeaderVisibleSecondary = False
        Me.MaxDemandHG.Location = New System.Drawing.Point(10, 10)
        Me.MaxDemandHG.Name = "MaxDemandHG"
        '
        'MaxDemandHG.Panel
        '
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label31)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label30)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label29)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label15)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label28)
        Me.MaxDemandHG.Panel.Controls.Add(Me.MaximumDemandTT)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label27)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label13)
        Me.MaxDemandHG.Panel.Controls.Add(Me.TempCorrectionFactorTT)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label12)
        Me.MaxDemandHG.Panel.Controls.Add(Me.BackUpVAHTT)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label11)
        Me.MaxDemandHG.Panel.Controls.Add(Me.CurrentDrainTT)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label9)
        Me.MaxDemandHG.Panel.Controls.Add(Me.MinInverterCapacityVATT)
        Me.MaxDemandHG.Panel.Controls.Add(Me.Label7)
        Me.MaxDemandHG.Panel.Controls.Add(Me.MinInverterCapacityWTT)
        Me.MaxDemandHG.Size = New System.Drawing.Size(770, 160)
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.MaxDemandHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxDemandHG.TabIndex = 640
        Me.MaxDemandHG.Tag = ""
        Me.MaxDemandHG.ValuesPrimary.Heading = "Maximum Demand"
        Me.MaxDemandHG.ValuesPrimary.Image = Nothing
        Me.MaxDemandHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(530, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(36, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 474
        Me.Label31.Values.Text = "Watt"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(720, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 473
        Me.Label30.Values.Text = "VAH"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(370, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(35, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 472
        Me.Label29.Values.Text = "Amp"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(290, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 18)
        Me.Label15.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label15.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.TabIndex = 459
        Me.Label15.Values.Text = "Maximum Demand"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(720, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 471
        Me.Label28.Values.Text = "VA"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(370, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 470
        Me.Label27.Values.Text = "Watt"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(10, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(143, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 457
        Me.Label13.Values.Text = "Temp. Correction Factor"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(420, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 455
        Me.Label12.Values.Text = "Backup VAH"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(253, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 453
        Me.Label11.Values.Text = "Current drain from battery at maximum load"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(420, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(205, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 451
        Me.Label9.Values.Text = "Minimum Inverter capacity required"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(205, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 449
        Me.Label7.Values.Text = "Minimum Inverter capacity required"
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
        Me.SavedTabT.Size = New System.Drawing.Size(789, 519)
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
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.BatteryIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(770, 500)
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
        Me.ProjectDetailsG.TabIndex = 654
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
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(84, 18)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 641
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(660, 22)
        Me.ProjectNameT.TabIndex = 51
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.Red
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(74, 18)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
    End Sub

End Class
