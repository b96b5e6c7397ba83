Imports unvell.ReoGrid

''' <summary>
''' The ribbon commands of the library viewer. Each one acts on the selected cells of the sheet.
''' </summary>
Partial Public Class eDeExcel
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Borders"
    ''' <summary>
    ''' One handler serves the border items and picks the lines from the item that was clicked.
    ''' </summary>
    Private Sub eDBorders_Click(sender As Object, e As EventArgs) Handles bottomBorderToolStripMenuItem.Click, topBorderToolStripMenuItem.Click, leftBorderToolStripMenuItem.Click, rightBorderToolStripMenuItem.Click, allBordersToolStripMenuItem.Click, outsideBordersToolStripMenuItem.Click, insideBordersToolStripMenuItem.Click, insideHorizontalBorderToolStripMenuItem.Click, insideVerticalBorderToolStripMenuItem.Click, diagonalDownBorderToolStripMenuItem.Click, diagonalUpBorderToolStripMenuItem.Click
        Dim eDPositions As BorderPositions
        Select Case True
            Case sender Is bottomBorderToolStripMenuItem : eDPositions = BorderPositions.Bottom
            Case sender Is topBorderToolStripMenuItem : eDPositions = BorderPositions.Top
            Case sender Is leftBorderToolStripMenuItem : eDPositions = BorderPositions.Left
            Case sender Is rightBorderToolStripMenuItem : eDPositions = BorderPositions.Right
            Case sender Is allBordersToolStripMenuItem : eDPositions = BorderPositions.All
            Case sender Is outsideBordersToolStripMenuItem : eDPositions = BorderPositions.Outside
            Case sender Is insideBordersToolStripMenuItem : eDPositions = BorderPositions.InsideAll
            Case sender Is insideHorizontalBorderToolStripMenuItem : eDPositions = BorderPositions.InsideHorizontal
            Case sender Is insideVerticalBorderToolStripMenuItem : eDPositions = BorderPositions.InsideVertical
            Case sender Is diagonalDownBorderToolStripMenuItem : eDPositions = BorderPositions.Backslash
            Case sender Is diagonalUpBorderToolStripMenuItem : eDPositions = BorderPositions.Slash
        End Select
        eDWorksheet.SetRangeBorders(eDWorksheet.SelectionRange, eDPositions, RangeBorderStyle.BlackSolid)
    End Sub

    Private Sub noBorderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles noBorderToolStripMenuItem.Click
        eDWorksheet.RemoveRangeBorders(eDWorksheet.SelectionRange, BorderPositions.All Or BorderPositions.X)
    End Sub

    ''' <summary>A bold line under the selection.</summary>
    Private Sub horizontalLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles horizontalLineToolStripMenuItem.Click
        eDWorksheet.SetRangeBorders(eDWorksheet.SelectionRange, BorderPositions.Bottom, RangeBorderStyle.BlackBoldSolid)
    End Sub

    ''' <summary>The selection becomes a table: thin lines inside, a bold frame outside.</summary>
    Private Sub drawTableToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles drawTableToolStripMenuItem1.Click
        eDWorksheet.SetRangeBorders(eDWorksheet.SelectionRange, BorderPositions.InsideAll, RangeBorderStyle.BlackSolid)
        eDWorksheet.SetRangeBorders(eDWorksheet.SelectionRange, BorderPositions.Outside, RangeBorderStyle.BlackBoldSolid)
    End Sub

    ''' <summary>A frame round the selection, shaded with the ribbon's back colour.</summary>
    Private Sub bordersAndShadingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles bordersAndShadingToolStripMenuItem.Click
        eDWorksheet.SetRangeBorders(eDWorksheet.SelectionRange, BorderPositions.Outside, RangeBorderStyle.BlackSolid)
        eDWorksheet.SetRangeStyles(eDWorksheet.SelectionRange, New WorksheetRangeStyle With {.BackColor = basicTextColorBack.SelectedColor})
    End Sub

    Private Sub viewGridlinesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles viewGridlinesToolStripMenuItem.Click
        eDWorksheet.SetSettings(WorksheetSettings.View_ShowGridLine, Not eDWorksheet.HasSettings(WorksheetSettings.View_ShowGridLine))
        viewGridlinesToolStripMenuItem.Checked = eDWorksheet.HasSettings(WorksheetSettings.View_ShowGridLine)
    End Sub
#End Region

#Region "Text Style"
    Private Sub eDAlign_Click(sender As Object, e As EventArgs) Handles basicTextAlignLeft.Click, basicTextAlignCenter.Click, basicTextAlignRight.Click, fontJustifyLeft.Click, fontJustifyCenter.Click, fontJustifyRight.Click
        Dim eDAlign As ReoGridHorAlign = ReoGridHorAlign.Left
        If sender Is basicTextAlignCenter OrElse sender Is fontJustifyCenter Then eDAlign = ReoGridHorAlign.Center
        If sender Is basicTextAlignRight OrElse sender Is fontJustifyRight Then eDAlign = ReoGridHorAlign.Right
        eDWorksheet.SetRangeStyles(eDWorksheet.SelectionRange, New WorksheetRangeStyle With {.HAlign = eDAlign})
    End Sub

    ''' <summary>
    ''' Bold, italic, underline and strikethrough each turn over the state of the selection's first
    ''' cell and give it to every selected cell, from the Basic Text and the Format Text buttons alike.
    ''' </summary>
    Private Sub eDFontStyle_Click(sender As Object, e As EventArgs) Handles basicTextStyleBold.Click, fontBold.Click, basicTextStyleItalic.Click, fontItalic.Click, basicTextStyleUnderline.Click, fontUnderline.Click, fontStrikethrough.Click
        Dim eDFirst As CellStyle = eDWorksheet.Cells(eDWorksheet.SelectionRange.Row, eDWorksheet.SelectionRange.Col).Style
        Dim eDStyle As New WorksheetRangeStyle
        If sender Is basicTextStyleBold OrElse sender Is fontBold Then eDStyle.Bold = Not eDFirst.Bold
        If sender Is basicTextStyleItalic OrElse sender Is fontItalic Then eDStyle.Italic = Not eDFirst.Italic
        If sender Is basicTextStyleUnderline OrElse sender Is fontUnderline Then eDStyle.Underline = Not eDFirst.Underline
        If sender Is fontStrikethrough Then eDStyle.Strikethrough = Not eDFirst.Strikethrough
        eDWorksheet.SetRangeStyles(eDWorksheet.SelectionRange, eDStyle)
        ' The check buttons show the style the selection now has.
        basicTextStyleBold.Checked = eDFirst.Bold : basicTextStyleItalic.Checked = eDFirst.Italic : basicTextStyleUnderline.Checked = eDFirst.Underline
    End Sub

    ''' <summary>Each selected cell's font grows or shrinks by one point, down to one point.</summary>
    Private Sub eDFontSize_Click(sender As Object, e As EventArgs) Handles basicTextFontLarger.Click, fontGrowFont.Click, basicTextFontSmaller.Click, fontShrinkFont.Click
        Dim eDStep As Single = If(sender Is basicTextFontLarger OrElse sender Is fontGrowFont, 1, -1)
        Dim eDRange As RangePosition = eDWorksheet.SelectionRange
        For eDRow As Integer = eDRange.Row To eDRange.EndRow
            For eDCol As Integer = eDRange.Col To eDRange.EndCol
                Dim eDCell As Cell = eDWorksheet.Cells(eDRow, eDCol)
                eDCell.Style.FontSize = Math.Max(1, eDCell.Style.FontSize + eDStep)
            Next
        Next
        eDSpreadSheet.Invalidate()
    End Sub

    Private Sub basicTextColorBack_Click(sender As Object, e As EventArgs) Handles basicTextColorBack.Click
        eDWorksheet.SetRangeStyles(eDWorksheet.SelectionRange, New WorksheetRangeStyle With {.BackColor = basicTextColorBack.SelectedColor})
    End Sub

    ''' <summary>The form's text colour dialog opens on the ribbon's colour; its choice colours the text.</summary>
    Private Sub basicTextColorText_Click(sender As Object, e As EventArgs) Handles basicTextColorText.Click
        TextColorDLG.Color = basicTextColorText.SelectedColor
        If TextColorDLG.ShowDialog(Me) = DialogResult.OK Then
            basicTextColorText.SelectedColor = TextColorDLG.Color
            eDWorksheet.SetRangeStyles(eDWorksheet.SelectionRange, New WorksheetRangeStyle With {.TextColor = TextColorDLG.Color})
        End If
    End Sub

    ''' <summary>The page colour is the sheet's background, picked in the form's colour dialog.</summary>
    Private Sub themesPageColor_Click(sender As Object, e As EventArgs) Handles themesPageColor.Click
        TextColorDLG.Color = eDSpreadSheet.BackColor
        If TextColorDLG.ShowDialog(Me) = DialogResult.OK Then eDSpreadSheet.BackColor = TextColorDLG.Color
    End Sub

    ''' <summary>The sheet has no theme effects: the program's own notice, as the tools list gives for a tool not yet made.</summary>
    Private Sub themesEffects_Click(sender As Object, e As EventArgs) Handles themesEffects.Click
        dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Under Development !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.northwindsoftware.example", MessageBoxIcon.Information)
    End Sub

    ''' <summary>Text of the selected cells flows on as a paragraph: it wraps inside the cell.</summary>
    Private Sub paragraphToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles paragraphToolStripMenuItem.Click
        eDWorksheet.SetRangeStyles(eDWorksheet.SelectionRange, New WorksheetRangeStyle With {.WrapText = True})
    End Sub

    ''' <summary>Single, 1.5 and double spacing set the selected rows to one, one and a half or two row heights.</summary>
    Private Sub eDSpacing_Click(sender As Object, e As EventArgs) Handles singleSpacingToolStripMenuItem.Click, spacingToolStripMenuItem.Click, doubleSpacingToolStripMenuItem.Click
        Dim eDFactor As Double = 1
        If sender Is spacingToolStripMenuItem Then eDFactor = 1.5
        If sender Is doubleSpacingToolStripMenuItem Then eDFactor = 2
        eDWorksheet.SetRowsHeight(eDWorksheet.SelectionRange.Row, eDWorksheet.SelectionRange.Rows, CInt(Worksheet.DefaultRowHeight * eDFactor))
    End Sub
#End Region

#Region "Change Case"
    ''' <summary>
    ''' The case items change the text of the selected cells; numbers and empty cells stay. Each
    ''' change ends as an edit, so Undo takes it back.
    ''' </summary>
    Private Sub eDChangeCase_Click(sender As Object, e As EventArgs) Handles uPPERCASEToolStripMenuItem.Click, lowercaseToolStripMenuItem.Click, sentenceCaseToolStripMenuItem.Click, capitalizeEachWordToolStripMenuItem.Click, tOGGLECASEToolStripMenuItem.Click
        Dim eDRange As RangePosition = eDWorksheet.SelectionRange
        For eDRow As Integer = eDRange.Row To eDRange.EndRow
            For eDCol As Integer = eDRange.Col To eDRange.EndCol
                Dim eDCell As Cell = eDWorksheet.Cells(eDRow, eDCol)
                If TypeOf eDCell.Data IsNot String Then Continue For
                Dim eDText As String = eDCell.Data
                Select Case True
                    Case sender Is uPPERCASEToolStripMenuItem : eDText = eDText.ToUpper()
                    Case sender Is lowercaseToolStripMenuItem : eDText = eDText.ToLower()
                    Case sender Is sentenceCaseToolStripMenuItem : eDText = eDText.Substring(0, Math.Min(1, eDText.Length)).ToUpper() & eDText.Substring(Math.Min(1, eDText.Length)).ToLower()
                    Case sender Is capitalizeEachWordToolStripMenuItem : eDText = StrConv(eDText, VbStrConv.ProperCase)
                    Case sender Is tOGGLECASEToolStripMenuItem : eDText = New String(eDText.Select(Function(c) If(Char.IsUpper(c), Char.ToLower(c), Char.ToUpper(c))).ToArray())
                End Select
                eDWorksheet.EndEdit(eDCell, eDText)
            Next
        Next
    End Sub
#End Region

#Region "Clipboard"
    Private Sub clipboardCopy_Click(sender As Object, e As EventArgs) Handles clipboardCopy.Click, formatClipboardCopy.Click
        eDWorksheet.Copy()
    End Sub

    Private Sub clipboardCut_Click(sender As Object, e As EventArgs) Handles clipboardCut.Click, formatClipboardCut.Click
        eDWorksheet.Cut()
    End Sub

    Private Sub clipboardPaste_Click(sender As Object, e As EventArgs) Handles clipboardPaste.Click, formatClipboardPaste.Click
        eDWorksheet.Paste()
    End Sub

    Private Sub clipboardUndo_Click(sender As Object, e As EventArgs) Handles clipboardUndo.Click
        eDSpreadSheet.Undo()
    End Sub

    Private Sub clipboardredo_Click(sender As Object, e As EventArgs) Handles clipboardredo.Click
        eDSpreadSheet.Redo()
    End Sub
#End Region

#Region "Sheet"
    Private Sub zoomMessageZoom_Click(sender As Object, e As EventArgs) Handles zoomMessageZoom.Click
        eDWorksheet.ZoomIn()
    End Sub

    Private Sub zoomMessageZoomOut_Click(sender As Object, e As EventArgs) Handles zoomMessageZoomOut.Click
        eDWorksheet.ZoomOut()
    End Sub

    ''' <summary>A click on the sheet shows the selection's address and its first cell's text or formula.</summary>
    Private Sub eDSpreadSheet_Click(sender As Object, e As EventArgs) Handles eDSpreadSheet.Click
        Dim eDCell As Cell = eDWorksheet.Cells(eDWorksheet.SelectionRange.Row, eDWorksheet.SelectionRange.Col)
        eDSSRangeInfo.Text = eDWorksheet.SelectionRange.ToAddress()
        eDFormulaeBox.Text = If(String.IsNullOrEmpty(eDCell.Formula), eDCell.DisplayText, "=" & eDCell.Formula)
    End Sub

    ''' <summary>
    ''' The program has no chart window, so the chart is the plainest one: a window of its own with
    ''' one bar for each number in the selection, scaled to the largest.
    ''' </summary>
    Private Sub illustrationsChart_Click(sender As Object, e As EventArgs) Handles illustrationsChart.Click
        Dim eDRange As RangePosition = eDWorksheet.SelectionRange
        Dim eDValues As New List(Of Double)
        For eDRow As Integer = eDRange.Row To eDRange.EndRow
            For eDCol As Integer = eDRange.Col To eDRange.EndCol
                If IsNumeric(eDWorksheet(eDRow, eDCol)) Then eDValues.Add(CDbl(eDWorksheet(eDRow, eDCol)))
            Next
        Next
        Dim eDChart As New Form With {.Text = Text & " - Chart " & eDRange.ToAddress(), .Size = New Size(480, 320), .BackColor = Color.White}
        AddHandler eDChart.Paint, Sub(s As Object, p As PaintEventArgs)
                                      Dim eDMax As Double = Math.Max(eDValues.Select(Function(v) Math.Abs(v)).DefaultIfEmpty(0).Max(), Double.Epsilon)
                                      Dim eDWidth As Single = CSng(eDChart.ClientSize.Width / Math.Max(eDValues.Count, 1))
                                      For eDIndex As Integer = 0 To eDValues.Count - 1
                                          Dim eDHeight As Single = CSng(Math.Max(0, eDValues(eDIndex)) / eDMax * (eDChart.ClientSize.Height - 10))
                                          p.Graphics.FillRectangle(Brushes.SteelBlue, eDIndex * eDWidth + 2, eDChart.ClientSize.Height - eDHeight, eDWidth - 4, eDHeight)
                                      Next
                                  End Sub
        eDChart.Show(Me)
    End Sub

    ''' <summary>
    ''' The selected rows are sorted, ascending, on the selection's first column. Numbers come
    ''' before text, and empty cells last.
    ''' </summary>
    Private Sub fontSort_Click(sender As Object, e As EventArgs) Handles fontSort.Click
        Dim eDRange As RangePosition = eDWorksheet.SelectionRange
        Dim eDRows = Enumerable.Range(eDRange.Row, eDRange.Rows).Select(Function(r) Enumerable.Range(eDRange.Col, eDRange.Cols).Select(Function(c) eDWorksheet(r, c)).ToArray()).ToList()
        eDRows = eDRows.OrderBy(Function(r) If(r(0) Is Nothing, 2, If(IsNumeric(r(0)), 0, 1))).ThenBy(Function(r) If(IsNumeric(r(0)), CDbl(r(0)), 0)).ThenBy(Function(r) CStr(r(0))).ToList()
        For eDRow As Integer = 0 To eDRows.Count - 1
            For eDCol As Integer = 0 To eDRange.Cols - 1
                eDWorksheet(eDRange.Row + eDRow, eDRange.Col + eDCol) = eDRows(eDRow)(eDCol)
            Next
        Next
    End Sub
#End Region

End Class
