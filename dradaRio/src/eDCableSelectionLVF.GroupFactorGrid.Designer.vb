Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.KryptonHeaderGroup2.Tag = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Compare Cables"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.ExportExcelB.Image = CType(resources.GetObject("ExportExcelB.Image"), System.Drawing.Image)
        Me.ExportExcelB.ToolTipBody = "Export To Excel"
        Me.ExportExcelB.ToolTipImage = CType(resources.GetObject("ExportExcelB.ToolTipImage"), System.Drawing.Image)
        Me.ExportExcelB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.ExportExcelB.ToolTipTitle = "dradaRio"
        Me.ExportExcelB.UniqueName = "634A532BA8024FD542BD6931B56FD6AF"
        Me.eDSpreadSheet.BackColor = System.Drawing.Color.White
        Me.eDSpreadSheet.ColumnHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSpreadSheet.LeadHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Location = New System.Drawing.Point(0, 0)
        Me.eDSpreadSheet.Name = "eDSpreadSheet"
        Me.eDSpreadSheet.RowHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Script = Nothing
        Me.eDSpreadSheet.SheetTabContextMenuStrip = Nothing
        Me.eDSpreadSheet.SheetTabNewButtonVisible = False
        Me.eDSpreadSheet.SheetTabVisible = False
        Me.eDSpreadSheet.SheetTabWidth = 60
        Me.eDSpreadSheet.ShowScrollEndSpacing = False
        Me.eDSpreadSheet.Size = New System.Drawing.Size(738, 493)
        Me.eDSpreadSheet.TabIndex = 2
        Me.eDSpreadSheet.Text = "ReoGridControl1"
        Me.T1TabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.T1TabT.Controls.Add(Me.eDGridPanel)
        Me.T1TabT.Flags = 65534
        Me.T1TabT.LastVisibleSet = True
        Me.T1TabT.MinimumSize = New System.Drawing.Size(50, 50)
        Me.T1TabT.Name = "T1TabT"
        Me.T1TabT.Size = New System.Drawing.Size(759, 539)
        Me.T1TabT.Text = "1"
        Me.T1TabT.TextTitle = "1"
        Me.T1TabT.ToolTipTitle = "Page ToolTip"
        Me.T1TabT.UniqueName = "F2CBA65ECACF46090D8AE1751E58158C"
        Me.T1TabT.Visible = False
        Me.eDGridPanel.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellSheet
        Me.eDGridPanel.HeaderVisibleSecondary = False
        Me.eDGridPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDGridPanel.Name = "eDGridPanel"
        Me.eDGridPanel.Panel.Controls.Add(Me.PictureBox3)
        Me.eDGridPanel.Panel.Controls.Add(Me.PictureBox2)
        Me.eDGridPanel.Panel.Controls.Add(Me.PictureBox1)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line34)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line33)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line32)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line31)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line30)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line29)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line28)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line27)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line26)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line25)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line24)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line23)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line22)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line21)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line20)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line19)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line18)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line17)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line16)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line15)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line14)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line13)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line12)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line11)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line10)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line9)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line8)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line7)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line6)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line5)
        Me.eDGridPanel.Panel.Controls.Add(Me.Line4)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label70)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label46)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label71)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label39)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label72)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label38)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label73)
        Me.eDGridPanel.Panel.Controls.Add(Me.KryptonLabel83)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label74)
        Me.eDGridPanel.Panel.Controls.Add(Me.TrefoilTouchingCB)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label65)
        Me.eDGridPanel.Panel.Controls.Add(Me.HorizontalFormationCB)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label66)
        Me.eDGridPanel.Panel.Controls.Add(Me.TierFormationCB)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label67)
        Me.eDGridPanel.Panel.Controls.Add(Me.eDSelectDataGrid)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label68)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label36)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label69)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label34)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label64)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label21)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label63)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label48)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label62)
        Me.eDGridPanel.Panel.Controls.Add(Me.GFT)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label61)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label49)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label60)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label50)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label59)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label51)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label58)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label52)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label57)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label53)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label56)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label54)
        Me.eDGridPanel.Panel.Controls.Add(Me.Label55)
        Me.eDGridPanel.Size = New System.Drawing.Size(890, 480)
        Me.eDGridPanel.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.eDGridPanel.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDGridPanel.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDGridPanel.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDGridPanel.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDGridPanel.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDGridPanel.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDGridPanel.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDGridPanel.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDGridPanel.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDGridPanel.TabIndex = 649
        Me.eDGridPanel.Tag = ""
        Me.eDGridPanel.ValuesPrimary.Heading = "Select Group Factor"
        Me.eDGridPanel.ValuesPrimary.Image = Nothing
        Me.eDGridPanel.ValuesSecondary.Heading = ""
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(560, 50)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(230, 80)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 544
        Me.PictureBox3.TabStop = False
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(310, 50)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(230, 80)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 543
        Me.PictureBox2.TabStop = False
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(60, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(230, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 542
        Me.PictureBox1.TabStop = False
        Me.Line34.BackColor = System.Drawing.Color.Transparent
        Me.Line34.Location = New System.Drawing.Point(800, 0)
        Me.Line34.Name = "Line34"
        Me.Line34.Size = New System.Drawing.Size(1, 200)
        Me.Line34.TabIndex = 541
        Me.Line34.Text = "Line34"
        Me.Line34.VerticalLine = True
        Me.Line33.BackColor = System.Drawing.Color.Transparent
        Me.Line33.Location = New System.Drawing.Point(750, 170)
        Me.Line33.Name = "Line33"
        Me.Line33.Size = New System.Drawing.Size(1, 30)
        Me.Line33.TabIndex = 540
        Me.Line33.Text = "Line33"
        Me.Line33.VerticalLine = True
        Me.Line32.BackColor = System.Drawing.Color.Transparent
        Me.Line32.Location = New System.Drawing.Point(700, 170)
        Me.Line32.Name = "Line32"
        Me.Line32.Size = New System.Drawing.Size(1, 30)
        Me.Line32.TabIndex = 539
        Me.Line32.Text = "Line32"
        Me.Line32.VerticalLine = True
        Me.Line31.BackColor = System.Drawing.Color.Transparent
        Me.Line31.Location = New System.Drawing.Point(650, 170)
        Me.Line31.Name = "Line31"
        Me.Line31.Size = New System.Drawing.Size(1, 30)
        Me.Line31.TabIndex = 538
        Me.Line31.Text = "Line31"
        Me.Line31.VerticalLine = True
        Me.Line30.BackColor = System.Drawing.Color.Transparent
        Me.Line30.Location = New System.Drawing.Point(600, 170)
        Me.Line30.Name = "Line30"
        Me.Line30.Size = New System.Drawing.Size(1, 30)
        Me.Line30.TabIndex = 537
        Me.Line30.Text = "Line30"
        Me.Line30.VerticalLine = True
        Me.Line29.BackColor = System.Drawing.Color.Transparent
        Me.Line29.Location = New System.Drawing.Point(500, 170)
        Me.Line29.Name = "Line29"
        Me.Line29.Size = New System.Drawing.Size(1, 30)
        Me.Line29.TabIndex = 536
        Me.Line29.Text = "Line29"
        Me.Line29.VerticalLine = True
        Me.Line28.BackColor = System.Drawing.Color.Transparent
        Me.Line28.Location = New System.Drawing.Point(450, 170)
        Me.Line28.Name = "Line28"
        Me.Line28.Size = New System.Drawing.Size(1, 30)
        Me.Line28.TabIndex = 535
        Me.Line28.Text = "Line28"
        Me.Line28.VerticalLine = True
        Me.Line27.BackColor = System.Drawing.Color.Transparent
        Me.Line27.Location = New System.Drawing.Point(400, 170)
        Me.Line27.Name = "Line27"
        Me.Line27.Size = New System.Drawing.Size(1, 30)
        Me.Line27.TabIndex = 534
        Me.Line27.Text = "Line27"
        Me.Line27.VerticalLine = True
        Me.Line26.BackColor = System.Drawing.Color.Transparent
        Me.Line26.Location = New System.Drawing.Point(350, 170)
        Me.Line26.Name = "Line26"
        Me.Line26.Size = New System.Drawing.Size(1, 30)
        Me.Line26.TabIndex = 533
        Me.Line26.Text = "Line26"
        Me.Line26.VerticalLine = True
        Me.Line25.BackColor = System.Drawing.Color.Transparent
        Me.Line25.Location = New System.Drawing.Point(250, 170)
        Me.Line25.Name = "Line25"
        Me.Line25.Size = New System.Drawing.Size(1, 30)
        Me.Line25.TabIndex = 532
        Me.Line25.Text = "Line25"
        Me.Line25.VerticalLine = True
        Me.Line24.BackColor = System.Drawing.Color.Transparent
        Me.Line24.Location = New System.Drawing.Point(200, 170)
        Me.Line24.Name = "Line24"
        Me.Line24.Size = New System.Drawing.Size(1, 30)
        Me.Line24.TabIndex = 531
        Me.Line24.Text = "Line24"
        Me.Line24.VerticalLine = True
        Me.Line23.BackColor = System.Drawing.Color.Transparent
        Me.Line23.Location = New System.Drawing.Point(150, 170)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(1, 30)
        Me.Line23.TabIndex = 530
        Me.Line23.Text = "Line23"
        Me.Line23.VerticalLine = True
        Me.Line22.BackColor = System.Drawing.Color.Transparent
        Me.Line22.Location = New System.Drawing.Point(100, 170)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(1, 30)
        Me.Line22.TabIndex = 529
        Me.Line22.Text = "Line22"
        Me.Line22.VerticalLine = True
        Me.Line21.BackColor = System.Drawing.Color.Transparent
        Me.Line21.Location = New System.Drawing.Point(10, 140)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(1, 280)
        Me.Line21.TabIndex = 528
        Me.Line21.Text = "Line21"
        Me.Line21.VerticalLine = True
        Me.Line20.BackColor = System.Drawing.Color.Transparent
        Me.Line20.Location = New System.Drawing.Point(10, 420)
        Me.Line20.Name = "Line20"
        Me.Line20.Size = New System.Drawing.Size(40, 1)
        Me.Line20.TabIndex = 527
        Me.Line20.Text = "Line20"
        Me.Line19.BackColor = System.Drawing.Color.Transparent
        Me.Line19.Location = New System.Drawing.Point(10, 400)
        Me.Line19.Name = "Line19"
        Me.Line19.Size = New System.Drawing.Size(40, 1)
        Me.Line19.TabIndex = 526
        Me.Line19.Text = "Line19"
        Me.Line18.BackColor = System.Drawing.Color.Transparent
        Me.Line18.Location = New System.Drawing.Point(10, 380)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(40, 1)
        Me.Line18.TabIndex = 525
        Me.Line18.Text = "Line18"
        Me.Line17.BackColor = System.Drawing.Color.Transparent
        Me.Line17.Location = New System.Drawing.Point(10, 360)
        Me.Line17.Name = "Line17"
        Me.Line17.Size = New System.Drawing.Size(40, 1)
        Me.Line17.TabIndex = 524
        Me.Line17.Text = "Line17"
        Me.Line16.BackColor = System.Drawing.Color.Transparent
        Me.Line16.Location = New System.Drawing.Point(10, 340)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(40, 1)
        Me.Line16.TabIndex = 523
        Me.Line16.Text = "Line16"
        Me.Line15.BackColor = System.Drawing.Color.Transparent
        Me.Line15.Location = New System.Drawing.Point(10, 320)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(40, 1)
        Me.Line15.TabIndex = 522
        Me.Line15.Text = "Line15"
        Me.Line14.BackColor = System.Drawing.Color.Transparent
        Me.Line14.Location = New System.Drawing.Point(10, 300)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(40, 1)
        Me.Line14.TabIndex = 521
        Me.Line14.Text = "Line14"
        Me.Line13.BackColor = System.Drawing.Color.Transparent
        Me.Line13.Location = New System.Drawing.Point(10, 280)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(40, 1)
        Me.Line13.TabIndex = 520
        Me.Line13.Text = "Line13"
        Me.Line12.BackColor = System.Drawing.Color.Transparent
        Me.Line12.Location = New System.Drawing.Point(10, 260)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(40, 1)
        Me.Line12.TabIndex = 519
        Me.Line12.Text = "Line12"
        Me.Line11.BackColor = System.Drawing.Color.Transparent
        Me.Line11.Location = New System.Drawing.Point(10, 240)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(40, 1)
        Me.Line11.TabIndex = 518
        Me.Line11.Text = "Line11"
        Me.Line10.BackColor = System.Drawing.Color.Transparent
        Me.Line10.Location = New System.Drawing.Point(10, 220)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(40, 1)
        Me.Line10.TabIndex = 517
        Me.Line10.Text = "Line10"
        Me.Line9.BackColor = System.Drawing.Color.Transparent
        Me.Line9.Location = New System.Drawing.Point(10, 200)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(40, 1)
        Me.Line9.TabIndex = 516
        Me.Line9.Text = "Line9"
        Me.Line8.BackColor = System.Drawing.Color.Transparent
        Me.Line8.Location = New System.Drawing.Point(550, 0)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(1, 200)
        Me.Line8.TabIndex = 515
        Me.Line8.Text = "Line8"
        Me.Line8.VerticalLine = True
        Me.Line7.BackColor = System.Drawing.Color.Transparent
        Me.Line7.Location = New System.Drawing.Point(300, 0)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(1, 200)
        Me.Line7.TabIndex = 514
        Me.Line7.Text = "Line7"
        Me.Line7.VerticalLine = True
        Me.Line6.BackColor = System.Drawing.Color.Transparent
        Me.Line6.Location = New System.Drawing.Point(50, 0)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(1, 200)
        Me.Line6.TabIndex = 513
        Me.Line6.Text = "Line6"
        Me.Line6.VerticalLine = True
        Me.Line5.BackColor = System.Drawing.Color.Transparent
        Me.Line5.Location = New System.Drawing.Point(50, 170)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(750, 1)
        Me.Line5.TabIndex = 512
        Me.Line5.Text = "Line5"
        Me.Line4.BackColor = System.Drawing.Color.Transparent
        Me.Line4.Location = New System.Drawing.Point(10, 140)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(790, 1)
        Me.Line4.TabIndex = 511
        Me.Line4.Text = "Line4"
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Maroon
        Me.Label70.Location = New System.Drawing.Point(760, 180)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(31, 18)
        Me.Label70.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label70.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label70.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.TabIndex = 510
        Me.Label70.Values.Text = "600"
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Maroon
        Me.Label46.Location = New System.Drawing.Point(10, 150)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(44, 47)
        Me.Label46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.TabIndex = 43
        Me.Label46.Values.Text = "No. of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Treys"
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Maroon
        Me.Label71.Location = New System.Drawing.Point(710, 180)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(31, 18)
        Me.Label71.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label71.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label71.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.TabIndex = 509
        Me.Label71.Values.Text = "450"
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(380, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(105, 18)
        Me.Label39.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label39.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.TabIndex = 41
        Me.Label39.Values.Text = "Multi Core Cables"
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Maroon
        Me.Label72.Location = New System.Drawing.Point(660, 180)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(31, 18)
        Me.Label72.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label72.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label72.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.TabIndex = 508
        Me.Label72.Values.Text = "300"
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Maroon
        Me.Label38.Location = New System.Drawing.Point(630, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(105, 18)
        Me.Label38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.TabIndex = 42
        Me.Label38.Values.Text = "Multi Core Cables"
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Maroon
        Me.Label73.Location = New System.Drawing.Point(610, 180)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(31, 18)
        Me.Label73.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label73.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label73.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.TabIndex = 507
        Me.Label73.Values.Text = "150"
        Me.KryptonLabel83.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel83.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel83.Location = New System.Drawing.Point(390, 150)
        Me.KryptonLabel83.Name = "KryptonLabel83"
        Me.KryptonLabel83.Size = New System.Drawing.Size(83, 18)
        Me.KryptonLabel83.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel83.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel83.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel83.TabIndex = 44
        Me.KryptonLabel83.Values.Text = "Spacing(mm)"
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Maroon
        Me.Label74.Location = New System.Drawing.Point(560, 180)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(17, 18)
        Me.Label74.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label74.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label74.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.TabIndex = 506
        Me.Label74.Values.Text = "0"
        Me.TrefoilTouchingCB.AutoSize = True
        Me.TrefoilTouchingCB.BackColor = System.Drawing.Color.Transparent
        Me.TrefoilTouchingCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TrefoilTouchingCB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrefoilTouchingCB.Location = New System.Drawing.Point(120, 30)
        Me.TrefoilTouchingCB.Name = "TrefoilTouchingCB"
        Me.TrefoilTouchingCB.Size = New System.Drawing.Size(108, 17)
        Me.TrefoilTouchingCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TrefoilTouchingCB.TabIndex = 45
        Me.TrefoilTouchingCB.Text = "Trefoil Touching"
        Me.TrefoilTouchingCB.TextColor = System.Drawing.Color.Maroon
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Maroon
        Me.Label65.Location = New System.Drawing.Point(510, 180)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(31, 18)
        Me.Label65.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label65.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label65.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.TabIndex = 505
        Me.Label65.Values.Text = "600"
        Me.HorizontalFormationCB.AutoSize = True
        Me.HorizontalFormationCB.BackColor = System.Drawing.Color.Transparent
        Me.HorizontalFormationCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HorizontalFormationCB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorizontalFormationCB.Location = New System.Drawing.Point(370, 30)
        Me.HorizontalFormationCB.Name = "HorizontalFormationCB"
        Me.HorizontalFormationCB.Size = New System.Drawing.Size(133, 17)
        Me.HorizontalFormationCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.HorizontalFormationCB.TabIndex = 46
        Me.HorizontalFormationCB.Text = "Horizontal Formation"
        Me.HorizontalFormationCB.TextColor = System.Drawing.Color.Maroon
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Maroon
        Me.Label66.Location = New System.Drawing.Point(460, 180)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(31, 18)
        Me.Label66.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label66.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label66.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.TabIndex = 504
        Me.Label66.Values.Text = "450"
        Me.TierFormationCB.AutoSize = True
        Me.TierFormationCB.BackColor = System.Drawing.Color.Transparent
        Me.TierFormationCB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TierFormationCB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TierFormationCB.Location = New System.Drawing.Point(630, 30)
        Me.TierFormationCB.Name = "TierFormationCB"
        Me.TierFormationCB.Size = New System.Drawing.Size(100, 17)
        Me.TierFormationCB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TierFormationCB.TabIndex = 47
        Me.TierFormationCB.Text = "Tier Formation"
        Me.TierFormationCB.TextColor = System.Drawing.Color.Maroon
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Maroon
        Me.Label67.Location = New System.Drawing.Point(410, 180)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(31, 18)
        Me.Label67.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label67.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label67.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.TabIndex = 503
        Me.Label67.Values.Text = "300"
        Me.eDSelectDataGrid.AllowUserToDeleteRows = False
        Me.eDSelectDataGrid.AllowUserToResizeColumns = False
        Me.eDSelectDataGrid.AllowUserToResizeRows = False
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.eDSelectDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eDSelectDataGrid.ColumnHeadersVisible = False
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eDSelectDataGrid.DefaultCellStyle = DataGridViewCellStyle38
        Me.eDSelectDataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.eDSelectDataGrid.EnableHeadersVisualStyles = False
        Me.eDSelectDataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDSelectDataGrid.Location = New System.Drawing.Point(50, 200)
        Me.eDSelectDataGrid.MultiSelect = False
        Me.eDSelectDataGrid.Name = "eDSelectDataGrid"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eDSelectDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.eDSelectDataGrid.RowHeadersVisible = False
        Me.eDSelectDataGrid.RowHeadersWidth = 25
        Me.eDSelectDataGrid.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.eDSelectDataGrid.Size = New System.Drawing.Size(750, 220)
        Me.eDSelectDataGrid.TabIndex = 7
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Maroon
        Me.Label68.Location = New System.Drawing.Point(360, 180)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(31, 18)
        Me.Label68.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label68.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label68.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.TabIndex = 502
        Me.Label68.Values.Text = "150"
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(120, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(112, 18)
        Me.Label36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.TabIndex = 40
        Me.Label36.Values.Text = "Single Core Cables"
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Maroon
        Me.Label69.Location = New System.Drawing.Point(310, 180)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(17, 18)
        Me.Label69.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label69.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label69.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.TabIndex = 501
        Me.Label69.Values.Text = "0"
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(130, 150)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(83, 18)
        Me.Label34.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.TabIndex = 164
        Me.Label34.Values.Text = "Spacing(mm)"
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Maroon
        Me.Label64.Location = New System.Drawing.Point(260, 180)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(31, 18)
        Me.Label64.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label64.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label64.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.TabIndex = 500
        Me.Label64.Values.Text = "600"
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(650, 150)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 18)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.TabIndex = 165
        Me.Label21.Values.Text = "Spacing(mm)"
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Maroon
        Me.Label63.Location = New System.Drawing.Point(210, 180)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(31, 18)
        Me.Label63.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label63.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label63.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.TabIndex = 499
        Me.Label63.Values.Text = "450"
    End Sub

End Class
