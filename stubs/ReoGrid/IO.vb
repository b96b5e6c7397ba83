' Stand-in for ReoGrid's unvell.ReoGrid.IO namespace (workbook files), written from this project's calls.
' Reading, writing and formula results are handed on to NPOI.
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports NPOI.XSSF.UserModel
Imports NPOI.HSSF.UserModel

Namespace unvell.ReoGrid.IO

    Public Enum FileFormat
        _Auto
        ReoGridFormat
        Excel2007
        CSV
    End Enum

    ''' <summary>Moves worksheets to and from .xls/.xlsx workbooks through NPOI.</summary>
    Friend NotInheritable Class ExcelFile
        Private Sub New()
        End Sub

        ''' <summary>All sheets of a workbook stream, and the index of its active sheet.</summary>
        Public Shared Function ReadWorkbook(stream As System.IO.Stream, ByRef active As Integer) As List(Of Worksheet)
            ' WorkbookFactory reads both .xls and .xlsx streams, while ReoGrid's own reader takes
            ' only the .xlsx format.
            Dim wb As IWorkbook = WorkbookFactory.Create(stream)
            Dim list As New List(Of Worksheet)
            For i As Integer = 0 To wb.NumberOfSheets - 1
                Dim s As ISheet = wb.GetSheetAt(i)
                Dim ws As New Worksheet(s.SheetName, 1, 1)
                ReadSheet(wb, s, ws)
                list.Add(ws)
            Next
            active = Math.Max(0, Math.Min(wb.ActiveSheetIndex, list.Count - 1))
            Return list
        End Function

        Public Shared Sub ReadSheet(wb As IWorkbook, s As ISheet, ws As Worksheet)
            ws.Name = s.SheetName
            Dim lastCol As Integer = 0
            For r As Integer = 0 To s.LastRowNum
                Dim row As IRow = s.GetRow(r)
                If row IsNot Nothing Then lastCol = Math.Max(lastCol, CInt(row.LastCellNum))
            Next
            For Each m In s.MergedRegions
                lastCol = Math.Max(lastCol, m.LastColumn + 1)
            Next
            ws.SetRows(Math.Max(1, s.LastRowNum + 1))
            ws.SetCols(Math.Max(1, lastCol))
            For c As Integer = 0 To ws.ColumnCount - 1
                ws.SetColumnsWidth(c, 1, CInt(Math.Round(s.GetColumnWidthInPixels(c))))
                If s.IsColumnHidden(c) Then ws.HideColumns(c, 1)
            Next
            For r As Integer = 0 To s.LastRowNum
                Dim row As IRow = s.GetRow(r)
                If row Is Nothing Then Continue For
                ws.SetRowsHeight(r, 1, CInt(Math.Round(row.HeightInPoints * 96.0F / 72.0F)))
                If row.ZeroHeight Then ws.HideRows(r, 1)
                For Each xc As ICell In row.Cells
                    Dim cell As Cell = ws.CreateAndGetCell(r, xc.ColumnIndex)
                    Select Case xc.CellType
                        Case CellType.Formula
                            cell.RawData = ReadValue(xc, xc.CachedFormulaResultType)
                            cell.Formula = xc.CellFormula
                        Case Else
                            cell.RawData = ReadValue(xc, xc.CellType)
                    End Select
                    ReadStyle(wb, xc.CellStyle, cell)
                Next
            Next
            For Each m In s.MergedRegions
                ws.MergeRange(New RangePosition(m.FirstRow, m.FirstColumn, m.LastRow - m.FirstRow + 1, m.LastColumn - m.FirstColumn + 1))
            Next
        End Sub

        Private Shared Function ReadValue(xc As ICell, t As CellType) As Object
            Select Case t
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(xc) Then Return xc.DateCellValue
                    Return xc.NumericCellValue
                Case CellType.String
                    Return xc.StringCellValue
                Case CellType.Boolean
                    Return xc.BooleanCellValue
                Case Else
                    Return Nothing
            End Select
        End Function

        Private Shared Sub ReadStyle(wb As IWorkbook, cs As ICellStyle, cell As Cell)
            If cs Is Nothing Then Return
            Dim st As New CellStyle
            Dim f As IFont = cs.GetFont(wb)
            If f IsNot Nothing Then
                st.FontName = f.FontName
                st.FontSize = CSng(f.FontHeightInPoints)
                st.Bold = f.IsBold
                st.Italic = f.IsItalic
                st.Underline = f.Underline <> FontUnderlineType.None
                st.Strikethrough = f.IsStrikeout
                Dim fc As Color = Color.Empty
                If TypeOf f Is XSSFFont Then
                    fc = ToColor(DirectCast(f, XSSFFont).GetXSSFColor())
                ElseIf TypeOf f Is HSSFFont AndAlso TypeOf wb Is HSSFWorkbook Then
                    fc = ToColor(DirectCast(f, HSSFFont).GetHSSFColor(DirectCast(wb, HSSFWorkbook)))
                End If
                If Not fc.IsEmpty Then st.TextColor = fc
            End If
            Select Case cs.Alignment
                Case NPOI.SS.UserModel.HorizontalAlignment.Left : st.HAlign = ReoGridHorAlign.Left
                Case NPOI.SS.UserModel.HorizontalAlignment.Center, NPOI.SS.UserModel.HorizontalAlignment.CenterSelection : st.HAlign = ReoGridHorAlign.Center
                Case NPOI.SS.UserModel.HorizontalAlignment.Right : st.HAlign = ReoGridHorAlign.Right
                Case NPOI.SS.UserModel.HorizontalAlignment.Justify : st.HAlign = ReoGridHorAlign.Justify
            End Select
            Select Case cs.VerticalAlignment
                Case NPOI.SS.UserModel.VerticalAlignment.Top : st.VAlign = ReoGridVerAlign.Top
                Case NPOI.SS.UserModel.VerticalAlignment.Bottom : st.VAlign = ReoGridVerAlign.Bottom
                Case Else : st.VAlign = ReoGridVerAlign.Middle
            End Select
            st.WrapText = cs.WrapText
            If cs.FillPattern = FillPattern.SolidForeground Then
                Dim bc As Color = ToColor(cs.FillForegroundColorColor)
                If Not bc.IsEmpty Then st.BackColor = bc
            End If
            cell.Style = st
            cell.TopBorder = ToBorder(cs.BorderTop)
            cell.BottomBorder = ToBorder(cs.BorderBottom)
            cell.LeftBorder = ToBorder(cs.BorderLeft)
            cell.RightBorder = ToBorder(cs.BorderRight)
            Dim fmt As String = cs.GetDataFormatString()
            If Not String.IsNullOrEmpty(fmt) AndAlso fmt <> "General" Then cell.ExcelFormat = fmt
        End Sub

        Private Shared Function ToColor(c As IColor) As Color
            If c Is Nothing Then Return Color.Empty
            Dim rgb As Byte() = Nothing
            If TypeOf c Is XSSFColor Then
                rgb = DirectCast(c, XSSFColor).RGB
            ElseIf TypeOf c Is NPOI.HSSF.Util.HSSFColor Then
                Dim t As Byte() = DirectCast(c, NPOI.HSSF.Util.HSSFColor).RGB
                rgb = t
            End If
            If rgb Is Nothing OrElse rgb.Length < 3 Then Return Color.Empty
            Return Color.FromArgb(rgb(0), rgb(1), rgb(2))
        End Function

        Private Shared Function ToBorder(b As NPOI.SS.UserModel.BorderStyle) As RangeBorderStyle
            Select Case b
                Case NPOI.SS.UserModel.BorderStyle.None
                    Return RangeBorderStyle.Empty
                Case NPOI.SS.UserModel.BorderStyle.Medium, NPOI.SS.UserModel.BorderStyle.Thick, NPOI.SS.UserModel.BorderStyle.Double
                    Return RangeBorderStyle.BlackBoldSolid
                Case NPOI.SS.UserModel.BorderStyle.Dotted, NPOI.SS.UserModel.BorderStyle.Hair
                    Return RangeBorderStyle.BlackDotted
                Case NPOI.SS.UserModel.BorderStyle.Dashed, NPOI.SS.UserModel.BorderStyle.MediumDashed, NPOI.SS.UserModel.BorderStyle.DashDot,
                     NPOI.SS.UserModel.BorderStyle.DashDotDot, NPOI.SS.UserModel.BorderStyle.MediumDashDot, NPOI.SS.UserModel.BorderStyle.MediumDashDotDot
                    Return RangeBorderStyle.BlackDash
                Case Else
                    Return RangeBorderStyle.BlackSolid
            End Select
        End Function

        Private Shared Function FromBorder(b As RangeBorderStyle) As NPOI.SS.UserModel.BorderStyle
            Select Case b.Style
                Case BorderLineStyle.Solid : Return NPOI.SS.UserModel.BorderStyle.Thin
                Case BorderLineStyle.BoldSolid : Return NPOI.SS.UserModel.BorderStyle.Medium
                Case BorderLineStyle.Dotted : Return NPOI.SS.UserModel.BorderStyle.Dotted
                Case BorderLineStyle.Dashed : Return NPOI.SS.UserModel.BorderStyle.Dashed
                Case Else : Return NPOI.SS.UserModel.BorderStyle.None
            End Select
        End Function

        ''' <summary>Writes the sheets to a file: ".xls" as the binary format, anything else as .xlsx.</summary>
        Public Shared Sub Save(sheets As IEnumerable(Of Worksheet), path As String)
            Dim xls As Boolean = System.IO.Path.GetExtension(path).Equals(".xls", StringComparison.OrdinalIgnoreCase)
            Using fs As New System.IO.FileStream(path, System.IO.FileMode.Create, System.IO.FileAccess.Write)
                Save(sheets, fs, xls)
            End Using
        End Sub

        Public Shared Sub Save(sheets As IEnumerable(Of Worksheet), stream As System.IO.Stream, xls As Boolean)
            Dim wb As IWorkbook = BuildWorkbook(sheets, xls, True)
            wb.Write(stream, True)
        End Sub

        Private Shared Function BuildWorkbook(sheets As IEnumerable(Of Worksheet), xls As Boolean, withStyles As Boolean) As IWorkbook
            ' ReoGrid itself writes only .xlsx, while this stub also writes the binary .xls format
            ' through HSSFWorkbook when xls is True.
            Dim wb As IWorkbook = If(xls, DirectCast(New HSSFWorkbook(), IWorkbook), New XSSFWorkbook())
            Dim styles As New Dictionary(Of String, ICellStyle)
            For Each ws In sheets
                Dim s As ISheet = wb.CreateSheet(ws.Name)
                For Each cell In ws.AllCells
                    Dim row As IRow = If(s.GetRow(cell.Row), s.CreateRow(cell.Row))
                    Dim xc As ICell = row.CreateCell(cell.Column)
                    WriteValue(xc, cell.RawData)
                    If cell.Formula IsNot Nothing Then
                        Try
                            xc.SetCellFormula(cell.Formula)
                        Catch ex As Exception
                            ' A formula NPOI cannot parse keeps its last value.
                        End Try
                    End If
                    If withStyles Then xc.CellStyle = GetStyle(wb, styles, cell)
                Next
                If Not withStyles Then Continue For
                For c As Integer = 0 To ws.ColumnCount - 1
                    s.SetColumnWidth(c, Math.Min(255 * 256, CInt(ws.GetColumnWidthRaw(c) * 256 / 7)))
                    If ws.IsHidden(RowOrColumn.Column, c) Then s.SetColumnHidden(c, True)
                Next
                For r As Integer = 0 To ws.RowCount - 1
                    Dim h As Integer = ws.GetRowHeightRaw(r)
                    If h = Worksheet.DefaultRowHeight AndAlso Not ws.IsHidden(RowOrColumn.Row, r) Then Continue For
                    Dim row As IRow = If(s.GetRow(r), s.CreateRow(r))
                    row.HeightInPoints = h * 72.0F / 96.0F
                    If ws.IsHidden(RowOrColumn.Row, r) Then row.ZeroHeight = True
                Next
                For Each m In ws.MergedRanges
                    s.AddMergedRegion(New CellRangeAddress(m.Row, m.EndRow, m.Col, m.EndCol))
                Next
            Next
            If wb.NumberOfSheets = 0 Then wb.CreateSheet("Sheet1")
            Return wb
        End Function

        Private Shared Sub WriteValue(xc As ICell, v As Object)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return
            If TypeOf v Is Boolean Then
                xc.SetCellValue(CBool(v))
            ElseIf TypeOf v Is DateTime Then
                xc.SetCellValue(CDate(v))
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal OrElse TypeOf v Is Integer OrElse
                   TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                xc.SetCellValue(Convert.ToDouble(v))
            Else
                xc.SetCellValue(Convert.ToString(v))
            End If
        End Sub

        Private Shared Function GetStyle(wb As IWorkbook, cache As Dictionary(Of String, ICellStyle), cell As Cell) As ICellStyle
            Dim st As CellStyle = cell.Style
            Dim fmt As String = cell.ExcelFormat
            Dim args = TryCast(cell.DataFormatArgs, DataFormat.NumberDataFormatter.NumberFormatArgs)
            If cell.DataFormat = DataFormat.CellDataFormatFlag.Number AndAlso args IsNot Nothing Then
                fmt = If(args.UseSeparator, "#,##0", "0") & If(args.DecimalPlaces > 0, "." & New String("0"c, args.DecimalPlaces), "")
            End If
            Dim key As String = String.Join("|", st.FontName, st.FontSize, st.Bold, st.Italic, st.Underline, st.Strikethrough, st.HAlign, st.VAlign,
                                            st.BackColor.ToArgb(), st.TextColor.ToArgb(), st.WrapText, fmt,
                                            cell.TopBorder.Style, cell.BottomBorder.Style, cell.LeftBorder.Style, cell.RightBorder.Style)
            Dim cs As ICellStyle = Nothing
            If cache.TryGetValue(key, cs) Then Return cs
            cs = wb.CreateCellStyle()
            Dim f As IFont = wb.CreateFont()
            f.FontName = st.FontName
            f.FontHeightInPoints = st.FontSize
            f.IsBold = st.Bold
            f.IsItalic = st.Italic
            f.Underline = If(st.Underline, FontUnderlineType.Single, FontUnderlineType.None)
            f.IsStrikeout = st.Strikethrough
            If TypeOf f Is XSSFFont Then
                DirectCast(f, XSSFFont).SetColor(New XSSFColor(New Byte() {st.TextColor.R, st.TextColor.G, st.TextColor.B}))
            Else
                f.Color = PaletteIndex(wb, st.TextColor)
            End If
            cs.SetFont(f)
            Select Case st.HAlign
                Case ReoGridHorAlign.Left : cs.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Left
                Case ReoGridHorAlign.Center : cs.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Center
                Case ReoGridHorAlign.Right : cs.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Right
                Case ReoGridHorAlign.Justify : cs.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Justify
            End Select
            Select Case st.VAlign
                Case ReoGridVerAlign.Top : cs.VerticalAlignment = NPOI.SS.UserModel.VerticalAlignment.Top
                Case ReoGridVerAlign.Bottom : cs.VerticalAlignment = NPOI.SS.UserModel.VerticalAlignment.Bottom
                Case Else : cs.VerticalAlignment = NPOI.SS.UserModel.VerticalAlignment.Center
            End Select
            cs.WrapText = st.WrapText
            If Not st.BackColor.IsEmpty Then
                cs.FillPattern = FillPattern.SolidForeground
                If TypeOf cs Is XSSFCellStyle Then
                    DirectCast(cs, XSSFCellStyle).SetFillForegroundColor(New XSSFColor(New Byte() {st.BackColor.R, st.BackColor.G, st.BackColor.B}))
                Else
                    cs.FillForegroundColor = PaletteIndex(wb, st.BackColor)
                End If
            End If
            cs.BorderTop = FromBorder(cell.TopBorder)
            cs.BorderBottom = FromBorder(cell.BottomBorder)
            cs.BorderLeft = FromBorder(cell.LeftBorder)
            cs.BorderRight = FromBorder(cell.RightBorder)
            If Not String.IsNullOrEmpty(fmt) Then cs.DataFormat = wb.CreateDataFormat().GetFormat(fmt)
            cache(key) = cs
            Return cs
        End Function

        Private Shared Function PaletteIndex(wb As IWorkbook, c As Color) As Short
            Dim h = TryCast(wb, HSSFWorkbook)
            If h Is Nothing Then Return NPOI.HSSF.Util.HSSFColor.Black.Index
            Dim found = h.GetCustomPalette().FindSimilarColor(c.R, c.G, c.B)
            Return If(found Is Nothing, NPOI.HSSF.Util.HSSFColor.Black.Index, found.Indexed)
        End Function

        ''' <summary>A workbook of the sheets' values and formulas, ready to compute formulas.</summary>
        Public Shared Function CreateEvaluator(sheets As IEnumerable(Of Worksheet), ByRef wb As IWorkbook) As IFormulaEvaluator
            ' Formula results come from NPOI's evaluator over a new workbook built from the
            ' sheets' values and formulas without styles, not from ReoGrid's own formula engine.
            ' So the functions that compute are NPOI's, and each call builds the whole workbook
            ' again.
            wb = BuildWorkbook(sheets, False, False)
            Return wb.GetCreationHelper().CreateFormulaEvaluator()
        End Function

        Public Shared Function Evaluate(wb As IWorkbook, ev As IFormulaEvaluator, sheet As Worksheet, cell As Cell) As Object
            Try
                Dim s As ISheet = wb.GetSheet(sheet.Name)
                Dim xc As ICell = s?.GetRow(cell.Row)?.GetCell(cell.Column)
                If xc Is Nothing Then Return cell.RawData
                Dim v As CellValue = ev.Evaluate(xc)
                If v Is Nothing Then Return Nothing
                Select Case v.CellType
                    Case CellType.Numeric : Return v.NumberValue
                    Case CellType.String : Return v.StringValue
                    Case CellType.Boolean : Return v.BooleanValue
                    Case Else : Return Nothing
                End Select
            Catch ex As Exception
                ' A formula NPOI cannot compute shows its last stored value.
                Return cell.RawData
            End Try
        End Function

        Public Shared Function Evaluate(sheets As IEnumerable(Of Worksheet), sheet As Worksheet, cell As Cell) As Object
            Dim wb As IWorkbook = Nothing
            Dim ev = CreateEvaluator(sheets, wb)
            Return Evaluate(wb, ev, sheet, cell)
        End Function
    End Class

End Namespace
