Partial Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDCCableSizingCalculationF))
        Me.CompareTabT.Text = ""
        Me.CompareTabT.TextTitle = ""
        Me.CompareTabT.ToolTipBody = "Compare Cable"
        Me.CompareTabT.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.CompareTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CompareTabT.ToolTipTitle = "dradaRio"
        Me.CompareTabT.UniqueName = "23E71A3BC6CA4672378FAE5AEB66BEDA"
        Me.KryptonHeaderGroup2.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ExportExcelB})
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.eDSpreadSheet)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(510, 390)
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
        Me.KryptonHeaderGroup2.TabIndex = 10112
        Me.KryptonHeaderGroup2.Tag = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Compare Cables"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'ExportExcelB
        '
        Me.ExportExcelB.Image = CType(resources.GetObject("ExportExcelB.Image"), System.Drawing.Image)
        Me.ExportExcelB.ToolTipBody = "Export To Excel"
        Me.ExportExcelB.ToolTipImage = CType(resources.GetObject("ExportExcelB.ToolTipImage"), System.Drawing.Image)
        Me.ExportExcelB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ExportExcelB.ToolTipTitle = "dradaRio"
        Me.ExportExcelB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'eDSpreadSheet
        '
        Me.eDSpreadSheet.BackColor = System.Drawing.Color.White
        Me.eDSpreadSheet.ColumnHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSpreadSheet.LeadHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Location = New System.Drawing.Point(0, 0)
        Me.eDSpreadSheet.Name = "eDSpreadSheet"
        Me.eDSpreadSheet.RowHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Script = Nothing
        Me.eDSpreadSheet.SheetTabContextMenuStrip = Nothing
        Me.eDSpreadSheet.SheetTabNewButtonVisible = False
        Me.eDSpreadSheet.SheetTabVisible = False
        Me.eDSpreadSheet.SheetTabWidth = 60
        Me.eDSpreadSheet.ShowScrollEndSpacing = False
        Me.eDSpreadSheet.Size = New System.Drawing.Size(508, 363)
        Me.eDSpreadSheet.TabIndex = 2
        Me.eDSpreadSheet.Text = "ReoGridControl1"
        '
        'T1TabT
        '
        Me.T1TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T1TabT.Controls.Add(Me.eDCableParametersFlyPanel)
        Me.T1TabT.Controls.Add(Me.eDDCCableDataGDT)
        Me.T1TabT.Flags = 65534
        Me.T1TabT.LastVisibleSet = True
        Me.T1TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T1TabT.Name = "T1TabT"
        Me.T1TabT.Size = New System.Drawing.Size(529, 409)
        Me.T1TabT.Text = "1"
        Me.T1TabT.ToolTipTitle = "Page ToolTip"
        Me.T1TabT.UniqueName = "0E338BBD170B4EB46A861506AC07CCAD"
        Me.T1TabT.Visible = False
        '
        'eDCableParametersFlyPanel
        '
        Me.eDCableParametersFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDCableParametersFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDCableParametersFlyPanel.IsSplitterFixed = True
        Me.eDCableParametersFlyPanel.Location = New System.Drawing.Point(10, 120)
        Me.eDCableParametersFlyPanel.Name = "eDCableParametersFlyPanel"
        Me.eDCableParametersFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDCableParametersFlyPanel.Panel1
        '
        Me.eDCableParametersFlyPanel.Panel1.Controls.Add(Me.eDCalculatedParametersFlyoutCloseB)
        Me.eDCableParametersFlyPanel.Panel1.Controls.Add(Me.KryptonLabel76)
        Me.eDCableParametersFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCableParametersFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDCableParametersFlyPanel.Panel2
        '
        Me.eDCableParametersFlyPanel.Panel2.Controls.Add(Me.CalculatedHG)
        Me.eDCableParametersFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCableParametersFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDCableParametersFlyPanel.Size = New System.Drawing.Size(630, 360)
        Me.eDCableParametersFlyPanel.SplitterDistance = 25
        Me.eDCableParametersFlyPanel.SplitterWidth = 0
        Me.eDCableParametersFlyPanel.TabIndex = 644
        '
        'eDCalculatedParametersFlyoutCloseB
        '
        Me.eDCalculatedParametersFlyoutCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDCalculatedParametersFlyoutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDCalculatedParametersFlyoutCloseB.Location = New System.Drawing.Point(605, 0)
        Me.eDCalculatedParametersFlyoutCloseB.Name = "eDCalculatedParametersFlyoutCloseB"
        Me.eDCalculatedParametersFlyoutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDCalculatedParametersFlyoutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDCalculatedParametersFlyoutCloseB.TabIndex = 9
        Me.eDCalculatedParametersFlyoutCloseB.Values.Image = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDCalculatedParametersFlyoutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDCalculatedParametersFlyoutCloseB.Values.Text = ""
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel76.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel76.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel76.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel76.TabIndex = 4
        Me.KryptonLabel76.Values.Image = CType(resources.GetObject("KryptonLabel76.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel76.Values.Text = "dradaRio"
        '
        'CalculatedHG
        '
        Me.CalculatedHG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalculatedHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.CalculatedHG.HeaderVisibleSecondary = False
        Me.CalculatedHG.Location = New System.Drawing.Point(0, 0)
        Me.CalculatedHG.Name = "CalculatedHG"
        '
        'CalculatedHG.Panel
        '
        Me.CalculatedHG.Panel.Controls.Add(Me.DCVoltageRatingTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.CalculatedHG.Panel.Controls.Add(Me.ResistanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel78)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX30)
        Me.CalculatedHG.Panel.Controls.Add(Me.CapacitanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.SupplierTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.CurrentRatingAirTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.OverallDiameterTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.ACVoltageRatingTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.ArmourTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel80)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel81)
        Me.CalculatedHG.Panel.Controls.Add(Me.KryptonLabel82)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX32)
        Me.CalculatedHG.Panel.Controls.Add(Me.InsulationTypeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX23)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label33)
        Me.CalculatedHG.Panel.Controls.Add(Me.CoreTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX21)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX31)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX33)
        Me.CalculatedHG.Panel.Controls.Add(Me.SCWithstandCapacityTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX7)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label97)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label86)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX24)
        Me.CalculatedHG.Panel.Controls.Add(Me.ConductorMaterialTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX4)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label122)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label87)
        Me.CalculatedHG.Panel.Controls.Add(Me.OverallWeightTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX5)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX29)
        Me.CalculatedHG.Panel.Controls.Add(Me.ImpedanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label88)
        Me.CalculatedHG.Panel.Controls.Add(Me.ResistanceAt20TT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX25)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX19)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX28)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX34)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label90)
        Me.CalculatedHG.Panel.Controls.Add(Me.ReactanceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.ArmourTypeTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX17)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX27)
        Me.CalculatedHG.Panel.Controls.Add(Me.Label95)
        Me.CalculatedHG.Panel.Controls.Add(Me.CurrentRatingSurfaceTT)
        Me.CalculatedHG.Panel.Controls.Add(Me.LabelX18)
        Me.CalculatedHG.Panel.Controls.Add(Me.ConductorSizeTT)
        Me.CalculatedHG.Size = New System.Drawing.Size(630, 335)
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculatedHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculatedHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculatedHG.TabIndex = 539
        Me.CalculatedHG.Tag = ""
        Me.CalculatedHG.ValuesPrimary.Heading = "More Parameters Of Selected Cable"
        Me.CalculatedHG.ValuesPrimary.Image = Nothing
        Me.CalculatedHG.ValuesSecondary.Heading = ""
        '
        'DCVoltageRatingTT
        '
        '
        '
        '
        Me.DCVoltageRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DCVoltageRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DCVoltageRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DCVoltageRatingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCVoltageRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.DCVoltageRatingTT.DisplayFormat = "#######0.##"
        Me.DCVoltageRatingTT.Enabled = False
        Me.DCVoltageRatingTT.Increment = 1.0R
        Me.DCVoltageRatingTT.Location = New System.Drawing.Point(510, 100)
        Me.DCVoltageRatingTT.MinValue = -1.7976R
        Me.DCVoltageRatingTT.Name = "DCVoltageRatingTT"
        Me.DCVoltageRatingTT.Size = New System.Drawing.Size(70, 22)
        Me.DCVoltageRatingTT.TabIndex = 606
        Me.DCVoltageRatingTT.WatermarkColor = System.Drawing.Color.Blue
        Me.DCVoltageRatingTT.WatermarkText = "Voltage Rating"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel3.Location = New System.Drawing.Point(580, 100)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 607
        Me.KryptonLabel3.Values.Text = "kV"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(290, 100)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(110, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 605
        Me.KryptonLabel4.Values.Text = "DC Voltage Rating "
        '
        'ResistanceTT
        '
        '
        '
        '
        Me.ResistanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResistanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResistanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ResistanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResistanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ResistanceTT.DisplayFormat = "#######0.##"
        Me.ResistanceTT.Enabled = False
        Me.ResistanceTT.Increment = 1.0R
        Me.ResistanceTT.Location = New System.Drawing.Point(510, 190)
        Me.ResistanceTT.MinValue = -1.7976R
        Me.ResistanceTT.Name = "ResistanceTT"
        Me.ResistanceTT.Size = New System.Drawing.Size(70, 22)
        Me.ResistanceTT.TabIndex = 568
        Me.ResistanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ResistanceTT.WatermarkText = "Resistance "
        '
        'KryptonLabel78
        '
        Me.KryptonLabel78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel78.Location = New System.Drawing.Point(230, 250)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel78.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel78.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel78.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.TabIndex = 604
        Me.KryptonLabel78.Values.Text = "Ω/km"
        '
        'LabelX30
        '
        Me.LabelX30.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX30.Location = New System.Drawing.Point(290, 190)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(214, 18)
        Me.LabelX30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.TabIndex = 567
        Me.LabelX30.Values.Text = "Resistance At  PVC-70 °C XLPE-90 °C"
        '
        'CapacitanceTT
        '
        '
        '
        '
        Me.CapacitanceTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CapacitanceTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CapacitanceTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CapacitanceTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CapacitanceTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CapacitanceTT.DisplayFormat = "#######0.##"
        Me.CapacitanceTT.Enabled = False
        Me.CapacitanceTT.Increment = 1.0R
        Me.CapacitanceTT.Location = New System.Drawing.Point(160, 220)
        Me.CapacitanceTT.MinValue = -1.7976R
        Me.CapacitanceTT.Name = "CapacitanceTT"
        Me.CapacitanceTT.Size = New System.Drawing.Size(70, 22)
        Me.CapacitanceTT.TabIndex = 570
        Me.CapacitanceTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CapacitanceTT.WatermarkText = "Capacitance"
        '
        'SupplierTT
        '
        '
        '
        '
        Me.SupplierTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SupplierTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SupplierTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SupplierTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SupplierTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SupplierTT.DisplayFormat = "#######0.##"
        Me.SupplierTT.Enabled = False
        Me.SupplierTT.Increment = 1.0R
        Me.SupplierTT.Location = New System.Drawing.Point(160, 280)
        Me.SupplierTT.MinValue = -1.7976R
        Me.SupplierTT.Name = "SupplierTT"
        Me.SupplierTT.Size = New System.Drawing.Size(70, 22)
        Me.SupplierTT.TabIndex = 583
        Me.SupplierTT.WatermarkColor = System.Drawing.Color.Blue
        Me.SupplierTT.WatermarkText = "Supplier"
        '
        'CurrentRatingAirTT
        '
        '
        '
        '
        Me.CurrentRatingAirTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingAirTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingAirTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingAirTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingAirTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingAirTT.DisplayFormat = "#######0.##"
        Me.CurrentRatingAirTT.Enabled = False
        Me.CurrentRatingAirTT.Increment = 1.0R
        Me.CurrentRatingAirTT.Location = New System.Drawing.Point(160, 70)
        Me.CurrentRatingAirTT.MinValue = -1.7976R
        Me.CurrentRatingAirTT.Name = "CurrentRatingAirTT"
        Me.CurrentRatingAirTT.Size = New System.Drawing.Size(70, 22)
        Me.CurrentRatingAirTT.TabIndex = 573
        Me.CurrentRatingAirTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CurrentRatingAirTT.WatermarkText = "Current Rating In Air"
        '
        'OverallDiameterTT
        '
        '
        '
        '
        Me.OverallDiameterTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallDiameterTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallDiameterTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverallDiameterTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OverallDiameterTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallDiameterTT.DisplayFormat = "#######0.##"
        Me.OverallDiameterTT.Enabled = False
        Me.OverallDiameterTT.Increment = 1.0R
        Me.OverallDiameterTT.Location = New System.Drawing.Point(160, 160)
        Me.OverallDiameterTT.MinValue = -1.7976R
        Me.OverallDiameterTT.Name = "OverallDiameterTT"
        Me.OverallDiameterTT.Size = New System.Drawing.Size(70, 22)
        Me.OverallDiameterTT.TabIndex = 559
        Me.OverallDiameterTT.WatermarkColor = System.Drawing.Color.Blue
        Me.OverallDiameterTT.WatermarkText = "Over all diameter"
        '
        'ACVoltageRatingTT
        '
        '
        '
        '
        Me.ACVoltageRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ACVoltageRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ACVoltageRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ACVoltageRatingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ACVoltageRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ACVoltageRatingTT.DisplayFormat = "#######0.##"
        Me.ACVoltageRatingTT.Enabled = False
        Me.ACVoltageRatingTT.Increment = 1.0R
        Me.ACVoltageRatingTT.Location = New System.Drawing.Point(160, 100)
        Me.ACVoltageRatingTT.MinValue = -1.7976R
        Me.ACVoltageRatingTT.Name = "ACVoltageRatingTT"
        Me.ACVoltageRatingTT.Size = New System.Drawing.Size(70, 22)
        Me.ACVoltageRatingTT.TabIndex = 550
        Me.ACVoltageRatingTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ACVoltageRatingTT.WatermarkText = "Voltage Rating"
        '
        'ArmourTT
        '
        '
        '
        '
        Me.ArmourTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ArmourTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ArmourTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ArmourTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourTT.DisplayFormat = "#######0.##"
        Me.ArmourTT.Enabled = False
        Me.ArmourTT.Increment = 1.0R
        Me.ArmourTT.Location = New System.Drawing.Point(160, 130)
        Me.ArmourTT.MinValue = -1.7976R
        Me.ArmourTT.Name = "ArmourTT"
        Me.ArmourTT.Size = New System.Drawing.Size(70, 22)
        Me.ArmourTT.TabIndex = 548
        Me.ArmourTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ArmourTT.WatermarkText = "Armour"
        '
        'KryptonLabel80
        '
        Me.KryptonLabel80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel80.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel80.Location = New System.Drawing.Point(580, 190)
        Me.KryptonLabel80.Name = "KryptonLabel80"
        Me.KryptonLabel80.Size = New System.Drawing.Size(40, 18)
        Me.KryptonLabel80.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel80.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel80.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel80.TabIndex = 602
        Me.KryptonLabel80.Values.Text = "Ω/km"
        '
        'KryptonLabel81
        '
        Me.KryptonLabel81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel81.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel81.Location = New System.Drawing.Point(580, 160)
        Me.KryptonLabel81.Name = "KryptonLabel81"
        Me.KryptonLabel81.Size = New System.Drawing.Size(48, 18)
        Me.KryptonLabel81.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel81.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel81.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel81.TabIndex = 601
        Me.KryptonLabel81.Values.Text = "kG/Mtr"
        '
        'KryptonLabel82
        '
        Me.KryptonLabel82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel82.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel82.Location = New System.Drawing.Point(580, 70)
        Me.KryptonLabel82.Name = "KryptonLabel82"
        Me.KryptonLabel82.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel82.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel82.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel82.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel82.TabIndex = 599
        Me.KryptonLabel82.Values.Text = "Amp"
        '
        'LabelX32
        '
        Me.LabelX32.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX32.Location = New System.Drawing.Point(10, 10)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(92, 18)
        Me.LabelX32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.TabIndex = 571
        Me.LabelX32.Values.Text = "Conductor Size"
        '
        'InsulationTypeTT
        '
        '
        '
        '
        Me.InsulationTypeTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.InsulationTypeTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InsulationTypeTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.InsulationTypeTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationTypeTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeTT.DisplayFormat = "#######0.##"
        Me.InsulationTypeTT.Enabled = False
        Me.InsulationTypeTT.Increment = 1.0R
        Me.InsulationTypeTT.Location = New System.Drawing.Point(510, 40)
        Me.InsulationTypeTT.MinValue = -1.7976R
        Me.InsulationTypeTT.Name = "InsulationTypeTT"
        Me.InsulationTypeTT.Size = New System.Drawing.Size(70, 22)
        Me.InsulationTypeTT.TabIndex = 554
        Me.InsulationTypeTT.WatermarkColor = System.Drawing.Color.Blue
        Me.InsulationTypeTT.WatermarkText = "Insulation Type"
        '
        'LabelX23
        '
        Me.LabelX23.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX23.Location = New System.Drawing.Point(290, 250)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(145, 18)
        Me.LabelX23.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX23.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX23.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.TabIndex = 556
        Me.LabelX23.Values.Text = "S. C. Withstand Capacity "
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(230, 100)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 585
        Me.Label33.Values.Text = "kV"
        '
        'CoreTT
        '
        '
        '
        '
        Me.CoreTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CoreTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CoreTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CoreTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoreTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CoreTT.DisplayFormat = "#######0.##"
        Me.CoreTT.Enabled = False
        Me.CoreTT.Increment = 1.0R
        Me.CoreTT.Location = New System.Drawing.Point(160, 40)
        Me.CoreTT.MinValue = -1.7976R
        Me.CoreTT.Name = "CoreTT"
        Me.CoreTT.Size = New System.Drawing.Size(70, 22)
        Me.CoreTT.TabIndex = 544
        Me.CoreTT.WatermarkColor = System.Drawing.Color.Blue
        Me.CoreTT.WatermarkText = "Cores"
        '
        'LabelX21
        '
        Me.LabelX21.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX21.Location = New System.Drawing.Point(290, 40)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(95, 18)
        Me.LabelX21.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX21.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.TabIndex = 553
        Me.LabelX21.Values.Text = "Insulation Type"
        '
        'LabelX31
        '
        Me.LabelX31.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX31.Location = New System.Drawing.Point(10, 220)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(76, 18)
        Me.LabelX31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX31.TabIndex = 569
        Me.LabelX31.Values.Text = "Capacitance"
        '
        'LabelX33
        '
        Me.LabelX33.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX33.Location = New System.Drawing.Point(10, 70)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(124, 18)
        Me.LabelX33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX33.TabIndex = 572
        Me.LabelX33.Values.Text = "Current Rating In Air"
        '
        'SCWithstandCapacityTT
        '
        '
        '
        '
        Me.SCWithstandCapacityTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SCWithstandCapacityTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SCWithstandCapacityTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SCWithstandCapacityTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SCWithstandCapacityTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SCWithstandCapacityTT.DisplayFormat = "#######0.##"
        Me.SCWithstandCapacityTT.Enabled = False
        Me.SCWithstandCapacityTT.Increment = 1.0R
        Me.SCWithstandCapacityTT.Location = New System.Drawing.Point(510, 250)
        Me.SCWithstandCapacityTT.MinValue = -1.7976R
        Me.SCWithstandCapacityTT.Name = "SCWithstandCapacityTT"
        Me.SCWithstandCapacityTT.Size = New System.Drawing.Size(70, 22)
        Me.SCWithstandCapacityTT.TabIndex = 557
        Me.SCWithstandCapacityTT.WatermarkColor = System.Drawing.Color.Blue
        Me.SCWithstandCapacityTT.WatermarkText = "Short Circuit Withstand"
        '
        'LabelX7
        '
        Me.LabelX7.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX7.Location = New System.Drawing.Point(10, 40)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(41, 18)
        Me.LabelX7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.TabIndex = 543
        Me.LabelX7.Values.Text = "Cores"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(230, 220)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(46, 18)
        Me.Label97.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label97.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label97.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.TabIndex = 598
        Me.Label97.Values.Text = "µF/Km"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(230, 70)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(35, 18)
        Me.Label86.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label86.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label86.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.TabIndex = 588
        Me.Label86.Values.Text = "Amp"
        '
        'LabelX24
        '
        Me.LabelX24.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX24.Location = New System.Drawing.Point(10, 160)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(102, 18)
        Me.LabelX24.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX24.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX24.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.TabIndex = 558
        Me.LabelX24.Values.Text = "Overall Diameter"
        '
        'ConductorMaterialTT
        '
        '
        '
        '
        Me.ConductorMaterialTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ConductorMaterialTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ConductorMaterialTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ConductorMaterialTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ConductorMaterialTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ConductorMaterialTT.DisplayFormat = "#######0.##"
        Me.ConductorMaterialTT.Enabled = False
        Me.ConductorMaterialTT.Increment = 1.0R
        Me.ConductorMaterialTT.Location = New System.Drawing.Point(510, 10)
        Me.ConductorMaterialTT.MinValue = -1.7976R
        Me.ConductorMaterialTT.Name = "ConductorMaterialTT"
        Me.ConductorMaterialTT.Size = New System.Drawing.Size(70, 22)
        Me.ConductorMaterialTT.TabIndex = 540
        Me.ConductorMaterialTT.WatermarkColor = System.Drawing.Color.Blue
        Me.ConductorMaterialTT.WatermarkText = "Material"
        '
        'LabelX4
        '
        Me.LabelX4.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX4.Location = New System.Drawing.Point(10, 280)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(55, 18)
        Me.LabelX4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.TabIndex = 582
        Me.LabelX4.Values.Text = "Supplier"
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(580, 220)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(40, 18)
        Me.Label122.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label122.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label122.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.TabIndex = 597
        Me.Label122.Values.Text = "Ω/km"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(580, 250)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(24, 18)
        Me.Label87.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label87.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label87.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.TabIndex = 589
        Me.Label87.Values.Text = "kA"
        '
        'OverallWeightTT
        '
        '
        '
        '
        Me.OverallWeightTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallWeightTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallWeightTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverallWeightTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OverallWeightTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallWeightTT.DisplayFormat = "#######0.##"
        Me.OverallWeightTT.Enabled = False
        Me.OverallWeightTT.Increment = 1.0R
        Me.OverallWeightTT.Location = New System.Drawing.Point(510, 160)
        Me.OverallWeightTT.MinValue = -1.7976R
        Me.OverallWeightTT.Name = "OverallWeightTT"
        Me.OverallWeightTT.Size = New System.Drawing.Size(70, 22)
        Me.OverallWeightTT.TabIndex = 574
        Me.OverallWeightTT.WatermarkColor = System.Drawing.Color.Blue
        Me.OverallWeightTT.WatermarkText = "Overall Weight "
        '
        'LabelX5
        '
        Me.LabelX5.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX5.Location = New System.Drawing.Point(290, 10)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(113, 18)
        Me.LabelX5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
