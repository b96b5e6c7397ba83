Partial Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDDGSizingF))
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(440, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 18)
        Me.Label7.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label7.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TabIndex = 268
        Me.Label7.Values.Text = "Frequency"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(10, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 33)
        Me.Label9.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label9.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TabIndex = 264
        Me.Label9.Values.Text = "Coupling" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Efficiency"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(10, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 18)
        Me.Label8.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label8.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TabIndex = 262
        Me.Label8.Values.Text = "Enclosure"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(250, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 18)
        Me.Label5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TabIndex = 258
        Me.Label5.Values.Text = "Phase"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(440, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 18)
        Me.Label4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TabIndex = 256
        Me.Label4.Values.Text = "Altitude"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(10, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 18)
        Me.Label3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TabIndex = 254
        Me.Label3.Values.Text = "Ambient Temp."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(10, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 18)
        Me.Label2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.Label2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TabIndex = 252
        Me.Label2.Values.Text = "Duty"
        '
        'LoadDataGT
        '
        Me.LoadDataGT.AllowUserToAddRows = False
        Me.LoadDataGT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LoadDataGT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.LoadDataGT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LoadDataGT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LoadNameGT, Me.LoadTypeGT, Me.RatingGT, Me.UnitGT, Me.FullLoadPFGT, Me.QuantityGT, Me.LoadFactorGT, Me.RatedOutputkVAGT, Me.FullLoadCurrentGT, Me.VDPerGT, Me.StarterGT, Me.EfficiencyPerGT, Me.StartingCurrentnIflGT, Me.RatedInputkVAGT, Me.StartingCurrentGT, Me.StartingkVAGT, Me.XddGT, Me.XddPUGT, Me.FullLoadVDGT, Me.FullLoadVDPercGT, Me.StartingVDPercGT, Me.StartingVDGT, Me.RecordNoGT})
        Me.LoadDataGT.ContextMenuStrip = Me.LoadDetailsCM
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LoadDataGT.DefaultCellStyle = DataGridViewCellStyle20
        Me.LoadDataGT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadDataGT.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.LoadDataGT.EnableHeadersVisualStyles = False
        Me.LoadDataGT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.LoadDataGT.Location = New System.Drawing.Point(0, 0)
        Me.LoadDataGT.Name = "LoadDataGT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LoadDataGT.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.LoadDataGT.RowHeadersWidth = 20
        Me.LoadDataGT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LoadDataGT.Size = New System.Drawing.Size(678, 241)
        Me.LoadDataGT.TabIndex = 0
        '
        'LoadNameGT
        '
        Me.LoadNameGT.HeaderText = "Load Name"
        Me.LoadNameGT.MinimumWidth = 22
        Me.LoadNameGT.Name = "LoadNameGT"
        Me.LoadNameGT.ReadOnly = True
        Me.LoadNameGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.LoadNameGT.ToolTipText = "Name Of Load"
        Me.LoadNameGT.Width = 86
        '
        'LoadTypeGT
        '
        Me.LoadTypeGT.HeaderText = "Load Type"
        Me.LoadTypeGT.MinimumWidth = 22
        Me.LoadTypeGT.Name = "LoadTypeGT"
        Me.LoadTypeGT.ReadOnly = True
        Me.LoadTypeGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.LoadTypeGT.ToolTipText = "Load Type"
        Me.LoadTypeGT.Width = 83
        '
        'RatingGT
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RatingGT.DefaultCellStyle = DataGridViewCellStyle4
        Me.RatingGT.HeaderText = "Rating"
        Me.RatingGT.MinimumWidth = 22
        Me.RatingGT.Name = "RatingGT"
        Me.RatingGT.ReadOnly = True
        Me.RatingGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.RatingGT.ToolTipText = "Rating Of Load (Select From Option)"
        Me.RatingGT.Width = 66
        '
        'UnitGT
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.UnitGT.DefaultCellStyle = DataGridViewCellStyle5
        Me.UnitGT.HeaderText = "Unit"
        Me.UnitGT.MinimumWidth = 22
        Me.UnitGT.Name = "UnitGT"
        Me.UnitGT.ReadOnly = True
        Me.UnitGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UnitGT.ToolTipText = "Unit Of Load (Select From Options)"
        Me.UnitGT.Width = 35
        '
        'FullLoadPFGT
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "0.###"
        Me.FullLoadPFGT.DefaultCellStyle = DataGridViewCellStyle6
        Me.FullLoadPFGT.HeaderText = "Full Load P.F."
        Me.FullLoadPFGT.MinimumWidth = 22
        Me.FullLoadPFGT.Name = "FullLoadPFGT"
        Me.FullLoadPFGT.ReadOnly = True
        Me.FullLoadPFGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FullLoadPFGT.ToolTipText = "Load Full Load Power Factor"
        Me.FullLoadPFGT.Width = 77
        '
        'QuantityGT
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "##0"
        Me.QuantityGT.DefaultCellStyle = DataGridViewCellStyle7
        Me.QuantityGT.HeaderText = "Quantity"
        Me.QuantityGT.MinimumWidth = 22
        Me.QuantityGT.Name = "QuantityGT"
        Me.QuantityGT.ReadOnly = True
        Me.QuantityGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.QuantityGT.ToolTipText = "No Of Feeders"
        Me.QuantityGT.Width = 60
        '
        'LoadFactorGT
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "#####0.###"
        Me.LoadFactorGT.DefaultCellStyle = DataGridViewCellStyle8
        Me.LoadFactorGT.HeaderText = "Load Factor (%)"
        Me.LoadFactorGT.Name = "LoadFactorGT"
        Me.LoadFactorGT.ReadOnly = True
        Me.LoadFactorGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LoadFactorGT.ToolTipText = "Load Factor (%)"
        Me.LoadFactorGT.Width = 73
        '
        'RatedOutputkVAGT
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "#####0.###"
        Me.RatedOutputkVAGT.DefaultCellStyle = DataGridViewCellStyle9
        Me.RatedOutputkVAGT.HeaderText = "Rating Output (kVA)"
        Me.RatedOutputkVAGT.Name = "RatedOutputkVAGT"
        Me.RatedOutputkVAGT.ReadOnly = True
        Me.RatedOutputkVAGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.RatedOutputkVAGT.ToolTipText = "Load Rated Output (kVA)"
        Me.RatedOutputkVAGT.Width = 133
        '
        'FullLoadCurrentGT
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "#####0.###"
        Me.FullLoadCurrentGT.DefaultCellStyle = DataGridViewCellStyle10
        Me.FullLoadCurrentGT.HeaderText = "Full Load Current (Amp)"
        Me.FullLoadCurrentGT.Name = "FullLoadCurrentGT"
        Me.FullLoadCurrentGT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FullLoadCurrentGT.ToolTipText = "Full Load Current (Amp)"
        Me.FullLoadCurrentGT.Width = 117
        '
        'VDPerGT
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "##0.###"
        Me.VDPerGT.DefaultCellStyle = DataGridViewCellStyle11
        Me.VDPerGT.HeaderText = "VD Allowed (%)"
        Me.VDPerGT.MinimumWidth = 22
        Me.VDPerGT.Name = "VDPerGT"
        Me.VDPerGT.ReadOnly = True
        Me.VDPerGT.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VDPerGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.VDPerGT.ToolTipText = "Permissible Voltage Drop Limit (%)"
        Me.VDPerGT.Width = 111
        '
        'StarterGT
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.StarterGT.DefaultCellStyle = DataGridViewCellStyle12
        Me.StarterGT.HeaderText = "Starter"
        Me.StarterGT.MinimumWidth = 22
        Me.StarterGT.Name = "StarterGT"
        Me.StarterGT.ReadOnly = True
        Me.StarterGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StarterGT.ToolTipText = "Starter (Motorised Load Only)"
        Me.StarterGT.Width = 51
        '
        'EfficiencyPerGT
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "##0.###"
        Me.EfficiencyPerGT.DefaultCellStyle = DataGridViewCellStyle13
        Me.EfficiencyPerGT.HeaderText = "Efficiency (%)"
        Me.EfficiencyPerGT.MinimumWidth = 22
        Me.EfficiencyPerGT.Name = "EfficiencyPerGT"
        Me.EfficiencyPerGT.ReadOnly = True
        Me.EfficiencyPerGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EfficiencyPerGT.ToolTipText = "Efficiency Of Load (Motorised Load Only)"
        Me.EfficiencyPerGT.Width = 81
        '
        'StartingCurrentnIflGT
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "#####0.###"
        Me.StartingCurrentnIflGT.DefaultCellStyle = DataGridViewCellStyle14
        Me.StartingCurrentnIflGT.HeaderText = "Starting Current (nxIfl)"
        Me.StartingCurrentnIflGT.Name = "StartingCurrentnIflGT"
        Me.StartingCurrentnIflGT.ReadOnly = True
        Me.StartingCurrentnIflGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StartingCurrentnIflGT.ToolTipText = "x Times of Full Load Current"
        Me.StartingCurrentnIflGT.Width = 95
        '
        'RatedInputkVAGT
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "#####0.###"
        Me.RatedInputkVAGT.DefaultCellStyle = DataGridViewCellStyle15
        Me.RatedInputkVAGT.HeaderText = "Rating Input (kVA)"
        Me.RatedInputkVAGT.Name = "RatedInputkVAGT"
        Me.RatedInputkVAGT.ReadOnly = True
        Me.RatedInputkVAGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RatedInputkVAGT.ToolTipText = "Load Rated Input (kVA)"
        Me.RatedInputkVAGT.Width = 105
        '
        'StartingCurrentGT
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "#####0.###"
        Me.StartingCurrentGT.DefaultCellStyle = DataGridViewCellStyle16
        Me.StartingCurrentGT.HeaderText = "Starting Current (Amp)"
        Me.StartingCurrentGT.Name = "StartingCurrentGT"
        Me.StartingCurrentGT.ReadOnly = True
        Me.StartingCurrentGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StartingCurrentGT.ToolTipText = "Starting Current (Amp)"
        Me.StartingCurrentGT.Width = 95
        '
        'StartingkVAGT
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "#####0.###"
        Me.StartingkVAGT.DefaultCellStyle = DataGridViewCellStyle17
        Me.StartingkVAGT.HeaderText = "Starting kVA"
        Me.StartingkVAGT.Name = "StartingkVAGT"
        Me.StartingkVAGT.ReadOnly = True
        Me.StartingkVAGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StartingkVAGT.ToolTipText = "Starting kVA (Motorised Load Only)"
        Me.StartingkVAGT.Width = 74
        '
        'XddGT
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Format = "#####0.###"
        Me.XddGT.DefaultCellStyle = DataGridViewCellStyle18
        Me.XddGT.HeaderText = "Xdd (%)"
        Me.XddGT.Name = "XddGT"
        Me.XddGT.ReadOnly = True
        Me.XddGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.XddGT.ToolTipText = "Alternator Xdd (%)"
        Me.XddGT.Width = 54
        '
        'XddPUGT
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Format = "#####0.###"
        Me.XddPUGT.DefaultCellStyle = DataGridViewCellStyle19
        Me.XddPUGT.HeaderText = "Xdd (pu)"
        Me.XddPUGT.Name = "XddPUGT"
        Me.XddPUGT.ReadOnly = True
        Me.XddPUGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.XddPUGT.ToolTipText = "Alternator Xdd (pu)"
        Me.XddPUGT.Width = 56
        '
        'FullLoadVDGT
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "#####0.###"
        Me.FullLoadVDGT.DefaultCellStyle = DataGridViewCellStyle21
        Me.FullLoadVDGT.HeaderText = "Full Load VD (Volts)"
        Me.FullLoadVDGT.Name = "FullLoadVDGT"
        Me.FullLoadVDGT.ReadOnly = True
        Me.FullLoadVDGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FullLoadVDGT.ToolTipText = "Full Load Voltage Drops (Volts)"
        Me.FullLoadVDGT.Width = 76
        '
        'FullLoadVDPercGT
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "#####0.###"
        Me.FullLoadVDPercGT.DefaultCellStyle = DataGridViewCellStyle22
        Me.FullLoadVDPercGT.HeaderText = "Full Load VD (%)"
        Me.FullLoadVDPercGT.MinimumWidth = 22
        Me.FullLoadVDPercGT.Name = "FullLoadVDPercGT"
        Me.FullLoadVDPercGT.ReadOnly = True
        Me.FullLoadVDPercGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FullLoadVDPercGT.ToolTipText = "Full Load Voltage Drop (%)"
        Me.FullLoadVDPercGT.Width = 76
        '
        'StartingVDPercGT
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Format = "#####0.###"
        Me.StartingVDPercGT.DefaultCellStyle = DataGridViewCellStyle23
        Me.StartingVDPercGT.HeaderText = "Starting VD (Volts)"
        Me.StartingVDPercGT.Name = "StartingVDPercGT"
        Me.StartingVDPercGT.Width = 91
        '
        'StartingVDGT
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Format = "#####0.###"
        Me.StartingVDGT.DefaultCellStyle = DataGridViewCellStyle24
        Me.StartingVDGT.HeaderText = "Starting VD (%)"
        Me.StartingVDGT.Name = "StartingVDGT"
        Me.StartingVDGT.ReadOnly = True
        Me.StartingVDGT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StartingVDGT.ToolTipText = "Starting Voltage Drop (Motorised Load Only)"
        Me.StartingVDGT.Width = 72
        '
        'RecordNoGT
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RecordNoGT.DefaultCellStyle = DataGridViewCellStyle25
        Me.RecordNoGT.HeaderText = "Record No"
        Me.RecordNoGT.Name = "RecordNoGT"
        Me.RecordNoGT.Visible = False
        Me.RecordNoGT.Width = 82
        '
        'LoadDetailsCM
        '
        Me.LoadDetailsCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LoadDetailsCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddLoadTSB, Me.InserLoadTSB, Me.ChangeLoadTSB, Me.DeleteLoadTSB})
        Me.LoadDetailsCM.Name = "LoadDetailsCM"
        Me.LoadDetailsCM.Size = New System.Drawing.Size(116, 92)
        '
        'AddLoadTSB
        '
        Me.AddLoadTSB.Image = CType(resources.GetObject("AddLoadTSB.Image"), System.Drawing.Image)
        Me.AddLoadTSB.Name = "AddLoadTSB"
        Me.AddLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.AddLoadTSB.Text = "Add"
        '
        'InserLoadTSB
        '
        Me.InserLoadTSB.Image = CType(resources.GetObject("InserLoadTSB.Image"), System.Drawing.Image)
        Me.InserLoadTSB.Name = "InserLoadTSB"
        Me.InserLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.InserLoadTSB.Text = "Insert"
        '
        'ChangeLoadTSB
        '
        Me.ChangeLoadTSB.Image = CType(resources.GetObject("ChangeLoadTSB.Image"), System.Drawing.Image)
        Me.ChangeLoadTSB.Name = "ChangeLoadTSB"
        Me.ChangeLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.ChangeLoadTSB.Text = "Change"
        '
        'DeleteLoadTSB
        '
        Me.DeleteLoadTSB.Image = CType(resources.GetObject("DeleteLoadTSB.Image"), System.Drawing.Image)
        Me.DeleteLoadTSB.Name = "DeleteLoadTSB"
        Me.DeleteLoadTSB.Size = New System.Drawing.Size(115, 22)
        Me.DeleteLoadTSB.Text = "Delete"
        '
        'eDHighlighter
        '
        Me.eDHighlighter.ContainerControl = Me
        Me.eDHighlighter.FocusHighlightColor = CType(4, DevComponents.DotNetBar.Validator.eHighlightColor)
        '
        'FanHPT
        '
        Me.FanHPT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.FanHPT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FanHPT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.FanHPT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FanHPT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FanHPT.DisabledForeColor = System.Drawing.Color.Blue
        Me.FanHPT.DisplayFormat = "##0.##"
        Me.FanHPT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.FanHPT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FanHPT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.FanHPT, True)
        Me.FanHPT.Increment = 0.001R
        Me.FanHPT.Location = New System.Drawing.Point(320, 100)
        Me.FanHPT.MaxValue = 999.0R
        Me.FanHPT.MinValue = 1.0R
        Me.FanHPT.Name = "FanHPT"
        Me.FanHPT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.FanHPT, New DevComponents.DotNetBar.SuperTooltipInfo("Fan HP", "dradaRio", "Message", Nothing, CType(resources.GetObject("FanHPT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.FanHPT.TabIndex = 14
        Me.FanHPT.Value = 10.0R
        Me.FanHPT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.FanHPT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FanHPT.WatermarkText = "Fan HP"
        '
        'PhaseT
        '
        Me.PhaseT.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.PhaseT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PhaseT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PhaseT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PhaseT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhaseT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhaseT.DisabledForeColor = System.Drawing.Color.Blue
        Me.PhaseT.DisplayFormat = "0.##"
        Me.PhaseT.Enabled = False
        Me.PhaseT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.PhaseT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.PhaseT, True)
        Me.PhaseT.Increment = 0.001R
        Me.PhaseT.Location = New System.Drawing.Point(320, 40)
        Me.PhaseT.MaxValue = 999.0R
        Me.PhaseT.MinValue = 1.0R
        Me.PhaseT.Name = "PhaseT"
        Me.PhaseT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.PhaseT, New DevComponents.DotNetBar.SuperTooltipInfo("Phase", "dradaRio", "Message", Nothing, CType(resources.GetObject("PhaseT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.PhaseT.TabIndex = 9
        Me.PhaseT.Value = 3.0R
        Me.PhaseT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseT.WatermarkText = "Phase"
        '
        'ALTAltitudeDFT
        '
        Me.ALTAltitudeDFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ALTAltitudeDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ALTAltitudeDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ALTAltitudeDFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ALTAltitudeDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ALTAltitudeDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ALTAltitudeDFT.DisplayFormat = "0.##"
        Me.ALTAltitudeDFT.Enabled = False
        Me.ALTAltitudeDFT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ALTAltitudeDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTAltitudeDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ALTAltitudeDFT, True)
        Me.ALTAltitudeDFT.Increment = 0.001R
        Me.ALTAltitudeDFT.Location = New System.Drawing.Point(610, 10)
        Me.ALTAltitudeDFT.MaxValue = 1.0R
        Me.ALTAltitudeDFT.MinValue = 0R
        Me.ALTAltitudeDFT.Name = "ALTAltitudeDFT"
        Me.ALTAltitudeDFT.Size = New System.Drawing.Size(40, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ALTAltitudeDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Ambient Temperature", "dradaRio", "", Nothing, CType(resources.GetObject("ALTAltitudeDFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ALTAltitudeDFT.TabIndex = 635
        Me.ALTAltitudeDFT.Value = 0.9R
        Me.ALTAltitudeDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ALTAltitudeDFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTAltitudeDFT.WatermarkText = "Ambient Temp DF"
        '
        'ALTEnclosureDFT
        '
        Me.ALTEnclosureDFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ALTEnclosureDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ALTEnclosureDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ALTEnclosureDFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ALTEnclosureDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ALTEnclosureDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ALTEnclosureDFT.DisplayFormat = "0.##"
        Me.ALTEnclosureDFT.Enabled = False
        Me.ALTEnclosureDFT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ALTEnclosureDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTEnclosureDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ALTEnclosureDFT, True)
        Me.ALTEnclosureDFT.Increment = 0.001R
        Me.ALTEnclosureDFT.Location = New System.Drawing.Point(200, 40)
        Me.ALTEnclosureDFT.MaxValue = 1.0R
        Me.ALTEnclosureDFT.MinValue = 0R
        Me.ALTEnclosureDFT.Name = "ALTEnclosureDFT"
        Me.ALTEnclosureDFT.Size = New System.Drawing.Size(40, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ALTEnclosureDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Ambient Temperature", "dradaRio", "", Nothing, CType(resources.GetObject("ALTEnclosureDFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ALTEnclosureDFT.TabIndex = 636
        Me.ALTEnclosureDFT.Value = 0.9R
        Me.ALTEnclosureDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ALTEnclosureDFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTEnclosureDFT.WatermarkText = "Ambient Temp DF"
        '
        'ALTOverallDFT
        '
        Me.ALTOverallDFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ALTOverallDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ALTOverallDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ALTOverallDFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ALTOverallDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ALTOverallDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ALTOverallDFT.DisplayFormat = "0.##"
        Me.ALTOverallDFT.Enabled = False
        Me.ALTOverallDFT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ALTOverallDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTOverallDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ALTOverallDFT, True)
        Me.ALTOverallDFT.Increment = 0.001R
        Me.ALTOverallDFT.Location = New System.Drawing.Point(530, 40)
        Me.ALTOverallDFT.MaxValue = 1.0R
        Me.ALTOverallDFT.MinValue = 0R
        Me.ALTOverallDFT.Name = "ALTOverallDFT"
        Me.ALTOverallDFT.Size = New System.Drawing.Size(80, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ALTOverallDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Ambient Temperature", "dradaRio", "", Nothing, CType(resources.GetObject("ALTOverallDFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ALTOverallDFT.TabIndex = 18
        Me.ALTOverallDFT.Value = 0.9R
        Me.ALTOverallDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ALTOverallDFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTOverallDFT.WatermarkText = "Ambient Temp DF"
        '
        'ALTAmbientTempDFT
        '
        Me.ALTAmbientTempDFT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ALTAmbientTempDFT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ALTAmbientTempDFT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ALTAmbientTempDFT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ALTAmbientTempDFT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ALTAmbientTempDFT.DisabledForeColor = System.Drawing.Color.Blue
        Me.ALTAmbientTempDFT.DisplayFormat = "0.##"
        Me.ALTAmbientTempDFT.Enabled = False
        Me.ALTAmbientTempDFT.FieldNavigation = CType(4, DevComponents.Editors.eInputFieldNavigation)
        Me.ALTAmbientTempDFT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTAmbientTempDFT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.ALTAmbientTempDFT, True)
        Me.ALTAmbientTempDFT.Increment = 0.001R
        Me.ALTAmbientTempDFT.Location = New System.Drawing.Point(200, 10)
        Me.ALTAmbientTempDFT.MaxValue = 1.0R
        Me.ALTAmbientTempDFT.MinValue = 0R
        Me.ALTAmbientTempDFT.Name = "ALTAmbientTempDFT"
        Me.ALTAmbientTempDFT.Size = New System.Drawing.Size(40, 22)
        Me.eDSuperTooltip.SetSuperTooltip(Me.ALTAmbientTempDFT, New DevComponents.DotNetBar.SuperTooltipInfo("Derating Factor for Ambient Temperature", "dradaRio", "", Nothing, CType(resources.GetObject("ALTAmbientTempDFT.SuperTooltip"), System.Drawing.Image), CType(16, DevComponents.DotNetBar.eTooltipColor)))
        Me.ALTAmbientTempDFT.TabIndex = 639
        Me.ALTAmbientTempDFT.Value = 0.9R
        Me.ALTAmbientTempDFT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.ALTAmbientTempDFT.WatermarkFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALTAmbientTempDFT.WatermarkText = "Ambient Temp DF"
        '
        'EquipmentIDT
        '
        '
        '
        '
        Me.EquipmentIDT.Border.Class = "TextBoxBorder"
        Me.EquipmentIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EquipmentIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EquipmentIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.EquipmentIDT, True)
        Me.EquipmentIDT.Location = New System.Drawing.Point(100, 100)
        Me.EquipmentIDT.Name = "EquipmentIDT"
        Me.EquipmentIDT.PreventEnterBeep = True
        Me.EquipmentIDT.Size = New System.Drawing.Size(570, 23)
        Me.EquipmentIDT.TabIndex = 428
        Me.EquipmentIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.EquipmentIDT.WatermarkText = "Equipment ID"
        '
        'RemarksT
        '
        '
        '
        '
        Me.RemarksT.Border.Class = "TextBoxBorder"
        Me.RemarksT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarksT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RemarksT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarksT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RemarksT, True)
        Me.RemarksT.Location = New System.Drawing.Point(100, 190)
        Me.RemarksT.Multiline = True
        Me.RemarksT.Name = "RemarksT"
        Me.RemarksT.PreventEnterBeep = True
        Me.RemarksT.Size = New System.Drawing.Size(570, 130)
        Me.RemarksT.TabIndex = 431
        Me.RemarksT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RemarksT.WatermarkText = "Project Remarks"
        '
        'DesignIDT
        '
        '
        '
        '
        Me.DesignIDT.Border.Class = "TextBoxBorder"
        Me.DesignIDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignIDT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DesignIDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignIDT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.DesignIDT, True)
        Me.DesignIDT.Location = New System.Drawing.Point(100, 70)
        Me.DesignIDT.Name = "DesignIDT"
        Me.DesignIDT.PreventEnterBeep = True
        Me.DesignIDT.Size = New System.Drawing.Size(570, 23)
        Me.DesignIDT.TabIndex = 427
        Me.DesignIDT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.DesignIDT.WatermarkText = "Design ID"
        '
        'RevisionDateT
        '
        Me.RevisionDateT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RevisionDateT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.RevisionDateT.ButtonDropDown.Visible = True
        Me.RevisionDateT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RevisionDateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevisionDateT.ForeColor = System.Drawing.Color.Blue
        Me.eDHighlighter.SetHighlightOnFocus(Me.RevisionDateT, True)
        Me.RevisionDateT.IsPopupCalendarOpen = False
        Me.RevisionDateT.Location = New System.Drawing.Point(100, 130)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.RevisionDateT.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.RevisionDateT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.RevisionDateT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RevisionDateT.MonthCalendar.TodayButtonVisible = True
        Me.RevisionDateT.Name = "RevisionDateT"
        Me.RevisionDateT.Size = New System.Drawing.Size(170, 23)
        Me.RevisionDateT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RevisionDateT.TabIndex = 429
        Me.RevisionDateT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionDateT.WatermarkText = "Revision Date"
        '
        'RevisionNoT
        '
        Me.RevisionNoT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.RevisionNoT.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.RevisionNoT.TabIndex = 430
        Me.RevisionNoT.WatermarkColor = System.Drawing.Color.DarkGray
        Me.RevisionNoT.WatermarkText = "Revision No"
        '
        'eDRevisionR0
        '
        Me.eDRevisionR0.Text = "R0"
        '
        'eDRevisionR1
        '
        Me.eDRevisionR1.Text = "R1"
        '
        'eDRevisionR2
        '
        Me.eDRevisionR2.Text = "R2"
        '
        'eDRevisionR3
        '
        Me.eDRevisionR3.Text = "R3"
        '
        'eDRevisionR4
        '
        Me.eDRevisionR4.Text = "R4"
        '
        'eDRevisionR5
        '
        Me.eDRevisionR5.Text = "R5"
        '
        'eDRevisionR6
        '
        Me.eDRevisionR6.Text = "R6"
        '
        'eDRevisionR7
        '
        Me.eDRevisionR7.Text = "R7"
        '
        'eDRevisionR8
        '
        Me.eDRevisionR8.Text = "R8"
        '
        'eDRevisionR9
        '
        Me.eDRevisionR9.Text = "R9"
        '
        'eDRevisionR10
        '
        Me.eDRevisionR10.Text = "R10"
        '
        'SavedDataGridT
        '
        Me.SavedDataGridT.AllowUserToAddRows = False
        Me.SavedDataGridT.AllowUserToDeleteRows = False
        Me.SavedDataGridT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.SavedDataGridT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SavedDataGridT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProjectName, Me.DesignID, Me.RevisionNo, Me.RevisionDate})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SavedDataGridT.DefaultCellStyle = DataGridViewCellStyle27
        Me.SavedDataGridT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavedDataGridT.EnableHeadersVisualStyles = False
        Me.SavedDataGridT.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.eDHighlighter.SetHighlightOnFocus(Me.SavedDataGridT, True)
        Me.SavedDataGridT.Location = New System.Drawing.Point(0, 0)
        Me.SavedDataGridT.MultiSelect = False
        Me.SavedDataGridT.Name = "SavedDataGridT"
        Me.SavedDataGridT.ReadOnly = True
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedDataGridT.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.SavedDataGridT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SavedDataGridT.Size = New System.Drawing.Size(678, 583)
        Me.SavedDataGridT.TabIndex = 2
        '
        'ProjectName
        '
        Me.ProjectName.HeaderText = "Project Name"
        Me.ProjectName.MinimumWidth = 22
        Me.ProjectName.Name = "ProjectName"
        Me.ProjectName.ReadOnly = True
        Me.ProjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DesignID
        '
        Me.DesignID.HeaderText = "Design ID"
        Me.DesignID.MinimumWidth = 22
        Me.DesignID.Name = "DesignID"
        Me.DesignID.ReadOnly = True
        Me.DesignID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionNo
        '
        Me.RevisionNo.HeaderText = "Revision No"
        Me.RevisionNo.MinimumWidth = 22
        Me.RevisionNo.Name = "RevisionNo"
        Me.RevisionNo.ReadOnly = True
        Me.RevisionNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'RevisionDate
        '
        Me.RevisionDate.HeaderText = "Revision Date"
        Me.RevisionDate.MinimumWidth = 22
        Me.RevisionDate.Name = "RevisionDate"
        Me.RevisionDate.ReadOnly = True
        Me.RevisionDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'NxFLAmpExpT
        '
        Me.NxFLAmpExpT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.NxFLAmpExpT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NxFLAmpExpT.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.NxFLAmpExpT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NxFLAmpExpT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NxFLAmpExpT.DisplayFormat = "0.##"
    End Sub

End Class
