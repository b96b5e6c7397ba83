' Collects extra-high-voltage cable data and computes the induced sheath voltage used for cross
' bonding: per metre, per kilometre, over the route length, factored, and at the bonding point. On
' load the form sets up its tabs, tooltips and an embedded spreadsheet template. It also copies
' the EHV cable library into a selection grid and attaches change handlers to every input control.
' Any later input edit sets TextExtra to "*" and disables the Results and Saved tabs until
' ResultB_Click recomputes. FormClosing turns TextExtra and Tag into a close status left in Tag.
' eDSaveProjectParameters and eDOpenProjectParameters move the same set of named columns between a
' DataRow and the controls in opposite directions.
Partial Public Class eDCalculationofCrossBondingofEHVCableF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDCalculationofCrossBondingofEHVCableF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio -  Calculation of Cross Bonding of EHV Cable IEC:60287 (IEC:60287) (" & dradaRioProjectName & ")"
        ' The main form's AccessibleName selects the save route: "Tools ShortCut" shows the direct
        ' save button and hides the Saved and Retrieve tabs, and any other value does the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            Me.SavedTabT.Visible = False
            Me.eDSaveProject.Visible = True
            Me.RetrieveTabT.Visible = False
        Else
            Me.SavedTabT.Visible = True
            Me.eDSaveProject.Visible = False
            Me.RetrieveTabT.Visible = True
        End If
        Me.eDTabControl.SelectedIndex = 0
        Me.ProjectNameT.Text = dradaRioProjectName
        Me.DesignByT.Text = eDMainF.eDSBUser.Text
        Me.RevisionDateT.Text = Date.Today
        Me.RevisionNoT.SelectedIndex = 0
        ' This runs before eDFormChangedEvents attaches handlers further down, so control changes
        ' made here do not reach eDFormChanged.
        eDProjectCalculationRetrieve()

        ' Tab style follows the main form's setting. "Icon" clears captions and uses the shared
        ' image list, and "Text" uses each item's tooltip body as its caption and drops the
        ' images. Any other value leaves the designer defaults.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            Me.InputTabT.Text = ""
            Me.RetrieveTabT.Text = ""
            Me.ResultsTabT.Text = ""
            Me.SavedTabT.Text = ""
            Me.ResultB.Text = ""
            Me.InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            Me.RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            Me.ResultsTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Output.ico")
            Me.SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            Me.ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            Me.InputTabT.Text = InputTabT.ToolTipBody
            Me.RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            Me.ResultsTabT.Text = ResultsTabT.ToolTipBody
            Me.SavedTabT.Text = SavedTabT.ToolTipBody
            Me.ResultB.Text = ResultB.ToolTipBody
            Me.InputTabT.ImageSmall = Nothing
            Me.RetrieveTabT.ImageSmall = Nothing
            Me.ResultsTabT.ImageSmall = Nothing
            Me.SavedTabT.ImageSmall = Nothing
            Me.ResultB.Image = Nothing
        End If

        Me.SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' Results and Saved stay disabled until ResultB_Click finishes a calculation.
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
        ' An empty Tag and TextExtra give FormClosing a clean starting state, since TextExtra "*"
        ' is the unsaved marker it checks.
        Me.Tag = ""
        Me.TextExtra = ""
        ' Combo boxes are watched through SelectionChangeCommitted, which fires only on user
        ' selection, so the SelectedIndex assignments below do not mark the form as changed.
        eDFormChangedEvents()
        eDArrangeExcel()
        dradaRioLibraryTableClearFilter()
        Me.CableLayingArrangementT.SelectedIndex = 0
        Me.BondingAtUnitT.SelectedIndex = 0
        ' Both secondary length fields mirror the main laying length, and
        ' CableLayingLengthT_ValueChanged keeps them in step afterwards.
        Me.CableLayingLength1TT.Value = Me.CableLayingLengthT.Value
        Me.CableLayingLength2TT.Value = Me.CableLayingLengthT.Value
        ' Working on a copy keeps grid filtering and column changes off the shared library table.
        eDDataTable = dradaRioLibraryDataSet.Tables("Cable Data EHV").Copy
        dradaRioDataGridViewSetup(eDSelectEHVDGT, eDDataTable)
        ' The pop-up form's filter, select and export buttons and its column menu are routed to
        ' this form's handlers.
        AddHandler eDPopUpForm.eDFilterB.Click, AddressOf eDClearFilterB_Click
        AddHandler eDPopUpForm.eDSelectB.Click, AddressOf eDSelectB_Click
        AddHandler eDPopUpForm.eDExportB.Click, AddressOf ExportExcelB_Click
        AddHandler eDPopUpForm.eDColumnNameCM.ItemClicked, AddressOf eDItemChecked
        dradaRioAddColumnName(Me.eDSelectEHVDGT, eDPopUpForm.eDColumnNameCM, "Cable Data EHV")
        Me.Focus()

    End Sub
    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        ' The state is read as Unchecked to enable tooltips, so a checked button means tooltips
        ' are off.
        If Me.eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Unchecked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub
    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, "eCalculationofCrossBondingofEHVC.htm")
    End Sub
    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape closes through FormClosing, so the unsaved-data prompt still applies.
        If e.KeyChar = ChrW(Keys.Escape) Then Me.Close()
    End Sub
    Private Sub eDItemChecked(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim eDTSI As ToolStripMenuItem
        eDTSI = e.ClickedItem
        ' The menu item text must equal a grid column name. A checked item hides that column and
        ' an unchecked one shows it.
        If eDTSI.Checked = True Then
            eDSelectEHVDGT.Columns(eDTSI.Text).Visible = False
        Else
            eDSelectEHVDGT.Columns(eDTSI.Text).Visible = True
        End If
    End Sub
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' The calculate button is shown only on the input page.
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            Me.ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            Me.ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            Me.ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            Me.ResultB.Visible = False
        End If
    End Sub
    Private Sub eDCalculationofCrossBondingofEHVCableF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With unsaved data, "Yes" lets the close go ahead with Tag "Close Without Saving", and
        ' any other answer cancels it with Tag "Wait for Saving". Without unsaved data, Tag "Data
        ' Modified" becomes "Modified" and anything else becomes "Not Modified".
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", Windows.Forms.MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, Windows.Forms.MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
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
    Private Sub eDShowInViewer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDShowInViewer.Click
        ' The picture is written to a fixed Temp.bmp in the temp folder, replacing any earlier
        ' one, and opened with the shell's default program for that file.
        Me.eDPB.Image.Save(My.Computer.FileSystem.SpecialDirectories.Temp & "\Temp.bmp")
        System.Diagnostics.Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp & "\Temp.bmp")
    End Sub
    Private Sub CableLayingLengthT_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CableLayingLengthT.ValueChanged
        Me.CableLayingLength1TT.Value = Me.CableLayingLengthT.Value
        Me.CableLayingLength2TT.Value = Me.CableLayingLengthT.Value
    End Sub
    Private Sub BondingAtUnitT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BondingAtUnitT.SelectedIndexChanged
        ' "%" sets a range of 0.01 to 100 with a default of 50. "Mtr" sets a range of 1 to the
        ' laying length with a default of half of it, so 2000 m gives a maximum of 2000 and a
        ' value of 1000. A later change to the laying length does not update this maximum.
        If BondingAtUnitT.Text = "%" Then
            Me.BondingAtT.MinValue = 0.01
            Me.BondingAtT.MaxValue = 100
            Me.BondingAtT.Value = 50
        End If
        If BondingAtUnitT.Text = "Mtr" Then
            Me.BondingAtT.MinValue = 1
            Me.BondingAtT.MaxValue = CableLayingLengthT.Value
            Me.BondingAtT.Value = CableLayingLengthT.Value / 2.0
        End If
    End Sub
    Private Sub eDArrangeExcel()
        Try
            ' The template workbook is an embedded resource. If it fails to load, the error dialog
            ' is shown and none of the sheet settings below are applied.
            eDFileStream = Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.eD-Cable Selection-EHV.xlsx")
            Me.eDSpreadSheet.Load(eDFileStream, unvell.ReoGrid.IO.FileFormat.Excel2007)
            eDWorkSheet = Me.eDSpreadSheet.CurrentWorksheet
            eDWorkSheet.SetSettings(unvell.ReoGrid.WorksheetSettings.View_ShowHeaders, False)
            eDWorkSheet.SetSettings(CType(393216L, unvell.ReoGrid.WorksheetSettings), False)
            eDWorkSheet.SetRows(50)
            eDWorkSheet.SetCols(5)
            ' The sheet is fixed at 50 rows by 5 columns with its first seven rows hidden. The
            ' whole block is made read-only first and then the input cells in column B are
            ' reopened; reversing the order would lock them again.
            eDWorkSheet.HideRows(0, 7)
            eDWorkSheet.Ranges("A1:E50").IsReadonly = True
            eDWorkSheet.Ranges("B11:B18").IsReadonly = False
            eDWorkSheet.Ranges("B20:B27").IsReadonly = False
            eDWorkSheet.Ranges("B29:B30").IsReadonly = False
            eDWorkSheet.Ranges("B32:B41").IsReadonly = False
            eDWorkSheet.Ranges("B43:B43").IsReadonly = False
            ' Each range gets a new argument object formatting two decimal places with a thousands
            ' separator.
            Dim info As New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True}
            eDWorkSheet.SetRangeDataFormat("B20:B27", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, info)
            info = New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True}
            eDWorkSheet.SetRangeDataFormat("B29:B30", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, info)
            info = New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True}
            eDWorkSheet.SetRangeDataFormat("B33:B43", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, info)
            info = New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True}
            eDWorkSheet.SetRangeDataFormat("B45:B48", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, info)
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), ex.Message, Windows.Forms.MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "File Read Error", "", Windows.Forms.MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub eDFormChangedEvents()
        ' Each supported control type returned for the input tab gets its change event wired to
        ' eDFormChanged. Other control types are ignored and do not mark the form changed.
        For Each eDControl As Control In dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf eDControl Is CheckBox Then
                AddHandler CType(eDControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is RadioButton Then
                AddHandler CType(eDControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is TextBox Then
                AddHandler CType(eDControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDControl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Any input edit invalidates earlier results: the calculate button reappears, the unsaved
        ' marker is set, and Results and Saved stay closed until the next calculation.
        If Me.ResultB.Visible = False Then Me.ResultB.Visible = True
        Me.TextExtra = "*"
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False
    End Sub
    Private Sub ResultB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultB.Click
        ' The tabs are disabled before validation, so an input that fails the check leaves no
        ' stale results reachable.
        Me.ResultsTabT.Enabled = False
        Me.SavedTabT.Enabled = False
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", {SystemVoltageT, PhaseSpacingT, LoadCurrentT, FactorT, DrumLengthT, InsulationT, CableSizeT, CableSheathThicknessT, CableRunT, CableOverallDiaT, CableLayingLengthT, CableLayingArrangementT, CableCoreT, BondingAtT, BondingAtUnitT}) Then Exit Sub

        ' Sheath diameter is the overall diameter less one sheath thickness, so for example 110
        ' and 5 give 105.
        SheathDiaTT.Value = CableOverallDiaT.Value - CableSheathThicknessT.Value
        ' Per-metre induced sheath voltage at a fixed 50 Hz: I × 2 × ω × 1e-7 × ln(2S / d),
        ' with ω = 2π × 50 ≈ 314.16. Only the ratio of phase spacing to sheath diameter enters, so
        ' both must be in the same unit. Example: I = 1000 A, S = 300, d = 100 gives ln(6) ≈
        ' 1.792 and about 0.1126 V/m. A sheath diameter of zero or below, or a non-positive ratio,
        ' gives a non-finite result.
        InducedSheathVoltagePerMtrTT.Value = LoadCurrentT.Value * 2.0 * (2.0 * Math.PI * 50.0) * 0.0000001 * Math.Log(2.0 * PhaseSpacingT.Value / SheathDiaTT.Value)
        InducedSheathVoltagePerKmtrTT.Value = InducedSheathVoltagePerMtrTT.Value * 1000.0
        ' The per-km value is converted back to metres of route. Example: 112.6 V/km × 2000 m /
        ' 1000 = 225.2 V.
        TotalInducedSheathVoltageTT.Value = InducedSheathVoltagePerKmtrTT.Value * CableLayingLengthT.Value / 1000.0
        ' The factor scales the route total: 225.2 V with factor 1.2 gives 270.24 V.
        TotalInducedSheathVoltageFactorTT.Value = TotalInducedSheathVoltageTT.Value * FactorT.Value
        ' "Mtr" multiplies the factored per-metre voltage by the distance, so 0.1126 × 1.2 × 1000
        ' m ≈ 135.1 V. "%" takes that share of the factored total, so 270.24 × 50 / 100 ≈ 135.1 V.
        ' Any other unit leaves the previous mid-point value.
        If BondingAtUnitT.Text = "Mtr" Then
            InducedSheathVoltageAtMidPointTT.Value = InducedSheathVoltagePerMtrTT.Value * FactorT.Value * BondingAtT.Value
        ElseIf BondingAtUnitT.Text = "%" Then
            InducedSheathVoltageAtMidPointTT.Value = TotalInducedSheathVoltageFactorTT.Value * BondingAtT.Value / 100.0
        End If
        ' New results are not yet stored, so the unsaved marker is set again before the view moves
        ' to the second page.
        Me.ResultsTabT.Enabled = True
        Me.SavedTabT.Enabled = True
        Me.ResultB.Visible = False

        Me.TextExtra = "*"

        eDTabControl.SelectedIndex = 1
    End Sub
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow)
        ' Column names, including their spelling, must match those read in
        ' eDOpenProjectParameters. The version fields are written here but not read back there.
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = Me.ProjectNameT.Text
        eDRow("Design ID") = Me.DesignIDT.Text
        eDRow("Revision No") = Me.RevisionNoT.Text
        eDRow("Revision Date") = Me.RevisionDateT.Text
        eDRow("Design By") = Me.DesignByT.Text
        eDRow("Equipment ID") = Me.EquipmentIDT.Text
        eDRow("System Voltage") = Me.SystemVoltageT.Value
        eDRow("Cable Size") = Me.CableSizeT.Value
        eDRow("Cable Type") = Me.InsulationT.Text
        eDRow("Cable Core") = Me.CableCoreT.Text
        eDRow("Cable Run") = Me.CableRunT.Value
        eDRow("Load Current") = Me.LoadCurrentT.Value
        eDRow("Cable Laying Length") = Me.CableLayingLengthT.Value
        eDRow("Drum Length") = Me.DrumLengthT.Value
        eDRow("Cable Overall Dia") = Me.CableOverallDiaT.Value
        eDRow("Cable Sheath Thickness") = Me.CableSheathThicknessT.Value
        eDRow("Bonding At") = Me.BondingAtT.Value
        eDRow("Bonding At Unit") = Me.BondingAtUnitT.Text
        eDRow("Cable Laying Arrangement") = Me.CableLayingArrangementT.Text
        eDRow("Phase Spacing") = Me.PhaseSpacingT.Value
        eDRow("Factor") = Me.FactorT.Value
        eDRow("Sheath Dia") = Me.SheathDiaTT.Value
        eDRow("Indused Sheath Voltage (Volt/Mtr)") = Me.InducedSheathVoltagePerMtrTT.Value
        eDRow("Indused Sheath Voltage (Volt/km)") = Me.InducedSheathVoltagePerKmtrTT.Value
        eDRow("Total Induced Sheath Voltage") = Me.TotalInducedSheathVoltageTT.Value
        eDRow("Total Induced Sheath Voltage ES") = Me.TotalInducedSheathVoltageFactorTT.Value
        eDRow("Induced Sheath Voltage At Mid Point") = Me.InducedSheathVoltageAtMidPointTT.Value
        eDRow("Remarks") = Me.RemarksT.Text
    End Sub
    Private Sub eDOpenProjectParameters(ByVal eDRow As DataRow)
        ' The bonding unit is set before the bonding value, so the unit handler's range and
        ' default are in place first and the stored value then replaces the default. Only Remarks
        ' goes through Convert.ToString, which turns DBNull into an empty string, while the other
        ' columns are assigned directly.
        Me.ProjectNameT.Text = eDRow("Project Name")
        Me.DesignIDT.Text = eDRow("Design ID")
        Me.RevisionNoT.Text = eDRow("Revision No")
        Me.RevisionDateT.Text = eDRow("Revision Date")
        Me.DesignByT.Text = eDRow("Design By")
        Me.EquipmentIDT.Text = eDRow("Equipment ID")
        Me.SystemVoltageT.Value = eDRow("System Voltage")
        Me.CableSizeT.Value = eDRow("Cable Size")
        Me.InsulationT.Text = eDRow("Cable Type")
        Me.CableCoreT.Text = eDRow("Cable Core")
        Me.CableRunT.Value = eDRow("Cable Run")
        Me.LoadCurrentT.Value = eDRow("Load Current")
        Me.CableLayingLengthT.Value = eDRow("Cable Laying Length")
        Me.DrumLengthT.Value = eDRow("Drum Length")
        Me.CableOverallDiaT.Value = eDRow("Cable Overall Dia")
        Me.CableSheathThicknessT.Value = eDRow("Cable Sheath Thickness")
        Me.BondingAtUnitT.Text = eDRow("Bonding At Unit")
        Me.BondingAtT.Value = eDRow("Bonding At")
        Me.CableLayingArrangementT.Text = eDRow("Cable Laying Arrangement")
        Me.PhaseSpacingT.Value = eDRow("Phase Spacing")
        Me.FactorT.Value = eDRow("Factor")
        Me.SheathDiaTT.Value = eDRow("Sheath Dia")
        Me.InducedSheathVoltagePerMtrTT.Value = eDRow("Indused Sheath Voltage (Volt/Mtr)")
        Me.InducedSheathVoltagePerKmtrTT.Value = eDRow("Indused Sheath Voltage (Volt/km)")
        Me.TotalInducedSheathVoltageTT.Value = eDRow("Total Induced Sheath Voltage")
        Me.TotalInducedSheathVoltageFactorTT.Value = eDRow("Total Induced Sheath Voltage ES")
        Me.InducedSheathVoltageAtMidPointTT.Value = eDRow("Induced Sheath Voltage At Mid Point")
        Me.RemarksT.Text = Convert.ToString(eDRow("Remarks"))
    End Sub
End Class
