Partial Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDPanelBusbarCalculationCUF))
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(80, 20)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 430
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        'RevisionDateT
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.CalendarTitleBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.CalendarTitleBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        'RevisionNoT
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.RevisionNoT.ItemHeight = 18
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 24)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.RevisionNoT.TabIndex = 430
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        'eDRevisionR0
        Me.eDRevisionR0.Text = "R0"
        'eDRevisionR1
        Me.eDRevisionR1.Text = "R1"
        'eDRevisionR2
        Me.eDRevisionR2.Text = "R2"
        'eDRevisionR3
        Me.eDRevisionR3.Text = "R3"
        'eDRevisionR4
        Me.eDRevisionR4.Text = "R4"
        'eDRevisionR5
        Me.eDRevisionR5.Text = "R5"
        'eDRevisionR6
        Me.eDRevisionR6.Text = "R6"
        'eDRevisionR7
        Me.eDRevisionR7.Text = "R7"
        'eDRevisionR8
        Me.eDRevisionR8.Text = "R8"
        'eDRevisionR9
        Me.eDRevisionR9.Text = "R9"
        'eDRevisionR10
        Me.eDRevisionR10.Text = "R10"
        'eDKLRevisionDate
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(92, 20)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 432
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        'RetrieveTabT
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.ImageSmall = CType(resources.GetObject("RetrieveTabT.ImageSmall"), System.Drawing.Image)
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(829, 584)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipImage = CType(resources.GetObject("RetrieveTabT.ToolTipImage"), System.Drawing.Image)
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        'StoredCalculationG
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        'StoredCalculationG.Panel
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(810, 560)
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
        'OpenB
        Me.OpenB.Image = CType(resources.GetObject("OpenB.Image"), System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipImage = CType(resources.GetObject("OpenB.ToolTipImage"), System.Drawing.Image)
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        'ReportB
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        'DeleteB
        Me.DeleteB.Image = CType(resources.GetObject("DeleteB.Image"), System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(resources.GetObject("DeleteB.ToolTipImage"), System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        'CreateCopyB
        Me.CreateCopyB.Image = CType(resources.GetObject("CreateCopyB.Image"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(resources.GetObject("CreateCopyB.ToolTipImage"), System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        'SavedDataGridT
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle2
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(808, 533)
        Me.SavedDataGridT.TabIndex = 2
        'ProjectName
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'DesignID
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'RevisionNo
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'RevisionDate
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        'GATabT
        Me.GATabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.GATabT.Controls.Add(Me.BusbarArrangementG)
        Me.GATabT.Flags = 65534
        Me.GATabT.LastVisibleSet = True
        Me.GATabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.GATabT.Name = "GATabT"
        Me.GATabT.Size = New System.Drawing.Size(829, 584)
        Me.GATabT.Text = "GA"
        Me.GATabT.ToolTipBody = "GA"
        Me.GATabT.ToolTipImage = CType(resources.GetObject("GATabT.ToolTipImage"), System.Drawing.Image)
        Me.GATabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.GATabT.ToolTipTitle = "dradaRio"
        Me.GATabT.UniqueName = "86F15D313BA44ED3E38580F750441D10"
        'BusbarArrangementG
        Me.BusbarArrangementG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.BusbarArrangementG.HeaderVisibleSecondary = False
        Me.BusbarArrangementG.Location = New System.Drawing.Point(10, 10)
        Me.BusbarArrangementG.Name = "BusbarArrangementG"
        'BusbarArrangementG.Panel
        Me.BusbarArrangementG.Panel.Controls.Add(Me.eDImageType)
        Me.BusbarArrangementG.Panel.Controls.Add(Me.PB1)
        Me.BusbarArrangementG.Panel.Controls.Add(Me.BusbarArrangementT)
        Me.BusbarArrangementG.Panel.Controls.Add(Me.Option4)
        Me.BusbarArrangementG.Panel.Controls.Add(Me.Option1)
        Me.BusbarArrangementG.Panel.Controls.Add(Me.Option2)
        Me.BusbarArrangementG.Panel.Controls.Add(Me.Option3)
        Me.BusbarArrangementG.Size = New System.Drawing.Size(810, 570)
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.BusbarArrangementG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarArrangementG.TabIndex = 615
        Me.BusbarArrangementG.Tag = ""
        Me.BusbarArrangementG.ValuesPrimary.Heading = "Busbar Arrangement"
        Me.BusbarArrangementG.ValuesPrimary.Image = Nothing
        Me.BusbarArrangementG.ValuesSecondary.Heading = "Room Air Change Requirement"
        'eDImageType
        Me.eDImageType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eDImageType.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.eDImageType.DisabledForeColor = System.Drawing.Color.Blue
        Me.eDImageType.DisplayMember = "Text"
        Me.eDImageType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.eDImageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.eDImageType.DropDownWidth = 140
        Me.eDImageType.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.eDImageType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDImageType.ForeColor = System.Drawing.Color.Blue
        Me.eDImageType.FormattingEnabled = True
        Me.eDImageType.ItemHeight = 16
        Me.eDImageType.Items.AddRange(New Object() {Me.eDCenter, Me.eDStretch, Me.eDZoom})
        Me.eDImageType.Location = New System.Drawing.Point(680, 10)
        Me.eDImageType.Name = "eDImageType"
        Me.eDImageType.Size = New System.Drawing.Size(120, 22)
        Me.eDImageType.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.eDImageType, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Size MM", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDImageType.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.eDImageType.TabIndex = 620
        Me.eDImageType.WatermarkColor = System.Drawing.Color.DarkGray
        Me.eDImageType.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDImageType.WatermarkText = "Image Size"
        'eDCenter
        Me.eDCenter.Text = "Center"
        'eDStretch
        Me.eDStretch.Text = "Stretch"
        'eDZoom
        Me.eDZoom.Text = "Zoom"
        'PB1
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.InitialImage = Nothing
        Me.PB1.Location = New System.Drawing.Point(10, 40)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(790, 500)
        Me.PB1.TabIndex = 618
        Me.PB1.TabStop = False
        'BusbarArrangementT
        Me.BusbarArrangementT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BusbarArrangementT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BusbarArrangementT.DisabledForeColor = System.Drawing.Color.Blue
        Me.BusbarArrangementT.DisplayMember = "Text"
        Me.BusbarArrangementT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BusbarArrangementT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BusbarArrangementT.DropDownWidth = 140
        Me.BusbarArrangementT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.BusbarArrangementT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarArrangementT.ForeColor = System.Drawing.Color.Blue
        Me.BusbarArrangementT.FormattingEnabled = True
        Me.BusbarArrangementT.ItemHeight = 16
        Me.BusbarArrangementT.Location = New System.Drawing.Point(340, 10)
        Me.BusbarArrangementT.Name = "BusbarArrangementT"
        Me.BusbarArrangementT.Size = New System.Drawing.Size(80, 22)
        Me.BusbarArrangementT.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.eDSuperTooltip.SetSuperTooltip(Me.BusbarArrangementT, New DevComponents.DotNetBar.SuperTooltipInfo("Busbar Size MM", "dradaRio", "Message", Nothing, CType(resources.GetObject("BusbarArrangementT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.BusbarArrangementT.TabIndex = 444
        Me.BusbarArrangementT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.BusbarArrangementT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusbarArrangementT.WatermarkText = "Busbar Size MM"
        'Option4
        Me.Option4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Option4.AutoSize = True
        Me.Option4.BackColor = System.Drawing.Color.Transparent
        Me.Option4.ForeColor = System.Drawing.Color.Maroon
        Me.Option4.Location = New System.Drawing.Point(260, 10)
        Me.Option4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Option4.Name = "Option4"
        Me.Option4.Size = New System.Drawing.Size(66, 17)
        Me.Option4.TabIndex = 64
        Me.Option4.TabStop = True
        Me.Option4.Text = "Option 4"
        Me.Option4.UseVisualStyleBackColor = False
        'Option1
        Me.Option1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Option1.AutoSize = True
        Me.Option1.BackColor = System.Drawing.Color.Transparent
        Me.Option1.ForeColor = System.Drawing.Color.Maroon
        Me.Option1.Location = New System.Drawing.Point(20, 10)
        Me.Option1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Option1.Name = "Option1"
        Me.Option1.Size = New System.Drawing.Size(66, 17)
        Me.Option1.TabIndex = 60
        Me.Option1.Text = "Option 1"
        Me.Option1.UseVisualStyleBackColor = False
        'Option2
        Me.Option2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Option2.AutoSize = True
        Me.Option2.BackColor = System.Drawing.Color.Transparent
        Me.Option2.ForeColor = System.Drawing.Color.Maroon
        Me.Option2.Location = New System.Drawing.Point(100, 10)
        Me.Option2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Option2.Name = "Option2"
        Me.Option2.Size = New System.Drawing.Size(66, 17)
        Me.Option2.TabIndex = 61
        Me.Option2.TabStop = True
        Me.Option2.Text = "Option 2"
        Me.Option2.UseVisualStyleBackColor = False
        'Option3
        Me.Option3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Option3.AutoSize = True
        Me.Option3.BackColor = System.Drawing.Color.Transparent
        Me.Option3.ForeColor = System.Drawing.Color.Maroon
        Me.Option3.Location = New System.Drawing.Point(180, 10)
        Me.Option3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Option3.Name = "Option3"
        Me.Option3.Size = New System.Drawing.Size(66, 17)
        Me.Option3.TabIndex = 62
        Me.Option3.TabStop = True
        Me.Option3.Text = "Option 3"
        Me.Option3.UseVisualStyleBackColor = False
        'eDSuperTooltip
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Yellow)
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        'ImgList
        Me.ImgList.ImageStream = CType(resources.GetObject("ImgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgList.Images.SetKeyName(0, "Option 1.JPG")
        Me.ImgList.Images.SetKeyName(1, "Option 1A.JPG")
        Me.ImgList.Images.SetKeyName(2, "Option 1B.JPG")
        Me.ImgList.Images.SetKeyName(3, "Option 2.JPG")
        Me.ImgList.Images.SetKeyName(4, "Option 2A.JPG")
        Me.ImgList.Images.SetKeyName(5, "Option 2B.JPG")
        Me.ImgList.Images.SetKeyName(6, "Option 3.JPG")
        Me.ImgList.Images.SetKeyName(7, "Option 3A.JPG")
        Me.ImgList.Images.SetKeyName(8, "Option 3B.JPG")
        Me.ImgList.Images.SetKeyName(9, "Option 4.JPG")
        Me.ImgList.Images.SetKeyName(10, "Option 4A.JPG")
        Me.ImgList.Images.SetKeyName(11, "Option 4B.JPG")
        'eDMechanicalInsulatorFlyOut
        Me.eDMechanicalInsulatorFlyOut.Content = Me.eDMechanicalInsulatorFlyPanel
        Me.eDMechanicalInsulatorFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.AutoExpand
        Me.eDMechanicalInsulatorFlyOut.DropShadow = False
        Me.eDMechanicalInsulatorFlyOut.TargetControl = Me.eDMechanicalInsulatorHG
        'eDCurrentCarryingCapFlyOut
        Me.eDCurrentCarryingCapFlyOut.Content = Me.eDCurrentCarryingCapFlyPanel
        Me.eDCurrentCarryingCapFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.AutoExpand
        Me.eDCurrentCarryingCapFlyOut.DropShadow = False
        Me.eDCurrentCarryingCapFlyOut.TargetControl = Me.eDCurrentCarryingCapHG
        'eDSuperToolTipB
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = CType(resources.GetObject("eDSuperToolTipB.ToolTipImage"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "03C08916F09F4535D68AD9018764E508"
        'eDSupportB
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"
        Me.eDSupportB.UniqueName = "66CB4E06F92B4674BBAE93B1D04874AA"
        'eDOpenProject
        Me.eDOpenProject.Image = CType(resources.GetObject("eDOpenProject.Image"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipBody = "Open Project Data (Scratch Work)"
        Me.eDOpenProject.ToolTipImage = CType(resources.GetObject("eDOpenProject.ToolTipImage"), System.Drawing.Image)
        Me.eDOpenProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDOpenProject.ToolTipTitle = "dradaRio"
        Me.eDOpenProject.UniqueName = "9C9620ECBE71443CD9A7D942A3A4F1B8"
        'eDSaveProject
        Me.eDSaveProject.Image = CType(resources.GetObject("eDSaveProject.Image"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipBody = "Save Project Data (Scratch Work)"
        Me.eDSaveProject.ToolTipImage = CType(resources.GetObject("eDSaveProject.ToolTipImage"), System.Drawing.Image)
        Me.eDSaveProject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSaveProject.ToolTipTitle = "dradaRio"
        Me.eDSaveProject.UniqueName = "4200453AA7C84483429F80A3C2EED452"
        Me.eDSaveProject.Visible = False
        'eDPanelBusbarCalculationCUF
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDSaveProject, Me.eDOpenProject, Me.eDSuperToolTipB, Me.eDSupportB})
        Me.ClientSize = New System.Drawing.Size(879, 586)
        Me.Controls.Add(Me.eDTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eDPanelBusbarCalculationCUF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Border.Rounding = 0
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Border.Rounding = 0
        Me.Text = "dradaRio - Panel Busbar Calculation - CU"
        CType(Me.BusbarChamberG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarChamberG.Panel.ResumeLayout(False)
        Me.BusbarChamberG.Panel.PerformLayout()
        CType(Me.BusbarChamberG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarChamberG.ResumeLayout(False)
        CType(Me.HeightT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpacingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistanceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidthPerPhaseT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeightPerPhaseT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupportIntervalT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarG.Panel.ResumeLayout(False)
        Me.BusbarG.Panel.PerformLayout()
        CType(Me.BusbarG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarG.ResumeLayout(False)
        CType(Me.GradeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShearingStengthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SystemDetailsG.Panel.ResumeLayout(False)
        Me.SystemDetailsG.Panel.PerformLayout()
        CType(Me.SystemDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SystemDetailsG.ResumeLayout(False)
        CType(Me.PermissibleFinalTempAtEndOfFualtT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AltitudeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmpereRatingT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaultLevelT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinOpVoltT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentCarryingCapacityG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentCarryingCapacityG.Panel.ResumeLayout(False)
        Me.CurrentCarryingCapacityG.Panel.PerformLayout()
        CType(Me.CurrentCarryingCapacityG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentCarryingCapacityG.ResumeLayout(False)
        CType(Me.D5TT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentCapCT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D1TT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActualAmpCapacityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D4TT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmpacityMarginTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmpereDensityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D2TT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverallDFTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D3TT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageDropCalculationsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoltageDropCalculationsG.Panel.ResumeLayout(False)
        Me.VoltageDropCalculationsG.Panel.PerformLayout()
        CType(Me.VoltageDropCalculationsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoltageDropCalculationsG.ResumeLayout(False)
        CType(Me.VDCT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACResistanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RBPhReceivingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpedanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageDropDPTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltImbalancePTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltImbalanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YPhReceivingTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCResistanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YPhVoltDropTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InductanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoltageDropTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShorCircuitSuitabilityG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShorCircuitSuitabilityG.Panel.ResumeLayout(False)
        Me.ShorCircuitSuitabilityG.Panel.PerformLayout()
        CType(Me.ShorCircuitSuitabilityG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShorCircuitSuitabilityG.ResumeLayout(False)
        CType(Me.SCCT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalTempRiseTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElectrodynamicForceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BBSectionForceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BendingStressTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusbarRatingG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarRatingG.Panel.ResumeLayout(False)
        Me.BusbarRatingG.Panel.PerformLayout()
        CType(Me.BusbarRatingG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarRatingG.ResumeLayout(False)
        CType(Me.HeightPerBusbarTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WidthPerBusbarTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseXSectionTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeutralXSectionTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RatedAmpacityTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistanceTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculationsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculationsG.Panel.ResumeLayout(False)
        Me.CalculationsG.Panel.PerformLayout()
        CType(Me.CalculationsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalculationsG.ResumeLayout(False)
        CType(Me.LoadCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempCoeffofResiTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinBusBarforSCTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempRiseAtFaultTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActualCurrentTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialConstantKTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDTabControl.ResumeLayout(False)
        CType(Me.InputTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputTabT.ResumeLayout(False)
        CType(Me.SupportInsulatorG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SupportInsulatorG.Panel.ResumeLayout(False)
        Me.SupportInsulatorG.Panel.PerformLayout()
        CType(Me.SupportInsulatorG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SupportInsulatorG.ResumeLayout(False)
        CType(Me.InsulatorTypeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShearingStengthOfInsulatorT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoofSupportsT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThiknessT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrooveDepthT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultsTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsTabT.ResumeLayout(False)
        CType(Me.eDCurrentCarryingCapFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCurrentCarryingCapFlyPanel.Panel1.ResumeLayout(False)
        Me.eDCurrentCarryingCapFlyPanel.Panel1.PerformLayout()
        CType(Me.eDCurrentCarryingCapFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCurrentCarryingCapFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDCurrentCarryingCapFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCurrentCarryingCapFlyPanel.ResumeLayout(False)
        CType(Me.eDCurrentCarryingCapHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCurrentCarryingCapHG.Panel.ResumeLayout(False)
        Me.eDCurrentCarryingCapHG.Panel.PerformLayout()
        CType(Me.eDCurrentCarryingCapHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDCurrentCarryingCapHG.ResumeLayout(False)
        CType(Me.DoubleInput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoubleInput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoubleInput3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDMechanicalInsulatorFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDMechanicalInsulatorFlyPanel.Panel1.ResumeLayout(False)
        Me.eDMechanicalInsulatorFlyPanel.Panel1.PerformLayout()
        CType(Me.eDMechanicalInsulatorFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDMechanicalInsulatorFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.eDMechanicalInsulatorFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDMechanicalInsulatorFlyPanel.ResumeLayout(False)
        CType(Me.MechanicalSuitablityofSupportInsulatorG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.ResumeLayout(False)
        Me.MechanicalSuitablityofSupportInsulatorG.Panel.PerformLayout()
        CType(Me.MechanicalSuitablityofSupportInsulatorG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MechanicalSuitablityofSupportInsulatorG.ResumeLayout(False)
        CType(Me.MechanicalSuitablityofSupportInsulatorCT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TolerableForceOnInsulatorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FactorofSaftyforInsulatorTT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDMechanicalInsulatorHG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDMechanicalInsulatorHG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDMechanicalInsulatorHG.ResumeLayout(False)
        CType(Me.DesignCT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SavedTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavedTabT.ResumeLayout(False)
        CType(Me.ProjectDetailsG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.Panel.ResumeLayout(False)
        Me.ProjectDetailsG.Panel.PerformLayout()
        CType(Me.ProjectDetailsG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectDetailsG.ResumeLayout(False)
        CType(Me.RevisionDateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RetrieveTabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RetrieveTabT.ResumeLayout(False)
        CType(Me.StoredCalculationG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.Panel.ResumeLayout(False)
        CType(Me.StoredCalculationG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoredCalculationG.ResumeLayout(False)
        CType(Me.SavedDataGridT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GATabT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GATabT.ResumeLayout(False)
        CType(Me.BusbarArrangementG.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarArrangementG.Panel.ResumeLayout(False)
        Me.BusbarArrangementG.Panel.PerformLayout()
        CType(Me.BusbarArrangementG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BusbarArrangementG.ResumeLayout(False)
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
