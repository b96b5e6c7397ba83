Partial Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBusbarSelectionF))
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(440, 10)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 18)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.TabIndex = 465
        Me.Label51.Values.Text = "Amp"
        '
        'NoOfPhaseConductorTT
        '
        Me.NoOfPhaseConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoOfPhaseConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoOfPhaseConductorTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NoOfPhaseConductorTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NoOfPhaseConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoOfPhaseConductorTT.DisplayFormat = "#######0.##"
        Me.NoOfPhaseConductorTT.Enabled = False
        Me.NoOfPhaseConductorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOfPhaseConductorTT.Increment = 1.0R
        Me.NoOfPhaseConductorTT.Location = New System.Drawing.Point(580, 10)
        Me.NoOfPhaseConductorTT.MinValue = -1.7976R
        Me.NoOfPhaseConductorTT.Name = "NoOfPhaseConductorTT"
        Me.NoOfPhaseConductorTT.Size = New System.Drawing.Size(23, 22)
        Me.NoOfPhaseConductorTT.TabIndex = 435
        Me.NoOfPhaseConductorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoOfPhaseConductorTT.WatermarkText = "Busbar Impedance"
        '
        'NominalVoltageDropTT
        '
        Me.NominalVoltageDropTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NominalVoltageDropTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NominalVoltageDropTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NominalVoltageDropTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NominalVoltageDropTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NominalVoltageDropTT.DisplayFormat = "#######0.###"
        Me.NominalVoltageDropTT.Enabled = False
        Me.NominalVoltageDropTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NominalVoltageDropTT.Increment = 1.0R
        Me.NominalVoltageDropTT.Location = New System.Drawing.Point(360, 50)
        Me.NominalVoltageDropTT.MinValue = -1.7976R
        Me.NominalVoltageDropTT.Name = "NominalVoltageDropTT"
        Me.NominalVoltageDropTT.Size = New System.Drawing.Size(80, 22)
        Me.NominalVoltageDropTT.TabIndex = 415
        Me.NominalVoltageDropTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NominalVoltageDropTT.WatermarkText = "Nominal Volt. Drop"
        '
        'LabelX32
        '
        Me.LabelX32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX32.Location = New System.Drawing.Point(10, 10)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(55, 18)
        Me.LabelX32.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX32.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX32.TabIndex = 456
        Me.LabelX32.Values.Text = "Supplier"
        '
        'CurrentRatingTT
        '
        Me.CurrentRatingTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CurrentRatingTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CurrentRatingTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CurrentRatingTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CurrentRatingTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CurrentRatingTT.DisplayFormat = "#######0.##"
        Me.CurrentRatingTT.Enabled = False
        Me.CurrentRatingTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentRatingTT.Increment = 1.0R
        Me.CurrentRatingTT.Location = New System.Drawing.Point(360, 10)
        Me.CurrentRatingTT.MinValue = -1.7976R
        Me.CurrentRatingTT.Name = "CurrentRatingTT"
        Me.CurrentRatingTT.Size = New System.Drawing.Size(80, 22)
        Me.CurrentRatingTT.TabIndex = 433
        Me.CurrentRatingTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CurrentRatingTT.WatermarkText = "Current Rating"
        '
        'LabelX20
        '
        Me.LabelX20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX20.Location = New System.Drawing.Point(240, 10)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(90, 18)
        Me.LabelX20.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX20.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX20.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.TabIndex = 432
        Me.LabelX20.Values.Text = "Current Rating"
        '
        'LabelX21
        '
        Me.LabelX21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX21.Location = New System.Drawing.Point(600, 14)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(18, 18)
        Me.LabelX21.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.TabIndex = 434
        Me.LabelX21.Values.Text = "X"
        '
        'SelectBusbarGP
        '
        Me.SelectBusbarGP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.SelectBusbarGP.HeaderVisibleSecondary = False
        Me.SelectBusbarGP.Location = New System.Drawing.Point(12, 118)
        Me.SelectBusbarGP.Name = "SelectBusbarGP"
        '
        'SelectBusbarGP.Panel
        '
        Me.SelectBusbarGP.Panel.Controls.Add(Me.eDSelectBusbarDGTT)
        Me.SelectBusbarGP.Size = New System.Drawing.Size(728, 182)
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SelectBusbarGP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectBusbarGP.TabIndex = 537
        Me.SelectBusbarGP.Tag = ""
        Me.SelectBusbarGP.ValuesPrimary.Heading = "Select Busbar"
        Me.SelectBusbarGP.ValuesPrimary.Image = Nothing
        Me.SelectBusbarGP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'eDSelectBusbarDGTT
        '
        Me.eDSelectBusbarDGTT.AllowUserToAddRows = False
        Me.eDSelectBusbarDGTT.AllowUserToDeleteRows = False
        Me.eDSelectBusbarDGTT.AllowUserToOrderColumns = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.eDSelectBusbarDGTT.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectBusbarDGTT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.eDSelectBusbarDGTT.ColumnHeadersHeight = 35
        Me.eDSelectBusbarDGTT.ContextMenuStrip = Me.eDGridContextMenu
        Me.eDSelectBusbarDGTT.DefaultCellBehavior = eDGridViewFilterControl.ADGVColumnHeaderCellBehavior.SortProgrammatically
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectBusbarDGTT.DefaultCellStyle = DataGridViewCellStyle4
        Me.eDSelectBusbarDGTT.DefaultDateTimeGrouping = eDGridViewFilterControl.eDDGVFilterMenuDateTimeGrouping.Years
        Me.eDSelectBusbarDGTT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSelectBusbarDGTT.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eDSelectBusbarDGTT.EnableHeadersVisualStyles = False
        Me.eDSelectBusbarDGTT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDSelectBusbarDGTT.Location = New System.Drawing.Point(0, 0)
        Me.eDSelectBusbarDGTT.MultiSelect = False
        Me.eDSelectBusbarDGTT.Name = "eDSelectBusbarDGTT"
        Me.eDSelectBusbarDGTT.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectBusbarDGTT.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.eDSelectBusbarDGTT.RowHeadersWidth = 25
        DataGridViewCellStyle6.NullValue = "0"
        Me.eDSelectBusbarDGTT.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.eDSelectBusbarDGTT.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eDSelectBusbarDGTT.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
        Me.eDSelectBusbarDGTT.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectBusbarDGTT.RowTemplate.Height = 20
        Me.eDSelectBusbarDGTT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eDSelectBusbarDGTT.Size = New System.Drawing.Size(726, 159)
        Me.eDSelectBusbarDGTT.TabIndex = 629
        '
        'eDGridContextMenu
        '
        Me.eDGridContextMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDGridContextMenu.Name = "eDCM"
        Me.eDGridContextMenu.Size = New System.Drawing.Size(61, 4)
        '
        'SavedTabT
        '
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(749, 450)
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
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.ProjectDetailsG.HeaderVisibleSecondary = False
        Me.ProjectDetailsG.Location = New System.Drawing.Point(12, 11)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.LabelX16)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ToLocationT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.FromLocationT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(728, 429)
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
        Me.ProjectDetailsG.TabIndex = 537
        Me.ProjectDetailsG.Tag = ""
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        Me.ProjectDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'SaveB
        '
        Me.SaveB.Image = CType(resources.GetObject("SaveB.Image"), System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "CAA23F12869F438E999B406D21B21EEA"
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(120, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(600, 22)
        Me.ProjectNameT.TabIndex = 101
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 220)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(58, 18)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'LabelX16
        '
        Me.LabelX16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX16.Location = New System.Drawing.Point(10, 190)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(74, 18)
        Me.LabelX16.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.LabelX16.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.LabelX16.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.TabIndex = 439
        Me.LabelX16.Values.Text = "To Location"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(84, 18)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 424
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 160)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(88, 18)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "From Location"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(64, 18)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(120, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(600, 22)
        Me.DesignByT.TabIndex = 102
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 100)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(74, 18)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 430
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(65, 18)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(85, 18)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 432
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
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
        Me.RetrieveTabT.Size = New System.Drawing.Size(749, 450)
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
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(11, 9)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(729, 431)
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
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AllowUserToOrderColumns = True
        Me.SavedDataGridT.AllowUserToResizeColumns = False
        Me.SavedDataGridT.AllowUserToResizeRows = False
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate, Me.FromLocation, Me.ToLocation, Me.PhaseCoductorMaterial, Me.Insulation})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle8
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(727, 404)
        Me.SavedDataGridT.TabIndex = 543
        '
        'ProjectName
        '
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.Name = "ProjectName"
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.Name = "DesignID"
        '
        'RevisionNo
        '
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.Name = "RevisionNo"
        '
        'RevisionDate
        '
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.Name = "RevisionDate"
        '
        'FromLocation
        '
        Me.FromLocation.HeaderText = "From Location"
        Me.FromLocation.Name = "FromLocation"
        '
        'ToLocation
        '
        Me.ToLocation.HeaderText = "To Location"
        Me.ToLocation.Name = "ToLocation"
        '
        'PhaseCoductorMaterial
        '
        Me.PhaseCoductorMaterial.HeaderText = "Phase Coductor Material"
        Me.PhaseCoductorMaterial.Name = "PhaseCoductorMaterial"
        '
        'Insulation
        '
        Me.Insulation.HeaderText = "Insulation"
        Me.Insulation.Name = "Insulation"
        '
        'T1TabT
        '
        Me.T1TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T1TabT.Controls.Add(Me.eDBusbarParametersFlyPanel)
        Me.T1TabT.Flags = 65534
        Me.T1TabT.LastVisibleSet = True
        Me.T1TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T1TabT.Name = "T1TabT"
        Me.T1TabT.Size = New System.Drawing.Size(749, 450)
        Me.T1TabT.Text = "1"
        Me.T1TabT.TextTitle = ""
        Me.T1TabT.ToolTipTitle = "Page ToolTip"
        Me.T1TabT.UniqueName = "5F5F0A8E6C4F4EFB5681DAADDBCAAA83"
        Me.T1TabT.Visible = False
        '
        'eDBusbarParametersFlyPanel
        '
        Me.eDBusbarParametersFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDBusbarParametersFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDBusbarParametersFlyPanel.IsSplitterFixed = True
        Me.eDBusbarParametersFlyPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDBusbarParametersFlyPanel.Name = "eDBusbarParametersFlyPanel"
        Me.eDBusbarParametersFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDBusbarParametersFlyPanel.Panel1
        '
        Me.eDBusbarParametersFlyPanel.Panel1.Controls.Add(Me.eDResultantParametersFlyCloseB)
        Me.eDBusbarParametersFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.eDBusbarParametersFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDBusbarParametersFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDBusbarParametersFlyPanel.Panel2
        '
        Me.eDBusbarParametersFlyPanel.Panel2.Controls.Add(Me.KryptonHeaderGroup1)
        Me.eDBusbarParametersFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDBusbarParametersFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDBusbarParametersFlyPanel.Size = New System.Drawing.Size(760, 330)
        Me.eDBusbarParametersFlyPanel.SplitterDistance = 25
        Me.eDBusbarParametersFlyPanel.SplitterWidth = 0
        Me.eDBusbarParametersFlyPanel.TabIndex = 627
        '
        'eDResultantParametersFlyCloseB
        '
        Me.eDResultantParametersFlyCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDResultantParametersFlyCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDResultantParametersFlyCloseB.Location = New System.Drawing.Point(731, 0)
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
        'KryptonLabel1
        '
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "dradaRio"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.LabelX17)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.VoltageRatingTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label48)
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
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label65)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label57)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label9)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label8)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.LabelX19)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label59)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label50)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.EEartCondQuaTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label60)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.LabelX8)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.BusbarImpedanceTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.OverallWidthTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label14)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label58)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label5)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.WeightTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.NeutralCrossSecAreaTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.ShortCktWCTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.BusbarReactanceTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.PhaseConductorCossAreaTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label54)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label56)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label55)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.EEartCondDimTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.LabelX7)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label17)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.IEartCondCossAreaTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.OverallHeightTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label20)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Label33)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.BusbarResistanceTT)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.EEartCondCossAreaTT)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(760, 305)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup1.StateNormal.HeaderPrimary.Border.Rounding = 0
    End Sub

End Class
