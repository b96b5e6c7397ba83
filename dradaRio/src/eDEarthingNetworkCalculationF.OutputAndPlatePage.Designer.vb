Partial Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDEarthingNetworkCalculationF))
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellCustom1
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.SavedTabT, Me.RetrieveTabT, Me.SchemeTabT, Me.Tab1T})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(739, 641)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Result"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.OutPutG)
        Me.InputTabT.Controls.Add(Me.EarthingStationG)
        Me.InputTabT.Controls.Add(Me.PECNBHG)
        Me.InputTabT.Controls.Add(Me.InputG)
        Me.InputTabT.Controls.Add(Me.PECNGroungG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(689, 639)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Inputs"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'OutPutG
        '
        Me.OutPutG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.OutPutG.HeaderVisibleSecondary = False
        Me.OutPutG.Location = New System.Drawing.Point(10, 510)
        Me.OutPutG.Name = "OutPutG"
        '
        'OutPutG.Panel
        '
        Me.OutPutG.Panel.Controls.Add(Me.Label3)
        Me.OutPutG.Panel.Controls.Add(Me.CurrentDensityTT)
        Me.OutPutG.Panel.Controls.Add(Me.Label82)
        Me.OutPutG.Panel.Controls.Add(Me.Label81)
        Me.OutPutG.Panel.Controls.Add(Me.EarthingSchemeTT)
        Me.OutPutG.Panel.Controls.Add(Me.Label84)
        Me.OutPutG.Panel.Controls.Add(Me.ReqdHDATT)
        Me.OutPutG.Panel.Controls.Add(Me.EarthingSystemResiTT)
        Me.OutPutG.Panel.Controls.Add(Me.Label83)
        Me.OutPutG.Panel.Controls.Add(Me.Label2)
        Me.OutPutG.Panel.Controls.Add(Me.Label7)
        Me.OutPutG.Panel.Controls.Add(Me.Label6)
        Me.OutPutG.Panel.Controls.Add(Me.Label5)
        Me.OutPutG.Panel.Controls.Add(Me.EarthingSystemHDATT)
        Me.OutPutG.Size = New System.Drawing.Size(670, 120)
        Me.OutPutG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.OutPutG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.OutPutG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.OutPutG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.OutPutG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.OutPutG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutPutG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OutPutG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.OutPutG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutPutG.TabIndex = 634
        Me.OutPutG.Tag = ""
        Me.OutPutG.ValuesPrimary.Heading = "OutPut"
        Me.OutPutG.ValuesPrimary.Image = Nothing
        Me.OutPutG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 420
        Me.Label3.Values.Text = "Reqd Current Density"
        '
        'CurrentDensityTT
        '
        Me.CurrentDensityTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CurrentDensityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentDensityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentDensityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentDensityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentDensityTT.DisplayFormat = "#######0.##"
        Me.CurrentDensityTT.Enabled = False
        Me.CurrentDensityTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDensityTT.Increment = 1.0R
        Me.CurrentDensityTT.Location = New System.Drawing.Point(180, 10)
        Me.CurrentDensityTT.Name = "CurrentDensityTT"
        Me.CurrentDensityTT.Size = New System.Drawing.Size(80, 22)
        Me.CurrentDensityTT.TabIndex = 422
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(260, 40)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(35, 18)
        Me.Label82.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label82.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label82.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.TabIndex = 436
        Me.Label82.Values.Text = "Mtr²"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(260, 10)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(64, 18)
        Me.Label81.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label81.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label81.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.TabIndex = 436
        Me.Label81.Values.Text = "Amp/Mtr²"
        '
        'EarthingSchemeTT
        '
        Me.EarthingSchemeTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EarthingSchemeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EarthingSchemeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EarthingSchemeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EarthingSchemeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EarthingSchemeTT.DisplayFormat = "#######0.##"
        Me.EarthingSchemeTT.Enabled = False
        Me.EarthingSchemeTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarthingSchemeTT.Increment = 1.0R
        Me.EarthingSchemeTT.Location = New System.Drawing.Point(180, 70)
        Me.EarthingSchemeTT.Name = "EarthingSchemeTT"
        Me.EarthingSchemeTT.Size = New System.Drawing.Size(470, 22)
        Me.EarthingSchemeTT.TabIndex = 439
        Me.EarthingSchemeTT.WatermarkColor = System.Drawing.Color.Blue
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(620, 40)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(35, 18)
        Me.Label84.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label84.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label84.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.TabIndex = 438
        Me.Label84.Values.Text = "Mtr²"
        '
        'ReqdHDATT
        '
        Me.ReqdHDATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ReqdHDATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ReqdHDATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReqdHDATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ReqdHDATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ReqdHDATT.DisplayFormat = "#######0.##"
        Me.ReqdHDATT.Enabled = False
        Me.ReqdHDATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReqdHDATT.Increment = 1.0R
        Me.ReqdHDATT.Location = New System.Drawing.Point(180, 40)
        Me.ReqdHDATT.Name = "ReqdHDATT"
        Me.ReqdHDATT.Size = New System.Drawing.Size(80, 22)
        Me.ReqdHDATT.TabIndex = 423
        '
        'EarthingSystemResiTT
        '
        Me.EarthingSystemResiTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EarthingSystemResiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EarthingSystemResiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EarthingSystemResiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EarthingSystemResiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EarthingSystemResiTT.DisplayFormat = "#######0.##"
        Me.EarthingSystemResiTT.Enabled = False
        Me.EarthingSystemResiTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarthingSystemResiTT.Increment = 1.0R
        Me.EarthingSystemResiTT.Location = New System.Drawing.Point(540, 10)
        Me.EarthingSystemResiTT.Name = "EarthingSystemResiTT"
        Me.EarthingSystemResiTT.Size = New System.Drawing.Size(80, 22)
        Me.EarthingSystemResiTT.TabIndex = 419
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(620, 10)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(19, 18)
        Me.Label83.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label83.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label83.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.TabIndex = 438
        Me.Label83.Values.Text = "Ω"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 421
        Me.Label2.Values.Text = "Reqd Heat Dissipation Area"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(10, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 389
        Me.Label7.Values.Text = "Earthing Scheme"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(370, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 385
        Me.Label6.Values.Text = "Earthing System Resistance"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(370, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 33)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 387
        Me.Label5.Values.Text = "Earthing System" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Heat Dissipation Area"
        '
        'EarthingSystemHDATT
        '
        Me.EarthingSystemHDATT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EarthingSystemHDATT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.EarthingSystemHDATT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EarthingSystemHDATT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EarthingSystemHDATT.DisabledForeColor = System.Drawing.Color.Blue
        Me.EarthingSystemHDATT.DisplayFormat = "#######0.##"
        Me.EarthingSystemHDATT.Enabled = False
        Me.EarthingSystemHDATT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarthingSystemHDATT.Increment = 1.0R
        Me.EarthingSystemHDATT.Location = New System.Drawing.Point(540, 40)
        Me.EarthingSystemHDATT.Name = "EarthingSystemHDATT"
        Me.EarthingSystemHDATT.Size = New System.Drawing.Size(80, 22)
        Me.EarthingSystemHDATT.TabIndex = 417
        '
        'EarthingStationG
        '
        Me.EarthingStationG.AllowButtonSpecToolTips = True
        Me.EarthingStationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.EarthingStationG.HeaderVisibleSecondary = False
        Me.EarthingStationG.Location = New System.Drawing.Point(10, 120)
        Me.EarthingStationG.Name = "EarthingStationG"
        '
        'EarthingStationG.Panel
        '
        Me.EarthingStationG.Panel.Controls.Add(Me.EarthingStationsN)
        Me.EarthingStationG.Size = New System.Drawing.Size(670, 190)
        Me.EarthingStationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.EarthingStationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.EarthingStationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.EarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.EarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.EarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.EarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.EarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EarthingStationG.TabIndex = 632
        Me.EarthingStationG.Tag = ""
        Me.EarthingStationG.ValuesPrimary.Heading = "Earthing Station(s) Parameters"
        Me.EarthingStationG.ValuesPrimary.Image = Nothing
        Me.EarthingStationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'EarthingStationsN
        '
        Me.EarthingStationsN.Bar.BarMultiline = ComponentFactory.Krypton.Navigator.BarMultiline.ExpandLine
        Me.EarthingStationsN.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.EarthingStationsN.Bar.TabBorderStyle = ComponentFactory.Krypton.Toolkit.TabBorderStyle.SquareOutsizeMedium
        Me.EarthingStationsN.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.EarthingStationsN.Button.ContextButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.EarthingStationsN.Button.NextButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.EarthingStationsN.Button.PreviousButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.EarthingStationsN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EarthingStationsN.Location = New System.Drawing.Point(0, 0)
        Me.EarthingStationsN.Name = "EarthingStationsN"
        Me.EarthingStationsN.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.PlateEarthingStationKP, Me.PipeEarthingStationKP, Me.RODEarthingStationKP, Me.MeshEarthingStationKP})
        Me.EarthingStationsN.SelectedIndex = 1
        Me.EarthingStationsN.Size = New System.Drawing.Size(668, 167)
        Me.EarthingStationsN.TabIndex = 631
        Me.EarthingStationsN.Text = "KryptonNavigator1"
        Me.EarthingStationsN.ToolTips.AllowButtonSpecToolTips = True
        '
        'PlateEarthingStationKP
        '
        Me.PlateEarthingStationKP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PlateEarthingStationKP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.PlateCalculateB, Me.PlateIncludeCB})
        Me.PlateEarthingStationKP.Controls.Add(Me.PlateEarthingStationG)
        Me.PlateEarthingStationKP.Flags = 65534
        Me.PlateEarthingStationKP.LastVisibleSet = True
        Me.PlateEarthingStationKP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PlateEarthingStationKP.Name = "PlateEarthingStationKP"
        Me.PlateEarthingStationKP.Size = New System.Drawing.Size(666, 137)
        Me.PlateEarthingStationKP.Text = "Plate (14.2.1)"
        Me.PlateEarthingStationKP.ToolTipTitle = "Page ToolTip"
        Me.PlateEarthingStationKP.UniqueName = "63CFB19D060C423293901C84239A3278"
        '
        'PlateCalculateB
        '
        Me.PlateCalculateB.Image = CType(resources.GetObject("PlateCalculateB.Image"), System.Drawing.Image)
        Me.PlateCalculateB.ToolTipBody = "Calculations For PLATE Type Earthing Station"
        Me.PlateCalculateB.ToolTipImage = CType(resources.GetObject("PlateCalculateB.ToolTipImage"), System.Drawing.Image)
        Me.PlateCalculateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.PlateCalculateB.ToolTipTitle = "dradaRio"
        Me.PlateCalculateB.UniqueName = "16744FF77D89457F169A9031FCEE23BD"
        '
        'PlateIncludeCB
        '
        Me.PlateIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.PlateIncludeCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.PlateIncludeCB.Image = CType(resources.GetObject("PlateIncludeCB.Image"), System.Drawing.Image)
        Me.PlateIncludeCB.ToolTipBody = "Include PLATE Type Earthing Station In Earthing Network"
        Me.PlateIncludeCB.ToolTipImage = CType(resources.GetObject("PlateIncludeCB.ToolTipImage"), System.Drawing.Image)
        Me.PlateIncludeCB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.PlateIncludeCB.ToolTipTitle = "dradaRio"
        Me.PlateIncludeCB.UniqueName = "C3F3071590AA474508B1BB7DC0CB5E74"
        '
        'PlateEarthingStationG
        '
        Me.PlateEarthingStationG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlateEarthingStationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.PlateEarthingStationG.HeaderVisiblePrimary = False
        Me.PlateEarthingStationG.HeaderVisibleSecondary = False
        Me.PlateEarthingStationG.Location = New System.Drawing.Point(0, 0)
        Me.PlateEarthingStationG.Name = "PlateEarthingStationG"
        '
        'PlateEarthingStationG.Panel
        '
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.PictureBox3)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label78)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label14)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label8)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label75)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.PlateResiT)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.eDPlateCalculateEarthingStationsHG)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.PlateHDAT)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label67)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label66)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label12)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label65)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label11)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.PlateNoOfPitsT)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.PlateLengthT)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label13)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label9)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.PlateThiknessT)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.Label10)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.PlateMaterialT)
        Me.PlateEarthingStationG.Panel.Controls.Add(Me.PlateWidthT)
        Me.PlateEarthingStationG.Size = New System.Drawing.Size(666, 137)
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.PlateEarthingStationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateEarthingStationG.TabIndex = 2
        Me.PlateEarthingStationG.Tag = ""
        Me.PlateEarthingStationG.ValuesPrimary.Heading = "     Plate Type Earthing Station"
        Me.PlateEarthingStationG.ValuesPrimary.Image = Nothing
        Me.PlateEarthingStationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(260, 10)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 640
        Me.PictureBox3.TabStop = False
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(610, 100)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 18)
        Me.Label78.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label78.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.TabIndex = 637
        Me.Label78.Values.Text = "Mtr²"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(390, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 33)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 636
        Me.Label14.Values.Text = "Heat Dissipation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Area"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(10, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 33)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 633
        Me.Label8.Values.Text = "Earthing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resistance"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(210, 100)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(19, 18)
        Me.Label75.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label75.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label75.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.TabIndex = 634
        Me.Label75.Values.Text = "Ω"
        '
        'PlateResiT
        '
        Me.PlateResiT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateResiT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateResiT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateResiT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.PlateResiT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateResiT.DisplayFormat = "#######0.##"
        Me.PlateResiT.Enabled = False
        Me.PlateResiT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateResiT.ForeColor = System.Drawing.Color.Blue
        Me.PlateResiT.Increment = 1.0R
        Me.PlateResiT.Location = New System.Drawing.Point(130, 100)
        Me.PlateResiT.Name = "PlateResiT"
        Me.PlateResiT.Size = New System.Drawing.Size(80, 22)
        Me.PlateResiT.TabIndex = 632
        '
        'eDPlateCalculateEarthingStationsHG
        '
        Me.eDPlateCalculateEarthingStationsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDPlateCalculateEarthingStationsHG.HeaderVisibleSecondary = False
        Me.eDPlateCalculateEarthingStationsHG.Location = New System.Drawing.Point(260, 100)
        Me.eDPlateCalculateEarthingStationsHG.Name = "eDPlateCalculateEarthingStationsHG"
        Me.eDPlateCalculateEarthingStationsHG.Size = New System.Drawing.Size(120, 22)
        Me.eDPlateCalculateEarthingStationsHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDPlateCalculateEarthingStationsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPlateCalculateEarthingStationsHG.TabIndex = 631
        Me.eDPlateCalculateEarthingStationsHG.Tag = ""
        Me.eDPlateCalculateEarthingStationsHG.ValuesPrimary.Heading = "Calculate Earthing Stations"
        Me.eDPlateCalculateEarthingStationsHG.ValuesPrimary.Image = CType(resources.GetObject("eDPlateCalculateEarthingStationsHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDPlateCalculateEarthingStationsHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.eDPlateCalculateEarthingStationsHG.Visible = False
        '
        'PlateHDAT
        '
        Me.PlateHDAT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PlateHDAT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PlateHDAT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlateHDAT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.PlateHDAT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlateHDAT.DisplayFormat = "#######0.##"
        Me.PlateHDAT.Enabled = False
        Me.PlateHDAT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlateHDAT.ForeColor = System.Drawing.Color.Blue
        Me.PlateHDAT.Increment = 1.0R
        Me.PlateHDAT.Location = New System.Drawing.Point(530, 100)
        Me.PlateHDAT.Name = "PlateHDAT"
        Me.PlateHDAT.Size = New System.Drawing.Size(80, 22)
        Me.PlateHDAT.TabIndex = 635
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(610, 40)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(31, 18)
        Me.Label67.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label67.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label67.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.TabIndex = 445
        Me.Label67.Values.Text = "mm"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(210, 70)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(31, 18)
        Me.Label66.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label66.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label66.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.TabIndex = 444
        Me.Label66.Values.Text = "mm"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 18)
        Me.Label12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TabIndex = 386
        Me.Label12.Values.Text = "Length"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(210, 40)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(31, 18)
        Me.Label65.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label65.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.TabIndex = 443
        Me.Label65.Values.Text = "mm"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 387
        Me.Label11.Values.Text = "Material"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(390, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 385
        Me.Label13.Values.Text = "Station Qty"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(390, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 388
        Me.Label9.Values.Text = "Width"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(10, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 389
        Me.Label10.Values.Text = "Thickness"
        '
        'PipeEarthingStationKP
        '
        Me.PipeEarthingStationKP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.PipeEarthingStationKP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.PipeCalculateB, Me.PipeIncludeCB})
        Me.PipeEarthingStationKP.Controls.Add(Me.PipeEarthingStationG)
        Me.PipeEarthingStationKP.Flags = 65534
        Me.PipeEarthingStationKP.LastVisibleSet = True
        Me.PipeEarthingStationKP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.PipeEarthingStationKP.Name = "PipeEarthingStationKP"
        Me.PipeEarthingStationKP.Size = New System.Drawing.Size(666, 137)
        Me.PipeEarthingStationKP.Text = "Pipe (14.2.2)"
        Me.PipeEarthingStationKP.ToolTipTitle = "Page ToolTip"
        Me.PipeEarthingStationKP.UniqueName = "FAEDDA6E7D7A45D18B94DC12540DF37A"
        '
        'PipeCalculateB
        '
        Me.PipeCalculateB.Image = CType(resources.GetObject("PipeCalculateB.Image"), System.Drawing.Image)
        Me.PipeCalculateB.ToolTipBody = "Calculation For PIPE Type Earthing Stations"
        Me.PipeCalculateB.ToolTipImage = CType(resources.GetObject("PipeCalculateB.ToolTipImage"), System.Drawing.Image)
        Me.PipeCalculateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.PipeCalculateB.ToolTipTitle = "dradaRio"
        Me.PipeCalculateB.UniqueName = "7DD32D3A370040C889974CBD97BF1297"
        '
        'PipeIncludeCB
        '
        Me.PipeIncludeCB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.PipeIncludeCB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.PipeIncludeCB.Image = CType(resources.GetObject("PipeIncludeCB.Image"), System.Drawing.Image)
        Me.PipeIncludeCB.ToolTipBody = "Include PIPE Type Earthing Station In Earthing Network"
        Me.PipeIncludeCB.ToolTipImage = CType(resources.GetObject("PipeIncludeCB.ToolTipImage"), System.Drawing.Image)
    End Sub

End Class
