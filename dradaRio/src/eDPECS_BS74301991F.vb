' Runs a form that gathers the inputs for sizing a protective earthing conductor and keeps the
' allowed temperature range consistent with those inputs. On load it sets up the tabs for the
' calling mode, fills the shape list from the library table and picks default selections. It then
' loads an embedded workbook as an input grid. The operating area, installation method, conductor
' material and insulation handlers feed one another and all end in the same temperature-limit
' lookup. TextExtra holds "*" while there are unsaved edits, and the closing handler reads it to
' decide whether to ask before closing.
Imports System.Math
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Ribbon
Imports System.IO
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports dradaRio.eDConstants
Imports dradaRio.eDVXConstants
Imports System.Runtime.InteropServices
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports unvell.ReoGrid

Partial Public Class eDPECS_BS74301991F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Steps run in a set order: tab visibility depends on the calling mode, then project details
    ''' and retrieval, tab styling, and finally the input defaults and the workbook.
    ''' </summary>
    Private Sub eDPECS_BS74301991F_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - Protective Earthing Conductor Sizing (BS 7430:2011) (" & dradaRioProjectName & ")"
        'Show Save Tab if File is called from Tools
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            ' When opened from the Tools shortcut, the form saves through its own button instead
            ' of the Saved and Retrieve tabs.
            SavedTabT.Visible = False 'Hide Saved and Retrieve Tab
            eDSaveProject.Visible = True 'Show Save Button
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True 'Show Saved Tab
            eDSaveProject.Visible = False 'Hide Save Button
            RetrieveTabT.Visible = True
        End If
        eDTabControl.SelectedIndex = 0 'Show Input Tab
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        ' Today's date fills the revision date; the Saved grid further down shows dates as
        ' day/month/year.
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()
        'Set Values for Input Tab
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then 'Options_Tab_Text
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If
        ' Fixed day/month/year display, whatever the machine's regional date format.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' The Saved tab stays disabled until a result exists; changing the Auto option disables it
        ' again.
        SavedTabT.Enabled = False

        ' The tooltip component follows the main window's global tooltip option.
        If eDMainF.eDKRGBShowToolTip.Checked = True Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
        ' Clearing Tag and TextExtra starts the form as unmodified, so the closing prompt is not
        ' shown before the user edits anything.
        Me.Tag = ""
        Me.TextExtra = ""
        ' The library filter is cleared before the shape list is read, so the distinct shapes come
        ' from the whole table rather than a filtered view.
        dradaRioLibraryTableClearFilter()
        'Initial Load Values and Display
        dradaRioGetDistinctTableColumnData(PECShapeT, dradaRioLibraryDataSet.Tables("ES Earthing Data"), "Conductor Shape")
        OperatingAreaT.SelectedIndex = 0
        MethodOfInstallationT.SelectedIndex = 0
        PECMaterialT.SelectedIndex = 0
        InsulatingMaterialT.SelectedIndex = 0
        TypeofJointT.SelectedIndex = 0
        ShortCircuitClearingTimeT.SelectedIndex = 0
        ' Picks the third distinct shape, so the library table must hold at least three shapes or
        ' this assignment throws.
        PECShapeT.SelectedIndex = 2
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the shape
        ' handler is called directly here to apply the default shape.
        PECShapeT_SelectionChangeCommitted(sender, e)
        ' Set after the shape handler runs, so the first size entry is chosen against the lists as
        ' that handler leaves them.
        PECSizeTT.SelectedIndex = 0
        eDFormChangedEvents()
        'Arrange Excel Spreadsheet
        eDArrangeExcel()
        Me.Focus()
    End Sub
    Private Sub eDSuperToolTipB_Click(sender As Object, e As EventArgs) Handles eDSuperToolTipB.Click
        ' Turns the form's tooltip component on or off as the toggle button changes.
        If eDSuperToolTipB.Checked = ButtonCheckState.Checked = True Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
    End Sub

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the compiled help file in the default project folder at the topic named after this
        ' form.
        System.Windows.Forms.Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Closing this way still goes through FormClosing, so unsaved edits still bring up the
        ' prompt.
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()
    End Sub

    Private Sub eDProtectedDeviceFlyOutCloseB_Click(sender As Object, e As EventArgs) Handles eDProtectedDeviceFlyOutCloseB.Click
        eDISFlyout.Close()
    End Sub

    ''' <summary>
    ''' The Result button is shown only on the Input tab; every other named tab hides it.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Uses TextExtra "*" as the unsaved-changes flag. Answering Yes closes and marks Tag "Close
    ''' Without Saving". Any other answer cancels the close and marks "Wait for Saving". With no
    ''' unsaved edits, a "Data Modified" tag becomes "Modified" and anything else becomes "Not
    ''' Modified".
    ''' </summary>
    Private Sub eDPECS_BS74301991F_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.Yes Then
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
    ''' <summary>
    ''' In Auto mode the conductor size cannot be picked by hand and the group heading shows AUTO.
    ''' Either way the form is marked as having unsaved edits.
    ''' </summary>
    Private Sub eDAutoCB_Click(sender As Object, e As EventArgs) Handles eDAutoCB.Click
        If eDAutoCB.Checked = ButtonCheckState.Checked = True Then
            eDAutoCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            PECSizeTT.Enabled = False
            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (AUTO)"
        Else
            eDAutoCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            ProtectiveEarthingConductorSelectionG.ValuesPrimary.Heading = "PEC Selection (MANUAL)"
            PECSizeTT.Enabled = True
        End If
        Me.TextExtra = "*"
        SavedTabT.Enabled = False
    End Sub
    ''' <summary>
    ''' Loads the workbook embedded in the assembly and trims it to a 16-row by 6-column sheet
    ''' without headers. Its first seven rows are hidden and only C9:C13 can be edited, as numbers
    ''' with two decimals and a thousands separator.
    ''' </summary>
    Private Sub eDArrangeExcel()
        Try
            ' The manifest resource name is the root namespace plus the file name; if it does not
            ' match, the stream is Nothing and the Load call below fails into the Catch.
            eDFileStream = Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("dradaRio.eD-Special Calculation-BS7430-2011.xlsx")
            eDSpreadSheet.Load(eDFileStream, unvell.ReoGrid.IO.FileFormat.Excel2007)
            eDWorkSheet = eDSpreadSheet.CurrentWorksheet

            eDWorkSheet.SetSettings(WorksheetSettings.View_ShowHeaders, False)
            eDWorkSheet.SetSettings(CType(393216L, WorksheetSettings), False)

            eDWorkSheet.SetRows(16) 'Set Total Number of Rows
            eDWorkSheet.SetCols(6) 'Set Total Number of Columns
            ' Hides 7 rows starting at row index 0, that is sheet rows 1 to 7, so the visible area
            ' begins at row 8.
            eDWorkSheet.HideRows(0, 7)

            ' Order matters: the whole sheet is locked first and then only C9:C13 is unlocked for
            ' input.
            eDWorkSheet.Ranges("A1:F16").IsReadonly = True
            eDWorkSheet.Ranges("C9:C13").IsReadonly = False 'Data Imput Area for Special Calculations

            eDWorkSheet.SetRangeDataFormat("C9:C13", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New unvell.ReoGrid.DataFormat.NumberDataFormatter.NumberFormatArgs With {.DecimalPlaces = 2, .UseSeparator = True})


        Catch ex As Exception
            ' Any failure is reported in a dialog and not raised further, so the form stays open
            ' with whatever sheet setup ran before the error.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "File Read Error", "", MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' A Hazardous area leaves the installation list empty and shows only the bare-conductor text,
    ''' disabled, with a fixed 40 to 200 range. Other areas restore the four installation choices
    ''' and then look up limits from the current selections.
    ''' </summary>
    Private Sub operatingAreaT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles OperatingAreaT.SelectionChangeCommitted
        ' The list is cleared first so repeated changes do not add duplicate entries.
        MethodOfInstallationT.Items.Clear()
        If OperatingAreaT.Text = "Hazardous" Then
            MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire"
            MethodOfInstallationT.Enabled = False
            InsulatingMaterialT.Text = "---"
            InsulatingMaterialT.Enabled = False
            eDInitialFinalTemperatureLimitSetting(40, 200)
        Else
            MethodOfInstallationT.Items.Add("Bare Conductor With No Risk of Fire")
            MethodOfInstallationT.Items.Add("Bare Conductor Touching other Insulated Cables")
            MethodOfInstallationT.Items.Add("Insulated Protective Conductor not Incorporated in Cables")
            MethodOfInstallationT.Items.Add("Protective Conductor as a Core in Multicore Cables")
            MethodOfInstallationT.Text = "Bare Conductor With No Risk of Fire"
            MethodOfInstallationT.Enabled = True
            InsulatingMaterialT.Text = "---"
            InsulatingMaterialT.Enabled = False
            eDInitialFinalTemperatureLimits()
        End If
    End Sub
    ''' <summary>
    ''' Each installation method sets default insulation and joint values and enables or disables
    ''' those lists. It then runs the material handler so the temperature limits match the new
    ''' combination.
    ''' </summary>
    Private Sub MethodOfinstallationT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles MethodOfInstallationT.SelectionChangeCommitted
        Dim eDMethodOfInstallationT As String = MethodOfInstallationT.SelectedItem.ToString.ToString

        ' A bare conductor with no fire risk has no insulation, so "---" is shown and the
        ' insulation list is locked.
        If eDMethodOfInstallationT = "Bare Conductor With No Risk of Fire" Then
            InsulatingMaterialT.Text = "---"
            InsulatingMaterialT.Enabled = False
            TypeofJointT.Text = "Welded"
            TypeofJointT.Enabled = True
        ElseIf eDMethodOfInstallationT = "Bare Conductor Touching other Insulated Cables" Then
            InsulatingMaterialT.Text = "PVC"
            InsulatingMaterialT.Enabled = True
            TypeofJointT.Text = "Welded"
            TypeofJointT.Enabled = True
        ElseIf eDMethodOfInstallationT = "Insulated Protective Conductor not Incorporated in Cables" Then 'Insulated Protective Conductor not incorporated in Cables
            InsulatingMaterialT.Text = "PVC"
            InsulatingMaterialT.Enabled = True
            ' Insulated conductors have no joint type choice here, so the joint list is locked at
            ' "---".
            TypeofJointT.Text = "---"
            TypeofJointT.Enabled = False
        ElseIf eDMethodOfInstallationT = "Protective Conductor as a Core in Multicore Cables" Then 'Insulated Protective Conductor Incorporated in Cables
            InsulatingMaterialT.Text = "PVC"
            InsulatingMaterialT.Enabled = True
            TypeofJointT.Text = "---"
            TypeofJointT.Enabled = False
        End If
        EarthingMaterialT_SelectionChangeCommitted(sender, e)
    End Sub

    ''' <summary>
    ''' Warns with a flyout if the current initial or final value lies outside the new range, then
    ''' resets both fields. With (40, 200), initial gets 40 to 190 and starts at 40; final gets 50
    ''' to 200 and starts at 200. This keeps at least 10 degrees between the two.
    ''' </summary>
    Private Sub eDInitialFinalTemperatureLimitSetting(eDMinTemp As Double, eDMaxTemp As Double)
        'Initial Temperature Settings and Validations
        If InitialTemperatureT.Value < eDMinTemp Or InitialTemperatureT.Value > eDMaxTemp Then
            InitialTemperatureT.Focus()
            eDMainF.eDFlyOut.TargetControl = InitialTemperatureT
            eDMainF.eDFlyTextHeader.Text = dradaRioErrorMsgHeader(3) & ": " & InitialTemperatureT.WatermarkText
            eDMainF.eDFlyTextBody.Text = "Enter Temperature Values Within Specified Range"
            eDMainF.eDFlyOut.Show(InitialTemperatureT)
        End If
        'Final Temperature Settings and Validations
        If FinalTemperatureT.Value < eDMinTemp Or FinalTemperatureT.Value > eDMaxTemp Then
            FinalTemperatureT.Focus()
            eDMainF.eDFlyOut.TargetControl = FinalTemperatureT
            eDMainF.eDFlyTextHeader.Text = dradaRioErrorMsgHeader(3) & ": " & FinalTemperatureT.WatermarkText
            eDMainF.eDFlyTextBody.Text = "Enter Temperature Values Within Specified Range"
            eDMainF.eDFlyOut.Show(FinalTemperatureT)
        End If
        ' Initial stops 10 below the maximum and final starts 10 above the minimum, so the two
        ' ranges never fully overlap.
        InitialTemperatureT.MinValue = eDMinTemp
        InitialTemperatureT.MaxValue = eDMaxTemp - 10
        InitialTemperatureT.Value = eDMinTemp
        FinalTemperatureT.MinValue = eDMinTemp + 10
        FinalTemperatureT.MaxValue = eDMaxTemp
        FinalTemperatureT.Value = eDMaxTemp
    End Sub

    ''' <summary>
    ''' Picks the first matching area, method and material or insulation case and applies its
    ''' minimum and maximum. For example, a bare copper conductor with no fire risk gives 40 to 395.
    ''' If no case matches, such as an insulation shown as "---", the current limits stay unchanged.
    ''' </summary>
    Private Sub eDInitialFinalTemperatureLimits()
        ' The Hazardous check comes first, so it overrides every method and material combination.
        If OperatingAreaT.SelectedItem.ToString.ToString = "Hazardous" Then
            eDInitialFinalTemperatureLimitSetting(40, 200)
        ElseIf MethodOfInstallationT.SelectedItem.ToString.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "AL" Then
            eDInitialFinalTemperatureLimitSetting(40, 325)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "CU" Then
            eDInitialFinalTemperatureLimitSetting(40, 395)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor With No Risk of Fire" And PECMaterialT.SelectedItem.ToString = "STEEL" Then
            eDInitialFinalTemperatureLimitSetting(40, 500)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
            eDInitialFinalTemperatureLimitSetting(40, 160)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
            eDInitialFinalTemperatureLimitSetting(40, 220)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Bare Conductor Touching other Insulated Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
            eDInitialFinalTemperatureLimitSetting(40, 250)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
            eDInitialFinalTemperatureLimitSetting(40, 160)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
            eDInitialFinalTemperatureLimitSetting(40, 220)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Insulated Protective Conductor not Incorporated in Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
            eDInitialFinalTemperatureLimitSetting(40, 250)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "PVC" Then
            ' Cores inside multicore cables start from higher minimums (70, 85, 90) than the other
            ' methods, which all start at 40.
            eDInitialFinalTemperatureLimitSetting(70, 160)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "Butyl Rubber" Then
            eDInitialFinalTemperatureLimitSetting(85, 220)
        ElseIf MethodOfInstallationT.SelectedItem.ToString = "Protective Conductor as a Core in Multicore Cables" And InsulatingMaterialT.SelectedItem.ToString = "XLPE/EPR" Then
            eDInitialFinalTemperatureLimitSetting(90, 250)
        End If
    End Sub
    ''' <summary>
    ''' The material, insulation and installation handlers all end here, so every change to them
    ''' recomputes the limits.
    ''' </summary>
    Private Sub EarthingMaterialT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PECMaterialT.SelectionChangeCommitted
        eDInitialFinalTemperatureLimits()
    End Sub
    Private Sub InsulatingMaterialT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles InsulatingMaterialT.SelectionChangeCommitted
        EarthingMaterialT_SelectionChangeCommitted(sender, e)
    End Sub

End Class
