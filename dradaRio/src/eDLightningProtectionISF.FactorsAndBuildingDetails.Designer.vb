Partial Class eDLightningProtectionISF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDLightningProtectionISF))
        Me.RadioButton15.Location = New System.Drawing.Point(10, 280)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(335, 36)
        Me.RadioButton15.TabIndex = 342
        Me.RadioButton15.Tag = "1.7"
        Me.RadioButton15.Text = "Schools, hospitals, children’s and other homes, places" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of assembly"
        Me.RadioButton15.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(370, 40)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 18)
        Me.Label35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.TabIndex = 333
        Me.Label35.Values.Text = "0.3"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(370, 110)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 335
        Me.Label34.Values.Text = "0.8"
        '
        'FactorDP
        '
        Me.FactorDP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.FactorDP.Controls.Add(Me.Label45)
        Me.FactorDP.Controls.Add(Me.Label29)
        Me.FactorDP.Controls.Add(Me.RadioButton18)
        Me.FactorDP.Controls.Add(Me.Label36)
        Me.FactorDP.Controls.Add(Me.RadioButton21)
        Me.FactorDP.Controls.Add(Me.RadioButton14)
        Me.FactorDP.Controls.Add(Me.Label33)
        Me.FactorDP.Flags = 65534
        Me.FactorDP.LastVisibleSet = True
        Me.FactorDP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.FactorDP.Name = "FactorDP"
        Me.FactorDP.Size = New System.Drawing.Size(425, 409)
        Me.FactorDP.Text = "Factor D"
        Me.FactorDP.TextTitle = ""
        Me.FactorDP.ToolTipBody = "Project Data Retrieve"
        Me.FactorDP.ToolTipImage = CType(resources.GetObject("FactorDP.ToolTipImage"), System.Drawing.Image)
        Me.FactorDP.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.FactorDP.ToolTipTitle = "dradaRio"
        Me.FactorDP.UniqueName = "FAD3FB27FB13433976950782C84C302C"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(61, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(289, 20)
        Me.Label45.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label45.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label45.TabIndex = 346
        Me.Label45.Values.Text = "Table 1D Weighting Factor ‘D’ (Degree of Isolation)"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(371, 151)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 18)
        Me.Label29.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label29.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.TabIndex = 345
        Me.Label29.Values.Text = "2.0"
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton18.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.Location = New System.Drawing.Point(11, 111)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(334, 36)
        Me.RadioButton18.TabIndex = 342
        Me.RadioButton18.Tag = "1.0"
        Me.RadioButton18.Text = "Structure located in an area with few other structures" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or trees of similar height"
        Me.RadioButton18.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(371, 41)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 341
        Me.Label36.Values.Text = "0.4"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton21.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton21.Location = New System.Drawing.Point(11, 41)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(337, 52)
        Me.RadioButton21.TabIndex = 340
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Tag = "0.4"
        Me.RadioButton21.Text = "Structure located in a large area of structures or trees" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the same or greater height, for example, in a large" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "town or forest"
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton14.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.Location = New System.Drawing.Point(11, 161)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(315, 36)
        Me.RadioButton14.TabIndex = 344
        Me.RadioButton14.Tag = "2.0"
        Me.RadioButton14.Text = "Structure completely isolated or exceeding at least" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "twice the height of surrounding structures or trees"
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(371, 101)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 18)
        Me.Label33.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label33.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.TabIndex = 343
        Me.Label33.Values.Text = "1.0"
        '
        'FactorEP
        '
        Me.FactorEP.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.FactorEP.Controls.Add(Me.Label46)
        Me.FactorEP.Controls.Add(Me.Label40)
        Me.FactorEP.Controls.Add(Me.Label38)
        Me.FactorEP.Controls.Add(Me.Label37)
        Me.FactorEP.Controls.Add(Me.RadioButton24)
        Me.FactorEP.Controls.Add(Me.Label39)
        Me.FactorEP.Controls.Add(Me.RadioButton22)
        Me.FactorEP.Controls.Add(Me.RadioButton23)
        Me.FactorEP.Controls.Add(Me.RadioButton25)
        Me.FactorEP.Flags = 65534
        Me.FactorEP.LastVisibleSet = True
        Me.FactorEP.MinimumSize = New System.Drawing.Size(50, 50)
        Me.FactorEP.Name = "FactorEP"
        Me.FactorEP.Size = New System.Drawing.Size(425, 409)
        Me.FactorEP.Text = "Factor E"
        Me.FactorEP.ToolTipTitle = "Page ToolTip"
        Me.FactorEP.UniqueName = "871C130A07AB4F22A4AC665C5C73DBFB"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Maroon
        Me.Label46.Location = New System.Drawing.Point(60, 10)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(267, 20)
        Me.Label46.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label46.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label46.TabIndex = 354
        Me.Label46.Values.Text = "Table 1E Weighting Factor ‘E’ (Type of Country)"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(370, 130)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 18)
        Me.Label40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label40.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.TabIndex = 353
        Me.Label40.Values.Text = "1.7"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(370, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 349
        Me.Label38.Values.Text = "1.0"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(370, 100)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 18)
        Me.Label37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.TabIndex = 351
        Me.Label37.Values.Text = "1.3"
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton24.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton24.Checked = True
        Me.RadioButton24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton24.Location = New System.Drawing.Point(10, 40)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(166, 20)
        Me.RadioButton24.TabIndex = 346
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Tag = "0.3"
        Me.RadioButton24.Text = "Flat country at any level "
        Me.RadioButton24.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(370, 40)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(28, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 347
        Me.Label39.Values.Text = "0.3"
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton22.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.Location = New System.Drawing.Point(10, 100)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(282, 20)
        Me.RadioButton22.TabIndex = 350
        Me.RadioButton22.Tag = "1.3"
        Me.RadioButton22.Text = "Mountain country between 300 m and 900 m"
        Me.RadioButton22.UseVisualStyleBackColor = False
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton23.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton23.Location = New System.Drawing.Point(10, 70)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(89, 20)
        Me.RadioButton23.TabIndex = 348
        Me.RadioButton23.Tag = "1.0"
        Me.RadioButton23.Text = "Hill country"
        Me.RadioButton23.UseVisualStyleBackColor = False
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton25.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RadioButton25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton25.Location = New System.Drawing.Point(10, 130)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(202, 20)
        Me.RadioButton25.TabIndex = 352
        Me.RadioButton25.Tag = "1.7"
        Me.RadioButton25.Text = "Mountain country above 900 m"
        Me.RadioButton25.UseVisualStyleBackColor = False
        '
        'GP1
        '
        Me.GP1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.GP1.HeaderVisibleSecondary = False
        Me.GP1.Location = New System.Drawing.Point(10, 80)
        Me.GP1.Name = "GP1"
        '
        'GP1.Panel
        '
        Me.GP1.Panel.Controls.Add(Me.LPSShapeT)
        Me.GP1.Panel.Controls.Add(Me.Label1)
        Me.GP1.Panel.Controls.Add(Me.Label56)
        Me.GP1.Panel.Controls.Add(Me.BuildingLengthT)
        Me.GP1.Panel.Controls.Add(Me.Label66)
        Me.GP1.Panel.Controls.Add(Me.Label11)
        Me.GP1.Panel.Controls.Add(Me.LPSSizeT)
        Me.GP1.Panel.Controls.Add(Me.Label3)
        Me.GP1.Panel.Controls.Add(Me.Label60)
        Me.GP1.Panel.Controls.Add(Me.BuildingWidthT)
        Me.GP1.Panel.Controls.Add(Me.HorizontalMeshDiamentionT)
        Me.GP1.Panel.Controls.Add(Me.Label2)
        Me.GP1.Panel.Controls.Add(Me.Label47)
        Me.GP1.Panel.Controls.Add(Me.Label5)
        Me.GP1.Panel.Controls.Add(Me.AcceptableRiskT)
        Me.GP1.Panel.Controls.Add(Me.BuildingHeightT)
        Me.GP1.Panel.Controls.Add(Me.Label59)
        Me.GP1.Panel.Controls.Add(Me.Label4)
        Me.GP1.Panel.Controls.Add(Me.Label51)
        Me.GP1.Panel.Controls.Add(Me.Label6)
        Me.GP1.Panel.Controls.Add(Me.LightningFlashesT)
        Me.GP1.Panel.Controls.Add(Me.PlaceCloseToT)
        Me.GP1.Panel.Controls.Add(Me.Label52)
        Me.GP1.Panel.Controls.Add(Me.Label8)
        Me.GP1.Panel.Controls.Add(Me.AirTerminationNetworkT)
        Me.GP1.Panel.Controls.Add(Me.MountingHeightT)
        Me.GP1.Panel.Controls.Add(Me.Label48)
        Me.GP1.Panel.Controls.Add(Me.Label7)
        Me.GP1.Panel.Controls.Add(Me.ThunderStormDaysperAnnumT)
        Me.GP1.Panel.Controls.Add(Me.Label9)
        Me.GP1.Panel.Controls.Add(Me.Label10)
        Me.GP1.Panel.Controls.Add(Me.ConeofProtectionT)
        Me.GP1.Size = New System.Drawing.Size(330, 390)
        Me.GP1.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.GP1.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.GP1.StateNormal.HeaderPrimary.Border.Width = 1
        Me.GP1.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.GP1.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.GP1.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GP1.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.GP1.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.GP1.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GP1.TabIndex = 2
        Me.GP1.Tag = ""
        Me.GP1.ValuesPrimary.Heading = "Building Details"
        Me.GP1.ValuesPrimary.Image = Nothing
        Me.GP1.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 18)
        Me.Label1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TabIndex = 294
        Me.Label1.Values.Text = "Building Length (L)"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Maroon
        Me.Label56.Location = New System.Drawing.Point(10, 310)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(127, 18)
        Me.Label56.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label56.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label56.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.TabIndex = 410
        Me.Label56.Values.Text = "LPS Conductor Shape"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Maroon
        Me.Label66.Location = New System.Drawing.Point(10, 340)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(116, 18)
        Me.Label66.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label66.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label66.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.TabIndex = 328
        Me.Label66.Values.Text = "LPS Conductor Size"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(260, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 18)
        Me.Label11.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label11.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TabIndex = 296
        Me.Label11.Values.Text = "Mtr."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 297
        Me.Label3.Values.Text = "Building Width (W)"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(260, 190)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(32, 18)
        Me.Label60.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label60.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.TabIndex = 326
        Me.Label60.Values.Text = "Mtr."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(260, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 299
        Me.Label2.Values.Text = "Mtr."
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Maroon
        Me.Label47.Location = New System.Drawing.Point(10, 190)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(164, 18)
        Me.Label47.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label47.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.TabIndex = 324
        Me.Label47.Values.Text = "Horizontal Mesh Diamention"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 300
        Me.Label5.Values.Text = "Building Height (H)"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Maroon
        Me.Label59.Location = New System.Drawing.Point(10, 280)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(95, 18)
        Me.Label59.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label59.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label59.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.TabIndex = 322
        Me.Label59.Values.Text = "Acceptable Risk"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(260, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 302
        Me.Label4.Values.Text = "Mtr."
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(260, 130)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 18)
        Me.Label51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.TabIndex = 321
        Me.Label51.Values.Text = "/Km²"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(10, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 18)
        Me.Label6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TabIndex = 303
        Me.Label6.Values.Text = "Place / Close To"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Maroon
        Me.Label52.Location = New System.Drawing.Point(10, 130)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(156, 18)
        Me.Label52.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label52.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.TabIndex = 319
        Me.Label52.Values.Text = "Lightning Flashes / Annum"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(10, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 305
        Me.Label8.Values.Text = "Mounting Height"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Maroon
        Me.Label48.Location = New System.Drawing.Point(10, 160)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(144, 18)
        Me.Label48.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label48.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.TabIndex = 317
        Me.Label48.Values.Text = "Air Termination Network"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(260, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 307
        Me.Label7.Values.Text = "Mtr."
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 250)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 18)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 308
        Me.Label9.Values.Text = "Cone of Protection"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(260, 250)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 18)
        Me.Label10.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label10.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label10.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TabIndex = 312
        Me.Label10.Values.Text = "Degree"
        '
        'eDImgList
        '
        Me.eDImgList.ImageStream = CType(resources.GetObject("eDImgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImgList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImgList.Images.SetKeyName(0, "eDLightning Protection-Building Shape-1.jpg")
        Me.eDImgList.Images.SetKeyName(1, "eDLightning Protection-Building Shape-2.jpg")
        Me.eDImgList.Images.SetKeyName(2, "eDLightning Protection-Building Shape-3.jpg")
        Me.eDImgList.Images.SetKeyName(3, "eDLightning Protection-Building Shape-4.jpg")
        Me.eDImgList.Images.SetKeyName(4, "eDLightning Protection-Building Shape-5.jpg")
        Me.eDImgList.Images.SetKeyName(5, "eDLightning Protection-Building Shape-6.jpg")
        '
        'eDTabControl
        '
        Me.eDTabControl.AllowPageReorder = False
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.SameWidthAndHeight
        Me.eDTabControl.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.eDTabControl.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellCustom1
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(843, 662)
        Me.eDTabControl.TabIndex = 411
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        '
        'ResultB
        '
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        '
        'InputTabT
        '
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Controls.Add(Me.BuildingGeometryExpP)
        Me.InputTabT.Controls.Add(Me.DegreeofIsolationG)
        Me.InputTabT.Controls.Add(Me.GP1)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(793, 660)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        '
        'InputsG
        '
        Me.InputsG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(11, 12)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.NonHazardousRB)
        Me.InputsG.Panel.Controls.Add(Me.HazardousRB)
        Me.InputsG.Size = New System.Drawing.Size(330, 61)
        Me.InputsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.InputsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.InputsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.InputsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputsG.TabIndex = 1
        Me.InputsG.Tag = ""
        Me.InputsG.ValuesPrimary.Heading = "Area Classification"
        Me.InputsG.ValuesPrimary.Image = Nothing
        Me.InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'ResultsTabT
        '
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.OutputG)
        Me.ResultsTabT.Controls.Add(Me.BuildingRoofExpP)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(1101, 660)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        '
        'OutputG
        '
        Me.OutputG.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.OutputG.HeaderVisibleSecondary = False
        Me.OutputG.Location = New System.Drawing.Point(10, 10)
        Me.OutputG.Name = "OutputG"
        '
        'OutputG.Panel
        '
        Me.OutputG.Panel.Controls.Add(Me.Label73)
        Me.OutputG.Panel.Controls.Add(Me.Label49)
        Me.OutputG.Panel.Controls.Add(Me.Label13)
        Me.OutputG.Panel.Controls.Add(Me.NoofTestLinksTT)
        Me.OutputG.Panel.Controls.Add(Me.Label61)
        Me.OutputG.Panel.Controls.Add(Me.NoofDownConductorsTT)
        Me.OutputG.Panel.Controls.Add(Me.TotalRoofAreaTT)
        Me.OutputG.Panel.Controls.Add(Me.Label74)
        Me.OutputG.Panel.Controls.Add(Me.Label14)
        Me.OutputG.Panel.Controls.Add(Me.ProbabilityofLightningStruckTT)
        Me.OutputG.Panel.Controls.Add(Me.ProtectedZoneTT)
        Me.OutputG.Panel.Controls.Add(Me.NoofEarthPitsTT)
        Me.OutputG.Panel.Controls.Add(Me.Label58)
        Me.OutputG.Panel.Controls.Add(Me.CollectionAreaTT)
        Me.OutputG.Panel.Controls.Add(Me.Label62)
        Me.OutputG.Panel.Controls.Add(Me.Label71)
        Me.OutputG.Panel.Controls.Add(Me.Label41)
        Me.OutputG.Panel.Controls.Add(Me.Label65)
        Me.OutputG.Panel.Controls.Add(Me.Label12)
        Me.OutputG.Panel.Controls.Add(Me.SpacingBtwConductorWidthTT)
        Me.OutputG.Panel.Controls.Add(Me.SuggestionTT)
        Me.OutputG.Panel.Controls.Add(Me.Label53)
        Me.OutputG.Panel.Controls.Add(Me.LengthofPerimeterconductorTT)
        Me.OutputG.Panel.Controls.Add(Me.Label72)
        Me.OutputG.Panel.Controls.Add(Me.WeightingFactorTT)
        Me.OutputG.Panel.Controls.Add(Me.LengthWiseConductorTT)
        Me.OutputG.Panel.Controls.Add(Me.ThunderStormDaysperAnnumTT)
        Me.OutputG.Panel.Controls.Add(Me.SpacingBtwConductorLengthTT)
        Me.OutputG.Panel.Controls.Add(Me.Label63)
        Me.OutputG.Panel.Controls.Add(Me.Label54)
        Me.OutputG.Panel.Controls.Add(Me.Label57)
        Me.OutputG.Panel.Controls.Add(Me.Label70)
        Me.OutputG.Panel.Controls.Add(Me.TotalConductorOnRoofTT)
        Me.OutputG.Panel.Controls.Add(Me.WidthWiseConductorTT)
        Me.OutputG.Panel.Controls.Add(Me.LightningFlashesTT)
        Me.OutputG.Panel.Controls.Add(Me.LengthofDownConductorTT)
        Me.OutputG.Panel.Controls.Add(Me.Label67)
        Me.OutputG.Panel.Controls.Add(Me.Label55)
        Me.OutputG.Panel.Controls.Add(Me.OverallRiskFactorTT)
        Me.OutputG.Panel.Controls.Add(Me.Label69)
        Me.OutputG.Panel.Controls.Add(Me.LengthofConductorLengthWiseTT)
        Me.OutputG.Panel.Controls.Add(Me.Label64)
        Me.OutputG.Panel.Controls.Add(Me.Label68)
        Me.OutputG.Panel.Controls.Add(Me.LengthofConductorWidthWiseTT)
        Me.OutputG.Panel.Controls.Add(Me.Label50)
    End Sub

End Class
