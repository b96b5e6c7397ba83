Partial Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDBatterySizingSubstationF))
        '
        'eDNewLoadUpdateB
        '
        Me.eDNewLoadUpdateB.ToolTipBody = "Change Load"
        Me.eDNewLoadUpdateB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDNewLoadUpdateB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDNewLoadUpdateB.ToolTipTitle = "dradaRio"
        Me.eDNewLoadUpdateB.UniqueName = "26337724C11B46B586A925CBE8EC56D6"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.BatterySizeT)
        Me.ResultsTabT.Controls.Add(Me.Label10)
        Me.ResultsTabT.Controls.Add(Me.Label5)
        Me.ResultsTabT.Controls.Add(Me.DutyG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(609, 480)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(200, 450)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 642
        Me.Label10.Values.Text = "Battery Size"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(380, 450)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 643
        Me.Label5.Values.Text = "AH"
        '
        'DutyG
        '
        Me.DutyG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.DutyG.HeaderVisibleSecondary = False
        Me.DutyG.Location = New System.Drawing.Point(10, 10)
        Me.DutyG.Name = "DutyG"
        '
        '
        '
        Me.DutyG.Panel.Controls.Add(Me.DutyDataGrid)
        Me.DutyG.Size = New System.Drawing.Size(590, 430)
        Me.DutyG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.DutyG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.DutyG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.DutyG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.DutyG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.DutyG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DutyG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.DutyG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.DutyG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DutyG.TabIndex = 640
        Me.DutyG.Tag = ""
        Me.DutyG.ValuesPrimary.Heading = "Duty"
        Me.DutyG.ValuesPrimary.Image = Nothing
        Me.DutyG.ValuesSecondary.Heading = "Room Air Change Requirement"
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
        Me.SavedTabT.Size = New System.Drawing.Size(611, 480)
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
        '
        '
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLProjectName)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.ProjectNameT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionNo)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RemarksT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.BatteryIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRemarks)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignByT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedBy)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLRevisionDate)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionDateT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.DesignIDT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLEquipmentID)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.RevisionNoT)
        Me.ProjectDetailsG.Panel.Controls.Add(Me.eDKLDesignedID)
        Me.ProjectDetailsG.Size = New System.Drawing.Size(590, 460)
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
        'RetrieveTabT
        '
        Me.RetrieveTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.RetrieveTabT.Controls.Add(Me.StoredCalculationG)
        Me.RetrieveTabT.Flags = 65534
        Me.RetrieveTabT.ImageSmall = CType(resources.GetObject("RetrieveTabT.ImageSmall"), System.Drawing.Image)
        Me.RetrieveTabT.LastVisibleSet = True
        Me.RetrieveTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.RetrieveTabT.Name = "RetrieveTabT"
        Me.RetrieveTabT.Size = New System.Drawing.Size(612, 480)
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
        '
        '
        Me.StoredCalculationG.Panel.Controls.Add(Me.SavedDataGridT)
        Me.StoredCalculationG.Size = New System.Drawing.Size(590, 460)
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
        'GraphTabT
        '
        Me.GraphTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.GraphTabT.Controls.Add(Me.eDGraphFlyPanel)
        Me.GraphTabT.Controls.Add(Me.eDGraphHG)
        Me.GraphTabT.Controls.Add(Me.GraphG)
        Me.GraphTabT.Flags = 65534
        Me.GraphTabT.ImageSmall = CType(resources.GetObject("GraphTabT.ImageSmall"), System.Drawing.Image)
        Me.GraphTabT.LastVisibleSet = True
        Me.GraphTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.GraphTabT.Name = "GraphTabT"
        Me.GraphTabT.Size = New System.Drawing.Size(612, 480)
        Me.GraphTabT.Text = ""
        Me.GraphTabT.TextTitle = ""
        Me.GraphTabT.ToolTipImage = CType(resources.GetObject("GraphTabT.ToolTipImage"), System.Drawing.Image)
        Me.GraphTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.GraphTabT.ToolTipTitle = "dradaRio"
        Me.GraphTabT.UniqueName = "D1F246225CC44759219E0D068DE4B50E"
        '
        'eDGraphFlyPanel
        '
        Me.eDGraphFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDGraphFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDGraphFlyPanel.IsSplitterFixed = True
        Me.eDGraphFlyPanel.Location = New System.Drawing.Point(690, 138)
        Me.eDGraphFlyPanel.Name = "eDGraphFlyPanel"
        Me.eDGraphFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        '
        '
        Me.eDGraphFlyPanel.Panel1.Controls.Add(Me.eDGraphFlyCloseB)
        Me.eDGraphFlyPanel.Panel1.Controls.Add(Me.KryptonLabel4)
        Me.eDGraphFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDGraphFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDGraphFlyPanel.Panel2.Controls.Add(Me.GraphHG)
        Me.eDGraphFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDGraphFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDGraphFlyPanel.Size = New System.Drawing.Size(550, 172)
        Me.eDGraphFlyPanel.SplitterDistance = 25
        Me.eDGraphFlyPanel.SplitterWidth = 0
        Me.eDGraphFlyPanel.TabIndex = 642
        '
        'eDGraphFlyCloseB
        '
        Me.eDGraphFlyCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.eDGraphFlyCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDGraphFlyCloseB.Location = New System.Drawing.Point(525, 0)
        Me.eDGraphFlyCloseB.Name = "eDGraphFlyCloseB"
        Me.eDGraphFlyCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDGraphFlyCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDGraphFlyCloseB.TabIndex = 9
        Me.eDGraphFlyCloseB.Values.Image = CType(resources.GetObject("eDGraphFlyCloseB.Values.Image"), System.Drawing.Image)
        Me.eDGraphFlyCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDGraphFlyCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDGraphFlyCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDGraphFlyCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDGraphFlyCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDGraphFlyCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDGraphFlyCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDGraphFlyCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDGraphFlyCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDGraphFlyCloseB.Values.Text = ""
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel4.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 4
        Me.KryptonLabel4.Values.Image = CType(resources.GetObject("KryptonLabel4.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel4.Values.Text = "dradaRio"
        '
        'GraphHG
        '
        Me.GraphHG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.GraphGenerateB, Me.GraphChangeB})
        Me.GraphHG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.GraphHG.HeaderVisibleSecondary = False
        Me.GraphHG.Location = New System.Drawing.Point(0, 0)
        Me.GraphHG.Name = "GraphHG"
        '
        '
        '
        Me.GraphHG.Panel.Controls.Add(Me.LegendsCB)
        Me.GraphHG.Panel.Controls.Add(Me.Label29)
        Me.GraphHG.Panel.Controls.Add(Me.TitleCB)
        Me.GraphHG.Panel.Controls.Add(Me.XMaxScaleT)
        Me.GraphHG.Panel.Controls.Add(Me.XMinScaleT)
        Me.GraphHG.Panel.Controls.Add(Me.VerticalGridLineCB)
        Me.GraphHG.Panel.Controls.Add(Me.Label22)
        Me.GraphHG.Panel.Controls.Add(Me.Label31)
        Me.GraphHG.Panel.Controls.Add(Me.Label30)
        Me.GraphHG.Panel.Controls.Add(Me.YMaxScaleT)
        Me.GraphHG.Panel.Controls.Add(Me.HorizontalGridLineCB)
        Me.GraphHG.Panel.Controls.Add(Me.Label17)
        Me.GraphHG.Panel.Controls.Add(Me.YMinScaleT)
        Me.GraphHG.Panel.Controls.Add(Me.VerticalT)
        Me.GraphHG.Panel.Controls.Add(Me.Label11)
        Me.GraphHG.Panel.Controls.Add(Me.HorizontalT)
        Me.GraphHG.Panel.Controls.Add(Me.TitleTextT)
        Me.GraphHG.Panel.Controls.Add(Me.Label28)
        Me.GraphHG.Panel.Controls.Add(Me.Label9)
        Me.GraphHG.Panel.Controls.Add(Me.Label27)
        Me.GraphHG.Panel.Controls.Add(Me.Line1)
        Me.GraphHG.Size = New System.Drawing.Size(550, 147)
        Me.GraphHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.GraphHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.GraphHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.GraphHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.GraphHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.GraphHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.GraphHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.GraphHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphHG.TabIndex = 564
        Me.GraphHG.Tag = ""
        Me.GraphHG.ValuesPrimary.Heading = "Graph"
        Me.GraphHG.ValuesPrimary.Image = Nothing
        Me.GraphHG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'GraphGenerateB
        '
        Me.GraphGenerateB.Text = "Generate"
        Me.GraphGenerateB.UniqueName = "15459D519F914825859D3B3D030AE7D3"
        '
        'GraphChangeB
        '
        Me.GraphChangeB.Text = "Change"
        Me.GraphChangeB.UniqueName = "0A45D9A23B4C44B56A866D8DCB6ECAC4"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.Location = New System.Drawing.Point(20, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 473
        Me.Label29.Values.Text = "X Scale"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(20, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 18)
        Me.Label22.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label22.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.TabIndex = 461
        Me.Label22.Values.Text = "Min"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(450, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 18)
        Me.Label31.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label31.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.TabIndex = 499
        Me.Label31.Values.Text = "Grid Lines"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(140, 40)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 18)
        Me.Label30.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label30.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.TabIndex = 478
        Me.Label30.Values.Text = "Y Scale"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(20, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 18)
        Me.Label17.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label17.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label17.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.TabIndex = 460
        Me.Label17.Values.Text = "Max"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(140, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 465
        Me.Label11.Values.Text = "Min"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Maroon
        Me.Label28.Location = New System.Drawing.Point(260, 90)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(51, 18)
        Me.Label28.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label28.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.TabIndex = 467
        Me.Label28.Values.Text = "Vertical"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(140, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 464
        Me.Label9.Values.Text = "Max"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(260, 60)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 18)
        Me.Label27.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label27.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.TabIndex = 466
        Me.Label27.Values.Text = "Horizontal"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Transparent
        Me.Line1.Location = New System.Drawing.Point(20, 50)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(500, 1)
        Me.Line1.TabIndex = 501
        Me.Line1.Text = "Line1"
        '
        'eDGraphHG
        '
        Me.eDGraphHG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDGraphHG.HeaderVisibleSecondary = False
        Me.eDGraphHG.Location = New System.Drawing.Point(10, 450)
        Me.eDGraphHG.Name = "eDGraphHG"
        Me.eDGraphHG.Size = New System.Drawing.Size(590, 22)
        Me.eDGraphHG.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDGraphHG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDGraphHG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDGraphHG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDGraphHG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDGraphHG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDGraphHG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDGraphHG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDGraphHG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDGraphHG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDGraphHG.TabIndex = 646
        Me.eDGraphHG.Tag = ""
        Me.eDGraphHG.ValuesPrimary.Heading = "Graph"
        Me.eDGraphHG.ValuesPrimary.Image = CType(resources.GetObject("eDGraphHG.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDGraphHG.ValuesSecondary.Heading = ""
        '
        'GraphG
        '
        Me.GraphG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.GraphPrintB})
        Me.GraphG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.GraphG.HeaderVisibleSecondary = False
        Me.GraphG.Location = New System.Drawing.Point(10, 10)
        Me.GraphG.Name = "GraphG"
        '
        '
        '
        Me.GraphG.Panel.Controls.Add(Me.eDPictureBox)
        Me.GraphG.Size = New System.Drawing.Size(590, 430)
        Me.GraphG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.GraphG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.GraphG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.GraphG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.GraphG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.GraphG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.GraphG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.GraphG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphG.TabIndex = 641
        Me.GraphG.Tag = ""
        Me.GraphG.ValuesPrimary.Heading = "Graph"
        Me.GraphG.ValuesPrimary.Image = Nothing
        Me.GraphG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'GraphPrintB
        '
        Me.GraphPrintB.Image = CType(resources.GetObject("GraphPrintB.Image"), System.Drawing.Image)
        Me.GraphPrintB.Text = "Preview & Print"
        Me.GraphPrintB.UniqueName = "928211A213824BC70798A35BAD1A54F1"
        '
        'eDPictureBox
        '
        Me.eDPictureBox.BackColor = System.Drawing.Color.White
        Me.eDPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPictureBox.Image = CType(resources.GetObject("eDPictureBox.Image"), System.Drawing.Image)
        Me.eDPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.eDPictureBox.Name = "eDPictureBox"
        Me.eDPictureBox.Size = New System.Drawing.Size(588, 401)
        Me.eDPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.eDPictureBox.TabIndex = 1
        Me.eDPictureBox.TabStop = False
        '
        'eDNewLoadFlyout
        '
        Me.eDNewLoadFlyout.Content = Me.eDNewLoadFlyPanel
        Me.eDNewLoadFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDNewLoadFlyout.DropShadow = False
        Me.eDNewLoadFlyout.TargetControl = Me.eDNewLoadHG
        '
        'eDRevisionR10
        '
        Me.eDRevisionR10.Text = "R10"
        '
        'eDRevisionR9
        '
        Me.eDRevisionR9.Text = "R9"
        '
        'eDRevisionR8
        '
        Me.eDRevisionR8.Text = "R8"
        '
        'eDRevisionR7
        '
        Me.eDRevisionR7.Text = "R7"
        '
        'eDRevisionR6
        '
        Me.eDRevisionR6.Text = "R6"
        '
        'eDRevisionR5
        '
        Me.eDRevisionR5.Text = "R5"
        '
        'eDRevisionR4
        '
        Me.eDRevisionR4.Text = "R4"
        '
        'eDRevisionR3
        '
        Me.eDRevisionR3.Text = "R3"
        '
        'eDRevisionR2
        '
        Me.eDRevisionR2.Text = "R2"
        '
        'eDRevisionR1
        '
        Me.eDRevisionR1.Text = "R1"
        '
        'eDRevisionR0
        '
        Me.eDRevisionR0.Text = "R0"
        '
        'eDBaseLoadFlyout
        '
        Me.eDBaseLoadFlyout.Content = Me.eDBaseLoadFlyPanel
        Me.eDBaseLoadFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDBaseLoadFlyout.DropShadow = False
        Me.eDBaseLoadFlyout.TargetControl = Me.eDBaseLoadHG
        '
        'eDRandomLoadFlyout
        '
        Me.eDRandomLoadFlyout.Content = Me.eDRandomLoadFlyPanel
        Me.eDRandomLoadFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDRandomLoadFlyout.DropShadow = False
        Me.eDRandomLoadFlyout.TargetControl = Me.eDRandomLoadHG
        '
        'eDFactorsFlyout
        '
        Me.eDFactorsFlyout.Content = Me.eDFactorsFlyPanel
        Me.eDFactorsFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDFactorsFlyout.DropShadow = False
        Me.eDFactorsFlyout.TargetControl = Me.eDFactorsHG
        '
        'eDGraphFlyout
        '
        Me.eDGraphFlyout.Content = Me.eDGraphFlyPanel
        Me.eDGraphFlyout.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.MouseHover
        Me.eDGraphFlyout.DropShadow = False
        Me.eDGraphFlyout.TargetControl = Me.eDGraphHG
        '
        'eDSuperTooltip
        '
        Me.eDSuperTooltip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("Message Header", "dradaRio", "Message", Nothing, CType(resources.GetObject("eDSuperTooltip.DefaultTooltipSettings"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor))
        Me.eDSuperTooltip.IgnoreFormActiveState = True
        Me.eDSuperTooltip.ShowTooltipImmediately = True
        '
        'eDSuperToolTipB
        '
        Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked
        Me.eDSuperToolTipB.Image = CType(resources.GetObject("eDSuperToolTipB.Image"), System.Drawing.Image)
        Me.eDSuperToolTipB.ToolTipBody = "Display ToolTip (Toggle)"
        Me.eDSuperToolTipB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSuperToolTipB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSuperToolTipB.ToolTipTitle = "dradaRio"
        Me.eDSuperToolTipB.UniqueName = "97F81BC941FE4EFF6B81225E16CEEA3D"
        '
        'eDSupportB
        '
        Me.eDSupportB.Image = CType(resources.GetObject("eDSupportB.Image"), System.Drawing.Image)
        Me.eDSupportB.ToolTipBody = "Open Support"
        Me.eDSupportB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.eDSupportB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDSupportB.ToolTipTitle = "dradaRio"

    End Sub

End Class
