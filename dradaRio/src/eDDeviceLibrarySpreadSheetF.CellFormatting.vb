Imports unvell.ReoGrid
Imports unvell.ReoGrid.CellTypes

''' <summary>
''' The sheet's formatting commands, each acting on the selection: borders, text styles, font,
''' alignment, merge, colours, zoom, cell bodies and the cell, column and row menus.
''' </summary>
Partial Public Class eDDeviceLibrarySpreadSheetF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' One handler for the edge and diagonal border buttons: the split button (its own or its
    ''' item's owner) names the lines, the Tag the style, as the outside and inside handlers do. The
    ''' lines take the colour of the border colour dialog.
    ''' </summary>
    Private Sub eDTSBBorders_Click(sender As Object, e As EventArgs) Handles eDTSBAllLine.Click, eDTSBAllLineSolid.Click, eDTSBAllLineBold.Click, eDTSBAllLineDotted.Click, eDTSBAllLineDashed.Click, eDTSBAllLineNone.Click,
            eDTSBTopBottom.Click, eDTSBTopBottomSolid.Click, eDTSBTopBottomBold.Click, eDTSBTopBottomDotted.Click, eDTSBTopBottomDash.Click,
            eDTSBLeftRight.Click, eDTSBLeftRightSolid.Click, eDTSBLeftRightBold.Click, eDTSBLeftRightDot.Click, eDTSBLeftRightDash.Click,
            eDTSBSTop.Click, eDTSBSTopSolid.Click, eDTSBSTopBold.Click, eDTSBSTopDotted.Click, eDTSBSTopDash.Click,
            eDTSBSBottom.Click, eDTSBSBottomSolid.Click, eDTSBSBottomBold.Click, eDTSBSBottomDot.Click, eDTSBSBottomDash.Click,
            eDTSBSLeft.Click, eDTSBSLeftSolid.Click, eDTSBSLeftBold.Click, eDTSBSLeftDotted.Click, eDTSBSLeftDash.Click,
            eDTSBSRight.Click, eDTSBSRightSolid.Click, eDTSBSRightBold.Click, eDTSBSRightDot.Click, eDTSBSRightDash.Click,
            eDTSBSFSlash.Click, eDTSBSFSlashSolid.Click, eDTSBSFSlashBold.Click, eDTSBSFSlashDotted.Click, eDTSBSFSlashDash.Click,
            eDTSBSBSlash.Click, eDTSBSBSlashSolid.Click, eDTSBSBSlashBold.Click, eDTSBSBSlashDotted.Click, eDTSBSBSlashDash.Click
        ' A drop-down item's OwnerItem is its split button, so a style item and its button's face
        ' both give the split button's name for the Select on Name. The Tag is still read from
        ' sender itself.
        Dim eDButton As ToolStripItem = If(TypeOf sender Is ToolStripMenuItem, CType(sender, ToolStripMenuItem).OwnerItem, sender)
        Dim eDPositions As BorderPositions
        ' Only split-button names appear, because every drop-down item was resolved to its owner
        ' above. "eDTSBAllLineNone" also means all edges.
        Select Case eDButton.Name
            Case "eDTSBAllLine", "eDTSBAllLineNone" : eDPositions = BorderPositions.All
            Case "eDTSBTopBottom" : eDPositions = BorderPositions.TopBottom
            Case "eDTSBLeftRight" : eDPositions = BorderPositions.LeftRight
            Case "eDTSBSTop" : eDPositions = BorderPositions.Top
            Case "eDTSBSBottom" : eDPositions = BorderPositions.Bottom
            Case "eDTSBSLeft" : eDPositions = BorderPositions.Left
            Case "eDTSBSRight" : eDPositions = BorderPositions.Right
            Case "eDTSBSFSlash" : eDPositions = BorderPositions.Slash
            Case "eDTSBSBSlash" : eDPositions = BorderPositions.Backslash
        End Select
        Dim eDLine As BorderLineStyle
        ' sender is Object, so Tag is read late-bound. "Main" draws solid lines like "Solid".
        ' "None" removes the borders at these positions and returns before any line is drawn.
        Select Case sender.Tag
            Case "Main", "Solid" : eDLine = BorderLineStyle.Solid
            Case "Bold" : eDLine = BorderLineStyle.BoldSolid
            Case "Dotted" : eDLine = BorderLineStyle.Dotted
            Case "Dashed" : eDLine = BorderLineStyle.Dashed
            Case "None"
                eDWorkSheet.RemoveRangeBorders(eDWorkSheet.SelectionRange, eDPositions)
                Return
        End Select
        ' The colour is read from the dialog on each click, so a new border colour affects only
        ' borders drawn afterwards.
        eDWorkSheet.SetRangeBorders(eDWorkSheet.SelectionRange, eDPositions, New RangeBorderStyle(eDBorderColorDlg.Color, eDLine))
    End Sub

    ''' <summary>The style of the selection's first cell, which the toggles and size steps start from.</summary>
    Private Function eDSelectionStyle() As CellStyle
        ' CreateAndGetCell makes the cell if it does not yet exist, so an empty first cell still
        ' gives a style to read rather than Nothing.
        Return eDWorkSheet.CreateAndGetCell(eDWorkSheet.SelectionRange.Row, eDWorkSheet.SelectionRange.Col).Style
    End Function

    Private Sub eDSetSelectionStyle(ByVal eDStyle As WorksheetRangeStyle)
        ' Every command funnels through here, so each acts on the whole selection, not just the
        ' first cell it read.
        eDWorkSheet.SetRangeStyles(eDWorkSheet.SelectionRange, eDStyle)
    End Sub

    ''' <summary>Bold, italic, underline, strikethrough and wrap each turn on, or off where the first cell has them.</summary>
    Private Sub eDTSBTextStyle_Click(sender As Object, e As EventArgs) Handles eDTSBTextBold.Click, eDTSBTextItalic.Click, eDTSBTextUnderLine.Click, eDTSBTextStrikeThrough.Click, eDTSBTextWrap.Click
        ' The new state comes from the first cell only. With A1 bold and B1 plain, Bold turns both
        ' off; with A1 plain and B1 bold, it turns both on.
        Dim eDStyle As CellStyle = eDSelectionStyle()
        If sender Is eDTSBTextBold Then eDSetSelectionStyle(New WorksheetRangeStyle With {.Bold = Not eDStyle.Bold})
        If sender Is eDTSBTextItalic Then eDSetSelectionStyle(New WorksheetRangeStyle With {.Italic = Not eDStyle.Italic})
        If sender Is eDTSBTextUnderLine Then eDSetSelectionStyle(New WorksheetRangeStyle With {.Underline = Not eDStyle.Underline})
        If sender Is eDTSBTextStrikeThrough Then eDSetSelectionStyle(New WorksheetRangeStyle With {.Strikethrough = Not eDStyle.Strikethrough})
        If sender Is eDTSBTextWrap Then eDSetSelectionStyle(New WorksheetRangeStyle With {.WrapText = Not eDStyle.WrapText})
    End Sub

    ''' <summary>Enlarge and small step the first cell's font size by one point, never below one.</summary>
    Private Sub eDTSBTextSize_Click(sender As Object, e As EventArgs) Handles eDTSBTextEnlarge.Click, eDTSBTextSmall.Click
        ' The size also comes from the first cell. At 11 pt, Enlarge gives 12 and Small gives 10,
        ' applied to the whole selection. At 1 pt, Small gives 0, which Math.Max lifts back to 1.
        Dim eDSize As Single = eDSelectionStyle().FontSize + If(sender Is eDTSBTextEnlarge, 1.0F, -1.0F)
        eDSetSelectionStyle(New WorksheetRangeStyle With {.FontSize = Math.Max(1.0F, eDSize)})
    End Sub

    Private Sub eDTSBTextFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eDTSBTextFont.SelectedIndexChanged
        eDSetSelectionStyle(New WorksheetRangeStyle With {.FontName = eDTSBTextFont.Text})
    End Sub

    Private Sub eDTSBTextSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eDTSBTextSize.SelectedIndexChanged
        ' SelectedItem is one of the FontSizeList values boxed with CObj at load, and CSng turns
        ' it back into the Single that FontSize takes.
        eDSetSelectionStyle(New WorksheetRangeStyle With {.FontSize = CSng(eDTSBTextSize.SelectedItem)})
    End Sub

    Private Sub eDTSBTextAlign_Click(sender As Object, e As EventArgs) Handles eDTSBTextAlignLeft.Click, eDTSBTextAlignCenter.Click, eDTSBTextAlignRight.Click, eDTSBTextAlignJustify.Click, eDTSBTextAlignTop.Click, eDTSBTextAlignMiddle.Click, eDTSBTextAlignBottom.Click
        ' Select Case True runs the first Case whose test holds. Horizontal buttons set only
        ' HAlign and vertical ones only VAlign, so each keeps the other axis as it was.
        Select Case True
            Case sender Is eDTSBTextAlignLeft : eDSetSelectionStyle(New WorksheetRangeStyle With {.HAlign = ReoGridHorAlign.Left})
            Case sender Is eDTSBTextAlignCenter : eDSetSelectionStyle(New WorksheetRangeStyle With {.HAlign = ReoGridHorAlign.Center})
            Case sender Is eDTSBTextAlignRight : eDSetSelectionStyle(New WorksheetRangeStyle With {.HAlign = ReoGridHorAlign.Right})
            Case sender Is eDTSBTextAlignJustify : eDSetSelectionStyle(New WorksheetRangeStyle With {.HAlign = ReoGridHorAlign.Justify})
            Case sender Is eDTSBTextAlignTop : eDSetSelectionStyle(New WorksheetRangeStyle With {.VAlign = ReoGridVerAlign.Top})
            Case sender Is eDTSBTextAlignMiddle : eDSetSelectionStyle(New WorksheetRangeStyle With {.VAlign = ReoGridVerAlign.Middle})
            Case sender Is eDTSBTextAlignBottom : eDSetSelectionStyle(New WorksheetRangeStyle With {.VAlign = ReoGridVerAlign.Bottom})
        End Select
    End Sub

    Private Sub eDTSBMerge_Click(sender As Object, e As EventArgs) Handles eDTSBMerge.Click, eDTSMMerge.Click
        eDWorkSheet.MergeRange(eDWorkSheet.SelectionRange)
    End Sub

    Private Sub eDTSBUnMerge_Click(sender As Object, e As EventArgs) Handles eDTSBUnMerge.Click, eDTSMUnMerge.Click
        eDWorkSheet.UnmergeRange(eDWorkSheet.SelectionRange)
    End Sub

    ''' <summary>Fill and text colours come from their own dialogs; a cancel leaves the cells as they are.</summary>
    Private Sub eDTSBSBackColor_Click(sender As Object, e As EventArgs) Handles eDTSBSBackColor.Click
        If eDBackColorDlg.ShowDialog(Me) = DialogResult.OK Then eDSetSelectionStyle(New WorksheetRangeStyle With {.BackColor = eDBackColorDlg.Color})
    End Sub

    Private Sub eDTSBSForeColor_Click(sender As Object, e As EventArgs) Handles eDTSBSForeColor.Click
        If eDForeColorDlg.ShowDialog(Me) = DialogResult.OK Then eDSetSelectionStyle(New WorksheetRangeStyle With {.TextColor = eDForeColorDlg.Color})
    End Sub

    ''' <summary>The border colour dialog keeps the colour the border buttons draw with from now on.</summary>
    Private Sub eDTSBSBorderColor_Click(sender As Object, e As EventArgs) Handles eDTSBSBorderColor.Click
        ' The result is not checked. ColorDialog changes Color only on OK, so a cancel keeps the
        ' previous border colour.
        eDBorderColorDlg.ShowDialog(Me)
    End Sub

    ''' <summary>The zoom box takes a percentage such as "150%"; text that is no number leaves the zoom.</summary>
    Private Sub eDTSBZoom_TextChanged(sender As Object, e As EventArgs) Handles eDTSBZoom.TextChanged
        Dim eDPercent As Single
        ' TextChanged fires on each keystroke, so typing "150" sets 0.01, then 0.15, then 1.5 as
        ' the text grows. "150%" also gives 1.5. "0", a negative number or non-numeric text leaves
        ' the zoom as it is.
        If Single.TryParse(eDTSBZoom.Text.Replace("%", "").Trim(), eDPercent) AndAlso eDPercent > 0 Then eDWorkSheet.ScaleFactor = eDPercent / 100.0F
    End Sub

    ''' <summary>Format cells: the font dialog opens on the first cell's font and colour and gives them to the selection.</summary>
    Private Sub eDTSBFormatCells_Click(sender As Object, e As EventArgs) Handles eDTSBFormatCells.Click, eDTSMFormatCell.Click
        Dim eDStyle As CellStyle = eDSelectionStyle()
        ' Using disposes the dialog once the choice is made. ShowColor lets the text colour be
        ' picked in the same dialog, which opens on the first cell's font and colour.
        Using eDFontDLG As New FontDialog With {.ShowColor = True, .Font = eDStyle.CreateFont(), .Color = eDStyle.TextColor}
            If eDFontDLG.ShowDialog(Me) <> DialogResult.OK Then Return
            ' All font attributes are set together, so cells with mixed styles all take the
            ' dialog's single font.
            eDSetSelectionStyle(New WorksheetRangeStyle With {.FontName = eDFontDLG.Font.Name, .FontSize = eDFontDLG.Font.Size, .Bold = eDFontDLG.Font.Bold,
                                .Italic = eDFontDLG.Font.Italic, .Underline = eDFontDLG.Font.Underline, .Strikethrough = eDFontDLG.Font.Strikeout, .TextColor = eDFontDLG.Color})
        End Using
    End Sub

    ''' <summary>Each selected cell gets a drop-down list of the values its column already holds.</summary>
    Private Sub eDTSMCellBodyDropDown_Click(sender As Object, e As EventArgs) Handles eDTSMCellBodyDropDown.Click
        Dim eDRange As RangePosition = eDWorkSheet.SelectionRange
        For c As Integer = eDRange.Col To eDRange.EndCol
            Dim eDValues As New List(Of Object)
            ' Every row of the column is scanned, not just the selection, so the list offers
            ' values held anywhere in the column. Contains uses Equals, so 5 and "5" stay separate
            ' entries.
            For r As Integer = 0 To eDWorkSheet.RowCount - 1
                Dim eDValue As Object = eDWorkSheet.GetCellData(r, c)
                If eDValue IsNot Nothing AndAlso Not TypeOf eDValue Is DropdownListCell AndAlso Not eDValues.Contains(eDValue) Then eDValues.Add(eDValue)
            Next
            ' The list is complete before any cell is replaced, so the selected cells' own values
            ' are in it and every selected cell gets the same entries.
            For r As Integer = eDRange.Row To eDRange.EndRow
                eDWorkSheet(r, c) = New DropdownListCell(eDValues.ToArray())
            Next
        Next
    End Sub

    Private Sub eDCMSCell_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles eDCMSCell.ItemClicked
        Dim eDRange As RangePosition = eDWorkSheet.SelectionRange
        Select Case e.ClickedItem.Name
            ' Cut, copy and paste reuse the toolbar handlers with this menu's sender and
            ' arguments.
            Case "eDTSMICut" : eDTSBCut_Click(sender, e)
            Case "eDTSMICopy" : eDTSBCopy_Click(sender, e)
            Case "eDTSMIPaste" : eDTSBPaste_Click(sender, e)
            ' The menu is closed before the font dialog opens, so it does not stay on screen
            ' behind the modal dialog.
            Case "eDTSMIFormatCells" : eDCMSCell.Close() : eDTSBFormatCells_Click(sender, e)
            Case "eDTSMIMerge" : eDTSBMerge_Click(sender, e)
            Case "eDTSMIUnMerge" : eDTSBUnMerge_Click(sender, e)
            ' Inserts as many rows as the selection spans, at its first row. With rows 2 to 4
            ' selected (Row 2, Rows 3), three rows are added there and the selected rows move
            ' down.
            Case "ToolStripMenuItem1" : eDWorkSheet.InsertRows(eDRange.Row, eDRange.Rows)
            Case "ToolStripMenuItem2" : eDWorkSheet.InsertColumns(eDRange.Col, eDRange.Cols)
            Case "ToolStripMenuItem3" : eDWorkSheet.DeleteRows(eDRange.Row, eDRange.Rows)
            Case "ToolStripMenuItem4" : eDWorkSheet.DeleteColumns(eDRange.Col, eDRange.Cols)
        End Select
    End Sub

    ''' <summary>The column header menu acts on the selected columns; group items go through the sheet menu's outline handling.</summary>
    Private Sub eDCMSColumn_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles eDCMSColumn.ItemClicked
        Dim eDRange As RangePosition = eDWorkSheet.SelectionRange
        Select Case e.ClickedItem.Name
            Case "eDTSMIInsertColumns" : eDWorkSheet.InsertColumns(eDRange.Col, eDRange.Cols)
            Case "eDTSMIDeleteColumns" : eDWorkSheet.DeleteColumns(eDRange.Col, eDRange.Cols)
            ' Every selected column goes back to the sheet's default width.
            Case "eDTSMIResetWidth" : eDWorkSheet.SetColumnsWidth(eDRange.Col, eDRange.Cols, Worksheet.DefaultColumnWidth)
            Case "eDTSMIColumnWidth"
                eDCMSColumn.Close()
                Dim eDWidth As Integer
                ' The box opens on the first selected column's width and applies the answer to all
                ' selected columns. Cancel returns an empty string, which fails TryParse, and zero
                ' or negative widths are ignored, so in both cases the columns keep their widths.
                If Integer.TryParse(InputBox("Column Width", "dradaRio", CStr(eDWorkSheet.GetColumnWidth(eDRange.Col))), eDWidth) AndAlso eDWidth > 0 Then eDWorkSheet.SetColumnsWidth(eDRange.Col, eDRange.Cols, eDWidth)
            Case "eDTSMIColumnHide" : eDWorkSheet.HideColumns(eDRange.Col, eDRange.Cols)
            Case "eDTSMIColumnUnHide" : eDWorkSheet.ShowColumns(eDRange.Col, eDRange.Cols)
            ' Group items build the click arguments that the sheet menu's handler expects, naming
            ' its matching item, so grouping runs the same way from both menus.
            Case "eDTSMIColumnGroup" : eDTSMSheet_DropDownItemClicked(sender, New ToolStripItemClickedEventArgs(eDTSMGroupColumn))
            Case "eDTSMIColumnUnGroup" : eDTSMSheet_DropDownItemClicked(sender, New ToolStripItemClickedEventArgs(eDTSMUnGroupColumn))
            Case "eDTSMIColumnUnGroupAll" : eDTSMSheet_DropDownItemClicked(sender, New ToolStripItemClickedEventArgs(eDTSMUnGroupColumnAll))
        End Select
    End Sub

    Private Sub eDCMSRow_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles eDCMSRow.ItemClicked
        Dim eDRange As RangePosition = eDWorkSheet.SelectionRange
        Select Case e.ClickedItem.Name
            Case "eDTSMIInsertRows" : eDWorkSheet.InsertRows(eDRange.Row, eDRange.Rows)
            ' The case text must match the item's Name exactly, spelling included.
            Case "eDTSMIDelteRows" : eDWorkSheet.DeleteRows(eDRange.Row, eDRange.Rows)
            Case "eDTSMIResetHeight" : eDWorkSheet.SetRowsHeight(eDRange.Row, eDRange.Rows, Worksheet.DefaultRowHeight)
            Case "eDTSMIRowHeight"
                eDCMSRow.Close()
                Dim eDHeight As Integer
                ' This follows the same rules as the column width box, applied to the selected
                ' rows.
                If Integer.TryParse(InputBox("Row Height", "dradaRio", CStr(eDWorkSheet.GetRowHeight(eDRange.Row))), eDHeight) AndAlso eDHeight > 0 Then eDWorkSheet.SetRowsHeight(eDRange.Row, eDRange.Rows, eDHeight)
            Case "eDTSMIRowHide" : eDWorkSheet.HideRows(eDRange.Row, eDRange.Rows)
            Case "eDTSMIRowUnHide" : eDWorkSheet.ShowRows(eDRange.Row, eDRange.Rows)
            Case "eDTSMIRowGroup" : eDTSMSheet_DropDownItemClicked(sender, New ToolStripItemClickedEventArgs(eDTSMGroupRow))
            Case "eDTSMIRowUnGroup" : eDTSMSheet_DropDownItemClicked(sender, New ToolStripItemClickedEventArgs(eDTSMUnGroupRow))
            Case "eDTSMIRowUnGroupAll" : eDTSMSheet_DropDownItemClicked(sender, New ToolStripItemClickedEventArgs(eDTSMUnGroupRowAll))
        End Select
    End Sub

    ''' <summary>Neither the program nor the sheet has anything for Temp or Ads: the program's own notice, as the tools list gives for a tool not yet made.</summary>
    Private Sub TempAds_Click(sender As Object, e As EventArgs) Handles TempToolStripMenuItem.Click, AdsToolStripMenuItem.Click
        ' Both menu items show the same notice and leave the sheet unchanged.
        dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Under Development !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.northwindsoftware.example", MessageBoxIcon.Information)
    End Sub

End Class
