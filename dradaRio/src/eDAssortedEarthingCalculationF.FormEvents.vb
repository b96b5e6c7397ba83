' Runs the events of an earthing calculation window whose inputs are held in a spreadsheet control
' loaded from an Excel workbook embedded in the assembly. Load sets tab visibility and captions
' from settings on eDMainF, fills the project header fields, retrieves saved calculations,
' attaches change handlers and then loads the workbook. Switching the inner input tabs makes
' another worksheet current, reapplies its size, read-only ranges, number formats and dropdown
' cells, and moves the spreadsheet control onto the selected page. Edits in watched controls or
' cells set TextExtra to "*" and disable the saved tab, and FormClosing reads that marker to
' decide whether to ask before closing, recording the outcome in Tag.
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors

Imports System.IO
Imports System.Reflection
Imports System.Resources


Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms

Imports unvell.ReoGrid
Imports unvell.ReoGrid.Formula
Imports unvell.ReoGrid.Utility
Imports unvell.ReoGrid.Data
Imports unvell.ReoGrid.DataFormat
Imports unvell.ReoGrid.Graphics
Imports unvell.ReoGrid.Interaction
Imports unvell.ReoGrid.CellTypes
Imports unvell.ReoGrid.RangePosition
Imports unvell.ReoGrid.Comments

Imports unvell.ReoGrid.Events

Partial Public Class eDAssortedEarthingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "dradaRio Form Events"
#Region "dradaRio Form Load Events"
    Private Sub eDAssortedEarthingCalculationF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "dradaRio - Assorted Earthing Calculations [IS:3043-2018] (" + dradaRioProjectName + ")"

        ' With "Tools ShortCut" access the saved and retrieve tabs are hidden and the separate
        ' save control is shown instead; any other value does the opposite.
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
        ProjectNameT.Text = dradaRioProjectName
        DesignByT.Text = eDMainF.eDSBUser.Text
        ' Date.Today is turned into text by implicit conversion, so the shown format follows the
        ' current culture.
        RevisionDateT.Text = Date.Today
        RevisionNoT.SelectedIndex = 0

        eDProjectCalculationRetrieve()

        ' The caption mode comes from the main form: "Icon" blanks the captions and takes images
        ' from eDTabImageList by key, "Text" copies each caption from that control's ToolTipBody
        ' and clears the images, and any other value leaves the designer defaults.
        If eDMainF.eDTabControlTextT.Text = "Icon" Then
            InputTabT.Text = ""
            RetrieveTabT.Text = ""
            SavedTabT.Text = ""
            ResultB.Text = ""
            InputTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Input.ico")
            RetrieveTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Retrieve.ico")
            SavedTabT.ImageSmall = eDMainF.eDTabImageList.Images("eDTabcontrol Save.ico")
            ResultB.Image = eDMainF.eDTabImageList.Images("eDTabcontrol Calculation.ico")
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

        ' RevisionDate values in the saved grid are shown as day/month/year.
        SavedDataGridT.Columns("RevisionDate").DefaultCellStyle.Format = "dd/MM/yyyy"

        SavedTabT.Enabled = False

        ' The tooltip setting starts from the main form's checkbox; eDSuperToolTipB can later
        ' change it for this form alone.
        If eDMainF.eDKRGBShowToolTip.Checked = True Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If

        ' Tag and TextExtra start empty, so FormClosing treats the form as unmodified until an
        ' edit sets TextExtra to "*".
        Me.Tag = ""
        Me.TextExtra = ""

        ' Handlers are attached only after the header fields above are filled, so filling them
        ' does not mark the form as changed.
        eDFormChangedEvents()

        eDArrangeExcel()

        Me.Focus()

    End Sub
#End Region

