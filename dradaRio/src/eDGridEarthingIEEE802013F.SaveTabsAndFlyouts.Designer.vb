Partial Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDGridEarthingIEEE802013F))
        Me.Label35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.TabIndex = 477
        Me.Label35.Values.Text = "Volt"
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(280, 40)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 18)
        Me.Label71.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label71.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label71.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.TabIndex = 478
        Me.Label71.Values.Text = "Volt"
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(570, 70)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(30, 20)
        Me.Label101.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label101.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label101.TabIndex = 485
        Me.Label101.Values.Text = "Mtr"
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(570, 10)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(33, 20)
        Me.Label72.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label72.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label72.TabIndex = 479
        Me.Label72.Values.Text = "Volt"
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(570, 40)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(33, 20)
        Me.Label73.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label73.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label73.TabIndex = 480
        Me.Label73.Values.Text = "Volt"
        Me.KryptonLabel48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel48.Location = New System.Drawing.Point(570, 100)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel48.TabIndex = 510
        Me.KryptonLabel48.Values.Text = "kG/Mtr"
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
        Me.SavedTabT.Size = New System.Drawing.Size(639, 569)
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
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(620, 610)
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
        Me.SaveB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "93E3B6E887C34CC352A2BD58BB1E09EF"
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(510, 23)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(10, 10)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(90, 20)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLProjectName.TabIndex = 424
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(10, 190)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(62, 20)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(10, 100)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(92, 20)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "Equipment ID"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(510, 23)
        Me.DesignByT.TabIndex = 426
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(10, 70)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(69, 20)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(10, 40)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(70, 20)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(10, 160)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(80, 20)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionNo.TabIndex = 430
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(10, 130)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(92, 20)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(639, 569)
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
        Me.StoredCalculationG.Size = New System.Drawing.Size(620, 610)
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
        Me.KryptonPage1.Controls.Add(Me.eDRiserCalculationFlyPanel)
        Me.KryptonPage1.Controls.Add(Me.eDMaterialFlyPanel)
        Me.KryptonPage1.Controls.Add(Me.eDOptionsFlyPanel)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(829, 642)
        Me.KryptonPage1.Text = "1"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "A699644B31BD47C6DE90A1392BE3A6F9"
        Me.KryptonPage1.Visible = False
        '
        'eDRiserCalculationFlyPanel
        '
        Me.eDRiserCalculationFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDRiserCalculationFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDRiserCalculationFlyPanel.IsSplitterFixed = True
        Me.eDRiserCalculationFlyPanel.Location = New System.Drawing.Point(11, 410)
        Me.eDRiserCalculationFlyPanel.Name = "eDRiserCalculationFlyPanel"
        Me.eDRiserCalculationFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDRiserCalculationFlyPanel.Panel1
        '
        Me.eDRiserCalculationFlyPanel.Panel1.Controls.Add(Me.eDRiserCalculationFlyCalB)
        Me.eDRiserCalculationFlyPanel.Panel1.Controls.Add(Me.eDRiserCalculationFlyCloseB)
        Me.eDRiserCalculationFlyPanel.Panel1.Controls.Add(Me.KryptonLabel51)
        Me.eDRiserCalculationFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDRiserCalculationFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDRiserCalculationFlyPanel.Panel2
        '
        Me.eDRiserCalculationFlyPanel.Panel2.Controls.Add(Me.RiserCalculationG)
        Me.eDRiserCalculationFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDRiserCalculationFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDRiserCalculationFlyPanel.Size = New System.Drawing.Size(620, 175)
        Me.eDRiserCalculationFlyPanel.SplitterDistance = 25
        Me.eDRiserCalculationFlyPanel.SplitterWidth = 0
        Me.eDRiserCalculationFlyPanel.TabIndex = 630
        '
        'eDRiserCalculationFlyCalB
        '
        Me.eDRiserCalculationFlyCalB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDRiserCalculationFlyCalB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDRiserCalculationFlyCalB.Location = New System.Drawing.Point(570, 0)
        Me.eDRiserCalculationFlyCalB.Name = "eDRiserCalculationFlyCalB"
        Me.eDRiserCalculationFlyCalB.Size = New System.Drawing.Size(25, 25)
        Me.eDRiserCalculationFlyCalB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDRiserCalculationFlyCalB.TabIndex = 10
        Me.eDRiserCalculationFlyCalB.Values.Image = CType(resources.GetObject("eDRiserCalculationFlyCalB.Values.Image"), System.Drawing.Image)
        Me.eDRiserCalculationFlyCalB.Values.Text = ""
        '
        'eDRiserCalculationFlyCloseB
        '
        Me.eDRiserCalculationFlyCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDRiserCalculationFlyCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDRiserCalculationFlyCloseB.Location = New System.Drawing.Point(595, 0)
        Me.eDRiserCalculationFlyCloseB.Name = "eDRiserCalculationFlyCloseB"
        Me.eDRiserCalculationFlyCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDRiserCalculationFlyCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDRiserCalculationFlyCloseB.TabIndex = 9
        Me.eDRiserCalculationFlyCloseB.Values.Image = CType(resources.GetObject("eDRiserCalculationFlyCloseB.Values.Image"), System.Drawing.Image)
        Me.eDRiserCalculationFlyCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDRiserCalculationFlyCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDRiserCalculationFlyCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDRiserCalculationFlyCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDRiserCalculationFlyCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDRiserCalculationFlyCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDRiserCalculationFlyCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDRiserCalculationFlyCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDRiserCalculationFlyCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDRiserCalculationFlyCloseB.Values.Text = ""
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel51.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel51.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.TabIndex = 4
        Me.KryptonLabel51.Values.Image = CType(resources.GetObject("KryptonLabel51.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel51.Values.Text = "dradaRio"
        '
        'RiserCalculationG
        '
        Me.RiserCalculationG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiserCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.RiserCalculationG.HeaderVisibleSecondary = False
        Me.RiserCalculationG.Location = New System.Drawing.Point(0, 0)
        Me.RiserCalculationG.Name = "RiserCalculationG"
        '
        'RiserCalculationG.Panel
        '
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel13)
        Me.RiserCalculationG.Panel.Controls.Add(Me.RiserMaterialT)
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel58)
        Me.RiserCalculationG.Panel.Controls.Add(Me.RiserConductorSizeT)
        Me.RiserCalculationG.Panel.Controls.Add(Me.RiserConductorShapeT)
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel57)
        Me.RiserCalculationG.Panel.Controls.Add(Me.RiserConductorWeightTT)
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel55)
        Me.RiserCalculationG.Panel.Controls.Add(Me.RiserConductorQtyTT)
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel52)
        Me.RiserCalculationG.Panel.Controls.Add(Me.AvgPedestalHeightT)
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel60)
        Me.RiserCalculationG.Panel.Controls.Add(Me.NoofPedestalsT)
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel65)
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel66)
        Me.RiserCalculationG.Panel.Controls.Add(Me.KryptonLabel69)
        Me.RiserCalculationG.Size = New System.Drawing.Size(620, 150)
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.RiserCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiserCalculationG.TabIndex = 635
        Me.RiserCalculationG.Tag = ""
        Me.RiserCalculationG.ValuesPrimary.Heading = "Riser Calculation"
        Me.RiserCalculationG.ValuesPrimary.Image = Nothing
        Me.RiserCalculationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel13.Location = New System.Drawing.Point(560, 100)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel13.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel13.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel13.TabIndex = 544
        Me.KryptonLabel13.Values.Text = "kG/Mtr"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel58.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(144, 18)
        Me.KryptonLabel58.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel58.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel58.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.TabIndex = 543
        Me.KryptonLabel58.Values.Text = "Riser Conductor Material"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel57.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel57.Location = New System.Drawing.Point(10, 40)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(135, 18)
        Me.KryptonLabel57.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel57.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel57.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel57.TabIndex = 540
        Me.KryptonLabel57.Values.Text = "Riser Conductor Shape"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel55.Location = New System.Drawing.Point(310, 100)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(80, 18)
        Me.KryptonLabel55.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel55.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.TabIndex = 537
        Me.KryptonLabel55.Values.Text = "Riser Weight"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel52.Location = New System.Drawing.Point(310, 70)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(60, 18)
        Me.KryptonLabel52.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel52.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.TabIndex = 535
        Me.KryptonLabel52.Values.Text = "Riser Qty"
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel60.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel60.Location = New System.Drawing.Point(560, 10)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(29, 18)
        Me.KryptonLabel60.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel60.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel60.TabIndex = 533
        Me.KryptonLabel60.Values.Text = "Mtr"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel65.Location = New System.Drawing.Point(310, 10)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(124, 18)
        Me.KryptonLabel65.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel65.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.TabIndex = 500
        Me.KryptonLabel65.Values.Text = "Avg. Pedestal Height"
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel66.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel66.Location = New System.Drawing.Point(310, 40)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(123, 18)
        Me.KryptonLabel66.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel66.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel66.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel66.TabIndex = 501
        Me.KryptonLabel66.Values.Text = "Riser Conductor Size"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel69.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(93, 18)
        Me.KryptonLabel69.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel69.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.TabIndex = 499
        Me.KryptonLabel69.Values.Text = "No. of Pedestal"
        '
        'eDMaterialFlyPanel
        '
        Me.eDMaterialFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDMaterialFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDMaterialFlyPanel.IsSplitterFixed = True
        Me.eDMaterialFlyPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDMaterialFlyPanel.Name = "eDMaterialFlyPanel"
        Me.eDMaterialFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDMaterialFlyPanel.Panel1
        '
        Me.eDMaterialFlyPanel.Panel1.Controls.Add(Me.eDMaterialFlyClose)
        Me.eDMaterialFlyPanel.Panel1.Controls.Add(Me.eDFlyHeaderText)
        Me.eDMaterialFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDMaterialFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDMaterialFlyPanel.Panel2
        '
        Me.eDMaterialFlyPanel.Panel2.Controls.Add(Me.MaterialG)
        Me.eDMaterialFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDMaterialFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDMaterialFlyPanel.Size = New System.Drawing.Size(400, 390)
        Me.eDMaterialFlyPanel.SplitterDistance = 25
        Me.eDMaterialFlyPanel.SplitterWidth = 0
        Me.eDMaterialFlyPanel.TabIndex = 629
        '
        'eDMaterialFlyClose
        '
        Me.eDMaterialFlyClose.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDMaterialFlyClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDMaterialFlyClose.Location = New System.Drawing.Point(375, 0)
        Me.eDMaterialFlyClose.Name = "eDMaterialFlyClose"
        Me.eDMaterialFlyClose.Size = New System.Drawing.Size(25, 25)
        Me.eDMaterialFlyClose.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDMaterialFlyClose.TabIndex = 9
        Me.eDMaterialFlyClose.Values.Image = CType(resources.GetObject("eDMaterialFlyClose.Values.Image"), System.Drawing.Image)
        Me.eDMaterialFlyClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDMaterialFlyClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDMaterialFlyClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDMaterialFlyClose.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDMaterialFlyClose.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDMaterialFlyClose.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDMaterialFlyClose.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDMaterialFlyClose.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDMaterialFlyClose.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDMaterialFlyClose.Values.Text = ""
        '
        'eDFlyHeaderText
        '
        Me.eDFlyHeaderText.Dock = System.Windows.Forms.DockStyle.Left
        Me.eDFlyHeaderText.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.eDFlyHeaderText.Location = New System.Drawing.Point(0, 0)
        Me.eDFlyHeaderText.Name = "eDFlyHeaderText"
        Me.eDFlyHeaderText.Size = New System.Drawing.Size(89, 25)
        Me.eDFlyHeaderText.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFlyHeaderText.TabIndex = 4
        Me.eDFlyHeaderText.Values.Image = CType(resources.GetObject("eDFlyHeaderText.Values.Image"), System.Drawing.Image)
        Me.eDFlyHeaderText.Values.Text = "dradaRio"
        '
        'MaterialG
        '
        Me.MaterialG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MaterialG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.MaterialG.HeaderVisibleSecondary = False
        Me.MaterialG.Location = New System.Drawing.Point(0, 0)
        Me.MaterialG.Name = "MaterialG"
        '
        'MaterialG.Panel
        '
        Me.MaterialG.Panel.Controls.Add(Me.KryptonLabel44)
        Me.MaterialG.Panel.Controls.Add(Me.MCorrosionAllowanceT)
        Me.MaterialG.Panel.Controls.Add(Me.KryptonLabel54)
        Me.MaterialG.Panel.Controls.Add(Me.KryptonLabel53)
        Me.MaterialG.Panel.Controls.Add(Me.MTCAPT)
        Me.MaterialG.Panel.Controls.Add(Me.Label1)
        Me.MaterialG.Panel.Controls.Add(Me.Label50)
        Me.MaterialG.Panel.Controls.Add(Me.Label40)
        Me.MaterialG.Panel.Controls.Add(Me.Label51)
        Me.MaterialG.Panel.Controls.Add(Me.Label59)
        Me.MaterialG.Panel.Controls.Add(Me.Label64)
        Me.MaterialG.Panel.Controls.Add(Me.MMAxMaterialTempT)
        Me.MaterialG.Panel.Controls.Add(Me.MThermalCoEffOfResiT)
        Me.MaterialG.Panel.Controls.Add(Me.MResistivityT)
        Me.MaterialG.Panel.Controls.Add(Me.Label68)
        Me.MaterialG.Panel.Controls.Add(Me.MTypeOfJointT)
        Me.MaterialG.Panel.Controls.Add(Me.Label45)
        Me.MaterialG.Panel.Controls.Add(Me.Label57)
        Me.MaterialG.Panel.Controls.Add(Me.Label61)
        Me.MaterialG.Panel.Controls.Add(Me.MTypeT)
        Me.MaterialG.Panel.Controls.Add(Me.MTempCoEfOfResiT)
        Me.MaterialG.Panel.Controls.Add(Me.MReferenceTemperatureT)
        Me.MaterialG.Panel.Controls.Add(Me.MReciprocalOfTempCoEffT)
        Me.MaterialG.Panel.Controls.Add(Me.Label43)
        Me.MaterialG.Panel.Controls.Add(Me.Label44)
        Me.MaterialG.Panel.Controls.Add(Me.Label108)
        Me.MaterialG.Panel.Controls.Add(Me.Label48)
        Me.MaterialG.Panel.Controls.Add(Me.Label42)
        Me.MaterialG.Panel.Controls.Add(Me.MSpecificWeightT)
        Me.MaterialG.Size = New System.Drawing.Size(400, 365)
        Me.MaterialG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.MaterialG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.MaterialG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.MaterialG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.MaterialG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.MaterialG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.MaterialG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.MaterialG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.MaterialG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaterialG.TabIndex = 635
        Me.MaterialG.Tag = ""
        Me.MaterialG.ValuesPrimary.Heading = "Grid Conductor Material"
        Me.MaterialG.ValuesPrimary.Image = Nothing
        Me.MaterialG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.ForeColor = System.Drawing.Color.Maroon
    End Sub

End Class
