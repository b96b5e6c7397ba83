Imports ComponentFactory.Krypton.Toolkit
Partial Class eDCableSelectionMVF
    Inherits KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionMVF))
        eDSuperTooltip.SetSuperTooltip(Me.PhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase", "dradaRio", "1-Phase Or 3-Phase Cable", Nothing, CType(resources.GetObject("PhaseT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.PhaseT.TabIndex = 8
        Me.PhaseT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.WatermarkText = "Phase"
        Me.ComboItem1.Text = "1"
        Me.ComboItem2.Text = "3"
        Me.ArmourT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ArmourT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourT.DisplayMember = "Text"
        Me.ArmourT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ArmourT.DropDownHeight = 100
        Me.ArmourT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmourT.DropDownWidth = 150
        Me.ArmourT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ArmourT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourT.ForeColor = System.Drawing.Color.Blue
        Me.ArmourT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ArmourT, True)
        Me.ArmourT.IntegralHeight = False
        Me.ArmourT.ItemHeight = 17
        Me.ArmourT.Location = New System.Drawing.Point(320, 40)
        Me.ArmourT.Name = "ArmourT"
        Me.ArmourT.Size = New System.Drawing.Size(80, 23)
        Me.ArmourT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.ArmourT, New DevComponents.DotNetBar.SuperTooltipInfo("Armour Type", "dradaRio", "Select From The List", Nothing, CType(resources.GetObject("ArmourT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ArmourT.TabIndex = 5
        Me.ArmourT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ArmourT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourT.WatermarkText = "Armour"
        Me.CoreT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CoreT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoreT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CoreT.DisplayMember = "Text"
        Me.CoreT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CoreT.DropDownHeight = 100
        Me.CoreT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CoreT.DropDownWidth = 150
        Me.CoreT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CoreT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreT.ForeColor = System.Drawing.Color.Blue
        Me.CoreT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CoreT, True)
        Me.CoreT.IntegralHeight = False
        Me.CoreT.ItemHeight = 17
        Me.CoreT.Location = New System.Drawing.Point(570, 10)
        Me.CoreT.Name = "CoreT"
        Me.CoreT.Size = New System.Drawing.Size(80, 23)
        Me.CoreT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.CoreT, New DevComponents.DotNetBar.SuperTooltipInfo("Cables Core", "dradaRio", "Select Cable Cores:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1C    (1-Phase)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2C    (1-Phase)" &
                                       Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3C    (1-Phase / 3-Phase)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.5C (3-Phase)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4C    (4-Phase)", Nothing, CType(resources.GetObject("CoreT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.CoreT.TabIndex = 3
        Me.CoreT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CoreT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreT.WatermarkText = "Core"
        Me.ArmourTypeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ArmourTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourTypeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourTypeT.DisplayMember = "Text"
        Me.ArmourTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ArmourTypeT.DropDownHeight = 100
        Me.ArmourTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmourTypeT.DropDownWidth = 150
        Me.ArmourTypeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ArmourTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeT.ForeColor = System.Drawing.Color.Blue
        Me.ArmourTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ArmourTypeT, True)
        Me.ArmourTypeT.IntegralHeight = False
        Me.ArmourTypeT.ItemHeight = 17
        Me.ArmourTypeT.Location = New System.Drawing.Point(570, 40)
        Me.ArmourTypeT.Name = "ArmourTypeT"
        Me.ArmourTypeT.Size = New System.Drawing.Size(80, 23)
        Me.ArmourTypeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.ArmourTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Armour Type", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("ArmourTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ArmourTypeT.TabIndex = 67
        Me.ArmourTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ArmourTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeT.WatermarkText = "Armour Type"
        Me.InsulationTypeT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulationTypeT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationTypeT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeT.DisplayMember = "Text"
        Me.InsulationTypeT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulationTypeT.DropDownHeight = 100
        Me.InsulationTypeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulationTypeT.DropDownWidth = 150
        Me.InsulationTypeT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulationTypeT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulationTypeT, True)
        Me.InsulationTypeT.IntegralHeight = False
        Me.InsulationTypeT.ItemHeight = 17
        Me.InsulationTypeT.Location = New System.Drawing.Point(320, 10)
        Me.InsulationTypeT.Name = "InsulationTypeT"
        Me.InsulationTypeT.Size = New System.Drawing.Size(80, 23)
        Me.InsulationTypeT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.InsulationTypeT, New DevComponents.DotNetBar.SuperTooltipInfo("Insulation Type", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InsulationTypeT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.InsulationTypeT.TabIndex = 2
        Me.InsulationTypeT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulationTypeT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeT.WatermarkText = "Insulation Type"
        Me.PhaseConductorT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorT.DisplayMember = "Text"
        Me.PhaseConductorT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorT.DropDownHeight = 100
        Me.PhaseConductorT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorT.DropDownWidth = 150
        Me.PhaseConductorT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductorT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorT, True)
        Me.PhaseConductorT.IntegralHeight = False
        Me.PhaseConductorT.ItemHeight = 17
        Me.PhaseConductorT.Location = New System.Drawing.Point(120, 10)
        Me.PhaseConductorT.Name = "PhaseConductorT"
        Me.PhaseConductorT.Size = New System.Drawing.Size(80, 23)
        Me.PhaseConductorT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Material", "dradaRio", "Options : Copper / Aluminium", Nothing, CType(resources.GetObject("PhaseConductorT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.PhaseConductorT.TabIndex = 1
        Me.PhaseConductorT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorT.WatermarkText = "Phase Conductor Material"
        Me.PhaseConductorMaterialTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorMaterialTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorMaterialTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTTT.DisplayMember = "Text"
        Me.PhaseConductorMaterialTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorMaterialTTT.DropDownHeight = 100
        Me.PhaseConductorMaterialTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorMaterialTTT.DropDownWidth = 150
        Me.PhaseConductorMaterialTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductorMaterialTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorMaterialTTT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorMaterialTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorMaterialTTT, True)
        Me.PhaseConductorMaterialTTT.IntegralHeight = False
        Me.PhaseConductorMaterialTTT.ItemHeight = 17
        Me.PhaseConductorMaterialTTT.Items.AddRange(New Object() {Me.ComboItem12, Me.ComboItem13})
        Me.PhaseConductorMaterialTTT.Location = New System.Drawing.Point(620, 10)
        Me.PhaseConductorMaterialTTT.Name = "PhaseConductorMaterialTTT"
        Me.PhaseConductorMaterialTTT.Size = New System.Drawing.Size(110, 23)
        Me.PhaseConductorMaterialTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorMaterialTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PhaseConductorMaterialTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.PhaseConductorMaterialTTT.TabIndex = 403
        Me.PhaseConductorMaterialTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorMaterialTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorMaterialTTT.WatermarkText = "Phase Conductor Material"
        Me.ComboItem12.Text = "AL"
        Me.ComboItem13.Text = "CU"
        Me.PhaseConductorShapeTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorShapeTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorShapeTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorShapeTTT.DisplayMember = "Text"
        Me.PhaseConductorShapeTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorShapeTTT.DropDownHeight = 100
        Me.PhaseConductorShapeTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorShapeTTT.DropDownWidth = 150
        Me.PhaseConductorShapeTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductorShapeTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorShapeTTT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorShapeTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorShapeTTT, True)
        Me.PhaseConductorShapeTTT.IntegralHeight = False
        Me.PhaseConductorShapeTTT.ItemHeight = 17
        Me.PhaseConductorShapeTTT.Items.AddRange(New Object() {Me.ComboItem14, Me.ComboItem15})
        Me.PhaseConductorShapeTTT.Location = New System.Drawing.Point(620, 40)
        Me.PhaseConductorShapeTTT.Name = "PhaseConductorShapeTTT"
        Me.PhaseConductorShapeTTT.Size = New System.Drawing.Size(110, 23)
        Me.PhaseConductorShapeTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorShapeTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Shape", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PhaseConductorShapeTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.PhaseConductorShapeTTT.TabIndex = 404
        Me.PhaseConductorShapeTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorShapeTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorShapeTTT.WatermarkText = "Phase Conductor Shape"
        Me.ComboItem14.Text = "SECTORAL"
        Me.ComboItem15.Text = "ROUND"
        Me.InsulationTypeTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InsulationTypeTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InsulationTypeTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeTTT.DisplayMember = "Text"
        Me.InsulationTypeTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InsulationTypeTTT.DropDownHeight = 100
        Me.InsulationTypeTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsulationTypeTTT.DropDownWidth = 150
        Me.InsulationTypeTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InsulationTypeTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeTTT.ForeColor = System.Drawing.Color.Blue
        Me.InsulationTypeTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InsulationTypeTTT, True)
        Me.InsulationTypeTTT.IntegralHeight = False
        Me.InsulationTypeTTT.ItemHeight = 17
        Me.InsulationTypeTTT.Items.AddRange(New Object() {Me.ComboItem27, Me.ComboItem28})
        Me.InsulationTypeTTT.Location = New System.Drawing.Point(620, 70)
        Me.InsulationTypeTTT.Name = "InsulationTypeTTT"
        Me.InsulationTypeTTT.Size = New System.Drawing.Size(110, 23)
        Me.InsulationTypeTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.InsulationTypeTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Insulation", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InsulationTypeTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.InsulationTypeTTT.TabIndex = 405
        Me.InsulationTypeTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InsulationTypeTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsulationTypeTTT.WatermarkText = "Phase Conductor Insulation"
        Me.ComboItem27.Text = "XLPE"
        Me.ComboItem28.Text = "PVC"
        Me.PhaseConductorStrandsTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseConductorStrandsTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseConductorStrandsTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorStrandsTTT.DisplayMember = "Text"
        Me.PhaseConductorStrandsTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PhaseConductorStrandsTTT.DropDownHeight = 100
        Me.PhaseConductorStrandsTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhaseConductorStrandsTTT.DropDownWidth = 150
        Me.PhaseConductorStrandsTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.PhaseConductorStrandsTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorStrandsTTT.ForeColor = System.Drawing.Color.Blue
        Me.PhaseConductorStrandsTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseConductorStrandsTTT, True)
        Me.PhaseConductorStrandsTTT.IntegralHeight = False
        Me.PhaseConductorStrandsTTT.ItemHeight = 17
        Me.PhaseConductorStrandsTTT.Items.AddRange(New Object() {Me.ComboItem29})
        Me.PhaseConductorStrandsTTT.Location = New System.Drawing.Point(620, 100)
        Me.PhaseConductorStrandsTTT.Name = "PhaseConductorStrandsTTT"
        Me.PhaseConductorStrandsTTT.Size = New System.Drawing.Size(110, 23)
        Me.PhaseConductorStrandsTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.PhaseConductorStrandsTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase Conductor Strands", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("PhaseConductorStrandsTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.PhaseConductorStrandsTTT.TabIndex = 406
        Me.PhaseConductorStrandsTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.PhaseConductorStrandsTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseConductorStrandsTTT.WatermarkText = "Phase Conductor Strands"
        Me.ComboItem29.Text = "STRANDED"
        Me.CoreTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CoreTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoreTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.CoreTTT.DisplayMember = "Text"
        Me.CoreTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CoreTTT.DropDownHeight = 100
        Me.CoreTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CoreTTT.DropDownWidth = 150
        Me.CoreTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.CoreTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreTTT.ForeColor = System.Drawing.Color.Blue
        Me.CoreTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.CoreTTT, True)
        Me.CoreTTT.IntegralHeight = False
        Me.CoreTTT.ItemHeight = 17
        Me.CoreTTT.Items.AddRange(New Object() {Me.ComboItem31, Me.ComboItem33})
        Me.CoreTTT.Location = New System.Drawing.Point(620, 130)
        Me.CoreTTT.Name = "CoreTTT"
        Me.CoreTTT.Size = New System.Drawing.Size(110, 23)
        Me.CoreTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.CoreTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Core", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("CoreTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.CoreTTT.TabIndex = 407
        Me.CoreTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.CoreTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreTTT.WatermarkText = "Core"
        Me.ComboItem31.Text = "1C"
        Me.ComboItem33.Text = "3C"
        Me.FillersTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FillersTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FillersTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FillersTTT.DisplayMember = "Text"
        Me.FillersTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FillersTTT.DropDownHeight = 100
        Me.FillersTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FillersTTT.DropDownWidth = 150
        Me.FillersTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.FillersTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillersTTT.ForeColor = System.Drawing.Color.Blue
        Me.FillersTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.FillersTTT, True)
        Me.FillersTTT.IntegralHeight = False
        Me.FillersTTT.ItemHeight = 17
        Me.FillersTTT.Items.AddRange(New Object() {Me.ComboItem36, Me.ComboItem37})
        Me.FillersTTT.Location = New System.Drawing.Point(620, 160)
        Me.FillersTTT.Name = "FillersTTT"
        Me.FillersTTT.Size = New System.Drawing.Size(110, 23)
        Me.FillersTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.FillersTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Fillers", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("FillersTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.FillersTTT.TabIndex = 408
        Me.FillersTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FillersTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillersTTT.WatermarkText = "Fillers"
        Me.ComboItem36.Text = "PVC"
        Me.ComboItem37.Text = "POLYPROPELENE"
        Me.InnerSheathTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InnerSheathTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InnerSheathTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InnerSheathTTT.DisplayMember = "Text"
        Me.InnerSheathTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InnerSheathTTT.DropDownHeight = 100
        Me.InnerSheathTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InnerSheathTTT.DropDownWidth = 150
        Me.InnerSheathTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InnerSheathTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InnerSheathTTT.ForeColor = System.Drawing.Color.Blue
        Me.InnerSheathTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InnerSheathTTT, True)
        Me.InnerSheathTTT.IntegralHeight = False
        Me.InnerSheathTTT.ItemHeight = 17
        Me.InnerSheathTTT.Items.AddRange(New Object() {Me.ComboItem38, Me.ComboItem39, Me.ComboItem30, Me.ComboItem32, Me.ComboItem34})
        Me.InnerSheathTTT.Location = New System.Drawing.Point(620, 220)
        Me.InnerSheathTTT.Name = "InnerSheathTTT"
        Me.InnerSheathTTT.Size = New System.Drawing.Size(110, 23)
        Me.InnerSheathTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.InnerSheathTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Inner Sheath", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InnerSheathTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.InnerSheathTTT.TabIndex = 409
        Me.InnerSheathTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InnerSheathTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InnerSheathTTT.WatermarkText = "Inner Sheath"
        Me.ComboItem38.Text = "XLPE"
        Me.ComboItem39.Text = "FR XLPE"
        Me.ComboItem30.Text = "PVC ST-2"
        Me.ComboItem32.Text = "FR PVC ST-2"
        Me.ComboItem34.Text = "FRLS PVC ST-2"
        Me.OuterScreenTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OuterScreenTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OuterScreenTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OuterScreenTTT.DisplayMember = "Text"
        Me.OuterScreenTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OuterScreenTTT.DropDownHeight = 100
        Me.OuterScreenTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OuterScreenTTT.DropDownWidth = 150
        Me.OuterScreenTTT.Enabled = False
        Me.OuterScreenTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.OuterScreenTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OuterScreenTTT.ForeColor = System.Drawing.Color.Blue
        Me.OuterScreenTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OuterScreenTTT, True)
        Me.OuterScreenTTT.IntegralHeight = False
        Me.OuterScreenTTT.ItemHeight = 17
        Me.OuterScreenTTT.Items.AddRange(New Object() {Me.ComboItem41})
        Me.OuterScreenTTT.Location = New System.Drawing.Point(620, 280)
        Me.OuterScreenTTT.Name = "OuterScreenTTT"
        Me.OuterScreenTTT.Size = New System.Drawing.Size(110, 23)
        Me.OuterScreenTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.OuterScreenTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Armour Type", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("OuterScreenTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.OuterScreenTTT.TabIndex = 410
        Me.OuterScreenTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OuterScreenTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OuterScreenTTT.WatermarkText = "Outer Screen"
        Me.ComboItem41.Text = "Semicone"
        Me.ArmourTypeTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ArmourTypeTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArmourTypeTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ArmourTypeTTT.DisplayMember = "Text"
        Me.ArmourTypeTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ArmourTypeTTT.DropDownHeight = 100
        Me.ArmourTypeTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ArmourTypeTTT.DropDownWidth = 150
        Me.ArmourTypeTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.ArmourTypeTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeTTT.ForeColor = System.Drawing.Color.Blue
        Me.ArmourTypeTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.ArmourTypeTTT, True)
        Me.ArmourTypeTTT.IntegralHeight = False
        Me.ArmourTypeTTT.ItemHeight = 17
        Me.ArmourTypeTTT.Items.AddRange(New Object() {Me.ComboItem42, Me.ComboItem43, Me.ComboItem40, Me.ComboItem49})
        Me.ArmourTypeTTT.Location = New System.Drawing.Point(620, 310)
        Me.ArmourTypeTTT.Name = "ArmourTypeTTT"
        Me.ArmourTypeTTT.Size = New System.Drawing.Size(110, 23)
        Me.ArmourTypeTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.ArmourTypeTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Armour Material", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("ArmourTypeTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.ArmourTypeTTT.TabIndex = 411
        Me.ArmourTypeTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ArmourTypeTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArmourTypeTTT.WatermarkText = "Armour"
        Me.ComboItem42.Text = "GI STRIP"
        Me.ComboItem43.Text = "GI ROUND WIRE"
        Me.ComboItem40.Text = "AL STRIP"
        Me.ComboItem49.Text = "AL ROUND WIRE"
        Me.OuterSheathTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OuterSheathTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OuterSheathTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.OuterSheathTTT.DisplayMember = "Text"
        Me.OuterSheathTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OuterSheathTTT.DropDownHeight = 100
        Me.OuterSheathTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OuterSheathTTT.DropDownWidth = 150
        Me.OuterSheathTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.OuterSheathTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OuterSheathTTT.ForeColor = System.Drawing.Color.Blue
        Me.OuterSheathTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OuterSheathTTT, True)
        Me.OuterSheathTTT.IntegralHeight = False
        Me.OuterSheathTTT.ItemHeight = 17
        Me.OuterSheathTTT.Items.AddRange(New Object() {Me.ComboItem44, Me.ComboItem45, Me.ComboItem35, Me.ComboItem50, Me.ComboItem51, Me.ComboItem52})
        Me.OuterSheathTTT.Location = New System.Drawing.Point(620, 340)
        Me.OuterSheathTTT.Name = "OuterSheathTTT"
        Me.OuterSheathTTT.Size = New System.Drawing.Size(110, 23)
        Me.OuterSheathTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.OuterSheathTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Outer Sheath", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("OuterSheathTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.OuterSheathTTT.TabIndex = 412
        Me.OuterSheathTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.OuterSheathTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OuterSheathTTT.WatermarkText = "Outer Sheath"
        Me.ComboItem44.Text = "XLPE"
        Me.ComboItem45.Text = "FR XLPE"
        Me.ComboItem35.Text = "FRLS XLPE"
        Me.ComboItem50.Text = "PVC ST-2"
        Me.ComboItem51.Text = "FR PVC ST-2"
        Me.ComboItem52.Text = "FRLS PVC ST-2"
        Me.InnerScreenCBTTT.AutoSize = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InnerScreenCBTTT, True)
        Me.InnerScreenCBTTT.Location = New System.Drawing.Point(600, 197)
        Me.InnerScreenCBTTT.Name = "InnerScreenCBTTT"
        Me.InnerScreenCBTTT.Size = New System.Drawing.Size(15, 14)
        Me.InnerScreenCBTTT.TabIndex = 650
        Me.InnerScreenCBTTT.UseVisualStyleBackColor = True
        Me.OuterScreenCBTTT.AutoSize = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.OuterScreenCBTTT, True)
        Me.OuterScreenCBTTT.Location = New System.Drawing.Point(600, 287)
        Me.OuterScreenCBTTT.Name = "OuterScreenCBTTT"
        Me.OuterScreenCBTTT.Size = New System.Drawing.Size(15, 14)
        Me.OuterScreenCBTTT.TabIndex = 651
        Me.OuterScreenCBTTT.UseVisualStyleBackColor = True
        Me.InnerScreenTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InnerScreenTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InnerScreenTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.InnerScreenTTT.DisplayMember = "Text"
        Me.InnerScreenTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.InnerScreenTTT.DropDownHeight = 100
        Me.InnerScreenTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InnerScreenTTT.DropDownWidth = 150
        Me.InnerScreenTTT.Enabled = False
        Me.InnerScreenTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.InnerScreenTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InnerScreenTTT.ForeColor = System.Drawing.Color.Blue
        Me.InnerScreenTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.InnerScreenTTT, True)
        Me.InnerScreenTTT.IntegralHeight = False
        Me.InnerScreenTTT.ItemHeight = 17
        Me.InnerScreenTTT.Items.AddRange(New Object() {Me.ComboItem47})
        Me.InnerScreenTTT.Location = New System.Drawing.Point(620, 190)
        Me.InnerScreenTTT.Name = "InnerScreenTTT"
        Me.InnerScreenTTT.Size = New System.Drawing.Size(110, 23)
        Me.InnerScreenTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.InnerScreenTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Inner Sheath", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("InnerScreenTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.InnerScreenTTT.TabIndex = 654
        Me.InnerScreenTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.InnerScreenTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InnerScreenTTT.WatermarkText = "Inner Screen"
        Me.ComboItem47.Text = "Semicone"
        Me.TapeTTT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TapeTTT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TapeTTT.DisabledForeColor = System.Drawing.Color.Blue
        Me.TapeTTT.DisplayMember = "Text"
        Me.TapeTTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TapeTTT.DropDownHeight = 100
        Me.TapeTTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TapeTTT.DropDownWidth = 150
        Me.TapeTTT.FocusHighlightColor = System.Drawing.SystemColors.Highlight
        Me.TapeTTT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TapeTTT.ForeColor = System.Drawing.Color.Blue
        Me.TapeTTT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.TapeTTT, True)
        Me.TapeTTT.IntegralHeight = False
        Me.TapeTTT.ItemHeight = 17
        Me.TapeTTT.Items.AddRange(New Object() {Me.ComboItem46, Me.ComboItem48})
        Me.TapeTTT.Location = New System.Drawing.Point(620, 250)
        Me.TapeTTT.Name = "TapeTTT"
        Me.TapeTTT.Size = New System.Drawing.Size(110, 23)
        Me.TapeTTT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        eDSuperTooltip.SetSuperTooltip(Me.TapeTTT, New DevComponents.DotNetBar.SuperTooltipInfo("Inner Sheath", "dradaRio", "Select From List", Nothing, CType(resources.GetObject("TapeTTT.SuperTooltip"), System.Drawing.Image), DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.TapeTTT.TabIndex = 656
        Me.TapeTTT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TapeTTT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TapeTTT.WatermarkText = "Tape"
        Me.ComboItem46.Text = "SWELLING TAPE"
        Me.ComboItem48.Text = "COPPER TAPE"
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(630, 22)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        Me.FromLocationT.Border.Class = "TextBoxBorder"
        Me.FromLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FromLocationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FromLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FromLocationT, True)
        Me.FromLocationT.Location = New System.Drawing.Point(100, 160)
        Me.FromLocationT.Name = "FromLocationT"
        Me.FromLocationT.PreventEnterBeep = True
        Me.FromLocationT.Size = New System.Drawing.Size(370, 22)
        Me.FromLocationT.TabIndex = 430
        Me.FromLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FromLocationT.WatermarkText = "From Loaction"
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.RevisionDateT.Size = New System.Drawing.Size(190, 22)
        Me.RevisionDateT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionNoT.DisplayMember = "Text"
        Me.RevisionNoT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.RevisionNoT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RevisionNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionNoT.ForeColor = System.Drawing.Color.Blue
        Me.RevisionNoT.FormattingEnabled = True
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionNoT, True)
        Me.RevisionNoT.ItemHeight = 17
        Me.RevisionNoT.Items.AddRange(New Object() {Me.ComboItem16, Me.ComboItem17, Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25, Me.ComboItem26})
        Me.RevisionNoT.Location = New System.Drawing.Point(100, 100)
        Me.RevisionNoT.Name = "RevisionNoT"
        Me.RevisionNoT.Size = New System.Drawing.Size(190, 23)
        Me.RevisionNoT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RevisionNoT.TabIndex = 428
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        Me.ComboItem16.Text = "R0"
        Me.ComboItem17.Text = "R1"
        Me.ComboItem18.Text = "R2"
        Me.ComboItem19.Text = "R3"
        Me.ComboItem20.Text = "R4"
        Me.ComboItem21.Text = "R5"
        Me.ComboItem22.Text = "R6"
        Me.ComboItem23.Text = "R7"
        Me.ComboItem24.Text = "R8"
        Me.ComboItem25.Text = "R9"
        Me.ComboItem26.Text = "R10"
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 220)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(630, 120)
        Me.RemarksT.TabIndex = 432
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        Me.ToLocationT.Border.Class = "TextBoxBorder"
        Me.ToLocationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ToLocationT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToLocationT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLocationT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ToLocationT, True)
        Me.ToLocationT.Location = New System.Drawing.Point(100, 190)
        Me.ToLocationT.Name = "ToLocationT"
        Me.ToLocationT.PreventEnterBeep = True
        Me.ToLocationT.Size = New System.Drawing.Size(370, 22)
        Me.ToLocationT.TabIndex = 431
        Me.ToLocationT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ToLocationT.WatermarkText = "To Location"
        Me.StarterT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.StarterT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StarterT.DisabledForeColor = System.Drawing.Color.Blue
        Me.StarterT.DisplayMember = "Text"
        Me.StarterT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StarterT.DropDownHeight = 100
        Me.StarterT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StarterT.DropDownWidth = 150
        Me.StarterT.Enabled = False

    End Sub

End Class
