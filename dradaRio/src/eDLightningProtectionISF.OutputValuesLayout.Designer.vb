Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Navigator
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports System.ComponentModel
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls

Partial Public Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionISF))
        Me.eDSuperTooltip.SetSuperTooltip(Me.HorizontalMeshDiamentionT, New DevComponents.DotNetBar.SuperTooltipInfo("Horizontal Mesh Diamention", "dradaRio", "Message", Nothing, CType(resources.GetObject("HorizontalMeshDiamentionT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.HorizontalMeshDiamentionT.TabIndex = 13
        Me.HorizontalMeshDiamentionT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.HorizontalMeshDiamentionT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorizontalMeshDiamentionT.WatermarkText = "Horizontal Mesh Diamention"
        Me.ComboItem16.Text = "10 x 10"
        Me.ComboItem17.Text = "10 x 20"
        Me.LPSSizeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LPSSizeT.DisplayMember = "Text"
        Me.LPSSizeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LPSSizeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LPSSizeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LPSSizeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPSSizeT.ForeColor = System.Drawing.Color.Blue
        Me.LPSSizeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LPSSizeT, True)
        Me.LPSSizeT.ItemHeight = 17
        Me.LPSSizeT.Location = New System.Drawing.Point(180, 340)
        Me.LPSSizeT.Name = "LPSSizeT"
        Me.LPSSizeT.Size = New System.Drawing.Size(80, 23)
        Me.LPSSizeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.LPSSizeT, New DevComponents.DotNetBar.SuperTooltipInfo("LPS Conductor Size", "dradaRio", "Message", Nothing, CType(resources.GetObject("LPSSizeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.LPSSizeT.TabIndex = 18
        Me.LPSSizeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LPSSizeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPSSizeT.WatermarkText = "LPS Conductor Size"
        Me.LPSShapeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LPSShapeT.DisplayMember = "Text"
        Me.LPSShapeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LPSShapeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LPSShapeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.LPSShapeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPSShapeT.ForeColor = System.Drawing.Color.Blue
        Me.LPSShapeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.LPSShapeT, True)
        Me.LPSShapeT.ItemHeight = 17
        Me.LPSShapeT.Items.AddRange(New Object() {Me.ComboItem13, Me.ComboItem14})
        Me.LPSShapeT.Location = New System.Drawing.Point(180, 310)
        Me.LPSShapeT.Name = "LPSShapeT"
        Me.LPSShapeT.Size = New System.Drawing.Size(80, 23)
        Me.LPSShapeT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.eDSuperTooltip.SetSuperTooltip(Me.LPSShapeT, New DevComponents.DotNetBar.SuperTooltipInfo("LPS Conductor Shape", "dradaRio", "Message", Nothing, CType(resources.GetObject("LPSShapeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.LPSShapeT.TabIndex = 17
        Me.LPSShapeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LPSShapeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPSShapeT.WatermarkText = "LPS Conductor Shape"
        Me.ComboItem13.Text = "ROD"
        Me.ComboItem14.Text = "STRIP"
        Me.HazardousRB.AutoSize = True
        Me.HazardousRB.BackColor = System.Drawing.Color.Transparent
        Me.HazardousRB.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HazardousRB.Enabled = False
        Me.HazardousRB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HazardousRB.ForeColor = System.Drawing.Color.Maroon
        Me.eDHighlighter.SetHighlightOnFocus(Me.HazardousRB, True)
        Me.HazardousRB.Location = New System.Drawing.Point(10, 10)
        Me.HazardousRB.Name = "HazardousRB"
        Me.HazardousRB.Size = New System.Drawing.Size(86, 20)
        Me.HazardousRB.TabIndex = 5
        Me.HazardousRB.Text = "Hazardous"
        Me.HazardousRB.UseVisualStyleBackColor = False
        Me.NonHazardousRB.AutoSize = True
        Me.NonHazardousRB.BackColor = System.Drawing.Color.Transparent
        Me.NonHazardousRB.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.NonHazardousRB.Checked = True
        Me.NonHazardousRB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NonHazardousRB.ForeColor = System.Drawing.Color.Maroon
        Me.eDHighlighter.SetHighlightOnFocus(Me.NonHazardousRB, True)
        Me.NonHazardousRB.Location = New System.Drawing.Point(200, 10)
        Me.NonHazardousRB.Name = "NonHazardousRB"
        Me.NonHazardousRB.Size = New System.Drawing.Size(113, 20)
        Me.NonHazardousRB.TabIndex = 6
        Me.NonHazardousRB.TabStop = True
        Me.NonHazardousRB.Text = "Non-Hazardous"
        Me.NonHazardousRB.UseVisualStyleBackColor = False
        Me.NoofTestLinksTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoofTestLinksTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoofTestLinksTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoofTestLinksTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NoofTestLinksTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoofTestLinksTT.DisplayFormat = "#######0.##"
        Me.NoofTestLinksTT.Enabled = False
        Me.NoofTestLinksTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoofTestLinksTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NoofTestLinksTT, True)
        Me.NoofTestLinksTT.Increment = 1.0R
        Me.NoofTestLinksTT.Location = New System.Drawing.Point(630, 310)
        Me.NoofTestLinksTT.Name = "NoofTestLinksTT"
        Me.NoofTestLinksTT.Size = New System.Drawing.Size(80, 22)
        Me.NoofTestLinksTT.TabIndex = 343
        Me.NoofTestLinksTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoofTestLinksTT.WatermarkText = "No. of Test Links"
        Me.NoofDownConductorsTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoofDownConductorsTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoofDownConductorsTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoofDownConductorsTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NoofDownConductorsTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoofDownConductorsTT.DisplayFormat = "#######0.##"
        Me.NoofDownConductorsTT.Enabled = False
        Me.NoofDownConductorsTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoofDownConductorsTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NoofDownConductorsTT, True)
        Me.NoofDownConductorsTT.Increment = 1.0R
        Me.NoofDownConductorsTT.Location = New System.Drawing.Point(630, 190)
        Me.NoofDownConductorsTT.Name = "NoofDownConductorsTT"
        Me.NoofDownConductorsTT.Size = New System.Drawing.Size(80, 22)
        Me.NoofDownConductorsTT.TabIndex = 352
        Me.NoofDownConductorsTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoofDownConductorsTT.WatermarkText = "No. of Down Conductors"
        Me.TotalRoofAreaTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalRoofAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalRoofAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalRoofAreaTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TotalRoofAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalRoofAreaTT.DisplayFormat = "#######0.##"
        Me.TotalRoofAreaTT.Enabled = False
        Me.TotalRoofAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalRoofAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TotalRoofAreaTT, True)
        Me.TotalRoofAreaTT.Increment = 1.0R
        Me.TotalRoofAreaTT.Location = New System.Drawing.Point(220, 160)
        Me.TotalRoofAreaTT.Name = "TotalRoofAreaTT"
        Me.TotalRoofAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.TotalRoofAreaTT.TabIndex = 344
        Me.TotalRoofAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalRoofAreaTT.WatermarkText = "Total Roof Area"
        Me.ProbabilityofLightningStruckTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProbabilityofLightningStruckTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ProbabilityofLightningStruckTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProbabilityofLightningStruckTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProbabilityofLightningStruckTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ProbabilityofLightningStruckTT.DisplayFormat = "#######0.##"
        Me.ProbabilityofLightningStruckTT.Enabled = False
        Me.ProbabilityofLightningStruckTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProbabilityofLightningStruckTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ProbabilityofLightningStruckTT, True)
        Me.ProbabilityofLightningStruckTT.Increment = 1.0R
        Me.ProbabilityofLightningStruckTT.Location = New System.Drawing.Point(630, 40)
        Me.ProbabilityofLightningStruckTT.Name = "ProbabilityofLightningStruckTT"
        Me.ProbabilityofLightningStruckTT.Size = New System.Drawing.Size(80, 22)
        Me.ProbabilityofLightningStruckTT.TabIndex = 335
        Me.ProbabilityofLightningStruckTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProbabilityofLightningStruckTT.WatermarkText = "Probability of Lightning Struck"
        Me.ProtectedZoneTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProtectedZoneTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ProtectedZoneTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProtectedZoneTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProtectedZoneTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ProtectedZoneTT.DisplayFormat = "#######0.##"
        Me.ProtectedZoneTT.Enabled = False
        Me.ProtectedZoneTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectedZoneTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ProtectedZoneTT, True)
        Me.ProtectedZoneTT.Increment = 1.0R
        Me.ProtectedZoneTT.Location = New System.Drawing.Point(220, 130)
        Me.ProtectedZoneTT.Name = "ProtectedZoneTT"
        Me.ProtectedZoneTT.Size = New System.Drawing.Size(80, 22)
        Me.ProtectedZoneTT.TabIndex = 321
        Me.ProtectedZoneTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ProtectedZoneTT.WatermarkText = "Protected Zone"
        Me.NoofEarthPitsTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NoofEarthPitsTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NoofEarthPitsTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoofEarthPitsTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NoofEarthPitsTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.NoofEarthPitsTT.DisplayFormat = "#######0.##"
        Me.NoofEarthPitsTT.Enabled = False
        Me.NoofEarthPitsTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoofEarthPitsTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.NoofEarthPitsTT, True)
        Me.NoofEarthPitsTT.Increment = 1.0R
        Me.NoofEarthPitsTT.Location = New System.Drawing.Point(630, 280)
        Me.NoofEarthPitsTT.Name = "NoofEarthPitsTT"
        Me.NoofEarthPitsTT.Size = New System.Drawing.Size(80, 22)
        Me.NoofEarthPitsTT.TabIndex = 341
        Me.NoofEarthPitsTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.NoofEarthPitsTT.WatermarkText = "No. of Earth Pits"
        Me.CollectionAreaTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CollectionAreaTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CollectionAreaTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CollectionAreaTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CollectionAreaTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CollectionAreaTT.DisplayFormat = "#######0.##"
        Me.CollectionAreaTT.Enabled = False
        Me.CollectionAreaTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectionAreaTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.CollectionAreaTT, True)
        Me.CollectionAreaTT.Increment = 1.0R
        Me.CollectionAreaTT.Location = New System.Drawing.Point(220, 40)
        Me.CollectionAreaTT.Name = "CollectionAreaTT"
        Me.CollectionAreaTT.Size = New System.Drawing.Size(80, 22)
        Me.CollectionAreaTT.TabIndex = 334
        Me.CollectionAreaTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CollectionAreaTT.WatermarkText = "Collection Area"
        Me.SpacingBtwConductorWidthTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SpacingBtwConductorWidthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SpacingBtwConductorWidthTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SpacingBtwConductorWidthTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.SpacingBtwConductorWidthTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SpacingBtwConductorWidthTT.DisplayFormat = "#######0.##"
        Me.SpacingBtwConductorWidthTT.Enabled = False
        Me.SpacingBtwConductorWidthTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpacingBtwConductorWidthTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SpacingBtwConductorWidthTT, True)
        Me.SpacingBtwConductorWidthTT.Increment = 1.0R
        Me.SpacingBtwConductorWidthTT.Location = New System.Drawing.Point(630, 250)
        Me.SpacingBtwConductorWidthTT.Name = "SpacingBtwConductorWidthTT"
        Me.SpacingBtwConductorWidthTT.Size = New System.Drawing.Size(80, 22)
        Me.SpacingBtwConductorWidthTT.TabIndex = 339
        Me.SpacingBtwConductorWidthTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SpacingBtwConductorWidthTT.WatermarkText = "Spacing Between Conductor(Width wise)"
        Me.SuggestionTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SuggestionTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SuggestionTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SuggestionTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.SuggestionTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SuggestionTT.Enabled = False
        Me.SuggestionTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuggestionTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SuggestionTT, True)
        Me.SuggestionTT.Increment = 1.0R
        Me.SuggestionTT.Location = New System.Drawing.Point(220, 100)
        Me.SuggestionTT.Name = "SuggestionTT"
        Me.SuggestionTT.Size = New System.Drawing.Size(490, 23)
        Me.SuggestionTT.TabIndex = 341
        Me.SuggestionTT.WatermarkAlignment = DevComponents.Editors.eTextAlignment.Center
        Me.SuggestionTT.WatermarkColor = System.Drawing.Color.Blue
        Me.SuggestionTT.WatermarkText = "Suggestion"
        Me.LengthofPerimeterconductorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LengthofPerimeterconductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthofPerimeterconductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthofPerimeterconductorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.LengthofPerimeterconductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LengthofPerimeterconductorTT.DisplayFormat = "#######0.##"
        Me.LengthofPerimeterconductorTT.Enabled = False
        Me.LengthofPerimeterconductorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthofPerimeterconductorTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LengthofPerimeterconductorTT, True)
        Me.LengthofPerimeterconductorTT.Increment = 1.0R
        Me.LengthofPerimeterconductorTT.Location = New System.Drawing.Point(630, 130)
        Me.LengthofPerimeterconductorTT.Name = "LengthofPerimeterconductorTT"
        Me.LengthofPerimeterconductorTT.Size = New System.Drawing.Size(80, 22)
        Me.LengthofPerimeterconductorTT.TabIndex = 346
        Me.LengthofPerimeterconductorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LengthofPerimeterconductorTT.WatermarkText = "Length of Perimeter conductor"
        Me.WeightingFactorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WeightingFactorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.WeightingFactorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WeightingFactorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.WeightingFactorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.WeightingFactorTT.DisplayFormat = "#######0.##"
        Me.WeightingFactorTT.Enabled = False
        Me.WeightingFactorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightingFactorTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.WeightingFactorTT, True)
        Me.WeightingFactorTT.Increment = 1.0R
        Me.WeightingFactorTT.Location = New System.Drawing.Point(220, 70)
        Me.WeightingFactorTT.Name = "WeightingFactorTT"
        Me.WeightingFactorTT.Size = New System.Drawing.Size(80, 22)
        Me.WeightingFactorTT.TabIndex = 325
        Me.WeightingFactorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.WeightingFactorTT.WatermarkText = "Weighting Factor"
        Me.LengthWiseConductorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LengthWiseConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthWiseConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthWiseConductorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.LengthWiseConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LengthWiseConductorTT.DisplayFormat = "#######0.##"
        Me.LengthWiseConductorTT.Enabled = False
        Me.LengthWiseConductorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthWiseConductorTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LengthWiseConductorTT, True)
        Me.LengthWiseConductorTT.Increment = 1.0R
        Me.LengthWiseConductorTT.Location = New System.Drawing.Point(630, 160)
        Me.LengthWiseConductorTT.Name = "LengthWiseConductorTT"
        Me.LengthWiseConductorTT.Size = New System.Drawing.Size(80, 22)
        Me.LengthWiseConductorTT.TabIndex = 348
        Me.LengthWiseConductorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LengthWiseConductorTT.WatermarkText = "Length Wise Conductor"
        Me.ThunderStormDaysperAnnumTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ThunderStormDaysperAnnumTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ThunderStormDaysperAnnumTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThunderStormDaysperAnnumTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ThunderStormDaysperAnnumTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ThunderStormDaysperAnnumTT.DisplayFormat = "#######0.##"
        Me.ThunderStormDaysperAnnumTT.Enabled = False
        Me.ThunderStormDaysperAnnumTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThunderStormDaysperAnnumTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ThunderStormDaysperAnnumTT, True)
        Me.ThunderStormDaysperAnnumTT.Increment = 1.0R
        Me.ThunderStormDaysperAnnumTT.Location = New System.Drawing.Point(220, 10)
        Me.ThunderStormDaysperAnnumTT.Name = "ThunderStormDaysperAnnumTT"
        Me.ThunderStormDaysperAnnumTT.Size = New System.Drawing.Size(80, 22)
        Me.ThunderStormDaysperAnnumTT.TabIndex = 329
        Me.ThunderStormDaysperAnnumTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ThunderStormDaysperAnnumTT.WatermarkText = "Thunder Storm Days / Annum"
        Me.SpacingBtwConductorLengthTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SpacingBtwConductorLengthTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SpacingBtwConductorLengthTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SpacingBtwConductorLengthTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.SpacingBtwConductorLengthTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.SpacingBtwConductorLengthTT.DisplayFormat = "#######0.##"
        Me.SpacingBtwConductorLengthTT.Enabled = False
        Me.SpacingBtwConductorLengthTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpacingBtwConductorLengthTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.SpacingBtwConductorLengthTT, True)
        Me.SpacingBtwConductorLengthTT.Increment = 1.0R
        Me.SpacingBtwConductorLengthTT.Location = New System.Drawing.Point(630, 220)
        Me.SpacingBtwConductorLengthTT.Name = "SpacingBtwConductorLengthTT"
        Me.SpacingBtwConductorLengthTT.Size = New System.Drawing.Size(80, 22)
        Me.SpacingBtwConductorLengthTT.TabIndex = 337
        Me.SpacingBtwConductorLengthTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.SpacingBtwConductorLengthTT.WatermarkText = "Spacing Between Conductor(Length wise)"
        Me.TotalConductorOnRoofTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalConductorOnRoofTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalConductorOnRoofTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalConductorOnRoofTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.TotalConductorOnRoofTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TotalConductorOnRoofTT.DisplayFormat = "#######0.##"
        Me.TotalConductorOnRoofTT.Enabled = False
        Me.TotalConductorOnRoofTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalConductorOnRoofTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.TotalConductorOnRoofTT, True)
        Me.TotalConductorOnRoofTT.Increment = 1.0R
        Me.TotalConductorOnRoofTT.Location = New System.Drawing.Point(220, 280)
        Me.TotalConductorOnRoofTT.Name = "TotalConductorOnRoofTT"
        Me.TotalConductorOnRoofTT.Size = New System.Drawing.Size(80, 22)
        Me.TotalConductorOnRoofTT.TabIndex = 329
        Me.TotalConductorOnRoofTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TotalConductorOnRoofTT.WatermarkText = "Total Conductor on Roof"
        Me.WidthWiseConductorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WidthWiseConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.WidthWiseConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WidthWiseConductorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.WidthWiseConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.WidthWiseConductorTT.DisplayFormat = "#######0.##"
        Me.WidthWiseConductorTT.Enabled = False
        Me.WidthWiseConductorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthWiseConductorTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.WidthWiseConductorTT, True)
        Me.WidthWiseConductorTT.Increment = 1.0R
        Me.WidthWiseConductorTT.Location = New System.Drawing.Point(220, 190)
        Me.WidthWiseConductorTT.Name = "WidthWiseConductorTT"
        Me.WidthWiseConductorTT.Size = New System.Drawing.Size(80, 22)
        Me.WidthWiseConductorTT.TabIndex = 350
        Me.WidthWiseConductorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.WidthWiseConductorTT.WatermarkText = "Width Wise Conductor"
        Me.LightningFlashesTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LightningFlashesTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LightningFlashesTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LightningFlashesTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.LightningFlashesTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LightningFlashesTT.DisplayFormat = "#######0.##"
        Me.LightningFlashesTT.Enabled = False
        Me.LightningFlashesTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LightningFlashesTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LightningFlashesTT, True)
        Me.LightningFlashesTT.Increment = 1.0R
        Me.LightningFlashesTT.Location = New System.Drawing.Point(630, 10)
        Me.LightningFlashesTT.Name = "LightningFlashesTT"
        Me.LightningFlashesTT.Size = New System.Drawing.Size(80, 22)
        Me.LightningFlashesTT.TabIndex = 331
        Me.LightningFlashesTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LightningFlashesTT.WatermarkText = "Lightning Flashes/sq km per Annum"
        Me.LengthofDownConductorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LengthofDownConductorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthofDownConductorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthofDownConductorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.LengthofDownConductorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LengthofDownConductorTT.DisplayFormat = "#######0.##"
        Me.LengthofDownConductorTT.Enabled = False
        Me.LengthofDownConductorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthofDownConductorTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LengthofDownConductorTT, True)
        Me.LengthofDownConductorTT.Increment = 1.0R
        Me.LengthofDownConductorTT.Location = New System.Drawing.Point(220, 310)
        Me.LengthofDownConductorTT.Name = "LengthofDownConductorTT"
        Me.LengthofDownConductorTT.Size = New System.Drawing.Size(80, 22)
        Me.LengthofDownConductorTT.TabIndex = 335
        Me.LengthofDownConductorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LengthofDownConductorTT.WatermarkText = "Length of Down Conductor"
        Me.OverallRiskFactorTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OverallRiskFactorTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.OverallRiskFactorTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OverallRiskFactorTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.OverallRiskFactorTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OverallRiskFactorTT.DisplayFormat = "#######0.##"
        Me.OverallRiskFactorTT.Enabled = False
        Me.OverallRiskFactorTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverallRiskFactorTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.OverallRiskFactorTT, True)
        Me.OverallRiskFactorTT.Increment = 1.0R
        Me.OverallRiskFactorTT.Location = New System.Drawing.Point(630, 70)
        Me.OverallRiskFactorTT.Name = "OverallRiskFactorTT"
        Me.OverallRiskFactorTT.Size = New System.Drawing.Size(80, 22)
        Me.OverallRiskFactorTT.TabIndex = 338
        Me.OverallRiskFactorTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OverallRiskFactorTT.WatermarkText = "Overall Risk Factor"
        Me.LengthofConductorLengthWiseTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LengthofConductorLengthWiseTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthofConductorLengthWiseTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthofConductorLengthWiseTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.LengthofConductorLengthWiseTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LengthofConductorLengthWiseTT.DisplayFormat = "#######0.##"
        Me.LengthofConductorLengthWiseTT.Enabled = False
        Me.LengthofConductorLengthWiseTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthofConductorLengthWiseTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LengthofConductorLengthWiseTT, True)
        Me.LengthofConductorLengthWiseTT.Increment = 1.0R
        Me.LengthofConductorLengthWiseTT.Location = New System.Drawing.Point(220, 220)
        Me.LengthofConductorLengthWiseTT.Name = "LengthofConductorLengthWiseTT"
        Me.LengthofConductorLengthWiseTT.Size = New System.Drawing.Size(80, 22)
        Me.LengthofConductorLengthWiseTT.TabIndex = 331
        Me.LengthofConductorLengthWiseTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LengthofConductorLengthWiseTT.WatermarkText = "Length of Conductor(Length Wise )"
        Me.LengthofConductorWidthWiseTT.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LengthofConductorWidthWiseTT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.LengthofConductorWidthWiseTT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LengthofConductorWidthWiseTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.LengthofConductorWidthWiseTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.LengthofConductorWidthWiseTT.DisplayFormat = "#######0.##"
        Me.LengthofConductorWidthWiseTT.Enabled = False
        Me.LengthofConductorWidthWiseTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LengthofConductorWidthWiseTT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.LengthofConductorWidthWiseTT, True)
        Me.LengthofConductorWidthWiseTT.Increment = 1.0R
        Me.LengthofConductorWidthWiseTT.Location = New System.Drawing.Point(220, 250)
        Me.LengthofConductorWidthWiseTT.Name = "LengthofConductorWidthWiseTT"
        Me.LengthofConductorWidthWiseTT.Size = New System.Drawing.Size(80, 22)
        Me.LengthofConductorWidthWiseTT.TabIndex = 333
        Me.LengthofConductorWidthWiseTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.LengthofConductorWidthWiseTT.WatermarkText = "Length of Conductor(Width Wise )"
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(660, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(660, 100)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(660, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 18
        Me.RevisionNoT.Items.AddRange(New Object() {Me.eDRevisionR0, Me.eDRevisionR1, Me.eDRevisionR2, Me.eDRevisionR3, Me.eDRevisionR4, Me.eDRevisionR5, Me.eDRevisionR6, Me.eDRevisionR7, Me.eDRevisionR8, Me.eDRevisionR9, Me.eDRevisionR10})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 160)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(170, 24)
        Me.RevisionNoT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RevisionNoT.TabIndex = 430
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        Me.eDRevisionR0.Text = "R0"
        Me.eDRevisionR1.Text = "R1"
        Me.eDRevisionR2.Text = "R2"
        Me.eDRevisionR3.Text = "R3"
        Me.eDRevisionR4.Text = "R4"
        Me.eDRevisionR5.Text = "R5"
        Me.eDRevisionR6.Text = "R6"
        Me.eDRevisionR7.Text = "R7"
        Me.eDRevisionR8.Text = "R8"
        Me.eDRevisionR9.Text = "R9"
        Me.eDRevisionR10.Text = "R10"
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle46
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
    End Sub

End Class
