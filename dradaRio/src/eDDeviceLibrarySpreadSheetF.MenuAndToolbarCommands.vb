' Fills a spreadsheet worksheet from the "Busbar Data" table of a dataset, then turns menu
' drop-down clicks and toolbar button clicks into worksheet operations. Each menu handler picks
' its action by the clicked item's Name, and many cases just call the matching toolbar click
' handler, so a menu item and its button share one code path. All handlers act on the shared
' eDWorkSheet field, except undo and redo, which go through the eDSpreadSheet control. The two
' border handlers each serve five buttons and choose the line style from the sender's Tag string.
Option Explicit On

Imports ComponentFactory.Krypton.Toolkit
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Selection
Imports unvell.ReoGrid.DataFormat
Imports unvell.ReoGrid.Events

Partial Public Class eDDeviceLibrarySpreadSheetF
    Inherits KryptonForm

    ''' <summary>
    ''' Copies the table cell by cell into the worksheet, with the table row i going to sheet row i
    ''' and column j to sheet column j. It then hides some columns, adds a filter and fixes the
    ''' selection to whole rows. The stopwatch times all of this, and the elapsed milliseconds are
    ''' passed to the task dialog at the end.
    ''' </summary>
    Private Sub LoadDataTable()
        eDDataTable = dradaRioLibraryDataSet.Tables("Busbar Data")
        Dim eDStopWatch As Stopwatch = Stopwatch.StartNew()
        ' The sheet gets one spare row and one spare column beyond the table. For example, a 50 x
        ' 12 table gives a 51 x 13 sheet.
        eDWorkSheet.SetRows(eDDataTable.Rows.Count + 1)
        eDWorkSheet.SetCols(eDDataTable.Columns.Count + 1)
        For i As Integer = 0 To eDDataTable.Rows.Count - 1
            For j As Integer = 0 To eDDataTable.Columns.Count - 1
                ' Header captions are set inside the row loop, so they are written again for every
                ' row, and they are never set when the table has no rows.
                eDWorkSheet.ColumnHeaders.Item(j).Text = eDDataTable.Columns(j).ColumnName

                eDWorkSheet(i, j) = eDDataTable.Rows(i)(j)
            Next

        Next
        ' Hides sheet columns 0 to 3 and the last table column. With 12 table columns, that hides
        ' columns 0, 1, 2, 3 and 11, leaving 4 to 10 visible.
        Dim eDColumnIndex As Integer = 0
        eDWorkSheet.ColumnHeaders.Item(eDColumnIndex).IsVisible = False
        eDColumnIndex += 1
        eDWorkSheet.ColumnHeaders.Item(eDColumnIndex).IsVisible = False
        eDColumnIndex += 1
        eDWorkSheet.ColumnHeaders.Item(eDColumnIndex).IsVisible = False
        eDColumnIndex += 1
        eDWorkSheet.ColumnHeaders.Item(eDColumnIndex).IsVisible = False
        eDWorkSheet.ColumnHeaders.Item(eDDataTable.Columns.Count - 1).IsVisible = False
        ' The filter dropdowns cover column 0 through the last table column, hidden ones included.
        eDWorkSheet.CreateColumnFilter(0, eDDataTable.Columns.Count - 1, 0, unvell.ReoGrid.Data.AutoColumnFilterUI.DropdownButtonAndPanel)
        eDWorkSheet.SelectionMode = WorksheetSelectionMode.SingleRow
        eDWorkSheet.SelectionStyle = WorksheetSelectionStyle.FocusRect
        eDStopWatch.Stop()
        Call dradaRioTaskDLG(dradaRioErrorMsgHeader(11), eDStopWatch.ElapsedMilliseconds, MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "www.vendor.example", MessageBoxIcon.Asterisk)
    End Sub

    ''' <summary>
    ''' Decides whether an edit is kept. An empty result cancels the edit. A cell that already holds
    ''' a number accepts only numeric input: 12.5 replaced by "14" is stored, but "abc" is cancelled
    ''' and 12.5 stays. A cell holding text, such as "Copper", accepts any input.
    ''' </summary>
    Private Sub grid_AfterCellEdit(ByVal sender As Object, ByVal e As unvell.ReoGrid.Events.CellAfterEditEventArgs)
        Dim eDNewValue As Single = 0
        If e.NewData Is Nothing Then
            e.EndReason = EndEditReason.Cancel
        Else
            If IsNumeric(e.Cell.Data) Then
                If IsNumeric(e.NewData) Then
                    e.Cell.Data = e.NewData
                Else
                    e.EndReason = EndEditReason.Cancel
                    Exit Sub
                End If
            Else
                e.Cell.Data = e.NewData
            End If
        End If
    End Sub

    Private Sub eDTSMFile_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles eDTSMFile.DropDownItemClicked
        ' Save As and Exit have no action, so clicking them does nothing. The menu's event args
        ' are passed on to the toolbar handlers, which do not use them.
        Select Case e.ClickedItem.Name
            Case "eDTSMNew"
                eDTSBNew_Click(sender, e)

            Case "eDTSMOpen"
                eDTSBOpen_Click(sender, e)

            Case "eDTSMSave"
                eDTSBSave_Click(sender, e)

            Case "eDTSMSaveAs"

            Case "eDTSMPrintPreview"
                eDTSBPrintPreview_Click(sender, e)

            Case "eDTSMExit"

        End Select
    End Sub

    ''' <summary>
    ''' One handler serves the Edit menu and its Select, Select Style, Select Mode and Move
    ''' submenus, because all item names are unique.
    ''' </summary>
    Private Sub eDTSMEdit_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles eDTSMEdit.DropDownItemClicked, eDTSMSelect.DropDownItemClicked, eDTSMSelectStyle.DropDownItemClicked, eDTSMSelectMode.DropDownItemClicked, eDTSMMove.DropDownItemClicked
        Select Case e.ClickedItem.Name
            Case "eDTSMUnDo"
                eDTSBUnDo_Click(sender, e)

            Case "eDTSMReDo"
                eDTSBReDo_Click(sender, e)

            Case "eDTSMRepeat"
                ' Repeat is carried out as a redo on the control.
                eDSpreadSheet.Redo()

            Case "eDTSMCut"
                eDTSBCut_Click(sender, e)

            Case "eDTSMCopy"
                eDTSBCopy_Click(sender, e)

            Case "eDTSMPaste"
                eDTSBPaste_Click(sender, e)

            Case "eDTSMSelectAll"
                eDWorkSheet.SelectAll()

            Case "eDTSMMoveRight"
                ' Checked still holds the state from before this click. Right and Down act as a
                ' pair: if Right was unchecked, the cursor moves right and Down is cleared. If
                ' Right was already checked, the cursor falls back to Down and Down is checked, so
                ' one of the two always ends up set.
                If Not eDTSMMoveRight.Checked Then
                    eDWorkSheet.SelectionForwardDirection = SelectionForwardDirection.Right
                    eDTSMMoveDown.Checked = False
                Else
                    eDWorkSheet.SelectionForwardDirection = SelectionForwardDirection.Down
                    eDTSMMoveDown.Checked = True
                End If

            Case "eDTSMMoveDown"
                ' Mirrors the Move Right case with the roles swapped.
                If Not eDTSMMoveDown.Checked Then
                    eDWorkSheet.SelectionForwardDirection = SelectionForwardDirection.Down
                    eDTSMMoveRight.Checked = False
                Else
                    eDWorkSheet.SelectionForwardDirection = SelectionForwardDirection.Right
                    eDTSMMoveRight.Checked = True
                End If

            ' The three style items and the three mode items below each keep exactly one check. The
            ' click toggles the clicked item's check after this handler, so it is cleared here and the
            ' toggle then checks it.
            ' "Dotted" maps to the library's default style, and "Solid" to the focus rectangle.
            Case "eDTSMSelectStyleNone"
                eDWorkSheet.SelectionStyle = WorksheetSelectionStyle.None
                eDTSMSelectStyleNone.Checked = False
                eDTSMSelectStyleSolid.Checked = False
                eDTSMSelectStyleDotted.Checked = False

            Case "eDTSMSelectStyleSolid"
                eDWorkSheet.SelectionStyle = WorksheetSelectionStyle.FocusRect
                eDTSMSelectStyleNone.Checked = False
                eDTSMSelectStyleSolid.Checked = False
                eDTSMSelectStyleDotted.Checked = False

            Case "eDTSMSelectStyleDotted"
                eDWorkSheet.SelectionStyle = WorksheetSelectionStyle.Default
                eDTSMSelectStyleNone.Checked = False
                eDTSMSelectStyleSolid.Checked = False
                eDTSMSelectStyleDotted.Checked = False

            Case "eDTSMSelectModeNone"
                eDWorkSheet.SelectionMode = WorksheetSelectionMode.None
                eDTSMSelectModeNone.Checked = False
                eDTSMSelectModeCell.Checked = False
                eDTSMSelectModeRange.Checked = False

            Case "eDTSMSelectModeCell"
                eDWorkSheet.SelectionMode = WorksheetSelectionMode.Cell
                eDTSMSelectModeNone.Checked = False
                eDTSMSelectModeCell.Checked = False
                eDTSMSelectModeRange.Checked = False

            Case "eDTSMSelectModeRange"
                eDWorkSheet.SelectionMode = WorksheetSelectionMode.Range
                eDTSMSelectModeNone.Checked = False
                eDTSMSelectModeCell.Checked = False
                eDTSMSelectModeRange.Checked = False
        End Select
    End Sub

    Private Sub eDTSMView_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles eDTSMView.DropDownItemClicked
        ' Each view item passes the negation of its current Checked value, which is the state the
        ' item will show once the click has toggled it. For example, with gridlines shown and the
        ' item checked, a click passes False, hides the lines and leaves the item unchecked.
        Select Case e.ClickedItem.Name
            Case "eDTSMToolBarView"

            Case "eDTSMShowGrid"
                eDWorkSheet.SetSettings(WorksheetSettings.View_ShowGridLine, Not eDTSMShowGrid.Checked)

            Case "eDTSMShowHScroll"
                eDWorkSheet.SetSettings(WorksheetSettings.View_ShowHorizontalScrollBar, Not eDTSMShowHScroll.Checked)

            Case "eDTSMShowVScroll"
                eDWorkSheet.SetSettings(WorksheetSettings.View_ShowVerticalScrollBar, Not eDTSMShowVScroll.Checked)

            Case "eDTSMShowColumnHeader"
                eDWorkSheet.SetSettings(WorksheetSettings.View_ShowColumnHeader, Not eDTSMShowColumnHeader.Checked)

            Case "eDTSMShowRowHeader"
                eDWorkSheet.SetSettings(WorksheetSettings.View_ShowRowHeader, Not eDTSMShowRowHeader.Checked)

            Case "eDTSMFreeze"
                eDTSBFreezePan_Click(sender, e)

            Case "eDTSMUnFreeze"
                eDTSBUnFreezePan_Click(sender, e)
        End Select
    End Sub

    Private Sub eDTSMSheet_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles eDTSMSheet.DropDownItemClicked, eDTSMGroup.DropDownItemClicked, eDTSMUnGroup.DropDownItemClicked, eDTSMSetBody.DropDownItemClicked
        Select Case e.ClickedItem.Name
            Case "eDTSMCellBodyButton"

            Case "eDTSMCellBodyHyperlink"

            Case "eDTSMCellBodyCheckBox"

            Case "eDTSMCellBodyRadio"

            Case "eDTSMCellBodyDropDown"

            ' Groups the selected rows into an outline, starting at the selection's first row and
            ' spanning its row count. Only the four outline errors listed are caught, and each is
            ' reported in the status label instead of a message box. Any other exception leaves
            ' the handler.
            Case "eDTSMGroupRow"
                Try
                    eDWorkSheet.AddOutline(RowOrColumn.Row, eDWorkSheet.SelectionRange.Row, eDWorkSheet.SelectionRange.Rows)

                Catch ex As unvell.ReoGrid.OutlineOutOfRangeException
                    eDSSLabel.Text = "Outline out of available range. The last row of spreadsheet cannot be grouped into outlines."

                Catch ex As unvell.ReoGrid.OutlineAlreadyDefinedException
                    eDSSLabel.Text = "Another same outline has already exist."

                Catch ex As unvell.ReoGrid.OutlineIntersectedException
                    eDSSLabel.Text = "The outline to be added intersects with another existed one."

                Catch ex As unvell.ReoGrid.OutlineTooMuchException
                    eDSSLabel.Text = "Level of outlines reached the maximum number of levels (10)."

                End Try

            ' Same as row grouping, but uses the selection's first column and its column count.
            Case "eDTSMGroupColumn"
                Try
                    eDWorkSheet.AddOutline(RowOrColumn.Column, eDWorkSheet.SelectionRange.Col, eDWorkSheet.SelectionRange.Cols)

                Catch ex As unvell.ReoGrid.OutlineOutOfRangeException
                    eDSSLabel.Text = "Outline out of available range. The last column of spreadsheet cannot be grouped into outlines."

                Catch ex As unvell.ReoGrid.OutlineAlreadyDefinedException
                    eDSSLabel.Text = "Another outline which same as selected one has already exist."

                Catch ex As unvell.ReoGrid.OutlineIntersectedException
                    eDSSLabel.Text = "The outline to be added intersects with another existed one."

                Catch ex As unvell.ReoGrid.OutlineTooMuchException
                    eDSSLabel.Text = "Level of outlines reached the maximum number of levels (10)."

                End Try

            ' Removes the outline that matches the selected rows exactly. If none is found, the
            ' status label reports it.
            Case "eDTSMUnGroupRow"
                Try
                    eDWorkSheet.RemoveOutline(RowOrColumn.Row, eDWorkSheet.SelectionRange.Row, eDWorkSheet.SelectionRange.Rows)

                Catch ex As unvell.ReoGrid.OutlineNotFoundException
                    eDSSLabel.Text = "No grouped rows and outline found at specified position."

                End Try

            Case "eDTSMUnGroupColumn"
                Try
                    eDWorkSheet.RemoveOutline(RowOrColumn.Column, eDWorkSheet.SelectionRange.Col, eDWorkSheet.SelectionRange.Cols)

                Catch ex As unvell.ReoGrid.OutlineNotFoundException
                    eDSSLabel.Text = "No grouped columns and outline found at specified position."

                End Try

            ' Passes start 0 and count 0, and unlike the cases above, it catches no exceptions.
            Case "eDTSMUnGroupRowAll"
                eDWorkSheet.RemoveOutline(RowOrColumn.Row, 0, 0)

            Case "eDTSMUnGroupColumnAll"
                eDWorkSheet.RemoveOutline(RowOrColumn.Column, 0, 0)
        End Select
    End Sub

    ''' <summary>
    ''' Reset clears the worksheet in place, so the grid keeps using the same worksheet object.
    ''' </summary>
    Private Sub eDTSBNew_Click(sender As Object, e As EventArgs) Handles eDTSBNew.Click
        eDWorkSheet.Reset()
    End Sub

    Private Sub eDTSBOpen_Click(sender As Object, e As EventArgs) Handles eDTSBOpen.Click
        ' The dialog helper returns the path, and the worksheet loads it directly.
        eDWorkSheet.Load(dradaRioOpenSaveDLG("*.xls", "Open", "dradaRio Library (Excel) Files|", "dradaRio - Open Library (Excel) File"))
    End Sub

    Private Sub eDTSBSave_Click(sender As Object, e As EventArgs) Handles eDTSBSave.Click
        ' Writes the sheet in the Excel 2007 format to whatever path the dialog helper returns.
        eDWorkSheet.Save(dradaRioOpenSaveDLG(".xls", "New"), unvell.ReoGrid.IO.FileFormat.Excel2007)
    End Sub

    Private Sub eDTSBPrintPreview_Click(sender As Object, e As EventArgs) Handles eDTSBPrintPreview.Click
        ' Both Using blocks dispose the print document and the dialog once the modal preview
        ' closes. The preview opens at screen position 200,200, is 1024 x 768 pixels and starts at
        ' 100% zoom.
        Using eDDocument As System.Drawing.Printing.PrintDocument = eDSpreadSheet.CreatePrintSession().PrintDocument
            Using eDPrintPreviewDLG As New PrintPreviewDialog
                eDPrintPreviewDLG.SetBounds(200, 200, 1024, 768)
                eDPrintPreviewDLG.Document = eDDocument
                eDPrintPreviewDLG.PrintPreviewControl.Zoom = 1.0
                eDPrintPreviewDLG.ShowDialog(Me)
            End Using
        End Using
    End Sub

    Private Sub eDTSBCopy_Click(sender As Object, e As EventArgs) Handles eDTSBCopy.Click
        eDWorkSheet.Copy()
    End Sub

    Private Sub eDTSBCut_Click(sender As Object, e As EventArgs) Handles eDTSBCut.Click
        eDWorkSheet.Cut()
    End Sub

    Private Sub eDTSBPaste_Click(sender As Object, e As EventArgs) Handles eDTSBPaste.Click
        eDWorkSheet.Paste()
    End Sub

    Private Sub eDTSBStyle_Click(sender As Object, e As EventArgs) Handles eDTSBStyle.Click
        ' Starts the worksheet's interactive range pick, which copies the current selection's
        ' style onto the range picked next.
        eDWorkSheet.StartPickRangeAndCopyStyle()
    End Sub

    Private Sub eDTSBReDo_Click(sender As Object, e As EventArgs) Handles eDTSBReDo.Click
        eDSpreadSheet.Redo()
    End Sub

    Private Sub eDTSBUnDo_Click(sender As Object, e As EventArgs) Handles eDTSBUnDo.Click
        eDSpreadSheet.Undo()
    End Sub

    ''' <summary>
    ''' Draws an outside border around the current selection. "Main" and "Solid" both give a thin
    ''' black solid line, and a Tag matching no case draws nothing. Tag is read late-bound from the
    ''' sender object.
    ''' </summary>
    Private Sub eDTSBOutLineBold_Click(sender As Object, e As EventArgs) Handles eDTSBOutLineBold.Click, eDTSBOutLineDotted.Click, eDTSBOutLineDashed.Click, eDTSBOutLineSolid.Click, eDTSBOutLine.Click
        Select Case sender.tag
            Case "Main"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.Outside, RangeBorderStyle.BlackSolid)
            Case "Solid"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.Outside, RangeBorderStyle.BlackSolid)
            Case "Bold"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.Outside, RangeBorderStyle.BlackBoldSolid)
            Case "Dotted"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.Outside, RangeBorderStyle.BlackDotted)
            Case "Dashed"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.Outside, RangeBorderStyle.BlackDash)
        End Select
    End Sub

    ''' <summary>
    ''' Draws only the lines between cells, with the two inside flags combined. For a 3 x 3
    ''' selection that gives two inner vertical and two inner horizontal lines, and the outer edge
    ''' is left unchanged.
    ''' </summary>
    Private Sub eDTSBInSideLine_Click(sender As Object, e As EventArgs) Handles eDTSBInSideLine.Click, eDTSBInSideLineBold.Click, eDTSBInSideLineDashed.Click, eDTSBInSideLineDotted.Click, eDTSBInSideLineSolid.Click
        Select Case sender.tag
            Case "Main"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.InsideVertical Or BorderPositions.InsideHorizontal, RangeBorderStyle.BlackSolid)
            Case "Solid"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.InsideVertical Or BorderPositions.InsideHorizontal, RangeBorderStyle.BlackSolid)
            Case "Bold"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.InsideVertical Or BorderPositions.InsideHorizontal, RangeBorderStyle.BlackBoldSolid)
            Case "Dotted"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.InsideVertical Or BorderPositions.InsideHorizontal, RangeBorderStyle.BlackDotted)
            Case "Dashed"
                eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, BorderPositions.InsideVertical Or BorderPositions.InsideHorizontal, RangeBorderStyle.BlackDash)
        End Select
    End Sub

    ''' <summary>
    ''' Freezes the rows above and the columns left of the selection's top-left cell.
    ''' </summary>
    Private Sub eDTSBFreezePan_Click(sender As Object, e As EventArgs) Handles eDTSBFreezePan.Click
        eDWorkSheet.FreezeToCell(eDWorkSheet.SelectionRange.Row, eDWorkSheet.SelectionRange.Col)
    End Sub

    ''' <summary>
    ''' Removes any freeze, whether it was set by the toolbar button or by the View menu's UnFreeze
    ''' item.
    ''' </summary>
    Private Sub eDTSBUnFreezePan_Click(sender As Object, e As EventArgs) Handles eDTSBUnFreezePan.Click
        eDWorkSheet.Unfreeze()
    End Sub

End Class
