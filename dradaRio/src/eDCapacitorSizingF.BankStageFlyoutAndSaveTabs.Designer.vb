Partial Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCapacitorSizingF))
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.eDBankStageFlyoutHG)
        Me.ResultsTabT.Controls.Add(Me.FinalSelectionG)
        Me.ResultsTabT.Controls.Add(Me.eDOutputG)
        Me.ResultsTabT.Controls.Add(Me.SelectionOnDeTunedFilterG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(379, 589)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'eDBankStageFlyoutHG
        '
        Me.eDBankStageFlyoutHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.eDBankStageFlyoutHG.HeaderVisibleSecondary = False
        Me.eDBankStageFlyoutHG.Location = New System.Drawing.Point(10, 560)
        Me.eDBankStageFlyoutHG.Name = "eDBankStageFlyoutHG"
        Me.eDBankStageFlyoutHG.Size = New System.Drawing.Size(360, 22)
        Me.eDBankStageFlyoutHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDBankStageFlyoutHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDBankStageFlyoutHG.TabIndex = 632
        Me.eDBankStageFlyoutHG.Tag = ""
        Me.eDBankStageFlyoutHG.ValuesPrimary.Heading = "Capacitor Bank Stage Calculation"
        Me.eDBankStageFlyoutHG.ValuesPrimary.Image = CType(resources.GetObject("eDBankStageFlyoutHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDBankStageFlyoutHG.ValuesSecondary.Heading = "Room Air Change Requirement"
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
        Me.SavedTabT.Size = New System.Drawing.Size(379, 589)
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
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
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
        Me.ProjectDetailsG.Size = New System.Drawing.Size(360, 570)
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
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = False
        Me.ProjectNameT.Location = New System.Drawing.Point(100, 10)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = True
        Me.ProjectNameT.ReadOnly = True
        Me.ProjectNameT.Size = New System.Drawing.Size(250, 23)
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
        Me.DesignByT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(100, 40)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = True
        Me.DesignByT.ReadOnly = True
        Me.DesignByT.Size = New System.Drawing.Size(250, 23)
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
        Me.RetrieveTabT.Size = New System.Drawing.Size(379, 589)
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
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.StoredCalculationG.HeaderVisibleSecondary = False
        Me.StoredCalculationG.Location = New System.Drawing.Point(10, 10)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(360, 570)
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
        'eDKP1
        '
        Me.eDKP1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.eDKP1.Controls.Add(Me.eDHarmonicsFlyPanel)
        Me.eDKP1.Controls.Add(Me.eDBankStageFlyPanel)
        Me.eDKP1.Flags = 65534
        Me.eDKP1.LastVisibleSet = True
        Me.eDKP1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.eDKP1.Name = "eDKP1"
        Me.eDKP1.Size = New System.Drawing.Size(379, 589)
        Me.eDKP1.Text = "1"
        Me.eDKP1.TextTitle = "1"
        Me.eDKP1.ToolTipTitle = "Page ToolTip"
        Me.eDKP1.UniqueName = "B751CC5857C04839DFA1B02BBE088D94"
        Me.eDKP1.Visible = False
        '
        'eDBankStageFlyPanel
        '
        Me.eDBankStageFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDBankStageFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDBankStageFlyPanel.IsSplitterFixed = True
        Me.eDBankStageFlyPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDBankStageFlyPanel.Name = "eDBankStageFlyPanel"
        Me.eDBankStageFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDBankStageFlyPanel.Panel1
        '
        Me.eDBankStageFlyPanel.Panel1.Controls.Add(Me.eDBankStageFlyPanelCloseB)
        Me.eDBankStageFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.eDBankStageFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDBankStageFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDBankStageFlyPanel.Panel2
        '
        Me.eDBankStageFlyPanel.Panel2.Controls.Add(Me.StageDetailsHG)
        Me.eDBankStageFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDBankStageFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDBankStageFlyPanel.Size = New System.Drawing.Size(440, 468)
        Me.eDBankStageFlyPanel.SplitterDistance = 25
        Me.eDBankStageFlyPanel.SplitterWidth = 0
        Me.eDBankStageFlyPanel.TabIndex = 634
        '
        'eDBankStageFlyPanelCloseB
        '
        Me.eDBankStageFlyPanelCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDBankStageFlyPanelCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDBankStageFlyPanelCloseB.Location = New System.Drawing.Point(415, 0)
        Me.eDBankStageFlyPanelCloseB.Name = "eDBankStageFlyPanelCloseB"
        Me.eDBankStageFlyPanelCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDBankStageFlyPanelCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDBankStageFlyPanelCloseB.TabIndex = 9
        Me.eDBankStageFlyPanelCloseB.Values.Image = CType(resources.GetObject("eDBankStageFlyPanelCloseB.Values.Image"), System.Drawing.Image)
        Me.eDBankStageFlyPanelCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDBankStageFlyPanelCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDBankStageFlyPanelCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDBankStageFlyPanelCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDBankStageFlyPanelCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDBankStageFlyPanelCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDBankStageFlyPanelCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDBankStageFlyPanelCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDBankStageFlyPanelCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDBankStageFlyPanelCloseB.Values.Text = ""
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
        'StageDetailsHG
        '
        Me.StageDetailsHG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddDataBS, Me.InsertDataBS, Me.ChangeBS, Me.DeleteBS})
        Me.StageDetailsHG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StageDetailsHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.StageDetailsHG.HeaderVisibleSecondary = False
        Me.StageDetailsHG.Location = New System.Drawing.Point(0, 0)
        Me.StageDetailsHG.Name = "StageDetailsHG"
        '
        'StageDetailsHG.Panel
        '
        Me.StageDetailsHG.Panel.Controls.Add(Me.TotalBankStagesTT)
        Me.StageDetailsHG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.StageDetailsHG.Panel.Controls.Add(Me.BankQuantityTT)
        Me.StageDetailsHG.Panel.Controls.Add(Me.OverallBankPReducedTT)
        Me.StageDetailsHG.Panel.Controls.Add(Me.BankRatedVTT)
        Me.StageDetailsHG.Panel.Controls.Add(Me.BankRatingRVTT)
        Me.StageDetailsHG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.StageDetailsHG.Panel.Controls.Add(Me.TotalBankRatingOVTT)
        Me.StageDetailsHG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.StageDetailsHG.Panel.Controls.Add(Me.BankkVARGTTT)
        Me.StageDetailsHG.Panel.Controls.Add(Me.TotalBankRatingRVTT)
        Me.StageDetailsHG.Panel.Controls.Add(Me.KryptonLabel6)
        Me.StageDetailsHG.Panel.Controls.Add(Me.KryptonLabel2)
        Me.StageDetailsHG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.StageDetailsHG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.StageDetailsHG.Size = New System.Drawing.Size(440, 443)
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.StageDetailsHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StageDetailsHG.TabIndex = 565
        Me.StageDetailsHG.Tag = ""
        Me.StageDetailsHG.ValuesPrimary.Heading = "Stage Details"
        Me.StageDetailsHG.ValuesPrimary.Image = Nothing
        Me.StageDetailsHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'AddDataBS
        '
        Me.AddDataBS.Image = CType(resources.GetObject("AddDataBS.Image"), System.Drawing.Image)
        Me.AddDataBS.Text = "Add"
        Me.AddDataBS.UniqueName = "02FEB238965E4AFBD1AA0C7659AFA162"
        '
        'InsertDataBS
        '
        Me.InsertDataBS.Image = CType(resources.GetObject("InsertDataBS.Image"), System.Drawing.Image)
        Me.InsertDataBS.Text = "Insert"
        Me.InsertDataBS.UniqueName = "B348E389F2D84F07B5A0D2DD5DA5D588"
        '
        'ChangeBS
        '
        Me.ChangeBS.Image = CType(resources.GetObject("ChangeBS.Image"), System.Drawing.Image)
        Me.ChangeBS.Text = "Change"
        Me.ChangeBS.UniqueName = "3DCB6F0EB3C74A7ACD8B632F75C4FF72"
        '
        'DeleteBS
        '
        Me.DeleteBS.Image = CType(resources.GetObject("DeleteBS.Image"), System.Drawing.Image)
        Me.DeleteBS.Text = "Delete"
        Me.DeleteBS.UniqueName = "DA2C9AC1B12344A5E6BCB231AB84EA19"
        '
        'TotalBankStagesTT
        '
        Me.TotalBankStagesTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalBankStagesTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalBankStagesTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalBankStagesTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TotalBankStagesTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalBankStagesTT.DisplayFormat = "#######0.##"
        Me.TotalBankStagesTT.Enabled = False
        Me.TotalBankStagesTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBankStagesTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalBankStagesTT.Increment = 1.0R
        Me.TotalBankStagesTT.Location = New System.Drawing.Point(340, 380)
        Me.TotalBankStagesTT.MaxValue = 100000.0R
        Me.TotalBankStagesTT.MinValue = 0.0R
        Me.TotalBankStagesTT.Name = "TotalBankStagesTT"
        Me.TotalBankStagesTT.Size = New System.Drawing.Size(87, 22)
        Me.TotalBankStagesTT.TabIndex = 431
        Me.TotalBankStagesTT.Value = 100.0R
        Me.TotalBankStagesTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalBankStagesTT.WatermarkText = "Total Bank Rating At Op. Voltage"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 380)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(109, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 430
        Me.KryptonLabel8.Values.Text = "Total Bank Stages"
        '
        'OverallBankPReducedTT
        '
        Me.OverallBankPReducedTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OverallBankPReducedTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallBankPReducedTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallBankPReducedTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OverallBankPReducedTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallBankPReducedTT.DisplayFormat = "#######0.##"
        Me.OverallBankPReducedTT.Enabled = False
        Me.OverallBankPReducedTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverallBankPReducedTT.ForeColor = System.Drawing.Color.Blue
        Me.OverallBankPReducedTT.Increment = 1.0R
        Me.OverallBankPReducedTT.Location = New System.Drawing.Point(340, 350)
        Me.OverallBankPReducedTT.MaxValue = 100000.0R
        Me.OverallBankPReducedTT.MinValue = 0.0R
        Me.OverallBankPReducedTT.Name = "OverallBankPReducedTT"
        Me.OverallBankPReducedTT.Size = New System.Drawing.Size(87, 22)
        Me.OverallBankPReducedTT.TabIndex = 429
        Me.OverallBankPReducedTT.Value = 100.0R
        Me.OverallBankPReducedTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OverallBankPReducedTT.WatermarkText = "Total Bank Rating At Op. Voltage"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 350)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(166, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 428
        Me.KryptonLabel7.Values.Text = "Overall  Bank Reduction (%)"
        '
        'TotalBankRatingOVTT
        '
        Me.TotalBankRatingOVTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalBankRatingOVTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalBankRatingOVTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalBankRatingOVTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TotalBankRatingOVTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalBankRatingOVTT.DisplayFormat = "#######0.##"
        Me.TotalBankRatingOVTT.Enabled = False
        Me.TotalBankRatingOVTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBankRatingOVTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalBankRatingOVTT.Increment = 1.0R
        Me.TotalBankRatingOVTT.Location = New System.Drawing.Point(340, 320)
        Me.TotalBankRatingOVTT.MaxValue = 100000.0R
        Me.TotalBankRatingOVTT.MinValue = 0.0R
        Me.TotalBankRatingOVTT.Name = "TotalBankRatingOVTT"
        Me.TotalBankRatingOVTT.Size = New System.Drawing.Size(87, 22)
        Me.TotalBankRatingOVTT.TabIndex = 425
        Me.TotalBankRatingOVTT.Value = 100.0R
        Me.TotalBankRatingOVTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalBankRatingOVTT.WatermarkText = "Total Bank Rating At Op. Voltage"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel5.Location = New System.Drawing.Point(10, 290)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(245, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 422
        Me.KryptonLabel5.Values.Text = "Total Bank Rating At Rated Voltage (kVAR)"
        '
        'BankkVARGTTT
        '
        Me.BankkVARGTTT.AllowUserToAddRows = False
        Me.BankkVARGTTT.AllowUserToResizeColumns = False
        Me.BankkVARGTTT.AllowUserToResizeRows = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BankkVARGTTT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.BankkVARGTTT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BankkVARGTTT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BankRatingRVGT, Me.BankRatedVGT, Me.BankQuantityGT, Me.BankRatingOVGT, Me.BankPReducedGT})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BankkVARGTTT.DefaultCellStyle = DataGridViewCellStyle1
        Me.BankkVARGTTT.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.BankkVARGTTT.EnableHeadersVisualStyles = False
        Me.BankkVARGTTT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.BankkVARGTTT.Location = New System.Drawing.Point(10, 100)
        Me.BankkVARGTTT.MultiSelect = False
        Me.BankkVARGTTT.Name = "BankkVARGTTT"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BankkVARGTTT.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.BankkVARGTTT.RowHeadersWidth = 20
        Me.BankkVARGTTT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BankkVARGTTT.Size = New System.Drawing.Size(420, 180)
        Me.BankkVARGTTT.TabIndex = 0
        '
        'BankRatingRVGT
        '
        Me.BankRatingRVGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.BankRatingRVGT.HeaderText = "Bank Rating At Rated Voltage (kVAR)"
        Me.BankRatingRVGT.MinimumWidth = 80
        Me.BankRatingRVGT.Name = "BankRatingRVGT"
        Me.BankRatingRVGT.ReadOnly = True
        Me.BankRatingRVGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.BankRatingRVGT.ToolTipText = "Capacitor Bank Rating in kVAR"
        Me.BankRatingRVGT.Width = 80
        '
        'BankRatedVGT
        '
        Me.BankRatedVGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.BankRatedVGT.HeaderText = "Bank Rated Voltage (Volts)"
        Me.BankRatedVGT.MinimumWidth = 80
        Me.BankRatedVGT.Name = "BankRatedVGT"
        Me.BankRatedVGT.ReadOnly = True
        Me.BankRatedVGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.BankRatedVGT.ToolTipText = "Capacitor Bank Voltage (Volts)"
        Me.BankRatedVGT.Width = 80
        '
        'BankQuantityGT
        '
        Me.BankQuantityGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.Format = "##"
        Me.BankQuantityGT.DefaultCellStyle = DataGridViewCellStyle11
        Me.BankQuantityGT.HeaderText = "Quantity"
        Me.BankQuantityGT.MinimumWidth = 50
        Me.BankQuantityGT.Name = "BankQuantityGT"
        Me.BankQuantityGT.ReadOnly = True
        Me.BankQuantityGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.BankQuantityGT.ToolTipText = "Capacitor Bank Quanity"
        Me.BankQuantityGT.Width = 50
        '
        'BankRatingOVGT
        '
        Me.BankRatingOVGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Format = "######0.##"
        Me.BankRatingOVGT.DefaultCellStyle = DataGridViewCellStyle2
        Me.BankRatingOVGT.HeaderText = "Bank Rating At Operating Voltage (kVAR)"
        Me.BankRatingOVGT.MinimumWidth = 100
        Me.BankRatingOVGT.Name = "BankRatingOVGT"
        Me.BankRatingOVGT.ReadOnly = True
        Me.BankRatingOVGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.BankRatingOVGT.ToolTipText = "Bank Rating At Operating Voltage (kVAR)"
        '
        'BankPReducedGT
        '
        Me.BankPReducedGT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.BankPReducedGT.HeaderText = "Reduction (%)"
        Me.BankPReducedGT.MinimumWidth = 60
        Me.BankPReducedGT.Name = "BankPReducedGT"
        Me.BankPReducedGT.Width = 60
        '
        'TotalBankRatingRVTT
        '
        Me.TotalBankRatingRVTT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.TotalBankRatingRVTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalBankRatingRVTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TotalBankRatingRVTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalBankRatingRVTT.DisplayFormat = "#######0.##"
        Me.TotalBankRatingRVTT.Enabled = False
        Me.TotalBankRatingRVTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBankRatingRVTT.ForeColor = System.Drawing.Color.Blue
        Me.TotalBankRatingRVTT.Increment = 1.0R
        Me.TotalBankRatingRVTT.Location = New System.Drawing.Point(340, 290)
        Me.TotalBankRatingRVTT.MaxValue = 100000.0R
        Me.TotalBankRatingRVTT.MinValue = 0.0R
        Me.TotalBankRatingRVTT.Name = "TotalBankRatingRVTT"
        Me.TotalBankRatingRVTT.Size = New System.Drawing.Size(87, 22)
        Me.TotalBankRatingRVTT.TabIndex = 424
        Me.TotalBankRatingRVTT.Value = 100.0R
        Me.TotalBankRatingRVTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalBankRatingRVTT.WatermarkText = "Total Bank Rating At Rated Voltage"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 320)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(233, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 423
        Me.KryptonLabel6.Values.Text = "Total Bank Rating At Op. Voltage (kVAR)"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel2.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(208, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 417
        Me.KryptonLabel2.Values.Text = "Capacitor Bank Stage Rating (kVAR)"
    End Sub

End Class
