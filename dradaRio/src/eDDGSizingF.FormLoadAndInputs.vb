' Sets up the DG set sizing form when it opens, reacts to its buttons, tabs and combos, and copies
' load data from an embedded spreadsheet into the load grid. On load it sets tab visibility and
' captions from the main form's state, fills the project fields and default combo choices, and
' builds a popup that hosts the spreadsheet loaded from an embedded workbook. The popup's Select
' button then reads worksheet rows 2–101 into LoadDataGT, stopping at the first blank load name.
' TextExtra marks unsaved work with "*", and FormClosing turns that, together with Tag, into a
' final Tag value that stays on the form after it closes. A shared drop-down handler widens each
' combo list to fit its longest item.
Option Explicit On
Imports ComponentFactory.Krypton.Toolkit
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Utility
Imports System.IO
Imports DevComponents.DotNetBar.Controls
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Form Events"
    ''' <summary>
    ''' Runs once as the form opens; several later steps depend on earlier ones here, such as
    ''' eDArrangeExcel filling eDWorkSheet before the Select handler that reads it is attached.
    ''' </summary>
    Private Sub eDDGSizingF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "dradaRio - DG Set Sizing (" & dradaRioGlobals.dradaRioProjectName & ")"
        ' The "Tools ShortCut" launch hides the saved and retrieve tabs and shows a direct save
        ' button instead; any other launch does the reverse.
        If eDMainF.AccessibleName = "Tools ShortCut" Then
            SavedTabT.Visible = False
            eDSaveProject.Visible = True
            RetrieveTabT.Visible = False
        Else
            SavedTabT.Visible = True
            eDSaveProject.Visible = False
            RetrieveTabT.Visible = True
        End If
        eDTabControl.SelectedIndex = 0

        'Procject Details
        ProjectNameT.Text = dradaRioGlobals.dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        ' Assigning a Date to Text relies on implicit conversion, so the shown date follows the
        ' current culture's short date format.
        RevisionDateT.Text = Date.Today()
        RevisionNoT.SelectedIndex = 0
        eDProjectCalculationRetrieve()

        ' Tab captions follow the main form's display mode: "Icon" clears the text and takes
        ' images by key from the shared image list, "Text" uses each tab's ToolTipBody as its
        ' caption and removes the images; any other value leaves the designer captions.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images.Item("eDTabcontrol Calculation.ico")
        ElseIf eDMainF.eDTabControlTextT.Text = "Text" Then
            InputTabT.Text = InputTabT.ToolTipBody
            RetrieveTabT.Text = RetrieveTabT.ToolTipBody
            SavedTabT.Text = SavedTabT.ToolTipBody
            ResultB.Text = ResultB.ToolTipBody
            InputTabT.ImageSmall = Nothing
            RetrieveTabT.ImageSmall = Nothing
            SavedTabT.ImageSmall = Nothing
            ResultB.Image = Nothing
        End If
        AddHandler SavedDataGridT.RowPostPaint, AddressOf dradaRioGlobals.dradaRioDGVRowHeaderNo
        ' This format applies only when the RevisionDate cells hold Date values; string values
        ' show unchanged.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"
        ' Disabled whatever visibility the launch mode chose above.
        SavedTabT.Enabled = False

        If eDMainF.eDKRGBShowToolTip.Checked = True Then eDSuperTooltip.Enabled = True Else eDSuperTooltip.Enabled = False
        ' Both markers start empty so a freshly opened form counts as saved; FormClosing reads
        ' them to decide whether to prompt.
        Me.Tag = ""
        Me.TextExtra = "" '"*" -Not Saved, "" - Saved
        eDFormChangedEvents()
        dradaRioGlobals.dradaRioLibraryTableClearFilter()

        ' Each ComboBoxEx placed directly in InputsG starts on its first item; the lines below
        ' then set specific defaults, so each of these combos needs at least that many items
        ' (three for TempratureT and SpeedT, two for InsulationT) or setting the index throws.
        For Each eDComboValue As ComboBoxEx In InputsG.Controls.OfType(Of ComboBoxEx)
            eDComboValue.SelectedIndex = 0
        Next
        DutyT.SelectedIndex = 0
        FuelT.SelectedIndex = 0
        OperatingVoltageT.SelectedIndex = 0
        AltitudeT.SelectedIndex = 0
        EncloserT.SelectedIndex = 0
        TempratureT.SelectedIndex = 2
        InsulationT.SelectedIndex = 1
        SpeedT.SelectedIndex = 2
        LoadTypeExpT.SelectedIndex = 0
        StarterExpT.SelectedIndex = 0
        UnitExpT.SelectedIndex = 0

        ' The shared popup becomes the spreadsheet's host: the grid control is moved into it,
        ' unused buttons are hidden, Select is shown and the window is widened by 220 pixels to
        ' fit the twelve columns.
        eDDataPopUpF.Text = "Enter DG Data Spread Sheet (Copy-Paste)"
        eDDataPopUpF.Controls.Add(eDSpreadSheet)
        eDDataPopUpF.eDMaxB.Visible = False
        eDDataPopUpF.eDFilterB.Visible = False
        eDDataPopUpF.eDColumnsB.Visible = False
        eDDataPopUpF.eDSelectB.Visible = True
        eDDataPopUpF.Width = eDDataPopUpF.Width + 220
        eDArrangeExcel()
        AddHandler eDDataPopUpF.eDSelectB.Click, AddressOf eDSelectB_Click
        AddHandler LoadDataGT.RowPostPaint, AddressOf dradaRioGlobals.dradaRioDGVRowHeaderNo
        ' SelectionChangeCommitted fires only on a user choice, so it is called directly to match
        ' the export fields and label to the combo's first item.
        LoadTypeExpT_SelectionChangeCommitted(sender, e)
        Me.Focus()
    End Sub

