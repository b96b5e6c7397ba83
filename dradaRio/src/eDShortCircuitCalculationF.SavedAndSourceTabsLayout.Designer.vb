Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Partial Class eDShortCircuitCalculationF
    Inherits KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

#Region "InitializeComponent"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim ComponentResourceManager As ComponentResourceManager = New ComponentResourceManager(GetType(eDShortCircuitCalculationF))
        Me.SavedTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SavedTabT.ToolTipTitle = "dradaRio"
        Me.SavedTabT.UniqueName = "B103013C9A254C3265AC9368FF4D4627"
        Me.ProjectDetailsG.AllowButtonSpecToolTips = true
        Me.ProjectDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.SaveB})
        Me.ProjectDetailsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.ProjectDetailsG.HeaderVisibleSecondary = false
        Me.ProjectDetailsG.Location = New System.Drawing.Point(12, 11)
        Me.ProjectDetailsG.Name = "ProjectDetailsG"
        '
        'ProjectDetailsG.Panel
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.NetworkIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(795, 500)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
            Or PaletteDrawBorders.Left) _
            Or PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.ProjectDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.ProjectDetailsG.TabIndex = 614
        Me.ProjectDetailsG.Tag = ""
        Me.ProjectDetailsG.ValuesPrimary.Heading = "Project Details"
        Me.ProjectDetailsG.ValuesPrimary.Image = Nothing
        Me.ProjectDetailsG.ValuesSecondary.Heading = ""
        '
        'SaveB
        '
        Me.SaveB.Image = CType(ComponentResourceManager.GetObject("SaveB.Image"),System.Drawing.Image)
        Me.SaveB.ToolTipBody = "Save Project"
        Me.SaveB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.SaveB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SaveB.ToolTipTitle = "dradaRio"
        Me.SaveB.UniqueName = "93E3B6E887C34CC352A2BD58BB1E09EF"
        '
        'eDKLProjectName
        '
        Me.eDKLProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLProjectName.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLProjectName.Location = New System.Drawing.Point(12, 11)
        Me.eDKLProjectName.Name = "eDKLProjectName"
        Me.eDKLProjectName.Size = New System.Drawing.Size(84, 18)
        Me.eDKLProjectName.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLProjectName.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLProjectName.TabIndex = 424
        Me.eDKLProjectName.Values.Text = "Project Name "
        '
        'ProjectNameT
        '
        Me.ProjectNameT.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectNameT.Border.Class = "TextBoxBorder"
        Me.ProjectNameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProjectNameT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.ProjectNameT.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.ProjectNameT.ForeColor = System.Drawing.Color.Blue
        Me.ProjectNameT.HideSelection = false
        Me.ProjectNameT.Location = New System.Drawing.Point(117, 11)
        Me.ProjectNameT.Name = "ProjectNameT"
        Me.ProjectNameT.PreventEnterBeep = true
        Me.ProjectNameT.ReadOnly = true
        Me.ProjectNameT.Size = New System.Drawing.Size(670, 22)
        Me.ProjectNameT.TabIndex = 425
        Me.ProjectNameT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProjectNameT.WatermarkText = "Project Name"
        '
        'eDKLDesignedID
        '
        Me.eDKLDesignedID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLDesignedID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.Location = New System.Drawing.Point(12, 75)
        Me.eDKLDesignedID.Name = "eDKLDesignedID"
        Me.eDKLDesignedID.Size = New System.Drawing.Size(64, 18)
        Me.eDKLDesignedID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLDesignedID.TabIndex = 428
        Me.eDKLDesignedID.Values.Text = "Design ID"
        '
        'DesignByT
        '
        Me.DesignByT.BackColor = System.Drawing.SystemColors.Control
        Me.DesignByT.Border.Class = "TextBoxBorder"
        Me.DesignByT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignByT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.DesignByT.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.DesignByT.ForeColor = System.Drawing.Color.Blue
        Me.DesignByT.Location = New System.Drawing.Point(117, 43)
        Me.DesignByT.Name = "DesignByT"
        Me.DesignByT.PreventEnterBeep = true
        Me.DesignByT.ReadOnly = true
        Me.DesignByT.Size = New System.Drawing.Size(670, 22)
        Me.DesignByT.TabIndex = 435
        Me.DesignByT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignByT.WatermarkText = "Design By"
        '
        'eDKLDesignedBy
        '
        Me.eDKLDesignedBy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLDesignedBy.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.Location = New System.Drawing.Point(12, 43)
        Me.eDKLDesignedBy.Name = "eDKLDesignedBy"
        Me.eDKLDesignedBy.Size = New System.Drawing.Size(65, 18)
        Me.eDKLDesignedBy.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLDesignedBy.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLDesignedBy.TabIndex = 434
        Me.eDKLDesignedBy.Values.Text = "Design By"
        '
        'eDKLRevisionDate
        '
        Me.eDKLRevisionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLRevisionDate.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.Location = New System.Drawing.Point(12, 140)
        Me.eDKLRevisionDate.Name = "eDKLRevisionDate"
        Me.eDKLRevisionDate.Size = New System.Drawing.Size(85, 18)
        Me.eDKLRevisionDate.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionDate.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLRevisionDate.TabIndex = 432
        Me.eDKLRevisionDate.Values.Text = "Revision Date"
        '
        'eDKLRemarks
        '
        Me.eDKLRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLRemarks.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRemarks.Location = New System.Drawing.Point(12, 205)
        Me.eDKLRemarks.Name = "eDKLRemarks"
        Me.eDKLRemarks.Size = New System.Drawing.Size(58, 18)
        Me.eDKLRemarks.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRemarks.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLRemarks.TabIndex = 426
        Me.eDKLRemarks.Values.Text = "Remarks"
        '
        'eDKLRevisionNo
        '
        Me.eDKLRevisionNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLRevisionNo.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.Location = New System.Drawing.Point(12, 172)
        Me.eDKLRevisionNo.Name = "eDKLRevisionNo"
        Me.eDKLRevisionNo.Size = New System.Drawing.Size(74, 18)
        Me.eDKLRevisionNo.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLRevisionNo.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLRevisionNo.TabIndex = 430
        Me.eDKLRevisionNo.Values.Text = "Revision No"
        '
        'eDKLEquipmentID
        '
        Me.eDKLEquipmentID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLEquipmentID.ForeColor = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.Location = New System.Drawing.Point(12, 108)
        Me.eDKLEquipmentID.Name = "eDKLEquipmentID"
        Me.eDKLEquipmentID.Size = New System.Drawing.Size(73, 18)
        Me.eDKLEquipmentID.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKLEquipmentID.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKLEquipmentID.TabIndex = 436
        Me.eDKLEquipmentID.Values.Text = "Network ID"
        '
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.ImageSmall = CType(ComponentResourceManager.GetObject("RetrieveTabT.ImageSmall"),System.Drawing.Image)
        Me.RetrieveTabT.LastVisibleSet = true
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(819, 519)
        Me.RetrieveTabT.Text = ""
        Me.RetrieveTabT.TextTitle = ""
        Me.RetrieveTabT.ToolTipBody = "Project Data Retrieve"
        Me.RetrieveTabT.ToolTipImage = CType(ComponentResourceManager.GetObject("RetrieveTabT.ToolTipImage"),System.Drawing.Image)
        Me.RetrieveTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.RetrieveTabT.ToolTipTitle = "dradaRio"
        Me.RetrieveTabT.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'StoredCalculationG
        '
        Me.StoredCalculationG.AllowButtonSpecToolTips = true
        Me.StoredCalculationG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.OpenB, Me.ReportB, Me.DeleteB, Me.CreateCopyB})
        Me.StoredCalculationG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.StoredCalculationG.HeaderVisibleSecondary = false
        Me.StoredCalculationG.Location = New System.Drawing.Point(12, 11)
        Me.StoredCalculationG.Name = "StoredCalculationG"
        '
        'StoredCalculationG.Panel
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(795, 500)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
            Or PaletteDrawBorders.Left) _
            Or PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.StoredCalculationG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.StoredCalculationG.TabIndex = 575
        Me.StoredCalculationG.Tag = ""
        Me.StoredCalculationG.ValuesPrimary.Heading = "Stored Calculation"
        Me.StoredCalculationG.ValuesPrimary.Image = Nothing
        Me.StoredCalculationG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'OpenB
        '
        Me.OpenB.Image = CType(ComponentResourceManager.GetObject("OpenB.Image"),System.Drawing.Image)
        Me.OpenB.ToolTipBody = "Open Project/Calculation"
        Me.OpenB.ToolTipImage = CType(ComponentResourceManager.GetObject("OpenB.ToolTipImage"),System.Drawing.Image)
        Me.OpenB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.OpenB.ToolTipTitle = "dradaRio"
        Me.OpenB.UniqueName = "F607C4F158D04E3953AC588547C2969D"
        '
        'ReportB
        '
        Me.ReportB.Image = CType(ComponentResourceManager.GetObject("ReportB.Image"),System.Drawing.Image)
        Me.ReportB.ToolTipBody = "Create Report"
        Me.ReportB.ToolTipImage = CType(ComponentResourceManager.GetObject("ReportB.ToolTipImage"),System.Drawing.Image)
        Me.ReportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportB.ToolTipTitle = "dradaRio"
        Me.ReportB.UniqueName = "9995A3B42BA448AACCBBB2CCB6740A1B"
        '
        'DeleteB
        '
        Me.DeleteB.Image = CType(ComponentResourceManager.GetObject("DeleteB.Image"),System.Drawing.Image)
        Me.DeleteB.ToolTipBody = "Delete Project/Calculation"
        Me.DeleteB.ToolTipImage = CType(ComponentResourceManager.GetObject("DeleteB.ToolTipImage"),System.Drawing.Image)
        Me.DeleteB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteB.ToolTipTitle = "dradaRio"
        Me.DeleteB.UniqueName = "05403E4FA2C34DFE45AB43CE40695CAF"
        '
        'CreateCopyB
        '
        Me.CreateCopyB.Image = CType(ComponentResourceManager.GetObject("CreateCopyB.Image"),System.Drawing.Image)
        Me.CreateCopyB.ToolTipBody = "Create Duplicate Project/Calculation"
        Me.CreateCopyB.ToolTipImage = CType(ComponentResourceManager.GetObject("CreateCopyB.ToolTipImage"),System.Drawing.Image)
        Me.CreateCopyB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CreateCopyB.ToolTipTitle = "dradaRio"
        Me.CreateCopyB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        '
        'SourceTabT
        '
        Me.SourceTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SourceTabT.Controls.Add(Me.eDPECNBurialFlyPanel)
        Me.SourceTabT.Flags = 65534
        Me.SourceTabT.ImageSmall = CType(ComponentResourceManager.GetObject("SourceTabT.ImageSmall"),System.Drawing.Image)
        Me.SourceTabT.LastVisibleSet = true
        Me.SourceTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.SourceTabT.Name = "SourceTabT"
        Me.SourceTabT.Size = New System.Drawing.Size(819, 519)
        Me.SourceTabT.Text = ""
        Me.SourceTabT.TextTitle = ""
        Me.SourceTabT.ToolTipTitle = "Page ToolTip"
        Me.SourceTabT.UniqueName = "68B7B2A0DE06486797B4F925BF9B2C2C"
        '
        'eDPECNBurialFlyPanel
        '
        Me.eDPECNBurialFlyPanel.Controls.Add(Me.SourceDG)
        Me.eDPECNBurialFlyPanel.Controls.Add(Me.SourceSCG)
        Me.eDPECNBurialFlyPanel.Location = New System.Drawing.Point(12, 11)
        Me.eDPECNBurialFlyPanel.Name = "eDPECNBurialFlyPanel"
        Me.eDPECNBurialFlyPanel.Size = New System.Drawing.Size(795, 500)
        Me.eDPECNBurialFlyPanel.TabIndex = 632
        '
        'SourceSCG
        '
        Me.SourceSCG.AllowButtonSpecToolTips = true
        Me.SourceSCG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.AddSourceB, Me.InsertSourceB, Me.ChangeSourceB, Me.DeleteSourceB, Me.CalculateSourceB, Me.ReportSourceB, Me.SelectSourceB})
        Me.SourceSCG.Dock = System.Windows.Forms.DockStyle.Top
        Me.SourceSCG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.SourceSCG.HeaderVisibleSecondary = false
        Me.SourceSCG.Location = New System.Drawing.Point(0, 0)
        Me.SourceSCG.Name = "SourceSCG"
        '
        'SourceSCG.Panel
        '
        Me.SourceSCG.Panel.Controls.Add(Me.TotalSourceSCkATT)
        Me.SourceSCG.Panel.Controls.Add(Me.KryptonLabel14)
        Me.SourceSCG.Panel.Controls.Add(Me.TotalSourceSCMVATT)
        Me.SourceSCG.Panel.Controls.Add(Me.KryptonLabel10)
        Me.SourceSCG.Panel.Controls.Add(Me.KryptonLabel7)
        Me.SourceSCG.Panel.Controls.Add(Me.SubTrReactanceTT)
        Me.SourceSCG.Panel.Controls.Add(Me.RatingTT)
        Me.SourceSCG.Panel.Controls.Add(Me.SeriesReactorTT)
        Me.SourceSCG.Panel.Controls.Add(Me.SCLevelTT)
        Me.SourceSCG.Panel.Controls.Add(Me.OpVoltageTT)
        Me.SourceSCG.Panel.Controls.Add(Me.KryptonLabel8)
        Me.SourceSCG.Panel.Controls.Add(Me.SourceTypeTT)
        Me.SourceSCG.Panel.Controls.Add(Me.SourceNameTT)
        Me.SourceSCG.Panel.Controls.Add(Me.KryptonLabel12)
        Me.SourceSCG.Panel.Controls.Add(Me.Label37)
        Me.SourceSCG.Panel.Controls.Add(Me.KryptonLabel11)
        Me.SourceSCG.Panel.Controls.Add(Me.NoOfSourceTT)
        Me.SourceSCG.Panel.Controls.Add(Me.Label36)
        Me.SourceSCG.Panel.Controls.Add(Me.Label30)
        Me.SourceSCG.Panel.Controls.Add(Me.Label74)
        Me.SourceSCG.Panel.Controls.Add(Me.Label25)
        Me.SourceSCG.Panel.Controls.Add(Me.Label31)
        Me.SourceSCG.Panel.Controls.Add(Me.Label33)
        Me.SourceSCG.Panel.Controls.Add(Me.Label35)
        Me.SourceSCG.Panel.Controls.Add(Me.Label34)
        Me.SourceSCG.Size = New System.Drawing.Size(795, 183)
        Me.SourceSCG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) _
            Or PaletteDrawBorders.Left) _
            Or PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SourceSCG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SourceSCG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SourceSCG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SourceSCG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SourceSCG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.SourceSCG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SourceSCG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SourceSCG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.SourceSCG.TabIndex = 571
        Me.SourceSCG.Tag = ""
        Me.SourceSCG.ValuesPrimary.Heading = "Source Short Circuit Calculations"
        Me.SourceSCG.ValuesPrimary.Image = Nothing
        Me.SourceSCG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'AddSourceB
        '
        Me.AddSourceB.Image = CType(ComponentResourceManager.GetObject("AddSourceB.Image"),System.Drawing.Image)
        Me.AddSourceB.Text = "Add"
        Me.AddSourceB.ToolTipBody = "Add Source In Calculation"
        Me.AddSourceB.ToolTipImage = CType(ComponentResourceManager.GetObject("AddSourceB.ToolTipImage"),System.Drawing.Image)
        Me.AddSourceB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.AddSourceB.ToolTipTitle = "dradaRio"
        Me.AddSourceB.UniqueName = "307433495E9C4A0918AB836CBD3BC6F9"
        '
        'InsertSourceB
        '
        Me.InsertSourceB.Image = CType(ComponentResourceManager.GetObject("InsertSourceB.Image"),System.Drawing.Image)
        Me.InsertSourceB.Text = "Insert"
        Me.InsertSourceB.ToolTipBody = "Insert Source In Calculation"
        Me.InsertSourceB.ToolTipImage = CType(ComponentResourceManager.GetObject("InsertSourceB.ToolTipImage"),System.Drawing.Image)
        Me.InsertSourceB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InsertSourceB.ToolTipTitle = "dradaRio"
        Me.InsertSourceB.UniqueName = "E7F09E7602A44DEF66B8EC800234B685"
        '
        'ChangeSourceB
        '
        Me.ChangeSourceB.Image = CType(ComponentResourceManager.GetObject("ChangeSourceB.Image"),System.Drawing.Image)
        Me.ChangeSourceB.Text = "Change"
        Me.ChangeSourceB.ToolTipBody = "Change Source In Calculation"
        Me.ChangeSourceB.ToolTipImage = CType(ComponentResourceManager.GetObject("ChangeSourceB.ToolTipImage"),System.Drawing.Image)
        Me.ChangeSourceB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ChangeSourceB.ToolTipTitle = "dradaRio"
        Me.ChangeSourceB.UniqueName = "CDA947B5CE5E4B3232BC32CB14730733"
        '
        'DeleteSourceB
        '
        Me.DeleteSourceB.Image = CType(ComponentResourceManager.GetObject("DeleteSourceB.Image"),System.Drawing.Image)
        Me.DeleteSourceB.Text = "Delete"
        Me.DeleteSourceB.ToolTipBody = "Delete Source From Calculation"
        Me.DeleteSourceB.ToolTipImage = CType(ComponentResourceManager.GetObject("DeleteSourceB.ToolTipImage"),System.Drawing.Image)
        Me.DeleteSourceB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.DeleteSourceB.ToolTipTitle = "dradaRio"
        Me.DeleteSourceB.UniqueName = "C48869EC20664501BF9207CC296A0CBF"
        '
        'CalculateSourceB
        '
        Me.CalculateSourceB.Image = CType(ComponentResourceManager.GetObject("CalculateSourceB.Image"),System.Drawing.Image)
        Me.CalculateSourceB.Text = "Calculate"
        Me.CalculateSourceB.ToolTipBody = "Calculate Total SC Level (All Sources)"
        Me.CalculateSourceB.ToolTipImage = CType(ComponentResourceManager.GetObject("CalculateSourceB.ToolTipImage"),System.Drawing.Image)
        Me.CalculateSourceB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.CalculateSourceB.ToolTipTitle = "dradaRio"
        Me.CalculateSourceB.UniqueName = "04CCFEF7D9174F7B2099064991EF187D"
        '
        'ReportSourceB
        '
        Me.ReportSourceB.Image = CType(ComponentResourceManager.GetObject("ReportSourceB.Image"),System.Drawing.Image)
        Me.ReportSourceB.Text = "Report"
        Me.ReportSourceB.ToolTipBody = "Create Report"
        Me.ReportSourceB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ReportSourceB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ReportSourceB.ToolTipTitle = "dradaRio"
        Me.ReportSourceB.UniqueName = "AF334E02EA2C4D4CEE81C2C98171D4EC"
        '
        'SelectSourceB
        '
        Me.SelectSourceB.Image = CType(ComponentResourceManager.GetObject("SelectSourceB.Image"),System.Drawing.Image)
        Me.SelectSourceB.Text = "Select"
        Me.SelectSourceB.ToolTipBody = "Select SC Level For Distribution Calculation"
        Me.SelectSourceB.ToolTipImage = CType(ComponentResourceManager.GetObject("SelectSourceB.ToolTipImage"),System.Drawing.Image)
        Me.SelectSourceB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.SelectSourceB.ToolTipTitle = "dradaRio"
        Me.SelectSourceB.UniqueName = "A2E264BFC85C44DCA4BDA16F81169166"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel14.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel14.Location = New System.Drawing.Point(437, 118)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(54, 18)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel14.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel14.TabIndex = 639
        Me.KryptonLabel14.Values.Text = "S. C. kA"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel10.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel10.Location = New System.Drawing.Point(203, 118)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(64, 18)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel10.TabIndex = 636
        Me.KryptonLabel10.Values.Text = "S. C. MVA"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel7.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel7.Location = New System.Drawing.Point(760, 43)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(23, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel7.TabIndex = 635
        Me.KryptonLabel7.Values.Text = "%"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel8.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel8.Location = New System.Drawing.Point(210, 43)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel8.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel8.TabIndex = 470
        Me.KryptonLabel8.Values.Text = "MVA"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel12.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel12.Location = New System.Drawing.Point(210, 75)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(35, 18)
        Me.KryptonLabel12.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel12.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel12.TabIndex = 467
        Me.KryptonLabel12.Values.Text = "MVA"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(484, 75)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(23, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label37.TabIndex = 401
        Me.Label37.Values.Text = "%"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel11.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel11.Location = New System.Drawing.Point(760, 11)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(24, 18)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.KryptonLabel11.TabIndex = 466
        Me.KryptonLabel11.Values.Text = "kV"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(538, 75)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(98, 33)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label36.TabIndex = 399
        Me.Label36.Values.Text = "No Of Source In " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parallel"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(12, 11)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label30.TabIndex = 387
        Me.Label30.Values.Text = "Source Name"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Maroon
        Me.Label74.Location = New System.Drawing.Point(538, 43)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(89, 18)
        Me.Label74.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label74.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label74.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label74.TabIndex = 464
        Me.Label74.Values.Text = "Series Reactor"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(296, 11)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 18)
        Me.Label25.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label25.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label25.TabIndex = 385
        Me.Label25.Values.Text = "Source Type"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(538, 11)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(109, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label31.TabIndex = 389
        Me.Label31.Values.Text = "Operating Voltage"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(12, 75)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label33.TabIndex = 393
        Me.Label33.Values.Text = "Rating"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(296, 75)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(86, 33)
        Me.Label35.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label35.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label35.TabIndex = 397
        Me.Label35.Values.Text = "Sub Transient" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reactance"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(12, 43)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(68, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Label34.TabIndex = 395
        Me.Label34.Values.Text = "S. C. Level"
        '
        'OneTabT
        '
        Me.OneTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.OneTabT.Controls.Add(Me.eDKPAddChange)
        Me.OneTabT.Flags = 65534
        Me.OneTabT.LastVisibleSet = true
        Me.OneTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.OneTabT.Name = "OneTabT"
        Me.OneTabT.Size = New System.Drawing.Size(819, 519)
        Me.OneTabT.Text = "1"
        Me.OneTabT.ToolTipTitle = "Page ToolTip"
        Me.OneTabT.UniqueName = "88D9DA0982BD4456C2BAA12DCBE6F29C"
        Me.OneTabT.Visible = false
        '
        'eDKPAddChange
        '
        Me.eDKPAddChange.BackColor = System.Drawing.SystemColors.ActiveCaption
        '
        '
        '
        Me.eDKPAddChange.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.eDKPAddChange.ControlBox.MenuBox.Name = ""
        Me.eDKPAddChange.ControlBox.Name = ""
        Me.eDKPAddChange.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.eDKPAddChange.ControlBox.MenuBox, Me.eDKPAddChange.ControlBox.CloseBox})
        Me.eDKPAddChange.ControlBox.Visible = false
        Me.eDKPAddChange.Controls.Add(Me.eDPanelHoldData)
        Me.eDKPAddChange.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKPAddChange.Location = New System.Drawing.Point(20, 10)
        Me.eDKPAddChange.Name = "eDKPAddChange"
        Me.eDKPAddChange.ReorderTabsEnabled = true
        Me.eDKPAddChange.SelectedTabFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.eDKPAddChange.SelectedTabIndex = 1
        Me.eDKPAddChange.Size = New System.Drawing.Size(670, 420)
        Me.eDKPAddChange.TabFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.eDKPAddChange.TabIndex = 471
        Me.eDKPAddChange.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.eDSelectDataTab, Me.eDCalculateCustomDataB, Me.eDSelectCalculateLibraryDataB, Me.eDAddChangeDataB, Me.eDChangeDataBIcon, Me.eDAddDataBIcon})
        Me.eDKPAddChange.Text = "SuperTabControl1"
        '
        'eDPanelHoldData
        '
        Me.eDPanelHoldData.Controls.Add(Me.eDPanelHoldLibrary)
        Me.eDPanelHoldData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPanelHoldData.Location = New System.Drawing.Point(0, 42)
        Me.eDPanelHoldData.Name = "eDPanelHoldData"
        Me.eDPanelHoldData.Size = New System.Drawing.Size(670, 378)
        Me.eDPanelHoldData.TabIndex = 1
        Me.eDPanelHoldData.TabItem = Me.eDSelectDataTab
        '
        'eDPanelHoldLibrary
        '
        Me.eDPanelHoldLibrary.CanvasColor = System.Drawing.SystemColors.Control
        Me.eDPanelHoldLibrary.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.eDPanelHoldLibrary.Controls.Add(Me.eDDataGridT)
        Me.eDPanelHoldLibrary.Controls.Add(Me.PC)
        Me.eDPanelHoldLibrary.Controls.Add(Me.PTR)
        Me.eDPanelHoldLibrary.DisabledBackColor = System.Drawing.Color.Empty
        Me.eDPanelHoldLibrary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPanelHoldLibrary.Location = New System.Drawing.Point(0, 0)
        Me.eDPanelHoldLibrary.Name = "eDPanelHoldLibrary"
        Me.eDPanelHoldLibrary.Size = New System.Drawing.Size(670, 378)
        '
        '
        '
        Me.eDPanelHoldLibrary.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.eDPanelHoldLibrary.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.eDPanelHoldLibrary.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.eDPanelHoldLibrary.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.eDPanelHoldLibrary.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.eDPanelHoldLibrary.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.eDPanelHoldLibrary.Style.GradientAngle = 90
        Me.eDPanelHoldLibrary.TabIndex = 455
        '
        'eDDataGridT
        '
        Me.eDDataGridT.AllowUserToAddRows = false
        Me.eDDataGridT.AllowUserToDeleteRows = false
        Me.eDDataGridT.AllowUserToResizeColumns = false
        Me.eDDataGridT.AllowUserToResizeRows = false
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
    End Sub
#End Region

End Class
