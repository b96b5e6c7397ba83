Partial Class eDCableSelectionLVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDCableSelectionLVF))
        Me.KryptonLabel101.Name = "KryptonLabel101"
        Me.KryptonLabel101.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel101.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel101.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel101.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel101.TabIndex = 653
        Me.KryptonLabel101.Values.Text = "Amp."
        '
        'KryptonLabel106
        '
        Me.KryptonLabel106.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel106.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel106.Location = New System.Drawing.Point(110, 50)
        Me.KryptonLabel106.Name = "KryptonLabel106"
        Me.KryptonLabel106.Size = New System.Drawing.Size(75, 18)
        Me.KryptonLabel106.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel106.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel106.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel106.TabIndex = 651
        Me.KryptonLabel106.Values.Text = "SWG Rating"
        '
        'ProtectiveSwitchgearRatingTTIS1
        '
        Me.ProtectiveSwitchgearRatingTTIS1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProtectiveSwitchgearRatingTTIS1.ButtonClear.Checked = True
        Me.ProtectiveSwitchgearRatingTTIS1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ProtectiveSwitchgearRatingTTIS1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ProtectiveSwitchgearRatingTTIS1.DisabledForeColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTTIS1.DisplayFormat = "#######0.##"
        Me.ProtectiveSwitchgearRatingTTIS1.Enabled = False
        Me.ProtectiveSwitchgearRatingTTIS1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtectiveSwitchgearRatingTTIS1.Increment = 1.0R
        Me.ProtectiveSwitchgearRatingTTIS1.Location = New System.Drawing.Point(110, 90)
        Me.ProtectiveSwitchgearRatingTTIS1.MinValue = -1.7976R
        Me.ProtectiveSwitchgearRatingTTIS1.Name = "ProtectiveSwitchgearRatingTTIS1"
        Me.ProtectiveSwitchgearRatingTTIS1.Size = New System.Drawing.Size(80, 22)
        Me.ProtectiveSwitchgearRatingTTIS1.TabIndex = 652
        Me.ProtectiveSwitchgearRatingTTIS1.WatermarkColor = System.Drawing.Color.Blue
        Me.ProtectiveSwitchgearRatingTTIS1.WatermarkText = "SWG Rating"
        '
        'KryptonLabel104
        '
        Me.KryptonLabel104.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel104.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel104.Location = New System.Drawing.Point(10, 50)
        Me.KryptonLabel104.Name = "KryptonLabel104"
        Me.KryptonLabel104.Size = New System.Drawing.Size(68, 18)
        Me.KryptonLabel104.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel104.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel104.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel104.TabIndex = 462
        Me.KryptonLabel104.Values.Text = "FL Current"
        '
        'KryptonLabel105
        '
        Me.KryptonLabel105.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel105.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel105.Location = New System.Drawing.Point(30, 70)
        Me.KryptonLabel105.Name = "KryptonLabel105"
        Me.KryptonLabel105.Size = New System.Drawing.Size(39, 18)
        Me.KryptonLabel105.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel105.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel105.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel105.TabIndex = 461
        Me.KryptonLabel105.Values.Text = "Amp."
        '
        'FullLoadCurrentTTIS
        '
        Me.FullLoadCurrentTTIS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FullLoadCurrentTTIS.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FullLoadCurrentTTIS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FullLoadCurrentTTIS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FullLoadCurrentTTIS.DisabledForeColor = System.Drawing.Color.Blue
        Me.FullLoadCurrentTTIS.DisplayFormat = "#######0.##"
        Me.FullLoadCurrentTTIS.Enabled = False
        Me.FullLoadCurrentTTIS.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.FullLoadCurrentTTIS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullLoadCurrentTTIS.ForeColor = System.Drawing.Color.Blue
        Me.FullLoadCurrentTTIS.Increment = 0.001R
        Me.FullLoadCurrentTTIS.Location = New System.Drawing.Point(10, 90)
        Me.FullLoadCurrentTTIS.MinValue = -1.7976R
        Me.FullLoadCurrentTTIS.Name = "FullLoadCurrentTTIS"
        Me.FullLoadCurrentTTIS.Size = New System.Drawing.Size(80, 22)
        Me.FullLoadCurrentTTIS.TabIndex = 460
        Me.FullLoadCurrentTTIS.Value = 10R
        Me.FullLoadCurrentTTIS.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FullLoadCurrentTTIS.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullLoadCurrentTTIS.WatermarkText = "FL Current"
        '
        'KryptonLabel97
        '
        Me.KryptonLabel97.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel97.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel97.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel97.Name = "KryptonLabel97"
        Me.KryptonLabel97.Size = New System.Drawing.Size(238, 18)
        Me.KryptonLabel97.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel97.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel97.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel97.TabIndex = 459
        Me.KryptonLabel97.Values.Text = "4.4.4 Protection Against Overload Current"
        '
        'KryptonLabel110
        '
        Me.KryptonLabel110.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel110.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel110.Location = New System.Drawing.Point(85, 90)
        Me.KryptonLabel110.Name = "KryptonLabel110"
        Me.KryptonLabel110.Size = New System.Drawing.Size(25, 24)
        Me.KryptonLabel110.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel110.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.KryptonLabel110.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel110.TabIndex = 659
        Me.KryptonLabel110.Values.Text = "<"
        '
        'KryptonLabel111
        '
        Me.KryptonLabel111.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel111.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel111.Location = New System.Drawing.Point(210, 90)
        Me.KryptonLabel111.Name = "KryptonLabel111"
        Me.KryptonLabel111.Size = New System.Drawing.Size(25, 24)
        Me.KryptonLabel111.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel111.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.KryptonLabel111.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel111.TabIndex = 660
        Me.KryptonLabel111.Values.Text = "<"
        '
        'KryptonLabel119
        '
        Me.KryptonLabel119.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel119.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel119.Location = New System.Drawing.Point(190, 180)
        Me.KryptonLabel119.Name = "KryptonLabel119"
        Me.KryptonLabel119.Size = New System.Drawing.Size(82, 24)
        Me.KryptonLabel119.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel119.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.KryptonLabel119.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel119.TabIndex = 685
        Me.KryptonLabel119.Values.Text = "< 1.45 x "
        '
        'eDHarmonicFlyPanel
        '
        Me.eDHarmonicFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDHarmonicFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDHarmonicFlyPanel.IsSplitterFixed = True
        Me.eDHarmonicFlyPanel.Location = New System.Drawing.Point(340, 10)
        Me.eDHarmonicFlyPanel.Name = "eDHarmonicFlyPanel"
        Me.eDHarmonicFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDHarmonicFlyPanel.Panel1
        '
        Me.eDHarmonicFlyPanel.Panel1.Controls.Add(Me.eDHarmonicFlyoutCloseB)
        Me.eDHarmonicFlyPanel.Panel1.Controls.Add(Me.KryptonLabel39)
        Me.eDHarmonicFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDHarmonicFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDHarmonicFlyPanel.Panel2
        '
        Me.eDHarmonicFlyPanel.Panel2.Controls.Add(Me.TableGP)
        Me.eDHarmonicFlyPanel.Panel2.Controls.Add(Me.HarmnicsLoadDetailsG)
        Me.eDHarmonicFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDHarmonicFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDHarmonicFlyPanel.Size = New System.Drawing.Size(310, 300)
        Me.eDHarmonicFlyPanel.SplitterDistance = 25
        Me.eDHarmonicFlyPanel.SplitterWidth = 0
        Me.eDHarmonicFlyPanel.TabIndex = 654
        '
        'eDHarmonicFlyoutCloseB
        '
        Me.eDHarmonicFlyoutCloseB.ButtonStyle = CType(3, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDHarmonicFlyoutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDHarmonicFlyoutCloseB.Location = New System.Drawing.Point(285, 0)
        Me.eDHarmonicFlyoutCloseB.Name = "eDHarmonicFlyoutCloseB"
        Me.eDHarmonicFlyoutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDHarmonicFlyoutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDHarmonicFlyoutCloseB.TabIndex = 9
        Me.eDHarmonicFlyoutCloseB.Values.Image = CType(resources.GetObject("eDHarmonicFlyoutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDHarmonicFlyoutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDHarmonicFlyoutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDHarmonicFlyoutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDHarmonicFlyoutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDHarmonicFlyoutCloseB.Values.Text = ""
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel39.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel39.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel39.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.TabIndex = 4
        Me.KryptonLabel39.Values.Image = CType(resources.GetObject("KryptonLabel39.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel39.Values.Text = "dradaRio"
        '
        'TableGP
        '
        Me.TableGP.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.TableGP.HeaderVisibleSecondary = False
        Me.TableGP.Location = New System.Drawing.Point(10, 80)
        Me.TableGP.Name = "TableGP"
        '
        'TableGP.Panel
        '
        Me.TableGP.Panel.Controls.Add(Me.Line3)
        Me.TableGP.Panel.Controls.Add(Me.Line2)
        Me.TableGP.Panel.Controls.Add(Me.Line1)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel50)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel51)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel49)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel48)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel46)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel47)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel44)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel45)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel43)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel42)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel41)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel40)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel38)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel37)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel36)
        Me.TableGP.Panel.Controls.Add(Me.KryptonLabel35)
        Me.TableGP.Size = New System.Drawing.Size(290, 190)
        Me.TableGP.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TableGP.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.TableGP.StateNormal.HeaderPrimary.Border.Width = 1
        Me.TableGP.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.TableGP.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.TableGP.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableGP.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.TableGP.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.TableGP.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableGP.TabIndex = 536
        Me.TableGP.Tag = ""
        Me.TableGP.ValuesPrimary.Heading = "IEC 60364-5-52(Table D.52.1)"
        Me.TableGP.ValuesPrimary.Image = Nothing
        Me.TableGP.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'Line3
        '
        Me.Line3.Location = New System.Drawing.Point(10, 70)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(270, 1)
        Me.Line3.TabIndex = 463
        Me.Line3.Text = "Line3"
        '
        'Line2
        '
        Me.Line2.Location = New System.Drawing.Point(200, 30)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 130)
        Me.Line2.TabIndex = 462
        Me.Line2.Text = "Line2"
        Me.Line2.VerticalLine = True
        '
        'Line1
        '
        Me.Line1.Location = New System.Drawing.Point(120, 10)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 150)
        Me.Line1.TabIndex = 461
        Me.Line1.Text = "Line1"
        Me.Line1.VerticalLine = True
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel50.Location = New System.Drawing.Point(240, 90)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(15, 18)
        Me.KryptonLabel50.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel50.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.TabIndex = 460
        Me.KryptonLabel50.Values.Text = "-"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel51.Location = New System.Drawing.Point(240, 70)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(15, 18)
        Me.KryptonLabel51.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel51.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel51.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.TabIndex = 459
        Me.KryptonLabel51.Values.Text = "-"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel49.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel49.Location = New System.Drawing.Point(150, 140)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(15, 18)
        Me.KryptonLabel49.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel49.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel49.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel49.TabIndex = 458
        Me.KryptonLabel49.Values.Text = "-"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel48.Location = New System.Drawing.Point(150, 120)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(15, 18)
        Me.KryptonLabel48.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel48.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.TabIndex = 457
        Me.KryptonLabel48.Values.Text = "-"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel46.Location = New System.Drawing.Point(230, 120)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(34, 18)
        Me.KryptonLabel46.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel46.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.TabIndex = 456
        Me.KryptonLabel46.Values.Text = "0.86"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel47.Location = New System.Drawing.Point(230, 140)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel47.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel47.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel47.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.TabIndex = 455
        Me.KryptonLabel47.Values.Text = "1.0"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel44.Location = New System.Drawing.Point(140, 100)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(34, 18)
        Me.KryptonLabel44.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.TabIndex = 454
        Me.KryptonLabel44.Values.Text = "0.86"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel45.Location = New System.Drawing.Point(140, 80)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(28, 18)
        Me.KryptonLabel45.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel45.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.TabIndex = 453
        Me.KryptonLabel45.Values.Text = "1.0"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel43.Location = New System.Drawing.Point(30, 140)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(37, 18)
        Me.KryptonLabel43.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel43.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel43.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.TabIndex = 452
        Me.KryptonLabel43.Values.Text = "> 45"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel42.Location = New System.Drawing.Point(30, 120)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel42.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel42.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.TabIndex = 451
        Me.KryptonLabel42.Values.Text = "33 - 45"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel41.Location = New System.Drawing.Point(30, 100)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(50, 18)
        Me.KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel41.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.TabIndex = 450
        Me.KryptonLabel41.Values.Text = "15 - 33"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel40.Location = New System.Drawing.Point(30, 80)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(43, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel40.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 449
        Me.KryptonLabel40.Values.Text = "0 - 15"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel38.Location = New System.Drawing.Point(210, 30)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(70, 33)
        Me.KryptonLabel38.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel38.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel38.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.TabIndex = 448
        Me.KryptonLabel38.Values.Text = "Cable Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On Neutral"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel37.Location = New System.Drawing.Point(130, 30)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(66, 33)
        Me.KryptonLabel37.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.TabIndex = 447
        Me.KryptonLabel37.Values.Text = "Cable Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On Phase"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel36.Location = New System.Drawing.Point(150, 10)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(102, 18)
        Me.KryptonLabel36.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel36.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel36.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.TabIndex = 446
        Me.KryptonLabel36.Values.Text = "Reduction Factor"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel35.Location = New System.Drawing.Point(10, 20)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(100, 33)
        Me.KryptonLabel35.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.TabIndex = 445
        Me.KryptonLabel35.Values.Text = "% 3rd Harmonic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current"
        '
        'HarmnicsLoadDetailsG
        '
        Me.HarmnicsLoadDetailsG.AllowButtonSpecToolTips = True
        Me.HarmnicsLoadDetailsG.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HarmonicsCB})
        Me.HarmnicsLoadDetailsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.HarmnicsLoadDetailsG.HeaderVisibleSecondary = False
        Me.HarmnicsLoadDetailsG.Location = New System.Drawing.Point(10, 10)
        Me.HarmnicsLoadDetailsG.Name = "HarmnicsLoadDetailsG"
        '
        'HarmnicsLoadDetailsG.Panel
        '
        Me.HarmnicsLoadDetailsG.Panel.Controls.Add(Me.ThirdHarmonicPT)
        Me.HarmnicsLoadDetailsG.Panel.Controls.Add(Me.KryptonLabel34)
        Me.HarmnicsLoadDetailsG.Size = New System.Drawing.Size(290, 60)
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.HarmnicsLoadDetailsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HarmnicsLoadDetailsG.TabIndex = 535
        Me.HarmnicsLoadDetailsG.Tag = ""
        Me.HarmnicsLoadDetailsG.ValuesPrimary.Heading = "Harmonics Load Details"
        Me.HarmnicsLoadDetailsG.ValuesPrimary.Image = Nothing
        Me.HarmnicsLoadDetailsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'HarmonicsCB
        '
        Me.HarmonicsCB.Checked = CType(1, ComponentFactory.Krypton.Toolkit.ButtonCheckState)
        Me.HarmonicsCB.Edge = CType(0, ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign)
        Me.HarmonicsCB.Image = CType(resources.GetObject("HarmonicsCB.Image"), System.Drawing.Image)
        Me.HarmonicsCB.ToolTipBody = "Select In Case Of Harmonics Load"
        Me.HarmonicsCB.ToolTipImage = Global.dradaRio.My.Resources.Resources.dradaRio16
        Me.HarmonicsCB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.HarmonicsCB.ToolTipTitle = "dradaRio"
        Me.HarmonicsCB.UniqueName = "8EB8A7A8E385422F6E8F377BDDB11C09"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel34.Location = New System.Drawing.Point(10, 5)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(145, 18)
        Me.KryptonLabel34.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel34.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel34.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.TabIndex = 221
        Me.KryptonLabel34.Values.Text = "% 3rd Harmonic Current"
        '
        'eDCalculationOptionsPanel
        '
        Me.eDCalculationOptionsPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDCalculationOptionsPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.eDCalculationOptionsPanel.IsSplitterFixed = True
        Me.eDCalculationOptionsPanel.Location = New System.Drawing.Point(10, 10)
        Me.eDCalculationOptionsPanel.Name = "eDCalculationOptionsPanel"
        Me.eDCalculationOptionsPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'eDCalculationOptionsPanel.Panel1
        '
        Me.eDCalculationOptionsPanel.Panel1.Controls.Add(Me.eDCalculationOptionsFlyoutCloseB)
        Me.eDCalculationOptionsPanel.Panel1.Controls.Add(Me.KryptonLabel52)
        Me.eDCalculationOptionsPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCalculationOptionsPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        '
        'eDCalculationOptionsPanel.Panel2
        '
        Me.eDCalculationOptionsPanel.Panel2.Controls.Add(Me.CalculationOptionsG)
        Me.eDCalculationOptionsPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.eDCalculationOptionsPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.eDCalculationOptionsPanel.Size = New System.Drawing.Size(320, 210)
        Me.eDCalculationOptionsPanel.SplitterDistance = 25
        Me.eDCalculationOptionsPanel.SplitterWidth = 0
        Me.eDCalculationOptionsPanel.TabIndex = 655
        '
        'eDCalculationOptionsFlyoutCloseB
        '
        Me.eDCalculationOptionsFlyoutCloseB.ButtonStyle = CType(3, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.eDCalculationOptionsFlyoutCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDCalculationOptionsFlyoutCloseB.Location = New System.Drawing.Point(295, 0)
        Me.eDCalculationOptionsFlyoutCloseB.Name = "eDCalculationOptionsFlyoutCloseB"
        Me.eDCalculationOptionsFlyoutCloseB.Size = New System.Drawing.Size(25, 25)
        Me.eDCalculationOptionsFlyoutCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.eDCalculationOptionsFlyoutCloseB.TabIndex = 9
        Me.eDCalculationOptionsFlyoutCloseB.Values.Image = CType(resources.GetObject("eDCalculationOptionsFlyoutCloseB.Values.Image"), System.Drawing.Image)
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("eDCalculationOptionsFlyoutCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.eDCalculationOptionsFlyoutCloseB.Values.Text = ""
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel52.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel52.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(89, 25)
        Me.KryptonLabel52.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.TabIndex = 4
        Me.KryptonLabel52.Values.Image = CType(resources.GetObject("KryptonLabel52.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel52.Values.Text = "dradaRio"
        '
        'CalculationOptionsG
        '
        Me.CalculationOptionsG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalculationOptionsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.CalculationOptionsG.HeaderVisibleSecondary = False
        Me.CalculationOptionsG.Location = New System.Drawing.Point(0, 0)
        Me.CalculationOptionsG.Name = "CalculationOptionsG"
        '
        'CalculationOptionsG.Panel
        '
        Me.CalculationOptionsG.Panel.Controls.Add(Me.MinNoCablesPermittedT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel95)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.SupplierT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel94)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.MaximumCableSizeT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel55)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.MinimumCableSizeT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel54)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.MaxNoCablesPermittedT)
        Me.CalculationOptionsG.Panel.Controls.Add(Me.KryptonLabel53)
        Me.CalculationOptionsG.Size = New System.Drawing.Size(320, 185)
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.CalculationOptionsG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculationOptionsG.TabIndex = 535
        Me.CalculationOptionsG.Tag = ""
        Me.CalculationOptionsG.ValuesPrimary.Heading = "Calculation Options"
        Me.CalculationOptionsG.ValuesPrimary.Image = Nothing
        Me.CalculationOptionsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        '
        'KryptonLabel95
        '
        Me.KryptonLabel95.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel95.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel95.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel95.Name = "KryptonLabel95"
        Me.KryptonLabel95.Size = New System.Drawing.Size(212, 18)
        Me.KryptonLabel95.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel95.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel95.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel95.TabIndex = 459
        Me.KryptonLabel95.Values.Text = "Minimum No Cables/Phase Permitted"
        '
        'KryptonLabel94
        '
        Me.KryptonLabel94.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel94.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel94.Location = New System.Drawing.Point(10, 130)
        Me.KryptonLabel94.Name = "KryptonLabel94"
        Me.KryptonLabel94.Size = New System.Drawing.Size(79, 18)
        Me.KryptonLabel94.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel94.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel94.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel94.TabIndex = 456
        Me.KryptonLabel94.Values.Text = "Select Brand"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel55.Location = New System.Drawing.Point(10, 100)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(179, 18)
        Me.KryptonLabel55.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel55.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel55.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.TabIndex = 454
        Me.KryptonLabel55.Values.Text = "Maximum Cable Size Permitted"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel54.Location = New System.Drawing.Point(10, 70)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(176, 18)
        Me.KryptonLabel54.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel54.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel54.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.TabIndex = 452
        Me.KryptonLabel54.Values.Text = "Minimum Cable Size Permitted"
    End Sub

End Class