#End Region

#Region "Control Events"
    ''' <summary>
    ''' The tooltip component follows the button's check state, starting from the main form's
    ''' checkbox value set at load.
    ''' </summary>
    Private Sub eDSuperToolTipB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The help topic is the form's Name plus ".htm" inside the support CHM; sender.owner is
    ''' late-bound and gives the owner of the clicked item as the help window's parent.
    ''' </summary>
    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        Dim eDSupportTopic As String = Me.Name & ".htm"
        Dim eDwnr As Control = sender.owner
        Help.ShowHelp(eDwnr, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, eDSupportTopic)
    End Sub
    ''' <summary>
    ''' Closing this way still goes through FormClosing, so the unsaved-data prompt still applies.
    ''' </summary>
    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then Me.Close()
    End Sub
    ''' <summary>
    ''' ResultB shows only on the input tab; a page with any other name leaves its visibility as it
    ''' was.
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
    ''' TextExtra "*" means unsaved: Yes lets the close go ahead with Tag "Close Without Saving", No
    ''' cancels it with Tag "Wait for Saving". When saved, a Tag of "Data Modified" becomes
    ''' "Modified" and anything else "Not Modified", so the Tag read after closing is one of these
    ''' four.
    ''' </summary>
    Private Sub eDDGSizingF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.TextExtra = "*" Then
            Dim eDResult As DialogResult = dradaRioGlobals.dradaRioTaskDLG(dradaRioGlobals.dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            If eDResult = Windows.Forms.DialogResult.Yes Then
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
#End Region

#Region "Spread Sheet 1"
    ''' <summary>
    ''' Loads the workbook template stored as an assembly resource into the ReoGrid control and
    ''' fixes the sheet at 101 rows by 12 columns (A–L): row 1 holds headers, leaving rows 2–101 for
    ''' up to 100 loads. Any failure, such as a missing resource or unreadable file, is shown in an
    ''' error dialog instead of being raised.
    ''' </summary>
    Private Sub eDArrangeExcel()
        Try
            eDFileStream = Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.eD-DG Set Sizing.xlsx")
            eDSpreadSheet.Load(eDFileStream, unvell.ReoGrid.IO.FileFormat.Excel2007)
            eDWorkSheet = eDSpreadSheet.CurrentWorksheet
            eDWorkSheet.SetSettings(WorksheetSettings.View_ShowHeaders, False)
            eDWorkSheet.SetSettings(CType(393216L, WorksheetSettings), False)
            eDWorkSheet.SetRows(101)
            eDWorkSheet.SetCols(12)
            ' Headers and the column A cells are locked so pasted data can only land in columns
            ' B–L of the data rows.
            eDWorkSheet.Ranges("A1:L1").IsReadonly = True
            eDWorkSheet.Ranges("A2:A101").IsReadonly = True
            ' Numeric columns D, F–H and J–L display two decimals with thousands separators.
            eDWorkSheet.SetRangeDataFormat("D2:D101", DataFormat.CellDataFormatFlag.Number, New DataFormat.NumberDataFormatter.NumberFormatArgs() With {
                                          .DecimalPlaces = 2, .UseSeparator = True})
            eDWorkSheet.SetRangeDataFormat("F2:H101", DataFormat.CellDataFormatFlag.Number, New DataFormat.NumberDataFormatter.NumberFormatArgs() With {
                                          .DecimalPlaces = 2, .UseSeparator = True})
            eDWorkSheet.SetRangeDataFormat("J2:L101", DataFormat.CellDataFormatFlag.Number, New DataFormat.NumberDataFormatter.NumberFormatArgs() With {
                                          .DecimalPlaces = 2, .UseSeparator = True})
            ' Selecting B2 makes a paste start at the first load-name cell.
            eDWorkSheet.Ranges("B2").Select()
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "File Read Error", "", MessageBoxIcon.Asterisk)
        End Try

    End Sub
    Private Sub SpreadSheetBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpreadSheetBS.Click
        ' Shown modally; the Select handler only hides the popup, so the same spreadsheet and its
        ' pasted content stay for the next opening.
        eDDataPopUpF.ShowDialog(Me)
    End Sub
    Private Sub eDSelectB_Click(sender As Object, e As EventArgs)
        Dim eDRows As Integer
        Try
            LoadDataGT.Rows.Clear()
            For eDRows = 2 To 101
                ' An empty B cell ends the import normally, since VB's late-bound comparison
                ' treats Nothing as equal to "", and the rows read so far are kept.
                If eDWorkSheet.Cells("B" & CStr(eDRows)).Data = "" Then
                    eDDataPopUpF.Hide()
                    Exit Sub
                End If
                LoadDataGT.Rows.Add()
                If eDWorkSheet.Cells("B" & CStr(eDRows)).Data Is Nothing Or eDWorkSheet.Cells("B" & CStr(eDRows)).Data.Equals(System.DBNull.Value) Or eDWorkSheet.Cells("B" & CStr(eDRows)).Data.Equals("") Then
                    GoTo eDOutErr
                Else
                    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadNameGT").Value = eDWorkSheet.Cells("B" & CStr(eDRows)).Data
                    If eDWorkSheet.Cells("C" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("C" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("C" & CStr(eDRows)).Data.Equals("") Then
                        GoTo eDOutErr
                    Else
                        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadTypeGT").Value = eDWorkSheet.Cells("C" & CStr(eDRows)).Data
                        If eDWorkSheet.Cells("D" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("D" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("D" & CStr(eDRows)).Data = 0 Then
                            GoTo eDOutErr
                        Else
                            LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("RatingGT").Value = eDWorkSheet.Cells("D" & CStr(eDRows)).Data
                            If eDWorkSheet.Cells("E" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("E" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("E" & CStr(eDRows)).Data.Equals("") Then
                                GoTo eDOutErr
                            Else
                                LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("UnitGT").Value = eDWorkSheet.Cells("E" & CStr(eDRows)).Data
                                If eDWorkSheet.Cells("F" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("F" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("F" & CStr(eDRows)).Data = 0 Then
                                    GoTo eDOutErr
                                Else
                                    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("FullLoadPFGT").Value = eDWorkSheet.Cells("F" & CStr(eDRows)).Data

                                    If eDWorkSheet.Cells("G" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("G" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("G" & CStr(eDRows)).Data = 0 Then
                                        GoTo eDOutErr
                                    Else
                                        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("QuantityGT").Value = eDWorkSheet.Cells("G" & CStr(eDRows)).Data
                                        If eDWorkSheet.Cells("H" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("H" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("H" & CStr(eDRows)).Data.Equals("") Then
                                            GoTo eDOutErr
                                        Else
                                            LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadFactorGT").Value = eDWorkSheet.Cells("H" & CStr(eDRows)).Data
                                            'Pass the Values for Export Table
                                            If eDWorkSheet.Cells("K" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("K" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("K" & CStr(eDRows)).Data = 0 Then
                                                GoTo eDOutErr
                                            Else
                                                LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("VDPerGT").Value = eDWorkSheet.Cells("K" & CStr(eDRows)).Data

                                                ' Only the exact text "MOTORISED LOAD" reads columns
                                                ' I, J and L; every other type gets starter "N.A.",
                                                ' efficiency "0" as text and starting current 0,
                                                ' whatever those cells hold.
                                                If LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("LoadTypeGT").Value = "MOTORISED LOAD" Then
                                                    If eDWorkSheet.Cells("I" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("I" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("I" & CStr(eDRows)).Data.Equals("") Then
                                                        GoTo eDOutErr
                                                    Else
                                                        LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StarterGT").Value = eDWorkSheet.Cells("I" & CStr(eDRows)).Data
                                                        If eDWorkSheet.Cells("J" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("J" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("J" & CStr(eDRows)).Data = 0 Then
                                                            GoTo eDOutErr
                                                        Else
                                                            LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("EfficiencyPerGT").Value = eDWorkSheet.Cells("J" & CStr(eDRows)).Data
                                                            If eDWorkSheet.Cells("L" & CStr(eDRows)).Data Is Nothing OrElse eDWorkSheet.Cells("L" & CStr(eDRows)).Data.Equals(System.DBNull.Value) OrElse eDWorkSheet.Cells("L" & CStr(eDRows)).Data = 0 Then
                                                                GoTo eDOutErr
                                                            Else
                                                                LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StartingCurrentnIflGT").Value = eDWorkSheet.Cells("L" & CStr(eDRows)).Data
                                                            End If
                                                        End If
                                                    End If
                                                Else
                                                    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StarterGT").Value = "N.A."
                                                    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("EfficiencyPerGT").Value = "0"
                                                    LoadDataGT.Rows(LoadDataGT.Rows.Count - 1).Cells("StartingCurrentnIflGT").Value = 0
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next eDRows
            ' Reached when all 100 rows were read without meeting a blank name.
            eDDataPopUpF.Hide()
            Exit Sub
' Every failed check jumps here; the grid is not cleared and the popup stays open, so the user can
' correct the sheet and press Select again, which clears and rereads everything.
eDOutErr:
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Input Null Values", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Copy Paste Proper Data", "", MessageBoxIcon.Asterisk)
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Input Proper Data", "", MessageBoxIcon.Asterisk)
            LoadDataGT.Rows.Clear()
            eDDataPopUpF.Hide()
        End Try
    End Sub
    ''' <summary>
    ''' Only "MOTORISED LOAD" enables starter, starting-current multiple and efficiency. Every other
    ''' value, including unknown text, disables them and fixes starter "N.A.", the field relabelled
    ''' "Qty" at 1, and efficiency at 100; the three named non-motor cases do exactly what Case Else
    ''' does.
    ''' </summary>
    Private Sub LoadTypeExpT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTypeExpT.SelectionChangeCommitted
        Dim eDVal As String = LoadTypeExpT.Text
        Select Case eDVal
            Case "MOTORISED LOAD"
                'Enabling Fields
                StarterExpT.Enabled = True
                NxFLAmpExpT.Enabled = True
                EfficiencyExpT.Enabled = True
                'Lable Change
                NxFLAmpExpL.Text = "Starting Amp " & vbCr & "x F.L. Amp"
                NxFLAmpExpUnitL.Visible = True
                'Assign Values
                StarterExpT.SelectedIndex = 0
                NxFLAmpExpT.Enabled = True
                EfficiencyExpT.Enabled = True

            Case "LIGHTING LOAD"
                'Disabling Fields
                StarterExpT.Enabled = False
                NxFLAmpExpT.Enabled = False
                EfficiencyExpT.Enabled = False
                'Lable Change
                NxFLAmpExpL.Text = "Qty"
                NxFLAmpExpUnitL.Visible = False
                'Assign Values
                StarterExpT.Text = "N.A."
                NxFLAmpExpT.Value = 1
                EfficiencyExpT.Value = 100

            Case "LUMP LOAD"
                'Disabling Fields
                StarterExpT.Enabled = False
                NxFLAmpExpT.Enabled = False
                EfficiencyExpT.Enabled = False
                'Lable Change
                NxFLAmpExpL.Text = "Qty"
                NxFLAmpExpUnitL.Visible = False
                'Assign Values
                StarterExpT.Text = "N.A."
                NxFLAmpExpT.Value = 1
                EfficiencyExpT.Value = 100

            Case "NON-LINEAR LOAD"
                'Disabling Fields
                StarterExpT.Enabled = False
                NxFLAmpExpT.Enabled = False
                EfficiencyExpT.Enabled = False
                'Lable Change
                NxFLAmpExpL.Text = "Qty"
                NxFLAmpExpUnitL.Visible = False
                'Assign Values
                StarterExpT.Text = "N.A."
                NxFLAmpExpT.Value = 1
                EfficiencyExpT.Value = 100

            Case Else
                'Disabling Fields
                StarterExpT.Enabled = False
                NxFLAmpExpT.Enabled = False
                EfficiencyExpT.Enabled = False
                'Lable Change
                NxFLAmpExpL.Text = "Qty"
                NxFLAmpExpUnitL.Visible = False
                'Assign Values
                StarterExpT.Text = "N.A."
                NxFLAmpExpT.Value = 1
                EfficiencyExpT.Value = 100
        End Select
    End Sub

#End Region

#Region "When COMBOBOX expand then SetWidth"
    ''' <summary>
    ''' Handles DropDown for all eleven combos: before the list opens, it measures each item's text
    ''' in the combo's font and widens DropDownWidth to the widest, adding the scrollbar width when
    ''' items exceed MaxDropDownItems. The width only grows because it starts from the current
    ''' value: for example 120 current, a longest item of 150, 12 items over a limit of 8 and a
    ''' 17-pixel scrollbar give 167. The working values live in shared dradaRioGlobals fields and
    ''' are overwritten on each call.
    ''' </summary>
    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles DutyT.DropDown, FuelT.DropDown, TempratureT.DropDown, InsulationT.DropDown, SpeedT.DropDown, EncloserT.DropDown, AltitudeT.DropDown, OperatingVoltageT.DropDown, StarterExpT.DropDown, UnitExpT.DropDown, LoadTypeExpT.DropDown
        dradaRioGlobals.dradaRioComboBox = CType(sender, DevComponents.DotNetBar.Controls.ComboBoxEx)
        dradaRioGlobals.dradaRioComboWdth = dradaRioGlobals.dradaRioComboBox.DropDownWidth
        dradaRioGlobals.dradaRioComboGraphics = dradaRioGlobals.dradaRioComboBox.CreateGraphics
        dradaRioGlobals.dradaRioComboFont = dradaRioGlobals.dradaRioComboBox.Font
        If dradaRioGlobals.dradaRioComboBox.Items.Count > dradaRioGlobals.dradaRioComboBox.MaxDropDownItems Then
            dradaRioGlobals.dradaRioComboVScrollWidth = System.Windows.Forms.SystemInformation.VerticalScrollBarWidth
        Else
            dradaRioGlobals.dradaRioComboVScrollWidth = 0
        End If
        For eDComboIndex As Integer = 0 To dradaRioGlobals.dradaRioComboBox.Items.Count - 1
            dradaRioGlobals.dradaRioComboNewWidth = CInt(dradaRioGlobals.dradaRioComboGraphics.MeasureString(dradaRioGlobals.dradaRioComboBox.Items(eDComboIndex).ToString, dradaRioGlobals.dradaRioComboFont).Width) + dradaRioGlobals.dradaRioComboVScrollWidth
            If dradaRioGlobals.dradaRioComboWdth < dradaRioGlobals.dradaRioComboNewWidth Then dradaRioGlobals.dradaRioComboWdth = dradaRioGlobals.dradaRioComboNewWidth
        Next eDComboIndex
        ' The Graphics from CreateGraphics holds a GDI resource, so it is released once measuring
        ' ends.
        dradaRioGlobals.dradaRioComboGraphics.Dispose()
        dradaRioGlobals.dradaRioComboBox.DropDownWidth = dradaRioGlobals.dradaRioComboWdth
    End Sub

#End Region
End Class
