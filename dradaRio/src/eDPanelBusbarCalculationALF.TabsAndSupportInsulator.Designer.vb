Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarCalculationALF))
        Me.CalculationsG.TabIndex = 585
        Me.CalculationsG.Tag = ""
        Me.CalculationsG.ValuesPrimary.Heading = "Calculations"
        Me.CalculationsG.ValuesPrimary.Image = Nothing
        Me.CalculationsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.TempCoeffofResiTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TempCoeffofResiTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TempCoeffofResiTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TempCoeffofResiTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TempCoeffofResiTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TempCoeffofResiTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TempCoeffofResiTT.DisplayFormat = "#####0.#####"
        Me.TempCoeffofResiTT.Enabled = False
        Me.TempCoeffofResiTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Period
        Me.TempCoeffofResiTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempCoeffofResiTT.ForeColor = System.Drawing.Color.Blue
        Me.TempCoeffofResiTT.Increment = 0.001R
        Me.TempCoeffofResiTT.Location = New System.Drawing.Point(130, 40)
        Me.TempCoeffofResiTT.Name = "TempCoeffofResiTT"
        Me.TempCoeffofResiTT.Size = New System.Drawing.Size(80, 23)
        Me.TempCoeffofResiTT.TabIndex = 448
        Me.TempCoeffofResiTT.Value = 10.0R
        Me.TempCoeffofResiTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TempCoeffofResiTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempCoeffofResiTT.WatermarkText = "Busbar Length"
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(10, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(126, 33)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 447
        Me.Label36.Values.Text = "Temp. Coeff. of Resi." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "At 20 °C"
        Me.KryptonLabel34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel34.Location = New System.Drawing.Point(210, 10)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel34.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel34.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.TabIndex = 455
        Me.KryptonLabel34.Values.Text = "Amp"
        Me.LoadCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LoadCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LoadCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.LoadCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LoadCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LoadCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LoadCurrentTT.DisplayFormat = "#####0.###"
        Me.LoadCurrentTT.Enabled = False
        Me.LoadCurrentTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Period
        Me.LoadCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.LoadCurrentTT.Increment = 0.001R
        Me.LoadCurrentTT.Location = New System.Drawing.Point(130, 10)
        Me.LoadCurrentTT.Name = "LoadCurrentTT"
        Me.LoadCurrentTT.Size = New System.Drawing.Size(80, 23)
        Me.LoadCurrentTT.TabIndex = 373
        Me.LoadCurrentTT.Value = 10.0R
        Me.LoadCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LoadCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadCurrentTT.WatermarkText = "Busbar Length"
        Me.KryptonLabel38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel38.Location = New System.Drawing.Point(450, 50)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.TabIndex = 458
        Me.KryptonLabel38.Values.Text = "°C"
        Me.KryptonLabel35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel35.Location = New System.Drawing.Point(440, 20)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.TabIndex = 456
        Me.KryptonLabel35.Values.Text = "Amp"
        Me.MinBusBarforSCTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MinBusBarforSCTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MinBusBarforSCTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MinBusBarforSCTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MinBusBarforSCTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MinBusBarforSCTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MinBusBarforSCTT.DisplayFormat = "#####0.###"
        Me.MinBusBarforSCTT.Enabled = False
        Me.MinBusBarforSCTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Period
        Me.MinBusBarforSCTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinBusBarforSCTT.ForeColor = System.Drawing.Color.Blue
        Me.MinBusBarforSCTT.Increment = 0.001R
        Me.MinBusBarforSCTT.Location = New System.Drawing.Point(640, 40)
        Me.MinBusBarforSCTT.Name = "MinBusBarforSCTT"
        Me.MinBusBarforSCTT.Size = New System.Drawing.Size(80, 23)
        Me.MinBusBarforSCTT.TabIndex = 454
        Me.MinBusBarforSCTT.Value = 10.0R
        Me.MinBusBarforSCTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MinBusBarforSCTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinBusBarforSCTT.WatermarkText = "Busbar Length"
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(10, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 18)
        Me.Label14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.TabIndex = 372
        Me.Label14.Values.Text = "Load Current"
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(520, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(117, 18)
        Me.Label16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.TabIndex = 380
        Me.Label16.Values.Text = "Material Constant K"
        Me.TempRiseAtFaultTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TempRiseAtFaultTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TempRiseAtFaultTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TempRiseAtFaultTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TempRiseAtFaultTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TempRiseAtFaultTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TempRiseAtFaultTT.DisplayFormat = "#####0.###"
        Me.TempRiseAtFaultTT.Enabled = False
        Me.TempRiseAtFaultTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Period
        Me.TempRiseAtFaultTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempRiseAtFaultTT.ForeColor = System.Drawing.Color.Blue
        Me.TempRiseAtFaultTT.Increment = 0.001R
        Me.TempRiseAtFaultTT.Location = New System.Drawing.Point(360, 40)
        Me.TempRiseAtFaultTT.Name = "TempRiseAtFaultTT"
        Me.TempRiseAtFaultTT.Size = New System.Drawing.Size(80, 23)
        Me.TempRiseAtFaultTT.TabIndex = 450
        Me.TempRiseAtFaultTT.Value = 10.0R
        Me.TempRiseAtFaultTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TempRiseAtFaultTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempRiseAtFaultTT.WatermarkText = "Busbar Length"
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(260, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 18)
        Me.Label13.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label13.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TabIndex = 374
        Me.Label13.Values.Text = "Actual Current"
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(260, 40)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(87, 33)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 449
        Me.Label34.Values.Text = "Temp. Rise At " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fault"
        Me.ActualCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ActualCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ActualCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ActualCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ActualCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ActualCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ActualCurrentTT.DisplayFormat = "#####0.###"
        Me.ActualCurrentTT.Enabled = False
        Me.ActualCurrentTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Period
        Me.ActualCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.ActualCurrentTT.Increment = 0.001R
        Me.ActualCurrentTT.Location = New System.Drawing.Point(360, 10)
        Me.ActualCurrentTT.Name = "ActualCurrentTT"
        Me.ActualCurrentTT.Size = New System.Drawing.Size(80, 23)
        Me.ActualCurrentTT.TabIndex = 375
        Me.ActualCurrentTT.Value = 10.0R
        Me.ActualCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ActualCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualCurrentTT.WatermarkText = "Busbar Length"
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(520, 40)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 18)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 451
        Me.Label40.Values.Text = "Min. BusBar for S.C."
        Me.MaterialConstantKTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.MaterialConstantKTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaterialConstantKTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.MaterialConstantKTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaterialConstantKTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MaterialConstantKTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.MaterialConstantKTT.DisplayFormat = "#####0.###"
        Me.MaterialConstantKTT.Enabled = False
        Me.MaterialConstantKTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Period
        Me.MaterialConstantKTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialConstantKTT.ForeColor = System.Drawing.Color.Blue
        Me.MaterialConstantKTT.Increment = 0.001R
        Me.MaterialConstantKTT.Location = New System.Drawing.Point(640, 10)
        Me.MaterialConstantKTT.Name = "MaterialConstantKTT"
        Me.MaterialConstantKTT.Size = New System.Drawing.Size(80, 23)
        Me.MaterialConstantKTT.TabIndex = 446
        Me.MaterialConstantKTT.Value = 10.0R
        Me.MaterialConstantKTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.MaterialConstantKTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialConstantKTT.WatermarkText = "Busbar Length"
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(210, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 445
        Me.Label37.Values.Text = "°/ C"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "R10"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "R9"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "R8"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "R7"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "R6"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "R5"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "R4"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "R3"
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "R2"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "R1"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "R0"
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
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Logic
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellCustom1
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.GATabT})
        Me.eDTabControl.SelectedIndex = 1
        Me.eDTabControl.Size = New System.Drawing.Size(879, 586)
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
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.SupportInsulatorG)
        Me.InputTabT.Controls.Add(Me.SystemDetailsG)
        Me.InputTabT.Controls.Add(Me.BusbarChamberG)
        Me.InputTabT.Controls.Add(Me.BusbarG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(829, 583)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'SupportInsulatorG
        '
        Me.SupportInsulatorG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.SupportInsulatorG.HeaderVisibleSecondary = False
        Me.SupportInsulatorG.Location = New System.Drawing.Point(10, 470)
        Me.SupportInsulatorG.Name = "SupportInsulatorG"
        '
        'SupportInsulatorG.Panel
        '
        Me.SupportInsulatorG.Panel.Controls.Add(Me.InsulatorTypeT)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel69)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel68)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel67)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel66)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.ShearingStengthOfInsulatorT)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel65)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.NoofSupportsT)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel64)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.ThiknessT)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel63)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.GrooveDepthT)
        Me.SupportInsulatorG.Panel.Controls.Add(Me.KryptonLabel62)
        Me.SupportInsulatorG.Size = New System.Drawing.Size(809, 98)
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SupportInsulatorG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportInsulatorG.TabIndex = 4
        Me.SupportInsulatorG.Tag = ""
        Me.SupportInsulatorG.ValuesPrimary.Heading = "Support Insulator"
        Me.SupportInsulatorG.ValuesPrimary.Image = Nothing
        Me.SupportInsulatorG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'InsulatorTypeT
        '
        Me.InsulatorTypeT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InsulatorTypeT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InsulatorTypeT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InsulatorTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulatorTypeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulatorTypeT.Enabled = False
        Me.InsulatorTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulatorTypeT.ForeColor = System.Drawing.Color.Blue
        Me.InsulatorTypeT.Increment = 1.0R
        Me.InsulatorTypeT.Location = New System.Drawing.Point(130, 10)
        Me.InsulatorTypeT.MinValue = -1.7976
        Me.InsulatorTypeT.Name = "InsulatorTypeT"
        Me.InsulatorTypeT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.InsulatorTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Shearing Stength", "dradaRio", "Message", Nothing, CType(resources.GetObject("InsulatorTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.InsulatorTypeT.TabIndex = 37
        Me.InsulatorTypeT.WatermarkColor = System.Drawing.Color.Blue
        Me.InsulatorTypeT.WatermarkText = "SMC/DMC"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel69.Location = New System.Drawing.Point(470, 40)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel69.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel69.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.TabIndex = 470
        Me.KryptonLabel69.Values.Text = "kg/cm²"
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel68.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel68.Location = New System.Drawing.Point(740, 40)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel68.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel68.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel68.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel68.TabIndex = 469
        Me.KryptonLabel68.Values.Text = "mm"
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel67.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel67.Location = New System.Drawing.Point(470, 10)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(31, 18)
        Me.KryptonLabel67.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel67.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel67.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel67.TabIndex = 468
        Me.KryptonLabel67.Values.Text = "mm"
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel66.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel66.Location = New System.Drawing.Point(280, 40)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(109, 33)
        Me.KryptonLabel66.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel66.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel66.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel66.TabIndex = 449
        Me.KryptonLabel66.Values.Text = "Shearing Strength " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Insulator"
        '
        'ShearingStengthOfInsulatorT
        '
        Me.ShearingStengthOfInsulatorT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ShearingStengthOfInsulatorT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ShearingStengthOfInsulatorT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ShearingStengthOfInsulatorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShearingStengthOfInsulatorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ShearingStengthOfInsulatorT.DisplayFormat = "###0.##"
        Me.ShearingStengthOfInsulatorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShearingStengthOfInsulatorT.ForeColor = System.Drawing.Color.Blue
        Me.ShearingStengthOfInsulatorT.Increment = 1.0R
        Me.ShearingStengthOfInsulatorT.Location = New System.Drawing.Point(390, 40)
        Me.ShearingStengthOfInsulatorT.MaxValue = 5000.0R
        Me.ShearingStengthOfInsulatorT.MinValue = 1.0R
        Me.ShearingStengthOfInsulatorT.Name = "ShearingStengthOfInsulatorT"
        Me.ShearingStengthOfInsulatorT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ShearingStengthOfInsulatorT, New DevComponents.DotNetBar.SuperTooltipInfo("Shearing Stength of Insulator", "dradaRio", "Range : 1 To 5000 kg/cm²", Nothing, CType(resources.GetObject("ShearingStengthOfInsulatorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.ShearingStengthOfInsulatorT.TabIndex = 40
        Me.ShearingStengthOfInsulatorT.Value = 700.0R
        Me.ShearingStengthOfInsulatorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ShearingStengthOfInsulatorT.WatermarkText = "Height"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel65.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(92, 18)
        Me.KryptonLabel65.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel65.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.TabIndex = 447
        Me.KryptonLabel65.Values.Text = "No of Supports"
        '
        'NoofSupportsT
        '
        Me.NoofSupportsT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoofSupportsT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoofSupportsT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoofSupportsT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoofSupportsT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoofSupportsT.DisplayFormat = "#0"
        Me.NoofSupportsT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoofSupportsT.ForeColor = System.Drawing.Color.Blue
        Me.NoofSupportsT.Increment = 1.0R
        Me.NoofSupportsT.Location = New System.Drawing.Point(130, 40)
        Me.NoofSupportsT.MaxValue = 99.0R
        Me.NoofSupportsT.MinValue = 1.0R
        Me.NoofSupportsT.Name = "NoofSupportsT"
        Me.NoofSupportsT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.NoofSupportsT, New DevComponents.DotNetBar.SuperTooltipInfo("No of Support", "dradaRio", "Range : 1 To 99", Nothing, CType(resources.GetObject("NoofSupportsT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.NoofSupportsT.TabIndex = 39
        Me.NoofSupportsT.Value = 1.0R
        Me.NoofSupportsT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoofSupportsT.WatermarkText = "Height"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel64.Location = New System.Drawing.Point(550, 40)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(64, 18)
        Me.KryptonLabel64.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel64.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.TabIndex = 445
        Me.KryptonLabel64.Values.Text = "Thickness"
        '
        'ThiknessT
        '
        Me.ThiknessT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ThiknessT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThiknessT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ThiknessT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ThiknessT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ThiknessT.DisplayFormat = "#0.##"
        Me.ThiknessT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThiknessT.ForeColor = System.Drawing.Color.Blue
        Me.ThiknessT.Increment = 1.0R
        Me.ThiknessT.Location = New System.Drawing.Point(660, 40)
        Me.ThiknessT.MaxValue = 99.0R
        Me.ThiknessT.MinValue = 1.0R
        Me.ThiknessT.Name = "ThiknessT"
        Me.ThiknessT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ThiknessT, New DevComponents.DotNetBar.SuperTooltipInfo("Thikness", "dradaRio", "Range : 1 To 99 mm", Nothing, CType(resources.GetObject("ThiknessT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.ThiknessT.TabIndex = 41
        Me.ThiknessT.Value = 20.0R
        Me.ThiknessT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ThiknessT.WatermarkText = "Height"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel63.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel63.Location = New System.Drawing.Point(280, 10)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(86, 18)
        Me.KryptonLabel63.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel63.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel63.TabIndex = 443
        Me.KryptonLabel63.Values.Text = "Groove Depth"
        '
        'GrooveDepthT
        '
        Me.GrooveDepthT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GrooveDepthT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GrooveDepthT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.GrooveDepthT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GrooveDepthT.DisabledForeColor = System.Drawing.Color.Blue
        Me.GrooveDepthT.DisplayFormat = "##0.##"
        Me.GrooveDepthT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrooveDepthT.ForeColor = System.Drawing.Color.Blue
        Me.GrooveDepthT.Increment = 1.0R
        Me.GrooveDepthT.Location = New System.Drawing.Point(390, 10)
        Me.GrooveDepthT.MaxValue = 100.0R
        Me.GrooveDepthT.MinValue = 1.0R
        Me.GrooveDepthT.Name = "GrooveDepthT"
        Me.GrooveDepthT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.GrooveDepthT, New DevComponents.DotNetBar.SuperTooltipInfo("Groove Depth", "dradaRio", "Range : 1 To 100 mm", Nothing, CType(resources.GetObject("GrooveDepthT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.GrooveDepthT.TabIndex = 38
        Me.GrooveDepthT.Value = 15.0R
        Me.GrooveDepthT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.GrooveDepthT.WatermarkText = "Height"
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel62.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel62.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(90, 18)
        Me.KryptonLabel62.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel62.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel62.TabIndex = 434
        Me.KryptonLabel62.Values.Text = "Insulator Type"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.eDMechanicalInsulatorFlyPanel)
        Me.ResultsTabT.Controls.Add(Me.CurrentCarryingCapacityG)
        Me.ResultsTabT.Controls.Add(Me.eDCurrentCarryingCapFlyPanel)
        Me.ResultsTabT.Controls.Add(Me.eDCurrentCarryingCapHG)
        Me.ResultsTabT.Controls.Add(Me.eDMechanicalInsulatorHG)
        Me.ResultsTabT.Controls.Add(Me.DesignCT)
        Me.ResultsTabT.Controls.Add(Me.CalculationsG)
        Me.ResultsTabT.Controls.Add(Me.BusbarRatingG)
        Me.ResultsTabT.Controls.Add(Me.ShorCircuitSuitabilityG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(829, 584)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'eDCurrentCarryingCapFlyPanel
        '
        Me.eDCurrentCarryingCapFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDCurrentCarryingCapFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDCurrentCarryingCapFlyPanel.IsSplitterFixed = True
        Me.eDCurrentCarryingCapFlyPanel.Location = New System.Drawing.Point(840, 110)
        Me.eDCurrentCarryingCapFlyPanel.Name = "eDCurrentCarryingCapFlyPanel"
        Me.eDCurrentCarryingCapFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDCurrentCarryingCapFlyPanel.Panel1
        '
        Me.eDCurrentCarryingCapFlyPanel.Panel1.Controls.Add(Me.eDCurrentCarryingCapCloseB)
        Me.eDCurrentCarryingCapFlyPanel.Panel1.Controls.Add(Me.KryptonLabel21)
        Me.eDCurrentCarryingCapFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCurrentCarryingCapFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDCurrentCarryingCapFlyPanel.Panel2
        '
        Me.eDCurrentCarryingCapFlyPanel.Panel2.Controls.Add(Me.VoltageDropCalculationsG)
        Me.eDCurrentCarryingCapFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCurrentCarryingCapFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDCurrentCarryingCapFlyPanel.Size = New System.Drawing.Size(810, 190)
        Me.eDCurrentCarryingCapFlyPanel.SplitterDistance = 25
        Me.eDCurrentCarryingCapFlyPanel.SplitterWidth = 0
        Me.eDCurrentCarryingCapFlyPanel.TabIndex = 647
        '
        'eDCurrentCarryingCapCloseB
        '
        Me.eDCurrentCarryingCapCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDCurrentCarryingCapCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDCurrentCarryingCapCloseB.Location = New System.Drawing.Point(785, 0)
        Me.eDCurrentCarryingCapCloseB.Name = "eDCurrentCarryingCapCloseB"
        Me.eDCurrentCarryingCapCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDCurrentCarryingCapCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDCurrentCarryingCapCloseB.TabIndex = 9
        Me.eDCurrentCarryingCapCloseB.Values.Image = CType(resources.GetObject("eDCurrentCarryingCapCloseB.Values.Image"), System.Drawing.Image)
        Me.eDCurrentCarryingCapCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDCurrentCarryingCapCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDCurrentCarryingCapCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDCurrentCarryingCapCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDCurrentCarryingCapCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDCurrentCarryingCapCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDCurrentCarryingCapCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
    End Sub

End Class