#Region "dradaRio SpreadSheet Procedure"
    ''' <summary>
    ''' Loads the embedded workbook into eDSpreadSheet and prepares worksheet index 1 with the same
    ''' settings eDKInputTabs_SelectedPageChanged applies for StepAndTouchTabT; any exception along
    ''' the way is shown in an error dialog with its message.
    ''' </summary>
    Private Sub eDArrangeExcel()

        Try
            ' A manifest resource name is the root namespace plus the file name; a name that does
            ' not match returns Nothing instead of a stream.
            eDFileStream = Assembly.GetExecutingAssembly().GetManifestResourceStream("dradaRio.eD-Assorted Earthing CalculationF.xlsx")

            ' Load file to reogrid.
            eDSpreadSheet.Load(eDFileStream, unvell.ReoGrid.IO.FileFormat.Excel2007)

            ' Worksheets is indexed from zero, so index 1 is the workbook's second sheet.
            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(1)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

            eDCurrentWorkSheet.SetSettings(unvell.ReoGrid.WorksheetSettings.View_ShowHeaders, False)
            ' A further group of worksheet settings, given as a raw value cast to
            ' WorksheetSettings, is switched off together with the headers.
            eDCurrentWorkSheet.SetSettings(CType(393216L, unvell.ReoGrid.WorksheetSettings), False)

            ' The sheet is cut to 23 rows and 6 columns (A to F), so the range A1:F23 covers every
            ' remaining cell.
            eDCurrentWorkSheet.SetRows(23)
            eDCurrentWorkSheet.SetCols(6)
            ' Starting at row index 0, seven rows get height 0, which hides rows 1 to 7 of the
            ' sheet.
            eDCurrentWorkSheet.SetRowsHeight(0, 7, 0)
            ' The whole sheet is locked first and only B10:B14 is opened again; doing these in the
            ' other order would leave the input cells locked.
            eDCurrentWorkSheet.Ranges("A1:F23").IsReadonly = True

            eDCurrentWorkSheet.Ranges("B10:B14").IsReadonly = False
            eDCurrentWorkSheet.SetRangeDataFormat("B10:B14", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            ' B16 is given the fixed value 0.157, and B11 becomes a dropdown that offers only "50"
            ' and "70".
            eDCurrentWorkSheet.Cells("B16").Data = 0.157
            eDCurrentWorkSheet.Cells("B11").Data = New unvell.ReoGrid.CellTypes.DropdownListCell("50", "70")

            eDSpreadSheet.Parent = StepAndTouchTabT

            ' AfterCellEdit is attached to every worksheet once here, so later sheet switches need
            ' no new handler.
            For Each eDSheetI As unvell.ReoGrid.Worksheet In eDSpreadSheet.Worksheets
                AddHandler eDSheetI.AfterCellEdit, AddressOf grid_AfterCellEdit
            Next

            ' Resets the input tabs to the first page, the one whose sheet was just prepared.
            eDKInputTabs.SelectedIndex = 0

            eDSpreadSheet.Focus()

        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "File Read Error", "", MessageBoxIcon.Asterisk)

        End Try

    End Sub

#End Region

#Region "dradaRio Heading Objects Click Events"
    ''' <summary>
    ''' Turns the tooltip on or off for this form only, following the button's check state.
    ''' </summary>
    Private Sub eDSuperToolTipB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSuperToolTipB.Click
        If eDSuperToolTipB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            eDSuperTooltip.Enabled = True
        Else
            eDSuperTooltip.Enabled = False
        End If
    End Sub

    Private Sub eDSupportB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' Opens the support CHM in the default project directory at the topic named after the
        ' form, e.g. "eDAssortedEarthingCalculationF.htm"; sender.owner is resolved at run time.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir + "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name + ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Closing by Escape still passes through FormClosing, so the unsaved-changes prompt
        ' applies.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub
#End Region

#Region "dradaRio Selected Tab Changed Event"
    ''' <summary>
    ''' ResultB is shown only on the input tab; the other three named pages hide it, and a page with
    ''' any other name leaves it unchanged.
    ''' </summary>
    Private Sub eDTabControl_SelectedPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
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
#End Region

