Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.ActualSCCurrentTT.TabIndex = 449
        Me.ActualSCCurrentTT.Value = 10.0R
        Me.ActualSCCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ActualSCCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualSCCurrentTT.WatermarkText = "Busbar Length"
        Me.KryptonLabel62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel62.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel62.Location = New System.Drawing.Point(10, 60)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(160, 18)
        Me.KryptonLabel62.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel62.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel62.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel62.TabIndex = 450
        Me.KryptonLabel62.Values.Text = "Actual Short Circuit Current"
        Me.KryptonLabel59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel59.Location = New System.Drawing.Point(250, 30)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel59.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel59.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.TabIndex = 448
        Me.KryptonLabel59.Values.Text = "Amp."
        Me.OverAllDeratedCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OverAllDeratedCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverAllDeratedCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverAllDeratedCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.OverAllDeratedCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OverAllDeratedCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OverAllDeratedCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverAllDeratedCurrentTT.DisplayFormat = "#######0.##"
        Me.OverAllDeratedCurrentTT.Enabled = False
        Me.OverAllDeratedCurrentTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Character
        Me.OverAllDeratedCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverAllDeratedCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.OverAllDeratedCurrentTT.Increment = 0.001R
        Me.OverAllDeratedCurrentTT.Location = New System.Drawing.Point(170, 30)
        Me.OverAllDeratedCurrentTT.MinValue = -1.7976R
        Me.OverAllDeratedCurrentTT.Name = "OverAllDeratedCurrentTT"
        Me.OverAllDeratedCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.OverAllDeratedCurrentTT.TabIndex = 446
        Me.OverAllDeratedCurrentTT.Value = 10.0R
        Me.OverAllDeratedCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OverAllDeratedCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverAllDeratedCurrentTT.WatermarkText = "Busbar Length"
        Me.KryptonLabel60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel60.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel60.Location = New System.Drawing.Point(10, 30)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(145, 18)
        Me.KryptonLabel60.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel60.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel60.TabIndex = 447
        Me.KryptonLabel60.Values.Text = "Over All Derated Current"
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(450, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(39, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 445
        Me.Label37.Values.Text = "Amp."
        Me.FullLoadCurrentTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FullLoadCurrentTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FullLoadCurrentTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FullLoadCurrentTT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FullLoadCurrentTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FullLoadCurrentTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FullLoadCurrentTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FullLoadCurrentTT.DisplayFormat = "#######0.##"
        Me.FullLoadCurrentTT.Enabled = False
        Me.FullLoadCurrentTT.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.Character
        Me.FullLoadCurrentTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullLoadCurrentTT.ForeColor = System.Drawing.Color.Blue
        Me.FullLoadCurrentTT.Increment = 0.001R
        Me.FullLoadCurrentTT.Location = New System.Drawing.Point(370, 10)
        Me.FullLoadCurrentTT.MinValue = -1.7976R
        Me.FullLoadCurrentTT.Name = "FullLoadCurrentTT"
        Me.FullLoadCurrentTT.Size = New System.Drawing.Size(80, 22)
        Me.FullLoadCurrentTT.TabIndex = 379
        Me.FullLoadCurrentTT.Value = 10.0R
        Me.FullLoadCurrentTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FullLoadCurrentTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullLoadCurrentTT.WatermarkText = "Busbar Length"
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
        Me.SavedTabT.Size = New System.Drawing.Size(759, 539)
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
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.LabelX16)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.FromLocationT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ToLocationT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(740, 520)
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
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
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
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(630, 22)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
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
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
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
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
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
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.TabIndex = 432
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(630, 22)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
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
        Me.LabelX16.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.TabIndex = 439
        Me.LabelX16.Values.Text = "To Location"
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
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'ConfiTabT
        '
        Me.ConfiTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ConfiTabT.Controls.Add(Me.CableConfigurationGP)
        Me.ConfiTabT.Flags = 65534
        Me.ConfiTabT.LastVisibleSet = True
        Me.ConfiTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ConfiTabT.Name = "ConfiTabT"
        Me.ConfiTabT.Size = New System.Drawing.Size(759, 539)
        Me.ConfiTabT.Text = "Confi"
        Me.ConfiTabT.ToolTipBody = "Configuration"
        Me.ConfiTabT.ToolTipImage = CType(resources.GetObject("ConfiTabT.ToolTipImage"), System.Drawing.Image)
        Me.ConfiTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ConfiTabT.ToolTipTitle = "dradaRio"
        Me.ConfiTabT.UniqueName = "1A9C25BD7377498A99A399E7B762691F"
        '
        'CableConfigurationGP
        '
        Me.CableConfigurationGP.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.CableConfigurationGP.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ExportToExcelB})
        Me.CableConfigurationGP.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.CableConfigurationGP.HeaderVisibleSecondary = False
        Me.CableConfigurationGP.Location = New System.Drawing.Point(10, 10)
        Me.CableConfigurationGP.Name = "CableConfigurationGP"
        '
        'CableConfigurationGP.Panel
        '
        Me.CableConfigurationGP.Panel.Controls.Add(Me.OuterSheathCheckTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.ArmourCheckTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.FillersCheckTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.OuterSheathTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.ArmourMaterialTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.ArmourTypeTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.InnerSheathTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.FillersTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.CoreTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.PhaseConductorStrandsTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.InsulationTypeTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.PhaseConductorShapeTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.PhaseConductorMaterialTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.CableLVImageTTT)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label135)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label131)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label129)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label134)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label128)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label127)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label133)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label132)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label125)
        Me.CableConfigurationGP.Panel.Controls.Add(Me.Label130)
        Me.CableConfigurationGP.Size = New System.Drawing.Size(740, 520)
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CableConfigurationGP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableConfigurationGP.TabIndex = 561
        Me.CableConfigurationGP.Tag = ""
        Me.CableConfigurationGP.ValuesPrimary.Heading = "Cable Configuration"
        Me.CableConfigurationGP.ValuesPrimary.Image = Nothing
        Me.CableConfigurationGP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'ExportToExcelB
        '
        Me.ExportToExcelB.Image = CType(resources.GetObject("ExportToExcelB.Image"), System.Drawing.Image)
        Me.ExportToExcelB.Text = "Export To Datasheet"
        Me.ExportToExcelB.ToolTipBody = "Export To Datasheet"
        Me.ExportToExcelB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ExportToExcelB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ExportToExcelB.ToolTipTitle = "dradaRio"
        Me.ExportToExcelB.UniqueName = "CA774BBDA1C9486818946629E2FCAA51"
        '
        'CableLVImageTTT
        '
        Me.CableLVImageTTT.BackColor = System.Drawing.Color.White
        Me.CableLVImageTTT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CableLVImageTTT.ErrorImage = Nothing
        Me.CableLVImageTTT.InitialImage = Nothing
        Me.CableLVImageTTT.Location = New System.Drawing.Point(10, 9)
        Me.CableLVImageTTT.Name = "CableLVImageTTT"
        Me.CableLVImageTTT.Size = New System.Drawing.Size(430, 261)
        Me.CableLVImageTTT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CableLVImageTTT.TabIndex = 389
        Me.CableLVImageTTT.TabStop = False
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Maroon
        Me.Label135.Location = New System.Drawing.Point(450, 250)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(98, 18)
        Me.Label135.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label135.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label135.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.TabIndex = 402
        Me.Label135.Values.Text = "Armour Material"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Maroon
        Me.Label131.Location = New System.Drawing.Point(450, 70)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(160, 18)
        Me.Label131.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label131.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label131.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.TabIndex = 252
        Me.Label131.Values.Text = "Phase Conductor Insulation"
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Maroon
        Me.Label129.Location = New System.Drawing.Point(450, 160)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(42, 18)
        Me.Label129.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label129.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label129.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.TabIndex = 268
        Me.Label129.Values.Text = "Fillers"
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Maroon
        Me.Label134.Location = New System.Drawing.Point(450, 280)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(83, 18)
        Me.Label134.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label134.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label134.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.TabIndex = 398
        Me.Label134.Values.Text = "Outer Sheath"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Maroon
        Me.Label128.Location = New System.Drawing.Point(450, 130)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(36, 18)
        Me.Label128.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label128.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label128.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.TabIndex = 287
        Me.Label128.Values.Text = "Core"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Maroon
        Me.Label127.Location = New System.Drawing.Point(450, 10)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(149, 18)
        Me.Label127.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label127.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label127.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.TabIndex = 382
        Me.Label127.Values.Text = "Phase Conductor Material"
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Maroon
        Me.Label133.Location = New System.Drawing.Point(450, 100)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(147, 18)
        Me.Label133.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label133.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label133.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.TabIndex = 396
        Me.Label133.Values.Text = "Phase Conductor Strands"
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Maroon
        Me.Label132.Location = New System.Drawing.Point(450, 40)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(140, 18)
        Me.Label132.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label132.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label132.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.TabIndex = 394
        Me.Label132.Values.Text = "Phase Conductor Shape"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Maroon
        Me.Label125.Location = New System.Drawing.Point(450, 190)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(82, 18)
        Me.Label125.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label125.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label125.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.TabIndex = 388
        Me.Label125.Values.Text = "Inner Sheath"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Maroon
        Me.Label130.Location = New System.Drawing.Point(450, 220)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(81, 18)
        Me.Label130.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label130.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label130.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.TabIndex = 391
        Me.Label130.Values.Text = "Armour Type"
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
        Me.RetrieveTabT.Size = New System.Drawing.Size(759, 539)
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
        Me.StoredCalculationG.Size = New System.Drawing.Size(740, 520)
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
        Me.ReportB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.ReportB.ContextMenuStrip = Me.eDKCM
        Me.ReportB.Image = CType(resources.GetObject("ReportB.Image"), System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(resources.GetObject("ReportB.ToolTipImage"), System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        '
        'eDKCM
        '
        Me.eDKCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDKCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDKReportPresentation, Me.eDKReportSummary})
        Me.eDKCM.Name = "eDOpenContextMenuStrip"
        Me.eDKCM.Size = New System.Drawing.Size(193, 48)
        '
        'eDKReportPresentation
        '
        Me.eDKReportPresentation.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKReportPresentation.Image = CType(resources.GetObject("eDKReportPresentation.Image"), System.Drawing.Image)
        Me.eDKReportPresentation.Name = "eDKReportPresentation"
        Me.eDKReportPresentation.Size = New System.Drawing.Size(192, 22)
        Me.eDKReportPresentation.Text = "Report - Presentation"
        '
        'eDKReportSummary
        '
        Me.eDKReportSummary.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKReportSummary.Image = CType(resources.GetObject("eDKReportSummary.Image"), System.Drawing.Image)
        Me.eDKReportSummary.Name = "eDKReportSummary"
        Me.eDKReportSummary.Size = New System.Drawing.Size(192, 22)
        Me.eDKReportSummary.Text = "Report - Summary"
        '
        'DeleteB
        '
        Me.DeleteB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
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
        'CompareTabT
        '
        Me.CompareTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.CompareTabT.Controls.Add(Me.KryptonHeaderGroup2)
        Me.CompareTabT.Flags = 65534
        Me.CompareTabT.ImageSmall = CType(resources.GetObject("CompareTabT.ImageSmall"), System.Drawing.Image)
        Me.CompareTabT.LastVisibleSet = True
        Me.CompareTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.CompareTabT.Name = "CompareTabT"
        Me.CompareTabT.Size = New System.Drawing.Size(759, 539)
        Me.CompareTabT.Text = ""
        Me.CompareTabT.TextTitle = ""
        Me.CompareTabT.ToolTipBody = "Compare Cable"
        Me.CompareTabT.ToolTipImage = My.Resources.Resources.dradaRio
        Me.CompareTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CompareTabT.ToolTipTitle = "dradaRio"
        Me.CompareTabT.UniqueName = "48BD88E8C8D14B7113B4BD832D8CF73C"
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ExportExcelB})
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(10, 10)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.eDSpreadSheet)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(740, 520)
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
        Me.KryptonHeaderGroup2.TabIndex = 10111
    End Sub

End Class
