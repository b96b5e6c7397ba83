Partial Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim paging1 As Crainiate.Diagramming.Forms.Paging = New Crainiate.Diagramming.Forms.Paging()
        Dim margin1 As Crainiate.Diagramming.Forms.Margin = New Crainiate.Diagramming.Forms.Margin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDShortCircuitCalculationF))
        Me.eDKAddBusbar.Image = CType(resources.GetObject("eDKAddBusbar.Image"), System.Drawing.Image)
        Me.eDKAddBusbar.Name = "eDKAddBusbar"
        Me.eDKAddBusbar.Size = New System.Drawing.Size(188, 22)
        Me.eDKAddBusbar.Text = "Busbar"
        Me.eDKAddOHC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKAddOHC.Image = CType(resources.GetObject("eDKAddOHC.Image"), System.Drawing.Image)
        Me.eDKAddOHC.Name = "eDKAddOHC"
        Me.eDKAddOHC.Size = New System.Drawing.Size(188, 22)
        Me.eDKAddOHC.Text = "Overhead Conductor"
        Me.EHVCableToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EHVCableToolStripMenuItem.Image = CType(resources.GetObject("EHVCableToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EHVCableToolStripMenuItem.Name = "EHVCableToolStripMenuItem"
        Me.EHVCableToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.EHVCableToolStripMenuItem.Text = "EHV Cable"
        Me.eDS1.Name = "eDS1"
        Me.eDS1.Size = New System.Drawing.Size(161, 6)
        Me.eDKChangeElement.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKChangeElement.Image = CType(resources.GetObject("eDKChangeElement.Image"), System.Drawing.Image)
        Me.eDKChangeElement.Name = "eDKChangeElement"
        Me.eDKChangeElement.Size = New System.Drawing.Size(164, 22)
        Me.eDKChangeElement.Text = "Change Element"
        Me.eDS2.Name = "eDS2"
        Me.eDS2.Size = New System.Drawing.Size(161, 6)
        Me.eDKDeleteElement.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKDeleteElement.Image = CType(resources.GetObject("eDKDeleteElement.Image"), System.Drawing.Image)
        Me.eDKDeleteElement.Name = "eDKDeleteElement"
        Me.eDKDeleteElement.Size = New System.Drawing.Size(164, 22)
        Me.eDKDeleteElement.Text = "Delete Element"
        Me.DeleteElementBS.Image = CType(resources.GetObject("DeleteElementBS.Image"), System.Drawing.Image)
        Me.DeleteElementBS.Text = "Delete"
        Me.DeleteElementBS.ToolTipBody = "Delete Source Data"
        Me.DeleteElementBS.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.DeleteElementBS.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.DeleteElementBS.ToolTipTitle = "dradaRio"
        Me.DeleteElementBS.UniqueName = "7E2382EACADB41B4AAA7A9620A362082"
        Me.eDSLDTree.BackColor = System.Drawing.Color.White
        Me.eDSLDTree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eDSLDTree.ColumnHeaderHeight = 45
        Me.eDSLDTree.Columns.Add(Me.eDTVID)
        Me.eDSLDTree.Columns.Add(Me.eDTVType)
        Me.eDSLDTree.Columns.Add(Me.eDTVRating)
        Me.eDSLDTree.Columns.Add(Me.eDTVRatedVoltage)
        Me.eDSLDTree.Columns.Add(Me.eDTVSystemVoltage)
        Me.eDSLDTree.Columns.Add(Me.eDTVQty)
        Me.eDSLDTree.Columns.Add(Me.eDTVLength)
        Me.eDSLDTree.Columns.Add(Me.eDTVImpedanceOhm)
        Me.eDSLDTree.Columns.Add(Me.eDTVImpedancePU)
        Me.eDSLDTree.Columns.Add(Me.eDTVSCMVA)
        Me.eDSLDTree.Columns.Add(Me.eDTVSCkA)
        Me.eDSLDTree.Columns.Add(Me.eDTVUniqueName)
        Me.eDSLDTree.Columns.Add(Me.eDTVPID)
        Me.eDSLDTree.Columns.Add(Me.eDTVInBus)
        Me.eDSLDTree.Columns.Add(Me.eDTVOutBus)
        Me.eDSLDTree.ContextMenuStrip = Me.eDKCMAddChangeDeleteElement
        Me.eDSLDTree.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDSLDTree.DefaultToolTipProvider = Nothing
        Me.eDSLDTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSLDTree.DragDropMarkColor = System.Drawing.Color.Black
        Me.eDSLDTree.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDSLDTree.ForeColor = System.Drawing.Color.Maroon
        Me.eDSLDTree.FullRowSelect = True
        Me.eDSLDTree.FullRowSelectActiveColor = System.Drawing.SystemColors.ControlLight
        Me.eDSLDTree.FullRowSelectInactiveColor = System.Drawing.Color.White
        Me.eDSLDTree.GridLineStyle = CType(3, eDTreeColumnView.Controls.Tree.GridLineStyle)
        Me.eDSLDTree.LineColor = System.Drawing.SystemColors.ControlDark
        Me.eDSLDTree.Location = New System.Drawing.Point(0, 0)
        Me.eDSLDTree.Model = Nothing
        Me.eDSLDTree.Name = "eDSLDTree"
        Me.eDSLDTree.NodeControls.Add(Me.eDNID)
        Me.eDSLDTree.NodeControls.Add(Me.eDNType)
        Me.eDSLDTree.NodeControls.Add(Me.eDNRating)
        Me.eDSLDTree.NodeControls.Add(Me.eDNRatedVoltage)
        Me.eDSLDTree.NodeControls.Add(Me.eDNSystemVoltage)
        Me.eDSLDTree.NodeControls.Add(Me.eDNQty)
        Me.eDSLDTree.NodeControls.Add(Me.eDNLength)
        Me.eDSLDTree.NodeControls.Add(Me.eDNImpedanceOhm)
        Me.eDSLDTree.NodeControls.Add(Me.eDNImpedancePU)
        Me.eDSLDTree.NodeControls.Add(Me.eDNSCMVA)
        Me.eDSLDTree.NodeControls.Add(Me.eDNSCkA)
        Me.eDSLDTree.NodeControls.Add(Me.eDNUniqueName)
        Me.eDSLDTree.NodeControls.Add(Me.eDNPID)
        Me.eDSLDTree.NodeControls.Add(Me.eDNInBus)
        Me.eDSLDTree.NodeControls.Add(Me.eDNOutBus)
        Me.eDSLDTree.NodeFilter = Nothing
        Me.eDSLDTree.RowHeight = 30
        Me.eDSLDTree.SelectedNode = Nothing
        Me.eDSLDTree.ShowNodeToolTips = True
        Me.eDSLDTree.Size = New System.Drawing.Size(793, 351)
        Me.eDSLDTree.TabIndex = 502
        Me.eDSLDTree.UseColumns = True
        Me.eDTVID.Header = "Element Name"
        Me.eDTVID.MaxColumnWidth = 100
        Me.eDTVID.MinColumnWidth = 100
        Me.eDTVID.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVID.TooltipText = "Element Name"
        Me.eDTVID.Width = 100
        Me.eDTVType.Header = "Type"
        Me.eDTVType.MaxColumnWidth = 80
        Me.eDTVType.MinColumnWidth = 80
        Me.eDTVType.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVType.TooltipText = "Element Type"
        Me.eDTVType.Width = 80
        Me.eDTVRating.Header = "Rating"
        Me.eDTVRating.MaxColumnWidth = 80
        Me.eDTVRating.MinColumnWidth = 80
        Me.eDTVRating.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVRating.TooltipText = "Element Rating"
        Me.eDTVRating.Width = 80
        Me.eDTVRatedVoltage.Header = "Rated Voltage"
        Me.eDTVRatedVoltage.MaxColumnWidth = 75
        Me.eDTVRatedVoltage.MinColumnWidth = 75
        Me.eDTVRatedVoltage.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVRatedVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVRatedVoltage.TooltipText = "Rated Voltage"
        Me.eDTVRatedVoltage.Width = 75
        Me.eDTVSystemVoltage.Header = "Nominal System Voltage"
        Me.eDTVSystemVoltage.MaxColumnWidth = 75
        Me.eDTVSystemVoltage.MinColumnWidth = 75
        Me.eDTVSystemVoltage.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVSystemVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVSystemVoltage.TooltipText = "Nominal System Voltage"
        Me.eDTVSystemVoltage.Width = 75
        Me.eDTVQty.Header = "Quantity"
        Me.eDTVQty.MaxColumnWidth = 50
        Me.eDTVQty.MinColumnWidth = 50
        Me.eDTVQty.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVQty.TooltipText = "Quantity"
        Me.eDTVLength.Header = "Length (Mtr)"
        Me.eDTVLength.MaxColumnWidth = 60
        Me.eDTVLength.MinColumnWidth = 60
        Me.eDTVLength.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVLength.TooltipText = "Length (Mtr) - Applicable To Cables & Busbars Only"
        Me.eDTVLength.Width = 60
        Me.eDTVImpedanceOhm.Header = "Imp (Ohm)"
        Me.eDTVImpedanceOhm.MaxColumnWidth = 60
        Me.eDTVImpedanceOhm.MinColumnWidth = 60
        Me.eDTVImpedanceOhm.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVImpedanceOhm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVImpedanceOhm.TooltipText = "Impedance (Ohm)"
        Me.eDTVImpedanceOhm.Width = 60
        Me.eDTVImpedancePU.Header = "Imp (pu)"
        Me.eDTVImpedancePU.MaxColumnWidth = 60
        Me.eDTVImpedancePU.MinColumnWidth = 60
        Me.eDTVImpedancePU.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVImpedancePU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVImpedancePU.TooltipText = "Impedance (pu)"
        Me.eDTVImpedancePU.Width = 60
        Me.eDTVSCMVA.Header = "S.C. (MVA)"
        Me.eDTVSCMVA.MaxColumnWidth = 70
        Me.eDTVSCMVA.MinColumnWidth = 70
        Me.eDTVSCMVA.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVSCMVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVSCMVA.TooltipText = "S.C. (MVA)"
        Me.eDTVSCMVA.Width = 70
        Me.eDTVSCkA.Header = "S.C. (kA)"
        Me.eDTVSCkA.MaxColumnWidth = 70
        Me.eDTVSCkA.MinColumnWidth = 70
        Me.eDTVSCkA.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVSCkA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDTVSCkA.TooltipText = "S.C. (kA)"
        Me.eDTVSCkA.Width = 70
        Me.eDTVUniqueName.Header = "Name"
        Me.eDTVUniqueName.IsVisible = False
        Me.eDTVUniqueName.MaxColumnWidth = 1
        Me.eDTVUniqueName.MinColumnWidth = 1
        Me.eDTVUniqueName.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVUniqueName.TooltipText = "Unique Name"
        Me.eDTVUniqueName.Width = 1
        Me.eDTVPID.Header = "PID"
        Me.eDTVPID.IsVisible = False
        Me.eDTVPID.MaxColumnWidth = 1
        Me.eDTVPID.MinColumnWidth = 1
        Me.eDTVPID.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVPID.TooltipText = "PID"
        Me.eDTVPID.Width = 1
        Me.eDTVInBus.Header = "In Bus"
        Me.eDTVInBus.IsVisible = False
        Me.eDTVInBus.MaxColumnWidth = 50
        Me.eDTVInBus.MinColumnWidth = 50
        Me.eDTVInBus.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVInBus.TooltipText = Nothing
        Me.eDTVOutBus.Header = "Out Bus"
        Me.eDTVOutBus.IsVisible = False
        Me.eDTVOutBus.MaxColumnWidth = 50
        Me.eDTVOutBus.MinColumnWidth = 50
        Me.eDTVOutBus.SortOrder = System.Windows.Forms.SortOrder.None
        Me.eDTVOutBus.TooltipText = Nothing
        Me.eDNID.DataPropertyName = "eDElementID"
        Me.eDNID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNID.IncrementalSearchEnabled = True
        Me.eDNID.LeftMargin = 3
        Me.eDNID.ParentColumn = Me.eDTVID
        Me.eDNType.DataPropertyName = "eDElementType"
        Me.eDNType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNType.IncrementalSearchEnabled = True
        Me.eDNType.LeftMargin = 3
        Me.eDNType.ParentColumn = Me.eDTVType
        Me.eDNRating.DataPropertyName = "eDElementRating"
        Me.eDNRating.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNRating.IncrementalSearchEnabled = True
        Me.eDNRating.LeftMargin = 3
        Me.eDNRating.ParentColumn = Me.eDTVRating
        Me.eDNRatedVoltage.DataPropertyName = "eDElementRatedVoltage"
        Me.eDNRatedVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNRatedVoltage.IncrementalSearchEnabled = True
        Me.eDNRatedVoltage.LeftMargin = 3
        Me.eDNRatedVoltage.ParentColumn = Me.eDTVRatedVoltage
        Me.eDNRatedVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDNSystemVoltage.DataPropertyName = "eDElementNominalSystemVoltage"
        Me.eDNSystemVoltage.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNSystemVoltage.IncrementalSearchEnabled = True
        Me.eDNSystemVoltage.LeftMargin = 3
        Me.eDNSystemVoltage.ParentColumn = Me.eDTVSystemVoltage
        Me.eDNSystemVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDNQty.DataPropertyName = "eDElementQty"
        Me.eDNQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNQty.IncrementalSearchEnabled = True
        Me.eDNQty.LeftMargin = 3
        Me.eDNQty.ParentColumn = Me.eDTVQty
        Me.eDNQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDNLength.DataPropertyName = "eDElementLength"
        Me.eDNLength.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNLength.IncrementalSearchEnabled = True
        Me.eDNLength.LeftMargin = 3
        Me.eDNLength.ParentColumn = Me.eDTVLength
        Me.eDNLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDNImpedanceOhm.DataPropertyName = "eDElementImpedanceOhm"
        Me.eDNImpedanceOhm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNImpedanceOhm.IncrementalSearchEnabled = True
        Me.eDNImpedanceOhm.LeftMargin = 3
        Me.eDNImpedanceOhm.ParentColumn = Me.eDTVImpedanceOhm
        Me.eDNImpedanceOhm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDNImpedancePU.DataPropertyName = "eDElementImpedancePU"
        Me.eDNImpedancePU.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNImpedancePU.IncrementalSearchEnabled = True
        Me.eDNImpedancePU.LeftMargin = 3
        Me.eDNImpedancePU.ParentColumn = Me.eDTVImpedancePU
        Me.eDNImpedancePU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDNSCMVA.DataPropertyName = "eDElementMVAsc"
        Me.eDNSCMVA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNSCMVA.IncrementalSearchEnabled = True
        Me.eDNSCMVA.LeftMargin = 3
        Me.eDNSCMVA.ParentColumn = Me.eDTVSCMVA
        Me.eDNSCMVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDNSCkA.DataPropertyName = "eDElementkASC"
        Me.eDNSCkA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNSCkA.IncrementalSearchEnabled = True
        Me.eDNSCkA.LeftMargin = 3
        Me.eDNSCkA.ParentColumn = Me.eDTVSCkA
        Me.eDNSCkA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.eDNUniqueName.DataPropertyName = "eDElementName"
        Me.eDNUniqueName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNUniqueName.IncrementalSearchEnabled = True
        Me.eDNUniqueName.LeftMargin = 3
        Me.eDNUniqueName.ParentColumn = Me.eDTVUniqueName
        Me.eDNPID.DataPropertyName = "eDElementPID"
        Me.eDNPID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNPID.IncrementalSearchEnabled = True
        Me.eDNPID.LeftMargin = 3
        Me.eDNPID.ParentColumn = Me.eDTVPID
        Me.eDNInBus.DataPropertyName = "eDInBus"
        Me.eDNInBus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNInBus.IncrementalSearchEnabled = True
        Me.eDNInBus.LeftMargin = 3
        Me.eDNInBus.ParentColumn = Me.eDTVInBus
        Me.eDNOutBus.DataPropertyName = "eDOutBus"
        Me.eDNOutBus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDNOutBus.IncrementalSearchEnabled = True
        Me.eDNOutBus.LeftMargin = 3
        Me.eDNOutBus.ParentColumn = Me.eDTVOutBus
        Me.eDKCMAddSelectElement.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDKCMAddSelectElement.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDSelectCalculateLibraryDataM})
        Me.eDKCMAddSelectElement.Name = "eDOpenContextMenuStrip"
        Me.eDKCMAddSelectElement.Size = New System.Drawing.Size(245, 26)
        Me.eDSelectCalculateLibraryDataM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDSelectCalculateLibraryDataM.Image = CType(resources.GetObject("eDSelectCalculateLibraryDataM.Image"), System.Drawing.Image)
        Me.eDSelectCalculateLibraryDataM.Name = "eDSelectCalculateLibraryDataM"
        Me.eDSelectCalculateLibraryDataM.Size = New System.Drawing.Size(244, 22)
        Me.eDSelectCalculateLibraryDataM.Text = "Select && Calculate Library Data "
        Me.eDTreeImageList.ImageStream = CType(resources.GetObject("eDTreeImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDTreeImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDTreeImageList.Images.SetKeyName(0, "OHC")
        Me.eDTreeImageList.Images.SetKeyName(1, "LV Cable")
        Me.eDTreeImageList.Images.SetKeyName(2, "MV Cable")
        Me.eDTreeImageList.Images.SetKeyName(3, "Busbar")
        Me.eDTreeImageList.Images.SetKeyName(4, "Power")
        Me.eDTreeImageList.Images.SetKeyName(5, "Transformer")
        Me.eDImageList.ImageStream = CType(resources.GetObject("eDImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImageList.Images.SetKeyName(0, "Busbar.ico")
        Me.eDImageList.Images.SetKeyName(1, "Cable.ico")
        Me.eDImageList.Images.SetKeyName(2, "Grid Power.ico")
        Me.eDImageList.Images.SetKeyName(3, "Transformer.ico")
        Me.eDImageList.Images.SetKeyName(4, "Transmission Line.ico")
        Me.ElementName.Header = "Element Name"
        Me.ElementName.SortOrder = System.Windows.Forms.SortOrder.None
        Me.ElementName.TooltipText = Nothing
        Me.InputsG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.InputsG.HeaderVisibleSecondary = False
        Me.InputsG.Location = New System.Drawing.Point(12, 11)
        Me.InputsG.Name = "InputsG"
        '
        'InputsG.Panel
        '
        Me.InputsG.Panel.Controls.Add(Me.KryptonLabel5)
        Me.InputsG.Panel.Controls.Add(Me.Label21)
        Me.InputsG.Panel.Controls.Add(Me.SourceRatedVoltageT)
        Me.InputsG.Panel.Controls.Add(Me.eDKL12)
        Me.InputsG.Panel.Controls.Add(Me.SourceTypeT)
        Me.InputsG.Panel.Controls.Add(Me.eDKL11)
        Me.InputsG.Panel.Controls.Add(Me.XByRT)
        Me.InputsG.Panel.Controls.Add(Me.eDKL4)
        Me.InputsG.Panel.Controls.Add(Me.SourceSCLevelT)
        Me.InputsG.Panel.Controls.Add(Me.BaseMVAT)
        Me.InputsG.Panel.Controls.Add(Me.eDKL1)
        Me.InputsG.Panel.Controls.Add(Me.eDKL3)
        Me.InputsG.Panel.Controls.Add(Me.eDKL2)
        Me.InputsG.Panel.Controls.Add(Me.UnitT)
        Me.InputsG.Panel.Controls.Add(Me.BasekVT)
        Me.InputsG.Size = New System.Drawing.Size(795, 108)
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
        Me.InputsG.TabIndex = 588
        Me.InputsG.Tag = ""
        Me.InputsG.ValuesPrimary.Heading = "Inputs"
        Me.InputsG.ValuesPrimary.Image = Nothing
        Me.InputsG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.ForeColor = System.Drawing.Color.Black
        Me.KryptonLabel5.Location = New System.Drawing.Point(198, 43)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel5.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonLabel5.TabIndex = 407
        Me.KryptonLabel5.Values.Text = "kV"
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(690, 43)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 20)
        Me.Label21.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.Label21.StateCommon.ShortText.Color2 = System.Drawing.Color.Black
        Me.Label21.TabIndex = 406
        Me.Label21.Values.Text = "kV"
        Me.eDKL12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL12.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL12.Location = New System.Drawing.Point(520, 43)
        Me.eDKL12.Name = "eDKL12"
        Me.eDKL12.Size = New System.Drawing.Size(83, 36)
        Me.eDKL12.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL12.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL12.TabIndex = 392
        Me.eDKL12.Values.Text = "Source Rated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage"
        Me.eDKL11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL11.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL11.Location = New System.Drawing.Point(277, 11)
        Me.eDKL11.Name = "eDKL11"
        Me.eDKL11.Size = New System.Drawing.Size(77, 20)
        Me.eDKL11.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL11.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL11.TabIndex = 387
        Me.eDKL11.Values.Text = "Source Type"
        Me.eDKL4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL4.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL4.Location = New System.Drawing.Point(277, 43)
        Me.eDKL4.Name = "eDKL4"
        Me.eDKL4.Size = New System.Drawing.Size(61, 20)
        Me.eDKL4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL4.TabIndex = 385
        Me.eDKL4.Values.Text = "X/R Ratio"
        Me.eDKL4.Visible = False
        Me.eDKL1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL1.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL1.Location = New System.Drawing.Point(12, 11)
        Me.eDKL1.Name = "eDKL1"
        Me.eDKL1.Size = New System.Drawing.Size(66, 20)
        Me.eDKL1.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL1.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL1.TabIndex = 378
        Me.eDKL1.Values.Text = "Base MVA"
        Me.eDKL3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL3.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL3.Location = New System.Drawing.Point(520, 11)
        Me.eDKL3.Name = "eDKL3"
        Me.eDKL3.Size = New System.Drawing.Size(74, 36)
        Me.eDKL3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL3.TabIndex = 382
        Me.eDKL3.Values.Text = "Source S. C." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        Me.eDKL2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL2.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL2.Location = New System.Drawing.Point(12, 43)
        Me.eDKL2.Name = "eDKL2"
        Me.eDKL2.Size = New System.Drawing.Size(81, 20)
        Me.eDKL2.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL2.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL2.TabIndex = 379
        Me.eDKL2.Values.Text = "Base Voltage"
        Me.OutputG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.OutputG.HeaderVisibleSecondary = False
        Me.OutputG.Location = New System.Drawing.Point(12, 11)
        Me.OutputG.Name = "OutputG"
        '
        'OutputG.Panel
        '
        Me.OutputG.Panel.Controls.Add(Me.SourceSCkATT)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel3)
        Me.OutputG.Panel.Controls.Add(Me.SourceSCMVATT)
        Me.OutputG.Panel.Controls.Add(Me.KryptonLabel4)
        Me.OutputG.Panel.Controls.Add(Me.SourceImpedancePUTT)
        Me.OutputG.Panel.Controls.Add(Me.eDKL6)
        Me.OutputG.Panel.Controls.Add(Me.BaseImpedancePUTT)
        Me.OutputG.Panel.Controls.Add(Me.eDKL5)
        Me.OutputG.Size = New System.Drawing.Size(280, 500)
        Me.OutputG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.OutputG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.OutputG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.OutputG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.OutputG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputG.TabIndex = 592
        Me.OutputG.Tag = ""
        Me.OutputG.ValuesPrimary.Heading = "Outputs"
        Me.OutputG.ValuesPrimary.Image = Nothing
        Me.OutputG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.KryptonLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel3.Location = New System.Drawing.Point(12, 108)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(91, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 393
        Me.KryptonLabel3.Values.Text = "Source S.C. kA"
        Me.KryptonLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.KryptonLabel4.Location = New System.Drawing.Point(12, 75)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(101, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 391
        Me.KryptonLabel4.Values.Text = "Source S.C. MVA"
        Me.eDKL6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL6.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL6.Location = New System.Drawing.Point(12, 43)
        Me.eDKL6.Name = "eDKL6"
        Me.eDKL6.Size = New System.Drawing.Size(131, 18)
        Me.eDKL6.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL6.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL6.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL6.TabIndex = 389
        Me.eDKL6.Values.Text = "Source Impedance PU"
        Me.eDKL5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL5.ForeColor = System.Drawing.Color.Maroon
        Me.eDKL5.Location = New System.Drawing.Point(12, 11)
        Me.eDKL5.Name = "eDKL5"
        Me.eDKL5.Size = New System.Drawing.Size(120, 18)
        Me.eDKL5.StateCommon.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.eDKL5.StateCommon.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.eDKL5.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL5.TabIndex = 387
        Me.eDKL5.Values.Text = "Base Impedance PU"
        Me.eDTabControl.AllowPageReorder = False
        Me.eDTabControl.Bar.BarMinimumHeight = 45
        Me.eDTabControl.Bar.BarOrientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.eDTabControl.Bar.ItemOrientation = ComponentFactory.Krypton.Toolkit.ButtonOrientation.FixedTop
        Me.eDTabControl.Bar.ItemSizing = CType(3, ComponentFactory.Krypton.Navigator.BarItemSizing)
        Me.eDTabControl.Button.ButtonDisplayLogic = CType(0, ComponentFactory.Krypton.Navigator.ButtonDisplayLogic)
        Me.eDTabControl.Button.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Navigator.ButtonSpecNavigator() {Me.ResultB})
        Me.eDTabControl.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.eDTabControl.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.eDTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eDTabControl.Name = "eDTabControl"
        Me.eDTabControl.NavigatorMode = CType(4, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.eDTabControl.PageBackStyle = CType(11, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDTabControl.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.InputTabT, Me.ResultsTabT, Me.SavedTabT, Me.RetrieveTabT, Me.SourceTabT, Me.OneTabT, Me.TwoTabT})
        Me.eDTabControl.SelectedIndex = 0
        Me.eDTabControl.Size = New System.Drawing.Size(869, 521)
        Me.eDTabControl.TabIndex = 498
        Me.eDTabControl.Text = "KryptonNavigator3"
        Me.eDTabControl.ToolTips.AllowButtonSpecToolTips = True
        Me.eDTabControl.ToolTips.AllowPageToolTips = True
        Me.ResultB.Image = CType(resources.GetObject("ResultB.Image"), System.Drawing.Image)
        Me.ResultB.Orientation = CType(2, ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation)
        Me.ResultB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ResultB.ToolTipBody = "Click To Calculate"
        Me.ResultB.ToolTipImage = My.Resources.Resources.dradaRio16
        Me.ResultB.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.ResultB.ToolTipTitle = "dradaRio"
        Me.ResultB.UniqueName = "DBF58E2029A84C5AB6A06F321B58CADB"
        Me.InputTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.InputTabT.Controls.Add(Me.SourceGridG)
        Me.InputTabT.Controls.Add(Me.InputsG)
        Me.InputTabT.Flags = 65534
        Me.InputTabT.ImageSmall = CType(resources.GetObject("InputTabT.ImageSmall"), System.Drawing.Image)
        Me.InputTabT.LastVisibleSet = True
        Me.InputTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.InputTabT.Name = "InputTabT"
        Me.InputTabT.Size = New System.Drawing.Size(819, 519)
        Me.InputTabT.Text = ""
        Me.InputTabT.TextDescription = ""
        Me.InputTabT.TextTitle = ""
        Me.InputTabT.ToolTipBody = "Enter Input Parameters"
        Me.InputTabT.ToolTipImage = CType(resources.GetObject("InputTabT.ToolTipImage"), System.Drawing.Image)
        Me.InputTabT.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.InputTabT.ToolTipTitle = "dradaRio"
        Me.InputTabT.UniqueName = "448B442D536F4B40E9BF3F494C26A4DE"
        Me.ResultsTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.ResultsTabT.Controls.Add(Me.SLDG)
        Me.ResultsTabT.Controls.Add(Me.OutputG)
        Me.ResultsTabT.Flags = 65534
        Me.ResultsTabT.ImageSmall = CType(resources.GetObject("ResultsTabT.ImageSmall"), System.Drawing.Image)
        Me.ResultsTabT.LastVisibleSet = True
        Me.ResultsTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.ResultsTabT.Name = "ResultsTabT"
        Me.ResultsTabT.Size = New System.Drawing.Size(819, 519)
        Me.ResultsTabT.Text = ""
        Me.ResultsTabT.TextDescription = ""
        Me.ResultsTabT.TextTitle = ""
        Me.ResultsTabT.ToolTipBody = "View Output Parameters"
        Me.ResultsTabT.ToolTipImage = CType(resources.GetObject("ResultsTabT.ToolTipImage"), System.Drawing.Image)
        Me.ResultsTabT.ToolTipStyle = CType(10, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.ResultsTabT.ToolTipTitle = "dradaRio"
        Me.ResultsTabT.UniqueName = "CAECB4EA00624464A5A4BF46B7BBD19B"
        Me.SLDG.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.SLDG.HeaderVisibleSecondary = False
        Me.SLDG.Location = New System.Drawing.Point(303, 11)
        Me.SLDG.Name = "SLDG"
        '
        'SLDG.Panel
        '
        Me.SLDG.Panel.Controls.Add(Me.eDSLDDrg)
        Me.SLDG.Panel.Controls.Add(Me.eDKHToolMenu)
        Me.SLDG.Size = New System.Drawing.Size(505, 500)
        Me.SLDG.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.SLDG.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.SLDG.StateNormal.HeaderPrimary.Border.Width = 1
        Me.SLDG.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.SLDG.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.SLDG.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLDG.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.SLDG.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.SLDG.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLDG.TabIndex = 593
        Me.SLDG.Tag = ""
        Me.SLDG.ValuesPrimary.Heading = "Single Line Diagram"
        Me.SLDG.ValuesPrimary.Image = Nothing
        Me.SLDG.ValuesSecondary.Heading = "Room Air Change Requirement"
        Me.SLDG.Visible = False
        Me.eDSLDDrg.AllowDrop = True
        Me.eDSLDDrg.AutoScroll = True
        Me.eDSLDDrg.AutoScrollMinSize = New System.Drawing.Size(2329, 3276)
        Me.eDSLDDrg.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.eDSLDDrg.BackColor = System.Drawing.SystemColors.Window
        Me.eDSLDDrg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSLDDrg.DragElement = Nothing
        Me.eDSLDDrg.GridColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eDSLDDrg.GridSize = New System.Drawing.Size(20, 20)
        Me.eDSLDDrg.Location = New System.Drawing.Point(0, 26)
        Me.eDSLDDrg.Name = "eDSLDDrg"
        paging1.Enabled = True
        margin1.Bottom = CType(0, Single)
        margin1.Left = CType(0, Single)
        margin1.Right = CType(0, Single)
        margin1.Top = CType(0, Single)
        paging1.Margin = margin1
        paging1.Padding = New System.Drawing.SizeF(40.0!, 40.0!)
        paging1.Page = CType(1, Short)
        paging1.PageSize = New System.Drawing.SizeF(3814.3!, 5392.63!)
        paging1.WorkspaceColor = System.Drawing.SystemColors.AppWorkspace
        Me.eDSLDDrg.Paging = paging1
        Me.eDSLDDrg.Size = New System.Drawing.Size(503, 451)
        Me.eDSLDDrg.TabIndex = 1
        Me.eDSLDDrg.Zoom = 60.0!
        Me.eDKHToolMenu.AllowButtonSpecToolTips = True
        Me.eDKHToolMenu.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDZoomOutB, Me.eDZoomInB, Me.eDShowInViewer, Me.eDPrintB})
        Me.eDKHToolMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.eDKHToolMenu.Location = New System.Drawing.Point(0, 0)
        Me.eDKHToolMenu.Name = "eDKHToolMenu"
        Me.eDKHToolMenu.Size = New System.Drawing.Size(503, 26)
        Me.eDKHToolMenu.TabIndex = 2
        Me.eDKHToolMenu.Values.Description = ""
        Me.eDKHToolMenu.Values.Heading = ""
        Me.eDKHToolMenu.Values.Image = Nothing
        Me.eDZoomOutB.Edge = CType(0, ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign)
        Me.eDZoomOutB.Image = CType(resources.GetObject("eDZoomOutB.Image"), System.Drawing.Image)
        Me.eDZoomOutB.UniqueName = "28F1FA5B422847A1E0B9345B500BB6C9"
        Me.eDZoomInB.Edge = CType(0, ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign)
        Me.eDZoomInB.Image = CType(resources.GetObject("eDZoomInB.Image"), System.Drawing.Image)
        Me.eDZoomInB.UniqueName = "24C98593AE3A4159C9B7673059393A28"
        Me.eDShowInViewer.Edge = CType(0, ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign)
        Me.eDShowInViewer.Image = CType(resources.GetObject("eDShowInViewer.Image"), System.Drawing.Image)
        Me.eDShowInViewer.UniqueName = "8B8A1055CF164BCBF2BACFC1FB6E14A8"
        Me.eDPrintB.Edge = CType(0, ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign)
        Me.eDPrintB.Image = CType(resources.GetObject("eDPrintB.Image"), System.Drawing.Image)
        Me.eDPrintB.UniqueName = "CE133E8ACD774155DE82C3FB134E175A"
        Me.SavedTabT.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.SavedTabT.Controls.Add(Me.ProjectDetailsG)
        Me.SavedTabT.Flags = 65534
        Me.SavedTabT.ImageSmall = CType(resources.GetObject("SavedTabT.ImageSmall"), System.Drawing.Image)
        Me.SavedTabT.LastVisibleSet = True
        Me.SavedTabT.MinimumSize = New System.Drawing.Size(58, 54)
        Me.SavedTabT.Name = "SavedTabT"
        Me.SavedTabT.Size = New System.Drawing.Size(819, 519)
        Me.SavedTabT.Text = ""
        Me.SavedTabT.TextDescription = ""
        Me.SavedTabT.TextTitle = ""
        Me.SavedTabT.ToolTipBody = "Project Data Save"
        Me.SavedTabT.ToolTipImage = CType(resources.GetObject("SavedTabT.ToolTipImage"), System.Drawing.Image)
    End Sub

End Class