#Region "eDevice Calculation Closing Events"
    Private Sub eDAssortedEarthingCalculationF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' TextExtra "*" means unsaved edits: answering Yes records "Close Without Saving" in Tag
        ' and lets the close go on, while any other answer cancels the close and records "Wait for
        ' Saving".
        If Me.TextExtra = "*" Then
            Dim eDQuiz = dradaRioTaskDLG(dradaRioErrorMsgHeader(4), _
                                        "Close Calculation Window Without Saving?", _
                                        MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", _
                                        "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            If eDQuiz = Windows.Forms.DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
                eDKInputTabs.SelectedIndex = 0

            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no pending edits, a Tag of "Data Modified" is reported as "Modified"; any other
            ' Tag, including the empty one from Load, becomes "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
            ' Both closing paths reset the input tabs to the first page.
            eDKInputTabs.SelectedIndex = 0
        End If

    End Sub
#End Region

#Region "dradaRio Com Boxes DropDown Event"
    '   To Resize the Width of the Dropdown lists according to the Maximum String width (Automatic)
    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles RevisionNoT.DropDown

        ' Widens the dropdown to fit the longest item and never narrows it: with DropDownWidth
        ' 120, a widest item measuring 150 and 12 items against MaxDropDownItems 8, the scroll bar
        ' width (say 17) is added and the width becomes 167.
        dradaRioComboBox = DirectCast(sender, ComboBoxEx)

        dradaRioComboWdth = dradaRioComboBox.DropDownWidth

        ' A Graphics object is created for each dropdown and disposed once measuring is done.
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font

        ' The scroll bar width counts only when there are more items than MaxDropDownItems,
        ' because only then does the list scroll.
        dradaRioComboVScrollWidth =
            If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, _
            SystemInformation.VerticalScrollBarWidth, 0)

        For ItemI As Int32 = 0 To dradaRioComboBox.Items.Count - 1

            ' CInt rounds the floating-point measured width to whole pixels.
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString _
                                              ((dradaRioComboBox.Items(ItemI).ToString), dradaRioComboFont).Width) _
                                              + dradaRioComboVScrollWidth

            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth

        Next ItemI

        dradaRioComboGraphics.Dispose()

        dradaRioComboBox.DropDownWidth = dradaRioComboWdth

    End Sub
#End Region

