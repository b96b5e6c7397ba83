' Prepares the low-voltage cable selection form when it opens, asks before a close that would lose
' unsaved edits, and turns the user's derating choices into factor values. The Load handler fills
' the dropdowns from the library data sets and then sets fixed default indexes into those lists,
' so the lists must be filled first. It also loads an embedded spreadsheet template and builds the
' group-factor popup. Each of the four SelectionChangeCommitted handlers finds a factor row in the
' "Cable Data LV DF" table by the chosen value and the current insulation type, then calls
' DFT_ValueChanged. Me.Tag and TextExtra carry the form's modified state, and FormClosing reads
' them.
Imports DevComponents.DotNetBar.Controls
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.Editors

Partial Public Class eDCableSelectionLVF
    Inherits KryptonForm

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in the class can bind to their events; nothing
    ''' in this file assigns them.
    ''' </summary>
    Private WithEvents CurrentRatingTTIS2 As DoubleInput
    Private WithEvents ProtectiveSwitchgearRatingTTIS2 As DoubleInput
    Private WithEvents CurrentRatingTTIS1 As DoubleInput

    Private Sub eDCableSelectionLVF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Cable Selection - LV System (" & dradaRioProjectName & ")"
        ' The main form's AccessibleName acts as a mode flag: in "Tools ShortCut" mode the saved,
        ' retrieve and configuration tabs are hidden and the direct save control is shown in their
        ' place.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
            ConfiTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
            ConfiTabT.Visible = True
        End If
        CableConfigurationG.ValuesPrimary.Description = "Design ID: " & "None"
        eDTabControl.SelectedIndex = 0
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        ' Assigning a Date to Text converts it to a string in the current culture's short date
        ' format.
        RevisionDateT.Text = Date.Today()
        RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()
        ' Tab captions follow the main form's setting: "Icon" clears the captions and uses images
        ' from the shared image list, "Text" uses each tab's tooltip body as its caption. Any
        ' other value leaves the designer appearance unchanged.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            ResultsTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            ResultsTabT.Text = ResultsTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            ResultsTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If
        ' Numbers the row headers through the shared paint handler; the same handler is attached
        ' to the cable grid near the end of Load.
        AddHandler SavedDataGridT.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
        If eDMainF.eDKRGBShowToolTip.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        ' Clears the modified markers before eDFormChangedEvents runs, so that FormClosing treats
        ' a freshly loaded form as unchanged.
        Me.Tag = ""
        Me.TextExtra = ""
        eDFormChangedEvents()
        eDArrangeExcel()
        dradaRioLibraryTableClearFilter()
        ' Removes any row filter left on the shared table so that the distinct-value lists below
        ' are built from every row.
        dradaRioLibraryDataSet.Tables("Cable Data LV").DefaultView.RowFilter = String.Empty
        ' CopyToDataTable throws InvalidOperationException on an empty row array, so the library
        ' needs at least one voltage row with category 'LV' and at least one device in the
        ' 'Switchgear' category.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Voltage Levels").Select("[Category (User Defined)]='LV'")
        dradaRioGetDistinctTableColumnData(OperatingVoltageT, dradaRioRecordRow.CopyToDataTable(), "VOLTAGE")
        dradaRioRecordRow = dradaRioDeviceLibraryDataSet.Tables("Device Library Master Table").Select("[Device Category]='Switchgear'")
        dradaRioGetDistinctTableColumnData(SwitchGearT, dradaRioRecordRow.CopyToDataTable(), "Device Name")
        dradaRioGetDistinctTableColumnData(MinimumCableSizeT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Phase Conductor Size (sq mm)")
        dradaRioGetDistinctTableColumnData(MaximumCableSizeT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Phase Conductor Size (sq mm)")
        dradaRioGetDistinctTableColumnData(InsulationTypeT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Insulation Type")
        dradaRioGetDistinctTableColumnData(ArmourT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "ARMOUR")
        dradaRioGetDistinctTableColumnData(CoreT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Cores")
        dradaRioGetDistinctTableColumnData(PhaseConductorT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Phase Conductor Material")
        dradaRioGetDistinctTableColumnData(ArmourTypeT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Armour Type")
        dradaRioGetDistinctTableColumnData(AmbientTempT, dradaRioLibraryDataSet.Tables("Cable Data LV DF"), "Ambient Temperature (°C)")
        dradaRioGetDistinctTableColumnData(GroundTempT, dradaRioLibraryDataSet.Tables("Cable Data LV DF"), "Ground Temperature")
        dradaRioGetDistinctTableColumnData(SoilThermalT, dradaRioLibraryDataSet.Tables("Cable Data LV DF"), "Resistivity of Soil")
        dradaRioGetDistinctTableColumnData(LayingDepthT, dradaRioLibraryDataSet.Tables("Cable Data LV DF"), "Cable Laying Depth (mm)")
        dradaRioGetDistinctTableColumnData(SupplierT, dradaRioLibraryDataSet.Tables("Cable Data LV"), "Supplier")
        ' "ALL" is added after the distinct suppliers and is set as the default further down.
        SupplierT.Items.Add("ALL")
        ' ToTable(True, ...) keeps only distinct combinations of the listed columns; "No Of
        ' Cables" stays in the data but is hidden from view.
        eDSelectDataGrid.DataSource = dradaRioLibraryDataSet.Tables("Cable DF Group").DefaultView.ToTable(True, "No Of Cables", "T1DF1", "T1DF2", "T1DF3", "T1DF4", "T1DF5", "T2DF1", "T2DF2", "T2DF3", "T2DF4", "T2DF5", "T3DF1", "T3DF2", "T3DF3", "T3DF4", "T3DF5")
        eDSelectDataGrid.Columns("No Of Cables").Visible = False
        eDSelectDataGrid.DefaultCellStyle.ForeColor = Color.Gray
        eDSelectDataGrid.DefaultCellStyle.Font = New Font("Tahoma", 9)
        For eDRecordNo = 0 To eDSelectDataGrid.Columns.Count - 1
            eDSelectDataGrid.Columns(eDRecordNo).Width = 50
        Next
        For eDRecordNo = 0 To eDSelectDataGrid.Rows.Count - 1
            eDSelectDataGrid.Rows(eDRecordNo).Height = 20
        Next
        ' These defaults are fixed positions in the lists filled above. For example,
        ' OperatingVoltageT index 5 needs at least six distinct LV voltages and MaximumCableSizeT
        ' index 16 needs seventeen distinct sizes, otherwise ArgumentOutOfRangeException is
        ' raised. Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the
        ' derating lookups below do not run here.
        PhaseConductorT.SelectedIndex = 0
        CoreT.SelectedIndex = 2
        InsulationTypeT.SelectedIndex = 2
        ArmourT.SelectedIndex = 0
        ArmourTypeT.SelectedIndex = 0
        OperatingVoltageT.SelectedIndex = 5
        UnitT.SelectedIndex = 0
        PhaseT.SelectedIndex = 1
        InstalationMethodT.SelectedIndex = 0
        AmbientTempT.SelectedIndex = 0
        GroundTempT.SelectedIndex = 0
        LayingDepthT.SelectedIndex = 0
        SoilThermalT.SelectedIndex = 0
        StarterT.SelectedIndex = 0
        SwitchGearT.SelectedIndex = 0
        MinimumCableSizeT.SelectedIndex = 0
        MaximumCableSizeT.SelectedIndex = 16
        PhaseConductorMaterialTTT.SelectedIndex = 0
        PhaseConductorShapeTTT.SelectedIndex = 0
        InsulationTypeTTT.SelectedIndex = 0
        PhaseConductorStrandsTTT.SelectedIndex = 0
        CoreTTT.SelectedIndex = 0
        FillersTTT.SelectedIndex = 0
        InnerSheathTTT.SelectedIndex = 0
        ArmourTypeTTT.SelectedIndex = 0
        ArmourMaterialTTT.SelectedIndex = 0
        OuterSheathTTT.SelectedIndex = 0
        CableLVImageTTT.Image = eDImageList.Images(0)
        SupplierT.Text = "ALL"
        ' The popup hosts this form's eDGridPanel filled to its client area, and its select and
        ' close buttons are routed to this form's handlers.
        eDSelectedDFLVPopUP.Controls.Add(eDGridPanel)
        eDSelectedDFLVPopUP.Size = New System.Drawing.Size(850, 530)
        eDGridPanel.Dock = DockStyle.Fill
        eDSelectedDFLVPopUP.Text = "Select Group Factor"
        eDSelectedDFLVPopUP.BackColor = Color.White
        eDSelectedDFLVPopUP.eDSelectB.Visible = True
        eDSelectedDFLVPopUP.eDMaxB.Visible = False
        eDSelectedDFLVPopUP.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        AddHandler eDSelectedDFLVPopUP.eDSelectB.Click, AddressOf eDSelectOKB_Click
        AddHandler eDSelectedDFLVPopUP.eDCloseB.Click, AddressOf eDSelectCloseB_Click
        AddHandler SelectCableDataGridTT.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo
        Me.Focus()
    End Sub

    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        ' Turns the super tooltip on or off with the button's checked state, independently of the
        ' main form setting applied at load.
        If eDSuperToolTipB.Checked = 1 Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' Opens the support help file in the default project directory at the topic named after
        ' this form's Name.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\" & "dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes the form through the normal close path, so the unsaved-changes prompt in
        ' FormClosing still applies.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDCableSelectionLVF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' TextExtra "*" marks unsaved edits. Answering Yes lets the close go ahead with Tag "Close
        ' Without Saving"; any other answer cancels the close and sets Tag "Wait for Saving".
        ' Without the marker, Tag "Data Modified" becomes "Modified" and anything else becomes
        ' "Not Modified", so Tag holds the outcome once the form has closed.
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub

    Private Sub eDArrangeExcel()
        Try
            ' The template workbook is an embedded resource. If the resource is missing, the
            ' stream is Nothing and Load throws. Any exception is shown in an error dialog and the
            ' remaining sheet setup is skipped.
            eDFileStream = System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.eD-CableLossCompare.xlsx")
            eDSpreadSheet.Load(eDFileStream, unvell.ReoGrid.IO.FileFormat.Excel2007)
            eDWorkSheet = eDSpreadSheet.CurrentWorksheet
            eDWorkSheet.SetSettings(unvell.ReoGrid.WorksheetSettings.View_ShowHeaders, False)
            eDWorkSheet.SetSettings(CType(393216L, unvell.ReoGrid.WorksheetSettings), False)
            ' Trims the sheet to 28 rows by 7 columns and hides the first six rows.
            eDWorkSheet.SetRows(28)
            eDWorkSheet.SetCols(7)
            eDWorkSheet.HideRows(0, 6)
            ' The whole sheet is made read-only first and the input ranges are reopened
            ' afterwards; the order matters because the later range settings override the earlier
            ' one.
            eDWorkSheet.Ranges("A1:G28").IsReadonly = True
            eDWorkSheet.Ranges("D9:E15").IsReadonly = False
            eDWorkSheet.Ranges("D17:D20").IsReadonly = False
            eDWorkSheet.Ranges("E17:E20").IsReadonly = False
            ' Input cells show two decimal places with thousands separators.
            eDWorkSheet.SetRangeDataFormat("D9:D15", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            eDWorkSheet.SetRangeDataFormat("D17:D20", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            eDWorkSheet.SetRangeDataFormat("E17:E20", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "File Read Error", "", MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub AmbientTempT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmbientTempT.SelectionChangeCommitted
        ' The numeric column is compared unquoted and the insulation type as a quoted string. For
        ' example, choosing 40 with insulation text PVC gives "[Ambient Temperature (°C)] =40 And
        ' [Insulation Type]='PVC'". Only the first matching row is used; if none matches, the
        ' factor keeps its previous value. DFT_ValueChanged is called in both cases.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Cable Data LV DF").Select("[Ambient Temperature (°C)] =" & AmbientTempT.SelectedItem.ToString & " And [Insulation Type]='" & InsulationTypeT.Text & "'")
        If dradaRioRecordRow.Count > 0 Then
            AmbientTempDFT.Value = dradaRioRecordRow(0).Item("Ambient Temperature DF")
        End If
        DFT_ValueChanged(sender, e)
    End Sub

    Private Sub GroundTempT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroundTempT.SelectionChangeCommitted
        ' Same lookup pattern as ambient temperature, keyed on ground temperature and the current
        ' insulation type.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Cable Data LV DF").Select("[Ground Temperature]=" & GroundTempT.SelectedItem.ToString & " And [Insulation Type]='" & InsulationTypeT.Text & "'")
        If dradaRioRecordRow.Count > 0 Then
            GroundDFT.Value = dradaRioRecordRow(0).Item("Ground Temperature DF")
        End If
        DFT_ValueChanged(sender, e)
    End Sub

    Private Sub SoilThermalT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoilThermalT.SelectionChangeCommitted
        ' Same lookup pattern, keyed on soil thermal resistivity; with no match SoilDFT keeps its
        ' previous value.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Cable Data LV DF").Select("[Resistivity of Soil]=" & SoilThermalT.SelectedItem.ToString & " And [Insulation Type]='" & InsulationTypeT.Text & "'")
        If dradaRioRecordRow.Count > 0 Then
            SoilDFT.Value = dradaRioRecordRow(0).Item("Resistivity of Soil DF")
        End If
        DFT_ValueChanged(sender, e)
    End Sub

    Private Sub LayingDepthT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LayingDepthT.SelectionChangeCommitted
        ' Same lookup pattern, keyed on laying depth in millimetres and insulation type, then the
        ' combined factor is recomputed.
        dradaRioRecordRow = dradaRioLibraryDataSet.Tables("Cable Data LV DF").Select("[Cable Laying Depth (mm)]=" & LayingDepthT.SelectedItem.ToString & " And [Insulation Type]='" & InsulationTypeT.Text & "'")
        If dradaRioRecordRow.Count > 0 Then
            LayingDFT.Value = dradaRioRecordRow(0).Item("Cable Laying Depth DF")
        End If
        DFT_ValueChanged(sender, e)
    End Sub

End Class
