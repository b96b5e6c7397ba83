' Stand-in for ReoGrid's unvell.ReoGrid namespace (worksheet, cells, ranges, headers), written from this
' project's calls. Cells keep their values and styles in memory; ReoGridControl paints them.
Imports unvell.ReoGrid.CellTypes
Imports unvell.ReoGrid.DataFormat
Imports unvell.ReoGrid.Events

Namespace unvell.ReoGrid

    ''' <summary>Look of one cell.</summary>
    Public Class CellStyle
        Public Property FontName As String = "Calibri"
        Public Property FontSize As Single = 10.0F
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Underline As Boolean
        Public Property Strikethrough As Boolean
        Public Property HAlign As ReoGridHorAlign = ReoGridHorAlign.General
        Public Property VAlign As ReoGridVerAlign = ReoGridVerAlign.Middle
        Public Property BackColor As Color = Color.Empty
        Public Property TextColor As Color = Color.Black
        Public Property WrapText As Boolean

        Public Function Clone() As CellStyle
            Return DirectCast(MemberwiseClone(), CellStyle)
        End Function

        Friend Sub Apply(s As WorksheetRangeStyle)
            If s.FontName IsNot Nothing Then FontName = s.FontName
            If s.FontSize.HasValue Then FontSize = s.FontSize.Value
            If s.Bold.HasValue Then Bold = s.Bold.Value
            If s.Italic.HasValue Then Italic = s.Italic.Value
            If s.Underline.HasValue Then Underline = s.Underline.Value
            If s.Strikethrough.HasValue Then Strikethrough = s.Strikethrough.Value
            If s.HAlign.HasValue Then HAlign = s.HAlign.Value
            If s.VAlign.HasValue Then VAlign = s.VAlign.Value
            If s.BackColor.HasValue Then BackColor = s.BackColor.Value
            If s.TextColor.HasValue Then TextColor = s.TextColor.Value
            If s.WrapText.HasValue Then WrapText = s.WrapText.Value
        End Sub

        Public Function CreateFont(Optional scale As Single = 1.0F) As Font
            Dim fs As FontStyle = FontStyle.Regular
            If Bold Then fs = fs Or FontStyle.Bold
            If Italic Then fs = fs Or FontStyle.Italic
            If Underline Then fs = fs Or FontStyle.Underline
            If Strikethrough Then fs = fs Or FontStyle.Strikeout
            Try
                Return New Font(FontName, Math.Max(1.0F, FontSize * scale), fs)
            Catch ex As ArgumentException
                Return New Font(FontFamily.GenericSansSerif, Math.Max(1.0F, FontSize * scale), fs)
            End Try
        End Function
    End Class

    ''' <summary>One cell of a worksheet: value, body, format, style and borders.</summary>
    Public Class Cell
        Private ReadOnly mSheet As Worksheet
        Private mData As Object
        Private mFormula As String

        Friend Sub New(sheet As Worksheet, row As Integer, col As Integer)
            mSheet = sheet
            Me.Row = row
            Me.Column = col
        End Sub

        Public Property Row As Integer
        Public Property Column As Integer
        Public Property IsReadOnly As Boolean
        Public Property Body As Object
        Public Property DataFormat As CellDataFormatFlag = CellDataFormatFlag.General
        Public Property DataFormatArgs As Object
        ''' <summary>Number format string read from a workbook file, shown through NPOI's formatter.</summary>
        Public Property ExcelFormat As String
        Public Property Style As New CellStyle
        Public Property TopBorder As RangeBorderStyle
        Public Property BottomBorder As RangeBorderStyle
        Public Property LeftBorder As RangeBorderStyle
        Public Property RightBorder As RangeBorderStyle
        Public Property SlashBorder As RangeBorderStyle
        Public Property BackslashBorder As RangeBorderStyle

        Public ReadOnly Property Worksheet As Worksheet
            Get
                Return mSheet
            End Get
        End Property

        Public ReadOnly Property Position As CellPosition
            Get
                Return New CellPosition(Row, Column)
            End Get
        End Property

        Public ReadOnly Property Address As String
            Get
                Return Position.ToAddress()
            End Get
        End Property

        ''' <summary>
        ''' The cell's value. A formula cell gives its computed value. Setting a DropdownListCell
        ''' puts the list on the cell and leaves the value as it is.
        ''' </summary>
        Public Property Data As Object
            Get
                If mFormula IsNot Nothing Then Return mSheet.EvaluateFormula(Me)
                Return mData
            End Get
            Set(value As Object)
                ' Only a DropdownListCell goes to Body here; any other cell body, such as a
                ' CheckBoxCell or ButtonCell, is stored as the plain value. ReoGrid instead takes
                ' any cell body assigned through Data as the cell's body.
                If TypeOf value Is DropdownListCell Then
                    Body = value
                Else
                    mData = value
                    mFormula = Nothing
                End If
                mSheet.OnDataChanged()
            End Set
        End Property

        Public Property Formula As String
            Get
                Return mFormula
            End Get
            Set(value As String)
                mFormula = If(String.IsNullOrEmpty(value), Nothing, value.TrimStart("="c))
                mSheet.OnDataChanged()
            End Set
        End Property

        ''' <summary>Value as stored, without computing a formula (the formula's last result).</summary>
        Friend Property RawData As Object
            Get
                Return mData
            End Get
            Set(value As Object)
                mData = value
            End Set
        End Property

        Public ReadOnly Property DisplayText As String
            Get
                Dim v As Object = Data
                If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
                If TypeOf v Is Boolean Then Return If(CBool(v), "TRUE", "FALSE")
                Dim isNumber As Boolean = TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal OrElse
                    TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short
                If Not isNumber AndAlso DataFormat = CellDataFormatFlag.Number AndAlso TypeOf v Is String Then
                    Dim d As Double
                    If Double.TryParse(CStr(v), d) Then v = d : isNumber = True
                End If
                If isNumber Then
                    Dim d As Double = Convert.ToDouble(v)
                    Dim args = TryCast(DataFormatArgs, NumberDataFormatter.NumberFormatArgs)
                    If DataFormat = CellDataFormatFlag.Number AndAlso args IsNot Nothing Then Return args.Format(d)
                    If Not String.IsNullOrEmpty(ExcelFormat) AndAlso ExcelFormat <> "General" Then
                        Try
                            Return New NPOI.SS.UserModel.DataFormatter().FormatRawCellContents(d, -1, ExcelFormat)
                        Catch ex As Exception
                        End Try
                    End If
                    Return d.ToString("G10")
                End If
                Return Convert.ToString(v)
            End Get
        End Property
    End Class

    Public Class CellCollection
        Private ReadOnly mSheet As Worksheet

        Friend Sub New(sheet As Worksheet)
            mSheet = sheet
        End Sub

        Default Public ReadOnly Property Item(address As String) As Cell
            Get
                Dim p As New CellPosition(address)
                Return mSheet.CreateAndGetCell(p.Row, p.Col)
            End Get
        End Property

        Default Public ReadOnly Property Item(row As Integer, col As Integer) As Cell
            Get
                Return mSheet.CreateAndGetCell(row, col)
            End Get
        End Property

        Default Public ReadOnly Property Item(pos As CellPosition) As Cell
            Get
                Return mSheet.CreateAndGetCell(pos.Row, pos.Col)
            End Get
        End Property
    End Class

    ''' <summary>A range of a worksheet as reached through Worksheet.Ranges.</summary>
    Public Class ReferenceRange
        Private ReadOnly mSheet As Worksheet

        Friend Sub New(sheet As Worksheet, pos As RangePosition)
            mSheet = sheet
            Me.Position = pos
        End Sub

        Public ReadOnly Property Position As RangePosition

        ''' <summary>True when every cell of the range is read-only; setting marks every cell.</summary>
        Public Property IsReadonly As Boolean
            Get
                For r As Integer = Position.Row To Position.EndRow
                    For c As Integer = Position.Col To Position.EndCol
                        If Not mSheet.CreateAndGetCell(r, c).IsReadOnly Then Return False
                    Next
                Next
                Return True
            End Get
            Set(value As Boolean)
                For r As Integer = Position.Row To Position.EndRow
                    For c As Integer = Position.Col To Position.EndCol
                        mSheet.CreateAndGetCell(r, c).IsReadOnly = value
                    Next
                Next
            End Set
        End Property

        Public Sub [Select]()
            mSheet.SelectionRange = Position
        End Sub

        Public Property Data As Object
            Get
                ' Gives only the top-left cell's value. In ReoGrid, a range's Data gives a
                ' two-dimensional array of every cell in the range.
                Return mSheet.CreateAndGetCell(Position.Row, Position.Col).Data
            End Get
            Set(value As Object)
                ' Writes the same object into every cell, so an Object(,) lands whole in each
                ' cell. ReoGrid instead spreads an array assigned to a range's Data across the
                ' cells, one element per cell.
                For r As Integer = Position.Row To Position.EndRow
                    For c As Integer = Position.Col To Position.EndCol
                        mSheet.CreateAndGetCell(r, c).Data = value
                    Next
                Next
            End Set
        End Property
    End Class

    Public Class RangeCollection
        Private ReadOnly mSheet As Worksheet

        Friend Sub New(sheet As Worksheet)
            mSheet = sheet
        End Sub

        Default Public ReadOnly Property Item(address As String) As ReferenceRange
            Get
                Return New ReferenceRange(mSheet, New RangePosition(address))
            End Get
        End Property

        Default Public ReadOnly Property Item(range As RangePosition) As ReferenceRange
            Get
                Return New ReferenceRange(mSheet, range)
            End Get
        End Property
    End Class

    ''' <summary>A column or row header: its caption and whether it shows.</summary>
    Public Class HeaderInfo
        Private ReadOnly mSheet As Worksheet
        Private ReadOnly mKind As RowOrColumn

        Friend Sub New(sheet As Worksheet, kind As RowOrColumn, index As Integer)
            mSheet = sheet
            mKind = kind
            Me.Index = index
        End Sub

        Public ReadOnly Property Index As Integer

        Public Property Text As String
            Get
                Return mSheet.GetHeaderText(mKind, Index)
            End Get
            Set(value As String)
                mSheet.SetHeaderText(mKind, Index, value)
            End Set
        End Property

        Public Property IsVisible As Boolean
            Get
                Return Not mSheet.IsHidden(mKind, Index)
            End Get
            Set(value As Boolean)
                If mKind = RowOrColumn.Row Then
                    If value Then mSheet.ShowRows(Index, 1) Else mSheet.HideRows(Index, 1)
                Else
                    If value Then mSheet.ShowColumns(Index, 1) Else mSheet.HideColumns(Index, 1)
                End If
            End Set
        End Property
    End Class

    Public Class HeaderCollection
        Private ReadOnly mSheet As Worksheet
        Private ReadOnly mKind As RowOrColumn

        Friend Sub New(sheet As Worksheet, kind As RowOrColumn)
            mSheet = sheet
            mKind = kind
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As HeaderInfo
            Get
                Dim count As Integer = If(mKind = RowOrColumn.Row, mSheet.RowCount, mSheet.ColumnCount)
                If index < 0 OrElse index >= count Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return New HeaderInfo(mSheet, mKind, index)
            End Get
        End Property
    End Class

    ''' <summary>One sheet: cells, sizes, settings, merges, outlines, selection and zoom.</summary>
    Public Class Worksheet
        Public Const DefaultRowHeight As Integer = 20
        Public Const DefaultColumnWidth As Integer = 70

        Private mCells As New Dictionary(Of Long, Cell)
        Private ReadOnly mRowHeights As New List(Of Integer)
        Private ReadOnly mColWidths As New List(Of Integer)
        Private ReadOnly mRowHidden As New List(Of Boolean)
        Private ReadOnly mColHidden As New List(Of Boolean)
        Private ReadOnly mHeaderText As New Dictionary(Of Integer, String)
        Private ReadOnly mMerges As New List(Of RangePosition)
        Private ReadOnly mOutlines As New List(Of Outline)
        Private mSettings As WorksheetSettings = WorksheetSettings.View_Default
        Private mSelection As New RangePosition(0, 0, 1, 1)
        Private mScale As Single = 1.0F
        Private mFreeze As New CellPosition(0, 0)
        Private Shared sCopied As Object(,)

        Public Event AfterCellEdit As EventHandler(Of CellAfterEditEventArgs)
        Public Event SelectionRangeChanged As EventHandler(Of RangeEventArgs)
        Public Event CellDataChanged As EventHandler

        Public Sub New(name As String, Optional rows As Integer = 100, Optional cols As Integer = 26)
            Me.Name = name
            Cells = New CellCollection(Me)
            Ranges = New RangeCollection(Me)
            ColumnHeaders = New HeaderCollection(Me, RowOrColumn.Column)
            RowHeaders = New HeaderCollection(Me, RowOrColumn.Row)
            SetRows(rows)
            SetCols(cols)
        End Sub

        Public Property Name As String
        Friend Property Owner As ReoGridControl
        Public ReadOnly Property Cells As CellCollection
        Public ReadOnly Property Ranges As RangeCollection
        Public ReadOnly Property ColumnHeaders As HeaderCollection
        Public ReadOnly Property RowHeaders As HeaderCollection
        Public Property SelectionMode As WorksheetSelectionMode = WorksheetSelectionMode.Range
        Public Property SelectionForwardDirection As SelectionForwardDirection = SelectionForwardDirection.Down
        Public Property AutoColumnFilter As Data.AutoColumnFilter

        Public Property SelectionStyle As WorksheetSelectionStyle
            Get
                Return mSelectionStyle
            End Get
            Set(value As WorksheetSelectionStyle)
                mSelectionStyle = value
                Invalidate()
            End Set
        End Property
        Private mSelectionStyle As WorksheetSelectionStyle = WorksheetSelectionStyle.Default

        ''' <summary>The range the user selected; setting it raises SelectionRangeChanged.</summary>
        Public Property SelectionRange As RangePosition
            Get
                Return mSelection
            End Get
            Set(value As RangePosition)
                Dim r As Integer = Math.Max(0, Math.Min(value.Row, RowCount - 1))
                Dim c As Integer = Math.Max(0, Math.Min(value.Col, ColumnCount - 1))
                Dim rows As Integer = Math.Max(1, Math.Min(value.Rows, RowCount - r))
                Dim cols As Integer = Math.Max(1, Math.Min(value.Cols, ColumnCount - c))
                Dim n As New RangePosition(r, c, rows, cols)
                If n.Row = mSelection.Row AndAlso n.Col = mSelection.Col AndAlso n.Rows = mSelection.Rows AndAlso n.Cols = mSelection.Cols Then Return
                mSelection = n
                RaiseEvent SelectionRangeChanged(Me, New RangeEventArgs(n))
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return mRowHeights.Count
            End Get
        End Property

        Public ReadOnly Property ColumnCount As Integer
            Get
                Return mColWidths.Count
            End Get
        End Property

        ''' <summary>Zoom of the sheet, 1 = 100 %.</summary>
        Public Property ScaleFactor As Single
            Get
                Return mScale
            End Get
            Set(value As Single)
                mScale = Math.Max(0.1F, Math.Min(4.0F, value))
                Invalidate()
            End Set
        End Property

        Public Sub ZoomIn()
            ScaleFactor = mScale + 0.1F
        End Sub

        Public Sub ZoomOut()
            ScaleFactor = mScale - 0.1F
        End Sub

        Public Sub ZoomReset()
            ScaleFactor = 1.0F
        End Sub

        Default Public Property Item(row As Integer, col As Integer) As Object
            Get
                Return CreateAndGetCell(row, col).Data
            End Get
            Set(value As Object)
                CreateAndGetCell(row, col).Data = value
            End Set
        End Property

        Default Public Property Item(address As String) As Object
            Get
                Return Cells(address).Data
            End Get
            Set(value As Object)
                Cells(address).Data = value
            End Set
        End Property

        Private Shared Function Key(row As Integer, col As Integer) As Long
            Return CLng(row) * 100000L + col
        End Function

        ''' <summary>The cell at row, col, made when it does not exist yet. The sheet grows to hold it.</summary>
        Public Function CreateAndGetCell(row As Integer, col As Integer) As Cell
            If row < 0 OrElse col < 0 Then Throw New ArgumentOutOfRangeException("row/col")
            Dim c As Cell = Nothing
            If Not mCells.TryGetValue(Key(row, col), c) Then
                If row >= RowCount Then SetRows(row + 1)
                If col >= ColumnCount Then SetCols(col + 1)
                c = New Cell(Me, row, col)
                mCells(Key(row, col)) = c
            End If
            Return c
        End Function

        ''' <summary>The cell at row, col, or Nothing when none was made.</summary>
        Public Function GetCell(row As Integer, col As Integer) As Cell
            Dim c As Cell = Nothing
            mCells.TryGetValue(Key(row, col), c)
            Return c
        End Function

        Public Function GetCellData(row As Integer, col As Integer) As Object
            Dim c As Cell = GetCell(row, col)
            Return If(c Is Nothing, Nothing, c.Data)
        End Function

        Public Function GetCellText(row As Integer, col As Integer) As String
            Dim c As Cell = GetCell(row, col)
            Return If(c Is Nothing, "", c.DisplayText)
        End Function

        Friend ReadOnly Property AllCells As IEnumerable(Of Cell)
            Get
                Return mCells.Values
            End Get
        End Property

        Friend Sub OnDataChanged()
            If Owner IsNot Nothing Then Owner.FormulasChanged()
            RaiseEvent CellDataChanged(Me, EventArgs.Empty)
            Invalidate()
        End Sub

        Friend Function EvaluateFormula(cell As Cell) As Object
            If Owner IsNot Nothing Then Return Owner.EvaluateFormula(Me, cell)
            Return IO.ExcelFile.Evaluate({Me}, Me, cell)
        End Function

        Friend Sub Invalidate()
            If Owner IsNot Nothing AndAlso Owner.CurrentWorksheet Is Me Then Owner.Invalidate()
        End Sub

        ' ---- rows and columns ----

        Public Sub SetRows(count As Integer)
            While mRowHeights.Count < count
                mRowHeights.Add(DefaultRowHeight)
                mRowHidden.Add(False)
            End While
            If mRowHeights.Count > count Then
                mRowHeights.RemoveRange(count, mRowHeights.Count - count)
                mRowHidden.RemoveRange(count, mRowHidden.Count - count)
                DropCells(Function(c) c.Row >= count)
            End If
            Invalidate()
        End Sub

        Public Sub SetCols(count As Integer)
            While mColWidths.Count < count
                mColWidths.Add(DefaultColumnWidth)
                mColHidden.Add(False)
            End While
            If mColWidths.Count > count Then
                mColWidths.RemoveRange(count, mColWidths.Count - count)
                mColHidden.RemoveRange(count, mColHidden.Count - count)
                DropCells(Function(c) c.Column >= count)
            End If
            Invalidate()
        End Sub

        Private Sub DropCells(match As Func(Of Cell, Boolean))
            For Each k In mCells.Where(Function(kv) match(kv.Value)).Select(Function(kv) kv.Key).ToList()
                mCells.Remove(k)
            Next
        End Sub

        Private Sub Rekey()
            Dim n As New Dictionary(Of Long, Cell)
            For Each c In mCells.Values
                n(Key(c.Row, c.Column)) = c
            Next
            mCells = n
        End Sub

        Public Sub InsertRows(row As Integer, count As Integer)
            For Each c In mCells.Values
                If c.Row >= row Then c.Row += count
            Next
            Rekey()
            mRowHeights.InsertRange(row, Enumerable.Repeat(DefaultRowHeight, count))
            mRowHidden.InsertRange(row, Enumerable.Repeat(False, count))
            ShiftRanges(RowOrColumn.Row, row, count)
            OnDataChanged()
        End Sub

        Public Sub DeleteRows(row As Integer, count As Integer)
            count = Math.Min(count, RowCount - row)
            If count <= 0 Then Return
            DropCells(Function(c) c.Row >= row AndAlso c.Row < row + count)
            For Each c In mCells.Values
                If c.Row >= row + count Then c.Row -= count
            Next
            Rekey()
            mRowHeights.RemoveRange(row, count)
            mRowHidden.RemoveRange(row, count)
            ShiftRanges(RowOrColumn.Row, row, -count)
            OnDataChanged()
        End Sub

        Public Sub InsertColumns(col As Integer, count As Integer)
            For Each c In mCells.Values
                If c.Column >= col Then c.Column += count
            Next
            Rekey()
            mColWidths.InsertRange(col, Enumerable.Repeat(DefaultColumnWidth, count))
            mColHidden.InsertRange(col, Enumerable.Repeat(False, count))
            ShiftRanges(RowOrColumn.Column, col, count)
            OnDataChanged()
        End Sub

        Public Sub DeleteColumns(col As Integer, count As Integer)
            count = Math.Min(count, ColumnCount - col)
            If count <= 0 Then Return
            DropCells(Function(c) c.Column >= col AndAlso c.Column < col + count)
            For Each c In mCells.Values
                If c.Column >= col + count Then c.Column -= count
            Next
            Rekey()
            mColWidths.RemoveRange(col, count)
            mColHidden.RemoveRange(col, count)
            ShiftRanges(RowOrColumn.Column, col, -count)
            OnDataChanged()
        End Sub

        ' Merges move with inserted or deleted rows and columns; a merge that loses cells is dropped.
        Private Sub ShiftRanges(kind As RowOrColumn, at As Integer, delta As Integer)
            For i As Integer = mMerges.Count - 1 To 0 Step -1
                Dim m As RangePosition = mMerges(i)
                Dim start As Integer = If(kind = RowOrColumn.Row, m.Row, m.Col)
                Dim last As Integer = If(kind = RowOrColumn.Row, m.EndRow, m.EndCol)
                If delta < 0 AndAlso start < at - delta AndAlso last >= at Then
                    mMerges.RemoveAt(i)
                ElseIf start >= at Then
                    If kind = RowOrColumn.Row Then m.Row += delta Else m.Col += delta
                    mMerges(i) = m
                ElseIf last >= at AndAlso delta > 0 Then
                    If kind = RowOrColumn.Row Then m.Rows += delta Else m.Cols += delta
                    mMerges(i) = m
                End If
            Next
            mOutlines.RemoveAll(Function(o) o.Kind = kind AndAlso o.Start + o.Count > at)
        End Sub

        Public Function GetRowHeight(row As Integer) As Integer
            Return If(mRowHidden(row), 0, mRowHeights(row))
        End Function

        Public Function GetColumnWidth(col As Integer) As Integer
            Return If(mColHidden(col), 0, mColWidths(col))
        End Function

        Friend Function GetRowHeightRaw(row As Integer) As Integer
            Return mRowHeights(row)
        End Function

        Friend Function GetColumnWidthRaw(col As Integer) As Integer
            Return mColWidths(col)
        End Function

        Public Sub SetRowsHeight(row As Integer, count As Integer, height As Integer)
            For r As Integer = row To Math.Min(RowCount, row + count) - 1
                mRowHeights(r) = Math.Max(0, height)
            Next
            Invalidate()
        End Sub

        Public Sub SetColumnsWidth(col As Integer, count As Integer, width As Integer)
            For c As Integer = col To Math.Min(ColumnCount, col + count) - 1
                mColWidths(c) = Math.Max(0, width)
            Next
            Invalidate()
        End Sub

        Public Sub HideRows(row As Integer, count As Integer)
            SetHidden(mRowHidden, row, count, True)
        End Sub

        Public Sub ShowRows(row As Integer, count As Integer)
            SetHidden(mRowHidden, row, count, False)
            For r As Integer = row To Math.Min(RowCount, row + count) - 1
                If mRowHeights(r) = 0 Then mRowHeights(r) = DefaultRowHeight
            Next
        End Sub

        Public Sub HideColumns(col As Integer, count As Integer)
            SetHidden(mColHidden, col, count, True)
        End Sub

        Public Sub ShowColumns(col As Integer, count As Integer)
            SetHidden(mColHidden, col, count, False)
            For c As Integer = col To Math.Min(ColumnCount, col + count) - 1
                If mColWidths(c) = 0 Then mColWidths(c) = DefaultColumnWidth
            Next
        End Sub

        Private Sub SetHidden(list As List(Of Boolean), start As Integer, count As Integer, value As Boolean)
            For i As Integer = Math.Max(0, start) To Math.Min(list.Count, start + count) - 1
                list(i) = value
            Next
            Invalidate()
        End Sub

        Friend Function IsHidden(kind As RowOrColumn, index As Integer) As Boolean
            If kind = RowOrColumn.Row Then Return GetRowHeight(index) = 0
            Return GetColumnWidth(index) = 0
        End Function

        Friend Function GetHeaderText(kind As RowOrColumn, index As Integer) As String
            Dim t As String = Nothing
            If kind = RowOrColumn.Column AndAlso mHeaderText.TryGetValue(index, t) Then Return t
            Return If(kind = RowOrColumn.Column, CellPosition.ColumnName(index), (index + 1).ToString())
        End Function

        Friend Sub SetHeaderText(kind As RowOrColumn, index As Integer, text As String)
            ' Text set on a row header is dropped here, and GetHeaderText always gives the row
            ' number. ReoGrid keeps custom row header text and shows it.
            If kind = RowOrColumn.Column Then mHeaderText(index) = text
            Invalidate()
        End Sub

        ' ---- settings, formats, styles, borders ----

        Public Sub SetSettings(settings As WorksheetSettings, value As Boolean)
            If value Then mSettings = mSettings Or settings Else mSettings = mSettings And Not settings
            If Owner IsNot Nothing AndAlso Owner.CurrentWorksheet Is Me Then Owner.UpdateScrollBars()
            Invalidate()
        End Sub

        Public Function HasSettings(settings As WorksheetSettings) As Boolean
            Return (mSettings And settings) = settings
        End Function

        Public Sub SetRangeDataFormat(address As String, flag As CellDataFormatFlag, Optional args As Object = Nothing)
            SetRangeDataFormat(New RangePosition(address), flag, args)
        End Sub

        Public Sub SetRangeDataFormat(range As RangePosition, flag As CellDataFormatFlag, Optional args As Object = Nothing)
            ForEachCell(range, Sub(c)
                                   c.DataFormat = flag
                                   c.DataFormatArgs = args
                               End Sub)
        End Sub

        Public Sub SetRangeStyles(address As String, style As WorksheetRangeStyle)
            SetRangeStyles(New RangePosition(address), style)
        End Sub

        Public Sub SetRangeStyles(range As RangePosition, style As WorksheetRangeStyle)
            ForEachCell(range, Sub(c) c.Style.Apply(style))
        End Sub

        Public Sub SetRangeBorders(address As String, pos As BorderPositions, style As RangeBorderStyle)
            SetRangeBorders(New RangePosition(address), pos, style)
        End Sub

        ''' <summary>Sets the lines at the given positions of the range: its edges, its inside lines, its diagonals.</summary>
        Public Sub SetRangeBorders(range As RangePosition, pos As BorderPositions, style As RangeBorderStyle)
            For r As Integer = range.Row To range.EndRow
                For c As Integer = range.Col To range.EndCol
                    Dim cell As Cell = CreateAndGetCell(r, c)
                    If (pos And BorderPositions.Top) <> 0 AndAlso r = range.Row Then cell.TopBorder = style
                    If (pos And BorderPositions.Bottom) <> 0 AndAlso r = range.EndRow Then cell.BottomBorder = style
                    If (pos And BorderPositions.Left) <> 0 AndAlso c = range.Col Then cell.LeftBorder = style
                    If (pos And BorderPositions.Right) <> 0 AndAlso c = range.EndCol Then cell.RightBorder = style
                    If (pos And BorderPositions.InsideHorizontal) <> 0 Then
                        If r > range.Row Then cell.TopBorder = style
                        If r < range.EndRow Then cell.BottomBorder = style
                    End If
                    If (pos And BorderPositions.InsideVertical) <> 0 Then
                        If c > range.Col Then cell.LeftBorder = style
                        If c < range.EndCol Then cell.RightBorder = style
                    End If
                    If (pos And BorderPositions.Slash) <> 0 Then cell.SlashBorder = style
                    If (pos And BorderPositions.Backslash) <> 0 Then cell.BackslashBorder = style
                Next
            Next
            Invalidate()
        End Sub

        Public Sub RemoveRangeBorders(range As RangePosition, pos As BorderPositions)
            SetRangeBorders(range, pos, RangeBorderStyle.Empty)
        End Sub

        Private Sub ForEachCell(range As RangePosition, action As Action(Of Cell))
            For r As Integer = range.Row To range.EndRow
                For c As Integer = range.Col To range.EndCol
                    action(CreateAndGetCell(r, c))
                Next
            Next
            Invalidate()
        End Sub

        ' ---- merge and freeze ----

        Public ReadOnly Property MergedRanges As IList(Of RangePosition)
            Get
                Return mMerges.AsReadOnly()
            End Get
        End Property

        ''' <summary>Joins the range into one cell; merges it overlaps are taken into it.</summary>
        Public Sub MergeRange(range As RangePosition)
            If range.Rows * range.Cols <= 1 Then Return
            mMerges.RemoveAll(Function(m) m.IntersectWith(range))
            mMerges.Add(range)
            Invalidate()
        End Sub

        Public Sub MergeRange(address As String)
            MergeRange(New RangePosition(address))
        End Sub

        Public Sub UnmergeRange(range As RangePosition)
            mMerges.RemoveAll(Function(m) m.IntersectWith(range))
            Invalidate()
        End Sub

        Public Sub UnmergeRange(address As String)
            UnmergeRange(New RangePosition(address))
        End Sub

        ''' <summary>The merge that holds the cell, or a one-cell range when it is in none.</summary>
        Public Function GetMergedRange(row As Integer, col As Integer) As RangePosition
            For Each m In mMerges
                If m.Contains(row, col) Then Return m
            Next
            Return New RangePosition(row, col, 1, 1)
        End Function

        ''' <summary>Rows above and columns left of the cell stay in view while scrolling.</summary>
        Public Sub FreezeToCell(row As Integer, col As Integer)
            mFreeze = New CellPosition(Math.Max(0, row), Math.Max(0, col))
            If Owner IsNot Nothing AndAlso Owner.CurrentWorksheet Is Me Then Owner.UpdateScrollBars()
            Invalidate()
        End Sub

        Public Sub FreezeToCell(pos As CellPosition)
            FreezeToCell(pos.Row, pos.Col)
        End Sub

        Public Sub Unfreeze()
            FreezeToCell(0, 0)
        End Sub

        Public ReadOnly Property FreezePos As CellPosition
            Get
                Return mFreeze
            End Get
        End Property

        Public ReadOnly Property IsFrozen As Boolean
            Get
                Return mFreeze.Row > 0 OrElse mFreeze.Col > 0
            End Get
        End Property

        ' ---- outlines ----

        Public ReadOnly Property Outlines As IList(Of Outline)
            Get
                Return mOutlines.AsReadOnly()
            End Get
        End Property

        ''' <summary>
        ''' Groups count rows or columns from start. The last row or column cannot be grouped, an
        ''' outline may not be added twice or cross another, and there are at most 10 levels.
        ''' </summary>
        Public Function AddOutline(kind As RowOrColumn, start As Integer, count As Integer) As Outline
            Dim total As Integer = If(kind = RowOrColumn.Row, RowCount, ColumnCount)
            If start < 0 OrElse count <= 0 OrElse start + count >= total Then Throw New OutlineOutOfRangeException("Outline out of range.")
            Dim same = mOutlines.Where(Function(o) o.Kind = kind).ToList()
            If same.Any(Function(o) o.Start = start AndAlso o.Count = count) Then Throw New OutlineAlreadyDefinedException("Outline already defined.")
            Dim level As Integer = 1
            For Each o In same
                Dim oEnd As Integer = o.Start + o.Count
                Dim nEnd As Integer = start + count
                Dim inside As Boolean = start >= o.Start AndAlso nEnd <= oEnd
                Dim around As Boolean = o.Start >= start AndAlso oEnd <= nEnd
                Dim apart As Boolean = nEnd <= o.Start OrElse start >= oEnd
                If Not (inside OrElse around OrElse apart) Then Throw New OutlineIntersectedException("Outline intersects another.")
                If inside Then level = Math.Max(level, o.Level + 1)
            Next
            If level > 10 Then Throw New OutlineTooMuchException("Too many outline levels.")
            Dim n As New Outline With {.Kind = kind, .Start = start, .Count = count, .Level = level}
            mOutlines.Add(n)
            Invalidate()
            Return n
        End Function

        ''' <summary>Removes the outline at start/count; a count of 0 removes every outline of that kind.</summary>
        Public Sub RemoveOutline(kind As RowOrColumn, start As Integer, count As Integer)
            If count = 0 Then
                For Each o In mOutlines.Where(Function(x) x.Kind = kind).ToList()
                    If o.Collapsed Then ExpandOutline(o)
                    mOutlines.Remove(o)
                Next
            Else
                Dim found = mOutlines.FirstOrDefault(Function(o) o.Kind = kind AndAlso o.Start = start AndAlso o.Count = count)
                If found Is Nothing Then Throw New OutlineNotFoundException("Outline not found.")
                If found.Collapsed Then ExpandOutline(found)
                mOutlines.Remove(found)
            End If
            Invalidate()
        End Sub

        Public Sub CollapseOutline(o As Outline)
            o.Collapsed = True
            If o.Kind = RowOrColumn.Row Then HideRows(o.Start, o.Count) Else HideColumns(o.Start, o.Count)
        End Sub

        Public Sub ExpandOutline(o As Outline)
            o.Collapsed = False
            If o.Kind = RowOrColumn.Row Then ShowRows(o.Start, o.Count) Else ShowColumns(o.Start, o.Count)
        End Sub

        ' ---- selection and clipboard ----

        Public Sub SelectAll()
            SelectionRange = New RangePosition(0, 0, RowCount, ColumnCount)
        End Sub

        Public Sub SelectRange(range As RangePosition)
            SelectionRange = range
        End Sub

        Public Sub SelectRange(address As String)
            SelectionRange = New RangePosition(address)
        End Sub

        Public Sub Copy()
            Dim s As RangePosition = mSelection
            Dim data(s.Rows - 1, s.Cols - 1) As Object
            Dim text As New System.Text.StringBuilder
            For r As Integer = 0 To s.Rows - 1
                For c As Integer = 0 To s.Cols - 1
                    data(r, c) = GetCellData(s.Row + r, s.Col + c)
                    If c > 0 Then text.Append(vbTab)
                    text.Append(GetCellText(s.Row + r, s.Col + c))
                Next
                text.AppendLine()
            Next
            sCopied = data
            Try
                Clipboard.SetText(text.ToString())
            Catch ex As Exception
                ' No system clipboard (no display): the sheet's own copy is kept above.
            End Try
        End Sub

        Public Sub Cut()
            Copy()
            Dim s As RangePosition = mSelection
            For r As Integer = s.Row To s.EndRow
                For c As Integer = s.Col To s.EndCol
                    Dim cell As Cell = GetCell(r, c)
                    If cell IsNot Nothing AndAlso Not cell.IsReadOnly Then SetDataByUser(cell, Nothing)
                Next
            Next
        End Sub

        Public Sub Paste()
            Dim data As Object(,) = sCopied
            Try
                If Clipboard.ContainsText() Then
                    Dim text As String = Clipboard.GetText()
                    Dim lines = text.Replace(vbCr, "").TrimEnd(ChrW(10)).Split(ChrW(10))
                    Dim own As Boolean = data IsNot Nothing AndAlso lines.Length = data.GetLength(0)
                    If Not own Then
                        Dim cols As Integer = lines.Max(Function(l) l.Split(ChrW(9)).Length)
                        ReDim data(lines.Length - 1, cols - 1)
                        For r As Integer = 0 To lines.Length - 1
                            Dim parts = lines(r).Split(ChrW(9))
                            For c As Integer = 0 To parts.Length - 1
                                data(r, c) = ParseInput(parts(c))
                            Next
                        Next
                    End If
                End If
            Catch ex As Exception
                ' No system clipboard: paste the sheet's own copy.
            End Try
            If data Is Nothing Then Return
            For r As Integer = 0 To data.GetLength(0) - 1
                For c As Integer = 0 To data.GetLength(1) - 1
                    Dim cell As Cell = CreateAndGetCell(mSelection.Row + r, mSelection.Col + c)
                    If Not cell.IsReadOnly Then SetDataByUser(cell, data(r, c))
                Next
            Next
        End Sub

        ''' <summary>Text typed by the user: a number becomes a Double, empty text Nothing.</summary>
        Public Shared Function ParseInput(text As String) As Object
            If String.IsNullOrEmpty(text) Then Return Nothing
            Dim d As Double
            If Double.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
            Return text
        End Function

        Friend Sub SetDataByUser(cell As Cell, value As Object)
            Dim old As Object = cell.Data
            cell.Data = value
            If Owner IsNot Nothing Then Owner.RecordChange(Me, cell.Row, cell.Column, old, value)
        End Sub

        ''' <summary>
        ''' Ends an edit of the cell: handlers of AfterCellEdit see the new data and may change or
        ''' cancel it. Returns False when the edit was cancelled.
        ''' </summary>
        Public Function EndEdit(cell As Cell, newData As Object) As Boolean
            Dim e As New CellAfterEditEventArgs(cell, newData)
            RaiseEvent AfterCellEdit(Me, e)
            If e.EndReason = EndEditReason.Cancel Then
                Invalidate()
                Return False
            End If
            SetDataByUser(cell, e.NewData)
            Return True
        End Function

        ''' <summary>The next selection made by the user takes the style of the selected cell.</summary>
        Public Sub StartPickRangeAndCopyStyle()
            Dim src As Cell = CreateAndGetCell(mSelection.Row, mSelection.Col)
            PendingStyle = src.Style.Clone()
        End Sub

        Friend Property PendingStyle As CellStyle

        Friend Sub ApplyPendingStyle()
            If PendingStyle Is Nothing Then Return
            Dim st As CellStyle = PendingStyle
            PendingStyle = Nothing
            ForEachCell(mSelection, Sub(c) c.Style = st.Clone())
        End Sub

        Public Function CreateColumnFilter(startCol As Integer, endCol As Integer, titleRows As Integer, ui As Data.AutoColumnFilterUI) As Data.AutoColumnFilter
            AutoColumnFilter = New Data.AutoColumnFilter(Me, startCol, endCol, titleRows, ui)
            Invalidate()
            Return AutoColumnFilter
        End Function

        ' ---- whole sheet ----

        ''' <summary>Empties the sheet back to a blank 100 x 26 grid.</summary>
        Public Sub Reset()
            mCells.Clear()
            mRowHeights.Clear() : mRowHidden.Clear()
            mColWidths.Clear() : mColHidden.Clear()
            mHeaderText.Clear()
            mMerges.Clear()
            mOutlines.Clear()
            mFreeze = New CellPosition(0, 0)
            AutoColumnFilter = Nothing
            SetRows(100)
            SetCols(26)
            mSelection = New RangePosition(0, 0, 1, 1)
            OnDataChanged()
        End Sub

        ''' <summary>Fills this sheet from the first sheet of an .xls or .xlsx file.</summary>
        Public Sub Load(path As String)
            Using fs As New System.IO.FileStream(path, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Load(fs)
            End Using
        End Sub

        Public Sub Load(stream As System.IO.Stream, Optional format As IO.FileFormat = IO.FileFormat.Excel2007)
            ' The format argument is not read. NPOI's WorkbookFactory works out .xls or .xlsx from
            ' the stream's content. ReoGrid reads the stream in the format passed.
            Dim wb = NPOI.SS.UserModel.WorkbookFactory.Create(stream)
            Reset()
            IO.ExcelFile.ReadSheet(wb, wb.GetSheetAt(0), Me)
            OnDataChanged()
        End Sub

        ''' <summary>Writes this sheet to a file; ".xls" gives the old binary format, other names .xlsx.</summary>
        Public Sub Save(path As String, Optional format As IO.FileFormat = IO.FileFormat.Excel2007)
            ' The format argument is ignored, and ExcelFile.Save picks the format from the file
            ' name. ReoGrid writes in the format passed, so a CSV or ReoGrid format request gives
            ' an Excel file here instead.
            IO.ExcelFile.Save({Me}, path)
        End Sub

        Public Sub Save(stream As System.IO.Stream, format As IO.FileFormat)
            ' The format argument is ignored; ExcelFile.Save is called with False whatever format
            ' is asked for. ReoGrid writes the stream in the format passed.
            IO.ExcelFile.Save({Me}, stream, False)
        End Sub

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

End Namespace