#Region "dradaRio Form Control Value Changed Event"
    ''' <summary>
    ''' Walks the controls returned by dradaRioPopulateChildControlList for InputTabT and, by type,
    ''' hooks the matching change event to eDFormChanged; controls of other types get no handler,
    ''' and the spreadsheet is covered by grid_AfterCellEdit instead.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        '      Add Control Changed Event for Input Tab Controls

        For Each eDPageTabI As Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf (eDPageTabI) Is CheckBox Then
                AddHandler DirectCast(eDPageTabI, CheckBox).CheckedChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf (eDPageTabI) Is RadioButton Then
                AddHandler DirectCast(eDPageTabI, RadioButton).CheckedChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf (eDPageTabI) Is TextBox Then
                AddHandler DirectCast(eDPageTabI, TextBox).TextChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf (eDPageTabI) Is DoubleInput Then
                AddHandler DirectCast(eDPageTabI, DoubleInput).ValueChanged, AddressOf Me.eDFormChanged
            ElseIf TypeOf (eDPageTabI) Is ComboBoxEx Then
                ' SelectionChangeCommitted fires on a user's pick, not when code sets the
                ' selection, so the SelectedIndex set in Load does not mark a change.
                AddHandler DirectCast(eDPageTabI, ComboBoxEx).SelectionChangeCommitted, AddressOf Me.eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Marks the form as changed: ResultB is shown, TextExtra "*" makes FormClosing ask before
    ''' closing, and SavedTabT is disabled.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)

        If ResultB.Visible = False Then ResultB.Visible = True
        TextExtra = "*"
        SavedTabT.Enabled = False

    End Sub

    ''' <summary>
    ''' An edit that leaves no data is cancelled and does not count as a change; any other edit
    ''' marks the form changed just as eDFormChanged does.
    ''' </summary>
    Private Sub grid_AfterCellEdit(ByVal sender As Object, ByVal e As unvell.ReoGrid.Events.CellAfterEditEventArgs)
        If e.NewData Is Nothing Then
            e.EndReason = EndEditReason.Cancel
        Else
#Region "dradaRio Cell Data Changed"
            If Me.ResultB.Visible = False Then Me.ResultB.Visible = True
            Me.TextExtra = "*"
            SavedTabT.Enabled = False
#End Region
        End If


    End Sub

#End Region

#Region "dradaRio Selected Input Tab Page Changed Event"

    ''' <summary>
    ''' Each input page maps to a worksheet index (StepAndTouchTabT 1, MeshElectrodesTabT 2,
    ''' StructureEarthingTabT 3, ConductingConcreteTabT 4), and on every switch the sheet's size,
    ''' hidden rows 1 to 7, read-only ranges and formats are applied again, always locking the whole
    ''' sheet before reopening the input cells.
    ''' </summary>
    Private Sub eDKInputTabs_SelectedPageChanged(sender As Object, e As EventArgs) Handles eDKInputTabs.SelectedPageChanged

        If eDKInputTabs.SelectedPage.Name = "StepAndTouchTabT" Then

            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(1)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

            eDCurrentWorkSheet.SetSettings(unvell.ReoGrid.WorksheetSettings.View_ShowHeaders, False)
            eDCurrentWorkSheet.SetSettings(CType(393216L, unvell.ReoGrid.WorksheetSettings), False)
            eDCurrentWorkSheet.SetRows(23)
            eDCurrentWorkSheet.SetCols(6)
            eDCurrentWorkSheet.SetRowsHeight(0, 7, 0)
            eDCurrentWorkSheet.Ranges("A1:F23").IsReadonly = True

            eDCurrentWorkSheet.Ranges("B10:B14").IsReadonly = False
            eDCurrentWorkSheet.SetRangeDataFormat("B10:B14", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            eDCurrentWorkSheet.Cells("B16").Data = 0.157
            eDCurrentWorkSheet.Cells("B11").Data = New unvell.ReoGrid.CellTypes.DropdownListCell("50", "70")

            eDSpreadSheet.Parent = StepAndTouchTabT

        ElseIf eDKInputTabs.SelectedPage.Name = "MeshElectrodesTabT" Then

            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(2)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

            eDCurrentWorkSheet.SetSettings(unvell.ReoGrid.WorksheetSettings.View_ShowHeaders, False)
            eDCurrentWorkSheet.SetSettings(CType(393216L, unvell.ReoGrid.WorksheetSettings), False)
            ' The mesh sheet keeps 30 rows, and three separate input blocks are reopened: B10:B14,
            ' B17 and B26:B27.
            eDCurrentWorkSheet.SetRows(30)
            eDCurrentWorkSheet.SetCols(6)
            eDCurrentWorkSheet.SetRowsHeight(0, 7, 0)
            eDCurrentWorkSheet.Ranges("A1:F30").IsReadonly = True

            eDCurrentWorkSheet.Ranges("B10:B14").IsReadonly = False
            ' A single cell is given as a one-cell range, B17:B17.
            eDCurrentWorkSheet.Ranges("B17:B17").IsReadonly = False
            eDCurrentWorkSheet.Ranges("B26:B27").IsReadonly = False

            eDCurrentWorkSheet.SetRangeDataFormat("B10:B14", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            eDCurrentWorkSheet.SetRangeDataFormat("B17:B17", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})

            eDCurrentWorkSheet.SetRangeDataFormat("B26:B26", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            ' B27 becomes a dropdown of the numbers 2 to 10 and then even values up to 20.
            eDCurrentWorkSheet.Cells("B27").Data = New unvell.ReoGrid.CellTypes.DropdownListCell(2.0, 3.0, 4.0, 5.0, 6.0, 7.0, 8.0, 9.0, 10.0, 12.0, 14.0, 16.0, 18.0, 20.0)

            eDSpreadSheet.Parent = MeshElectrodesTabT

        ElseIf eDKInputTabs.SelectedPage.Name = "StructureEarthingTabT" Then

            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(3)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

            eDCurrentWorkSheet.SetSettings(unvell.ReoGrid.WorksheetSettings.View_ShowHeaders, False)
            eDCurrentWorkSheet.SetSettings(CType(393216L, unvell.ReoGrid.WorksheetSettings), False)
            eDCurrentWorkSheet.SetRows(24)
            eDCurrentWorkSheet.SetCols(6)
            eDCurrentWorkSheet.SetRowsHeight(0, 7, 0)
            eDCurrentWorkSheet.Ranges("A1:F24").IsReadonly = True

            ' B16 is editable but gets a dropdown instead of a number format, which is why the
            ' format covers only B10:B15.
            eDCurrentWorkSheet.Ranges("B10:B16").IsReadonly = False
            eDCurrentWorkSheet.Ranges("B20:B20").IsReadonly = False

            eDCurrentWorkSheet.SetRangeDataFormat("B10:B15", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})
            eDCurrentWorkSheet.Cells("B16").Data = New unvell.ReoGrid.CellTypes.DropdownListCell(2.0, 3.0, 4.0, 6.0, 8.1, 8.2)
            eDCurrentWorkSheet.Cells("B20").Data = New unvell.ReoGrid.CellTypes.DropdownListCell(2.0, 3.0, 4.0, 5.0, 6.0, 7.0, 8.0, 9.0, 10.0, 12.0, 14.0, 16.0, 18.0, 20.0)

            eDSpreadSheet.Parent = StructureEarthingTabT

        ElseIf eDKInputTabs.SelectedPage.Name = "ConductingConcreteTabT" Then

            eDSpreadSheet.CurrentWorksheet = eDSpreadSheet.Worksheets(4)
            eDCurrentWorkSheet = eDSpreadSheet.CurrentWorksheet

            eDCurrentWorkSheet.SetSettings(unvell.ReoGrid.WorksheetSettings.View_ShowHeaders, False)
            eDCurrentWorkSheet.SetSettings(CType(393216L, unvell.ReoGrid.WorksheetSettings), False)
            eDCurrentWorkSheet.SetRows(16)
            eDCurrentWorkSheet.SetCols(6)
            eDCurrentWorkSheet.SetRowsHeight(0, 7, 0)
            eDCurrentWorkSheet.Ranges("A1:F16").IsReadonly = True

            eDCurrentWorkSheet.Ranges("B10:B13").IsReadonly = False

            eDCurrentWorkSheet.SetRangeDataFormat("B10:B13", unvell.ReoGrid.DataFormat.CellDataFormatFlag.Number, New NumberDataFormatter.NumberFormatArgs() With {.DecimalPlaces = 2, .UseSeparator = True})

            eDSpreadSheet.Parent = ConductingConcreteTabT

        End If

        ' After the branches the control is always placed on the selected page, so a page not
        ' matched above still receives it, showing the last sheet prepared.
        eDSpreadSheet.Parent = eDKInputTabs.SelectedPage

    End Sub

    ''' <summary>
    ''' The four toggle buttons share one pattern: a checked button shows "eDTick-Right.ico" from
    ''' eDCheckImageList, otherwise "eDTick-Wrong.ico"; nothing here marks the form as changed.
    ''' </summary>
    Private Sub StructureEarthingB_Click(sender As Object, e As EventArgs) Handles StructureEarthingB.Click
        If StructureEarthingB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            StructureEarthingB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            StructureEarthingB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
    End Sub

    Private Sub MeshElectrodesB_Click(sender As Object, e As EventArgs) Handles MeshElectrodesB.Click
        If MeshElectrodesB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            MeshElectrodesB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            MeshElectrodesB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
    End Sub

    Private Sub StepAndTouchB_Click(sender As Object, e As EventArgs) Handles StepAndTouchB.Click
        If StepAndTouchB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            StepAndTouchB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            StepAndTouchB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
    End Sub

    Private Sub ConductingConcreteB_Click(sender As Object, e As EventArgs) Handles ConductingConcreteB.Click
        If ConductingConcreteB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked Then
            ConductingConcreteB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
        Else
            ConductingConcreteB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
        End If
    End Sub
#End Region

#End Region

End Class
