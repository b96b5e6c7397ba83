' Stand-in for ReoGrid's unvell.ReoGrid namespace (the grid control and its workbook), written from this
' project's calls. The control paints the current worksheet (headers, grid lines, cell text, borders,
' merges, selection, sheet tabs), lets the user select with mouse and keys and edit cells in place.
Imports unvell.ReoGrid.CellTypes

Namespace unvell.ReoGrid

    Public Class WorksheetCollection
        Implements IEnumerable(Of Worksheet)

        Private ReadOnly mOwner As ReoGridControl
        Private ReadOnly mList As New List(Of Worksheet)

        Friend Sub New(owner As ReoGridControl)
            mOwner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                Return mList(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Return mList.FirstOrDefault(Function(w) String.Equals(w.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Sub Add(sheet As Worksheet)
            sheet.Owner = mOwner
            mList.Add(sheet)
            mOwner.FormulasChanged()
            mOwner.Invalidate()
        End Sub

        Public Function Create(Optional name As String = Nothing) As Worksheet
            If name Is Nothing Then
                Dim n As Integer = mList.Count + 1
                While Item("Sheet" & n) IsNot Nothing
                    n += 1
                End While
                name = "Sheet" & n
            End If
            Dim ws As New Worksheet(name)
            Add(ws)
            Return ws
        End Function

        Public Sub Remove(sheet As Worksheet)
            If mList.Count <= 1 Then Return
            mList.Remove(sheet)
            sheet.Owner = Nothing
            If mOwner.CurrentWorksheet Is sheet Then mOwner.CurrentWorksheet = mList(0)
            mOwner.FormulasChanged()
        End Sub

        Public Function IndexOf(sheet As Worksheet) As Integer
            Return mList.IndexOf(sheet)
        End Function

        Friend Sub ReplaceAll(sheets As IEnumerable(Of Worksheet))
            For Each s In mList
                s.Owner = Nothing
            Next
            mList.Clear()
            For Each s In sheets
                s.Owner = mOwner
                mList.Add(s)
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Worksheet) Implements IEnumerable(Of Worksheet).GetEnumerator
            Return mList.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    ''' <summary>Where the visible rows and columns of a sheet stand, in sheet units (before zoom).</summary>
    Friend Class GridLayout
        Public HeaderW As Integer
        Public HeaderH As Integer
        Public ColX As Integer()
        Public RowY As Integer()
        Public ReadOnly VisCols As New List(Of Integer)
        Public ReadOnly VisRows As New List(Of Integer)
        Public Right As Integer
        Public Bottom As Integer

        Public Function IsShown(r As Integer, c As Integer) As Boolean
            Return r < RowY.Length AndAlso c < ColX.Length AndAlso RowY(r) <> Integer.MinValue AndAlso ColX(c) <> Integer.MinValue
        End Function
    End Class

    Public Class ReoGridControl
        Inherits UserControl

        Private Const ColumnHeaderHeight As Integer = 20
        Private Const RowHeaderWidth As Integer = 40
        Private Const TabBarHeight As Integer = 22

        Private ReadOnly mSheets As WorksheetCollection
        Private mCurrent As Worksheet
        Private ReadOnly mHScroll As New HScrollBar
        Private ReadOnly mVScroll As New VScrollBar
        Private ReadOnly mEditor As New TextBox
        Private ReadOnly mDropdown As New ComboBox
        Private mEditCell As Cell
        Private mAnchor As CellPosition
        Private mDragging As Boolean
        Private mCellMenu As ContextMenuStrip
        Private ReadOnly mUndo As New Stack(Of Object())
        Private ReadOnly mRedo As New Stack(Of Object())
        Private mEvalBook As NPOI.SS.UserModel.IWorkbook
        Private mEvaluator As NPOI.SS.UserModel.IFormulaEvaluator
        Private ReadOnly mEvalCache As New Dictionary(Of Cell, Object)
        Private mUndoing As Boolean

        Public Event CurrentWorksheetChanged As EventHandler

        Public Sub New()
            mSheets = New WorksheetCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = Color.White
            mHScroll.Height = SystemInformation.HorizontalScrollBarHeight
            mVScroll.Width = SystemInformation.VerticalScrollBarWidth
            AddHandler mHScroll.ValueChanged, Sub() Invalidate()
            AddHandler mVScroll.ValueChanged, Sub() Invalidate()
            mEditor.Visible = False
            mEditor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler mEditor.KeyDown, AddressOf Editor_KeyDown
            AddHandler mEditor.Leave, Sub() If mEditor.Visible Then CommitEdit(False)
            mDropdown.Visible = False
            mDropdown.DropDownStyle = ComboBoxStyle.DropDownList
            AddHandler mDropdown.SelectionChangeCommitted, Sub() CommitEdit(False)
            AddHandler mDropdown.Leave, Sub() If Not mDropdown.DroppedDown Then CancelEdit()
            Controls.Add(mHScroll)
            Controls.Add(mVScroll)
            Controls.Add(mEditor)
            Controls.Add(mDropdown)
            mSheets.Create("Sheet1")
            CurrentWorksheet = mSheets(0)
        End Sub

        ' ---- designer properties ----

        Public Property ColumnHeaderContextMenuStrip As ContextMenuStrip
        Public Property RowHeaderContextMenuStrip As ContextMenuStrip
        Public Property LeadHeaderContextMenuStrip As ContextMenuStrip
        Public Property SheetTabContextMenuStrip As ContextMenuStrip
        Public Property Script As String
        Public Property SheetTabNewButtonVisible As Boolean = True
        Public Property ShowScrollEndSpacing As Boolean = True

        ''' <summary>Menu for the cells; the header menus have their own properties.</summary>
        Public Shadows Property ContextMenuStrip As ContextMenuStrip
            Get
                Return mCellMenu
            End Get
            Set(value As ContextMenuStrip)
                mCellMenu = value
            End Set
        End Property

        Public Property SheetTabVisible As Boolean
            Get
                Return mTabVisible
            End Get
            Set(value As Boolean)
                mTabVisible = value
                LayoutScrollBars()
                Invalidate()
            End Set
        End Property
        Private mTabVisible As Boolean = True

        ''' <summary>Smallest width of one sheet tab.</summary>
        Public Property SheetTabWidth As Integer = 60

        Public ReadOnly Property Worksheets As WorksheetCollection
            Get
                Return mSheets
            End Get
        End Property

        Public Property CurrentWorksheet As Worksheet
            Get
                Return mCurrent
            End Get
            Set(value As Worksheet)
                If value Is Nothing OrElse value Is mCurrent Then Return
                If mSheets.IndexOf(value) < 0 Then mSheets.Add(value)
                CancelEdit()
                mCurrent = value
                UpdateScrollBars()
                Invalidate()
                RaiseEvent CurrentWorksheetChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' ---- workbook files ----

        ''' <summary>Replaces all worksheets by the sheets of an .xls/.xlsx workbook.</summary>
        Public Overloads Sub Load(stream As System.IO.Stream, format As IO.FileFormat)
            ' This stub never reads the format argument, while ReoGrid reads the stream in the
            ' format that is passed.
            Dim active As Integer
            Dim sheets = IO.ExcelFile.ReadWorkbook(stream, active)
            CancelEdit()
            mSheets.ReplaceAll(sheets)
            mUndo.Clear()
            mRedo.Clear()
            FormulasChanged()
            mCurrent = Nothing
            CurrentWorksheet = mSheets(active)
        End Sub

        Public Overloads Sub Load(path As String, Optional format As IO.FileFormat = IO.FileFormat.Excel2007)
            Using fs As New System.IO.FileStream(path, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Load(fs, format)
            End Using
        End Sub

        ''' <summary>Writes all worksheets to a file; ".xls" gives the binary format, other names .xlsx.</summary>
        Public Sub Save(path As String, Optional format As IO.FileFormat = IO.FileFormat.Excel2007)
            ' The format argument is not passed on, so it has no effect in this stub, while
            ' ReoGrid saves in the format that is passed.
            IO.ExcelFile.Save(mSheets, path)
        End Sub

        Public Sub Save(stream As System.IO.Stream, format As IO.FileFormat)
            ' The format argument is ignored here as well, while ReoGrid writes the stream in the
            ' format that is passed.
            IO.ExcelFile.Save(mSheets, stream, False)
        End Sub

        Public Function CreatePrintSession() As Print.PrintSession
            Return New Print.PrintSession(mCurrent)
        End Function

        ' ---- formulas ----

        Friend Sub FormulasChanged()
            mEvalBook = Nothing
            mEvaluator = Nothing
            mEvalCache.Clear()
        End Sub

        Friend Function EvaluateFormula(sheet As Worksheet, cell As Cell) As Object
            Dim v As Object = Nothing
            If mEvalCache.TryGetValue(cell, v) Then Return v
            If mEvaluator Is Nothing Then mEvaluator = IO.ExcelFile.CreateEvaluator(mSheets, mEvalBook)
            v = IO.ExcelFile.Evaluate(mEvalBook, mEvaluator, sheet, cell)
            mEvalCache(cell) = v
            Return v
        End Function

        ' ---- undo ----

        Friend Sub RecordChange(sheet As Worksheet, row As Integer, col As Integer, oldData As Object, newData As Object)
            If mUndoing Then Return
            mUndo.Push(New Object() {sheet, row, col, oldData, newData})
            mRedo.Clear()
        End Sub

        Public Function CanUndo() As Boolean
            Return mUndo.Count > 0
        End Function

        Public Function CanRedo() As Boolean
            Return mRedo.Count > 0
        End Function

        Public Sub Undo()
            If mUndo.Count = 0 Then Return
            Dim a As Object() = mUndo.Pop()
            Replay(a, a(3))
            mRedo.Push(a)
        End Sub

        Public Sub Redo()
            If mRedo.Count = 0 Then Return
            Dim a As Object() = mRedo.Pop()
            Replay(a, a(4))
            mUndo.Push(a)
        End Sub

        Private Sub Replay(a As Object(), value As Object)
            mUndoing = True
            Try
                Dim ws As Worksheet = DirectCast(a(0), Worksheet)
                ws.CreateAndGetCell(CInt(a(1)), CInt(a(2))).Data = value
            Finally
                mUndoing = False
            End Try
        End Sub

        ' ---- layout ----

        Private ReadOnly Property TabBarShown As Boolean
            Get
                Return mTabVisible
            End Get
        End Property

        Private Sub LayoutScrollBars()
            If mCurrent Is Nothing Then Return
            Dim showH As Boolean = mCurrent.HasSettings(WorksheetSettings.View_ShowHorizontalScrollBar)
            Dim showV As Boolean = mCurrent.HasSettings(WorksheetSettings.View_ShowVerticalScrollBar)
            Dim bottom As Integer = ClientSize.Height - If(TabBarShown, TabBarHeight, 0)
            mHScroll.Visible = showH
            mVScroll.Visible = showV
            Dim vw As Integer = If(showV, mVScroll.Width, 0)
            Dim hh As Integer = If(showH, mHScroll.Height, 0)
            mHScroll.SetBounds(0, Math.Max(0, bottom - hh), Math.Max(0, ClientSize.Width - vw), hh)
            mVScroll.SetBounds(Math.Max(0, ClientSize.Width - vw), 0, vw, Math.Max(0, bottom - hh))
        End Sub

        Friend Sub UpdateScrollBars()
            If mCurrent Is Nothing Then Return
            LayoutScrollBars()
            Dim fr As Integer = mCurrent.FreezePos.Row
            Dim fc As Integer = mCurrent.FreezePos.Col
            mVScroll.Minimum = fr
            mVScroll.Maximum = Math.Max(fr, mCurrent.RowCount - 1)
            mVScroll.LargeChange = 10
            mVScroll.Value = Math.Max(mVScroll.Minimum, Math.Min(mVScroll.Value, mVScroll.Maximum))
            mHScroll.Minimum = fc
            mHScroll.Maximum = Math.Max(fc, mCurrent.ColumnCount - 1)
            mHScroll.LargeChange = 5
            mHScroll.Value = Math.Max(mHScroll.Minimum, Math.Min(mHScroll.Value, mHScroll.Maximum))
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutScrollBars()
        End Sub

        ''' <summary>Area the cells are drawn in, in pixels.</summary>
        Private ReadOnly Property GridArea As Rectangle
            Get
                Dim w As Integer = ClientSize.Width - If(mVScroll.Visible, mVScroll.Width, 0)
                Dim h As Integer = ClientSize.Height - If(mHScroll.Visible, mHScroll.Height, 0) - If(TabBarShown, TabBarHeight, 0)
                Return New Rectangle(0, 0, Math.Max(0, w), Math.Max(0, h))
            End Get
        End Property

        Friend Shared Function MakeLayout(ws As Worksheet, width As Single, height As Single, firstRow As Integer, firstCol As Integer,
                                          headers As Boolean) As GridLayout
            Dim l As New GridLayout
            l.HeaderW = If(headers AndAlso ws.HasSettings(WorksheetSettings.View_ShowRowHeader), RowHeaderWidth, 0)
            l.HeaderH = If(headers AndAlso ws.HasSettings(WorksheetSettings.View_ShowColumnHeader), ColumnHeaderHeight, 0)
            ReDim l.ColX(ws.ColumnCount - 1)
            ReDim l.RowY(ws.RowCount - 1)
            For i As Integer = 0 To l.ColX.Length - 1
                l.ColX(i) = Integer.MinValue
            Next
            For i As Integer = 0 To l.RowY.Length - 1
                l.RowY(i) = Integer.MinValue
            Next
            Dim x As Integer = l.HeaderW
            Dim fc As Integer = Math.Min(ws.FreezePos.Col, ws.ColumnCount)
            For Each c In Enumerable.Range(0, fc).Concat(Enumerable.Range(Math.Max(firstCol, fc), Math.Max(0, ws.ColumnCount - Math.Max(firstCol, fc))))
                If x > width Then Exit For
                Dim w As Integer = ws.GetColumnWidth(c)
                If w <= 0 Then Continue For
                l.ColX(c) = x
                l.VisCols.Add(c)
                x += w
            Next
            Dim y As Integer = l.HeaderH
            Dim fr As Integer = Math.Min(ws.FreezePos.Row, ws.RowCount)
            For Each r In Enumerable.Range(0, fr).Concat(Enumerable.Range(Math.Max(firstRow, fr), Math.Max(0, ws.RowCount - Math.Max(firstRow, fr))))
                If y > height Then Exit For
                Dim h As Integer = ws.GetRowHeight(r)
                If h <= 0 Then Continue For
                l.RowY(r) = y
                l.VisRows.Add(r)
                y += h
            Next
            l.Right = x
            l.Bottom = y
            Return l
        End Function

        Private Function CurrentLayout() As GridLayout
            Dim z As Single = mCurrent.ScaleFactor
            Dim a As Rectangle = GridArea
            Return MakeLayout(mCurrent, a.Width / z, a.Height / z, mVScroll.Value, mHScroll.Value, True)
        End Function

        ''' <summary>Rectangle of a cell, or of its whole merge, in sheet units.</summary>
        Friend Shared Function CellRect(ws As Worksheet, l As GridLayout, r As Integer, c As Integer) As Rectangle
            Dim m As RangePosition = ws.GetMergedRange(r, c)
            Dim w As Integer = 0
            For i As Integer = m.Col To m.EndCol
                w += ws.GetColumnWidth(i)
            Next
            Dim h As Integer = 0
            For i As Integer = m.Row To m.EndRow
                h += ws.GetRowHeight(i)
            Next
            Return New Rectangle(l.ColX(c), l.RowY(r), w, h)
        End Function

        ' ---- painting ----

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If mCurrent Is Nothing Then Return
            Dim g As Graphics = e.Graphics
            Dim area As Rectangle = GridArea
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, ClientRectangle)
            End Using
            g.SetClip(area)
            g.ScaleTransform(mCurrent.ScaleFactor, mCurrent.ScaleFactor)
            Dim l As GridLayout = CurrentLayout()
            DrawSheet(g, mCurrent, l, True)
            If mCurrent.SelectionMode <> WorksheetSelectionMode.None Then DrawSelection(g, l)
            DrawHeaders(g, l)
            g.ResetTransform()
            g.ResetClip()
            If TabBarShown Then DrawTabs(g)
        End Sub

        Private Shared Function BorderPen(b As RangeBorderStyle) As Pen
            Dim p As New Pen(If(b.Color.IsEmpty, Color.Black, b.Color), If(b.Style = BorderLineStyle.BoldSolid, 2.0F, 1.0F))
            If b.Style = BorderLineStyle.Dotted Then p.DashStyle = Drawing2D.DashStyle.Dot
            If b.Style = BorderLineStyle.Dashed Then p.DashStyle = Drawing2D.DashStyle.Dash
            Return p
        End Function

        ''' <summary>Draws grid lines, cell backgrounds, text, borders, list arrows and filter buttons.</summary>
        Friend Shared Sub DrawSheet(g As Graphics, ws As Worksheet, l As GridLayout, gridLines As Boolean)
            If gridLines AndAlso ws.HasSettings(WorksheetSettings.View_ShowGridLine) Then
                Using p As New Pen(Color.FromArgb(218, 220, 221))
                    For Each c In l.VisCols
                        Dim x As Integer = l.ColX(c) + ws.GetColumnWidth(c)
                        g.DrawLine(p, x, l.HeaderH, x, l.Bottom)
                    Next
                    For Each r In l.VisRows
                        Dim y As Integer = l.RowY(r) + ws.GetRowHeight(r)
                        g.DrawLine(p, l.HeaderW, y, l.Right, y)
                    Next
                End Using
            End If
            ' Backgrounds: coloured cells, and merges painted over the grid lines inside them.
            For Each r In l.VisRows
                For Each c In l.VisCols
                    Dim cell As Cell = ws.GetCell(r, c)
                    Dim m As RangePosition = ws.GetMergedRange(r, c)
                    Dim merged As Boolean = m.Rows > 1 OrElse m.Cols > 1
                    If merged AndAlso (m.Row <> r OrElse m.Col <> c) Then Continue For
                    Dim back As Color = If(cell Is Nothing, Color.Empty, cell.Style.BackColor)
                    If back.IsEmpty AndAlso Not merged Then Continue For
                    Dim rc As Rectangle = CellRect(ws, l, r, c)
                    If merged Then rc = New Rectangle(rc.X + 1, rc.Y + 1, rc.Width - 1, rc.Height - 1)
                    Using b As New SolidBrush(If(back.IsEmpty, Color.White, back))
                        g.FillRectangle(b, rc)
                    End Using
                Next
            Next
            ' Text.
            For Each r In l.VisRows
                For Each c In l.VisCols
                    Dim cell As Cell = ws.GetCell(r, c)
                    If cell Is Nothing Then Continue For
                    Dim m As RangePosition = ws.GetMergedRange(r, c)
                    If m.Row <> r OrElse m.Col <> c Then Continue For
                    Dim text As String = cell.DisplayText
                    Dim rc As Rectangle = CellRect(ws, l, r, c)
                    If cell.Body IsNot Nothing Then rc.Width -= 14
                    If text.Length > 0 Then DrawCellText(g, ws, l, cell, text, rc)
                    If TypeOf cell.Body Is DropdownListCell Then DrawArrow(g, New Rectangle(rc.Right, rc.Y, 14, rc.Height))
                Next
            Next
            ' Borders.
            For Each r In l.VisRows
                For Each c In l.VisCols
                    Dim cell As Cell = ws.GetCell(r, c)
                    If cell Is Nothing Then Continue For
                    Dim rc As New Rectangle(l.ColX(c), l.RowY(r), ws.GetColumnWidth(c), ws.GetRowHeight(r))
                    DrawBorder(g, cell.TopBorder, rc.Left, rc.Top, rc.Right, rc.Top)
                    DrawBorder(g, cell.BottomBorder, rc.Left, rc.Bottom, rc.Right, rc.Bottom)
                    DrawBorder(g, cell.LeftBorder, rc.Left, rc.Top, rc.Left, rc.Bottom)
                    DrawBorder(g, cell.RightBorder, rc.Right, rc.Top, rc.Right, rc.Bottom)
                    DrawBorder(g, cell.SlashBorder, rc.Left, rc.Bottom, rc.Right, rc.Top)
                    DrawBorder(g, cell.BackslashBorder, rc.Left, rc.Top, rc.Right, rc.Bottom)
                Next
            Next
            ' Filter buttons in the last title row (with no title rows they are drawn in the column header).
            Dim f = ws.AutoColumnFilter
            If f IsNot Nothing AndAlso f.TitleRows > 0 AndAlso f.TitleRows <= l.RowY.Length AndAlso l.RowY(f.TitleRows - 1) <> Integer.MinValue Then DrawFilterButtons(g, ws, l, f.TitleRows - 1)
        End Sub

        Private Shared Sub DrawFilterButtons(g As Graphics, ws As Worksheet, l As GridLayout, r As Integer)
            For c As Integer = ws.AutoColumnFilter.StartColumn To Math.Min(ws.AutoColumnFilter.EndColumn, l.ColX.Length - 1)
                If l.ColX(c) = Integer.MinValue Then Continue For
                Dim rc As Rectangle = FilterButtonRect(ws, l, r, c)
                g.FillRectangle(Brushes.WhiteSmoke, rc)
                g.DrawRectangle(Pens.Gray, rc)
                DrawArrow(g, rc)
            Next
        End Sub

        ''' <summary>The filter button of column c in row r, or in the column header for r = -1.</summary>
        Friend Shared Function FilterButtonRect(ws As Worksheet, l As GridLayout, r As Integer, c As Integer) As Rectangle
            Dim y As Integer = If(r < 0, 0, l.RowY(r)), rowH As Integer = If(r < 0, l.HeaderH, ws.GetRowHeight(r))
            Dim h As Integer = Math.Min(16, rowH - 2)
            Return New Rectangle(l.ColX(c) + ws.GetColumnWidth(c) - h - 1, y + (rowH - h) \ 2, h, h)
        End Function

        Private Shared Sub DrawBorder(g As Graphics, b As RangeBorderStyle, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
            If b.Style = BorderLineStyle.None Then Return
            Using p As Pen = BorderPen(b)
                g.DrawLine(p, x1, y1, x2, y2)
            End Using
        End Sub

        Private Shared Sub DrawArrow(g As Graphics, rc As Rectangle)
            Dim cx As Integer = rc.X + rc.Width \ 2
            Dim cy As Integer = rc.Y + rc.Height \ 2
            g.FillPolygon(Brushes.DimGray, New Point() {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 3)})
        End Sub

        Private Shared Sub DrawCellText(g As Graphics, ws As Worksheet, l As GridLayout, cell As Cell, text As String, rc As Rectangle)
            Dim st As CellStyle = cell.Style
            Dim v As Object = cell.Data
            Dim isNumber As Boolean = v IsNot Nothing AndAlso Not TypeOf v Is String AndAlso Not TypeOf v Is Boolean
            Dim sf As New StringFormat
            Select Case st.HAlign
                Case ReoGridHorAlign.Center : sf.Alignment = StringAlignment.Center
                Case ReoGridHorAlign.Right : sf.Alignment = StringAlignment.Far
                Case ReoGridHorAlign.General : sf.Alignment = If(isNumber, StringAlignment.Far, StringAlignment.Near)
                Case Else : sf.Alignment = StringAlignment.Near
            End Select
            Select Case st.VAlign
                Case ReoGridVerAlign.Top : sf.LineAlignment = StringAlignment.Near
                Case ReoGridVerAlign.Bottom : sf.LineAlignment = StringAlignment.Far
                Case Else : sf.LineAlignment = StringAlignment.Center
            End Select
            If Not st.WrapText Then sf.FormatFlags = StringFormatFlags.NoWrap
            ' Left-aligned text that does not wrap runs on over empty cells to its right.
            If Not st.WrapText AndAlso sf.Alignment = StringAlignment.Near AndAlso ws.GetMergedRange(cell.Row, cell.Column).Cols = 1 Then
                Dim c As Integer = cell.Column + 1
                While c < l.ColX.Length AndAlso l.ColX(c) <> Integer.MinValue
                    Dim nx As Cell = ws.GetCell(cell.Row, c)
                    If nx IsNot Nothing AndAlso nx.DisplayText.Length > 0 Then Exit While
                    If ws.GetMergedRange(cell.Row, c).Cols > 1 Then Exit While
                    rc.Width += ws.GetColumnWidth(c)
                    c += 1
                End While
            End If
            Dim inner As New RectangleF(rc.X + 2, rc.Y + 1, Math.Max(0, rc.Width - 4), Math.Max(0, rc.Height - 2))
            Using f As Font = st.CreateFont()
                Using b As New SolidBrush(If(st.TextColor.IsEmpty, Color.Black, st.TextColor))
                    g.DrawString(text, f, b, inner, sf)
                End Using
            End Using
        End Sub

        Private Sub DrawSelection(g As Graphics, l As GridLayout)
            Dim s As RangePosition = mCurrent.SelectionRange
            Dim x1 As Integer = Integer.MaxValue, y1 As Integer = Integer.MaxValue, x2 As Integer = Integer.MinValue, y2 As Integer = Integer.MinValue
            For Each c In l.VisCols
                If c >= s.Col AndAlso c <= s.EndCol Then
                    x1 = Math.Min(x1, l.ColX(c))
                    x2 = Math.Max(x2, l.ColX(c) + mCurrent.GetColumnWidth(c))
                End If
            Next
            For Each r In l.VisRows
                If r >= s.Row AndAlso r <= s.EndRow Then
                    y1 = Math.Min(y1, l.RowY(r))
                    y2 = Math.Max(y2, l.RowY(r) + mCurrent.GetRowHeight(r))
                End If
            Next
            If x1 > x2 OrElse y1 > y2 Then Return
            Dim rc As New Rectangle(x1, y1, x2 - x1, y2 - y1)
            Select Case mCurrent.SelectionStyle
                Case WorksheetSelectionStyle.Default
                    Using b As New SolidBrush(Color.FromArgb(40, 51, 153, 255))
                        g.FillRectangle(b, rc)
                    End Using
                    Using p As New Pen(Color.FromArgb(51, 120, 200), 2.0F)
                        g.DrawRectangle(p, rc)
                    End Using
                Case WorksheetSelectionStyle.FocusRect
                    Using p As New Pen(Color.Black, 1.0F)
                        p.DashStyle = Drawing2D.DashStyle.Dot
                        g.DrawRectangle(p, rc.X, rc.Y, rc.Width - 1, rc.Height - 1)
                    End Using
            End Select
        End Sub

        Private Sub DrawHeaders(g As Graphics, l As GridLayout)
            Dim s As RangePosition = mCurrent.SelectionRange
            Using f As New Font(Font.FontFamily, 8.0F)
                Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .FormatFlags = StringFormatFlags.NoWrap}
                    If l.HeaderH > 0 Then
                        g.FillRectangle(Brushes.Gainsboro, 0, 0, l.Right, l.HeaderH)
                        For Each c In l.VisCols
                            Dim rc As New Rectangle(l.ColX(c), 0, mCurrent.GetColumnWidth(c), l.HeaderH)
                            If c >= s.Col AndAlso c <= s.EndCol Then g.FillRectangle(Brushes.LightSteelBlue, rc)
                            g.DrawRectangle(Pens.DarkGray, rc)
                            g.DrawString(mCurrent.ColumnHeaders(c).Text, f, Brushes.Black, rc, sf)
                        Next
                        If mCurrent.AutoColumnFilter IsNot Nothing AndAlso mCurrent.AutoColumnFilter.TitleRows = 0 Then DrawFilterButtons(g, mCurrent, l, -1)
                    End If
                    If l.HeaderW > 0 Then
                        g.FillRectangle(Brushes.Gainsboro, 0, l.HeaderH, l.HeaderW, l.Bottom - l.HeaderH)
                        For Each r In l.VisRows
                            Dim rc As New Rectangle(0, l.RowY(r), l.HeaderW, mCurrent.GetRowHeight(r))
                            If r >= s.Row AndAlso r <= s.EndRow Then g.FillRectangle(Brushes.LightSteelBlue, rc)
                            g.DrawRectangle(Pens.DarkGray, rc)
                            g.DrawString((r + 1).ToString(), f, Brushes.Black, rc, sf)
                        Next
                    End If
                    If l.HeaderW > 0 AndAlso l.HeaderH > 0 Then
                        g.FillRectangle(Brushes.Silver, 0, 0, l.HeaderW, l.HeaderH)
                    End If
                End Using
            End Using
        End Sub

        Private Function TabRects() As List(Of Rectangle)
            Dim list As New List(Of Rectangle)
            Dim y As Integer = ClientSize.Height - TabBarHeight
            Dim x As Integer = 2
            Using f As New Font(Font.FontFamily, 8.5F)
                For Each ws In mSheets
                    Dim w As Integer = Math.Max(SheetTabWidth, TextRenderer.MeasureText(ws.Name, f).Width + 12)
                    list.Add(New Rectangle(x, y, w, TabBarHeight - 2))
                    x += w + 2
                Next
            End Using
            If SheetTabNewButtonVisible Then list.Add(New Rectangle(x, y, TabBarHeight, TabBarHeight - 2))
            Return list
        End Function

        Private Sub DrawTabs(g As Graphics)
            Dim y As Integer = ClientSize.Height - TabBarHeight
            g.FillRectangle(Brushes.WhiteSmoke, 0, y, ClientSize.Width, TabBarHeight)
            Dim rects = TabRects()
            Using f As New Font(Font.FontFamily, 8.5F)
                Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    For i As Integer = 0 To rects.Count - 1
                        Dim rc As Rectangle = rects(i)
                        If i < mSheets.Count Then
                            g.FillRectangle(If(mSheets(i) Is mCurrent, Brushes.White, Brushes.Gainsboro), rc)
                            g.DrawRectangle(Pens.Gray, rc)
                            g.DrawString(mSheets(i).Name, f, Brushes.Black, rc, sf)
                        Else
                            g.DrawRectangle(Pens.Gray, rc)
                            g.DrawString("+", f, Brushes.Black, rc, sf)
                        End If
                    Next
                End Using
            End Using
        End Sub

        ' ---- mouse ----

        Private Enum HitArea
            None
            Cell
            ColumnHeader
            RowHeader
            LeadHeader
            FilterButton
        End Enum

        Private Function HitTest(p As Point, ByRef row As Integer, ByRef col As Integer) As HitArea
            row = -1 : col = -1
            If Not GridArea.Contains(p) Then Return HitArea.None
            Dim z As Single = mCurrent.ScaleFactor
            Dim x As Single = p.X / z, y As Single = p.Y / z
            Dim l As GridLayout = CurrentLayout()
            For Each c In l.VisCols
                If x >= l.ColX(c) AndAlso x < l.ColX(c) + mCurrent.GetColumnWidth(c) Then col = c
            Next
            For Each r In l.VisRows
                If y >= l.RowY(r) AndAlso y < l.RowY(r) + mCurrent.GetRowHeight(r) Then row = r
            Next
            Dim f = mCurrent.AutoColumnFilter
            If f IsNot Nothing AndAlso row = f.TitleRows - 1 AndAlso col >= f.StartColumn AndAlso col <= f.EndColumn AndAlso
               FilterButtonRect(mCurrent, l, row, col).Contains(CInt(x), CInt(y)) Then Return HitArea.FilterButton
            If x < l.HeaderW AndAlso y < l.HeaderH Then Return HitArea.LeadHeader
            If y < l.HeaderH Then Return If(col >= 0, HitArea.ColumnHeader, HitArea.None)
            If x < l.HeaderW Then Return If(row >= 0, HitArea.RowHeader, HitArea.None)
            If row < 0 OrElse col < 0 Then Return HitArea.None
            Dim m As RangePosition = mCurrent.GetMergedRange(row, col)
            row = m.Row : col = m.Col
            Return HitArea.Cell
        End Function

        Private Sub SelectTo(r As Integer, c As Integer)
            Select Case mCurrent.SelectionMode
                Case WorksheetSelectionMode.None
                    Return
                Case WorksheetSelectionMode.Cell
                    mCurrent.SelectionRange = New RangePosition(r, c, 1, 1)
                Case WorksheetSelectionMode.SingleRow
                    mCurrent.SelectionRange = New RangePosition(r, 0, 1, mCurrent.ColumnCount)
                Case WorksheetSelectionMode.Row
                    mCurrent.SelectionRange = New RangePosition(Math.Min(r, mAnchor.Row), 0, Math.Abs(r - mAnchor.Row) + 1, mCurrent.ColumnCount)
                Case WorksheetSelectionMode.SingleColumn
                    mCurrent.SelectionRange = New RangePosition(0, c, mCurrent.RowCount, 1)
                Case WorksheetSelectionMode.Column
                    mCurrent.SelectionRange = New RangePosition(0, Math.Min(c, mAnchor.Col), mCurrent.RowCount, Math.Abs(c - mAnchor.Col) + 1)
                Case Else
                    Dim r1 As Integer = Math.Min(r, mAnchor.Row), c1 As Integer = Math.Min(c, mAnchor.Col)
                    Dim rg As New RangePosition(r1, c1, Math.Abs(r - mAnchor.Row) + 1, Math.Abs(c - mAnchor.Col) + 1)
                    ' A selection that touches a merge takes the whole merge.
                    For Each m In mCurrent.MergedRanges
                        If m.IntersectWith(rg) Then
                            Dim a As Integer = Math.Min(rg.Row, m.Row), b As Integer = Math.Min(rg.Col, m.Col)
                            rg = New RangePosition(a, b, Math.Max(rg.EndRow, m.EndRow) - a + 1, Math.Max(rg.EndCol, m.EndCol) - b + 1)
                        End If
                    Next
                    mCurrent.SelectionRange = rg
            End Select
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            If mEditor.Visible OrElse mDropdown.Visible Then CommitEdit(False)
            If TabBarShown AndAlso e.Y >= ClientSize.Height - TabBarHeight Then
                Dim rects = TabRects()
                For i As Integer = 0 To rects.Count - 1
                    If rects(i).Contains(e.Location) Then
                        If i < mSheets.Count Then
                            CurrentWorksheet = mSheets(i)
                            If e.Button = MouseButtons.Right AndAlso SheetTabContextMenuStrip IsNot Nothing Then SheetTabContextMenuStrip.Show(Me, e.Location)
                        Else
                            CurrentWorksheet = mSheets.Create()
                        End If
                    End If
                Next
                Return
            End If
            Dim r As Integer, c As Integer
            Dim area As HitArea = HitTest(e.Location, r, c)
            Dim s As RangePosition = mCurrent.SelectionRange
            Select Case area
                Case HitArea.Cell
                    If e.Button = MouseButtons.Left OrElse Not s.Contains(r, c) Then
                        If (ModifierKeys And Keys.Shift) = 0 Then mAnchor = New CellPosition(r, c)
                        SelectTo(r, c)
                        mDragging = e.Button = MouseButtons.Left
                    End If
                    Dim cell As Cell = mCurrent.GetCell(r, c)
                    If e.Button = MouseButtons.Left AndAlso cell IsNot Nothing AndAlso TypeOf cell.Body Is DropdownListCell Then
                        Dim rc As Rectangle = CellRect(mCurrent, CurrentLayout(), r, c)
                        If e.X / mCurrent.ScaleFactor >= rc.Right - 14 Then BeginEdit()
                    End If
                    If e.Button = MouseButtons.Right AndAlso mCellMenu IsNot Nothing Then mCellMenu.Show(Me, e.Location)
                Case HitArea.ColumnHeader
                    If e.Button = MouseButtons.Left OrElse c < s.Col OrElse c > s.EndCol Then
                        If (ModifierKeys And Keys.Shift) = 0 Then mAnchor = New CellPosition(0, c)
                        mCurrent.SelectionRange = New RangePosition(0, Math.Min(c, mAnchor.Col), mCurrent.RowCount, Math.Abs(c - mAnchor.Col) + 1)
                    End If
                    If e.Button = MouseButtons.Right AndAlso ColumnHeaderContextMenuStrip IsNot Nothing Then ColumnHeaderContextMenuStrip.Show(Me, e.Location)
                Case HitArea.RowHeader
                    If e.Button = MouseButtons.Left OrElse r < s.Row OrElse r > s.EndRow Then
                        If (ModifierKeys And Keys.Shift) = 0 Then mAnchor = New CellPosition(r, 0)
                        mCurrent.SelectionRange = New RangePosition(Math.Min(r, mAnchor.Row), 0, Math.Abs(r - mAnchor.Row) + 1, mCurrent.ColumnCount)
                    End If
                    If e.Button = MouseButtons.Right AndAlso RowHeaderContextMenuStrip IsNot Nothing Then RowHeaderContextMenuStrip.Show(Me, e.Location)
                Case HitArea.LeadHeader
                    mCurrent.SelectAll()
                    If e.Button = MouseButtons.Right AndAlso LeadHeaderContextMenuStrip IsNot Nothing Then LeadHeaderContextMenuStrip.Show(Me, e.Location)
                Case HitArea.FilterButton
                    ShowFilterMenu(c, e.Location)
            End Select
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Not mDragging OrElse e.Button <> MouseButtons.Left Then Return
            Dim r As Integer, c As Integer
            If HitTest(e.Location, r, c) = HitArea.Cell Then SelectTo(r, c)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If mDragging Then mCurrent.ApplyPendingStyle()
            mDragging = False
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim r As Integer, c As Integer
            If HitTest(e.Location, r, c) = HitArea.Cell Then BeginEdit()
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim v As Integer = mVScroll.Value - Math.Sign(e.Delta) * 3
            mVScroll.Value = Math.Max(mVScroll.Minimum, Math.Min(mVScroll.Maximum, v))
        End Sub

        Private Sub ShowFilterMenu(col As Integer, at As Point)
            Dim f = mCurrent.AutoColumnFilter
            Dim menu As New ContextMenuStrip
            menu.Items.Add("(All)", Nothing, Sub() f.Apply(col, Nothing))
            For Each item In f.GetDistinctItems(col)
                Dim v As String = item
                menu.Items.Add(If(v.Length = 0, "(Blanks)", v), Nothing, Sub() f.Apply(col, v))
            Next
            menu.Show(Me, at)
        End Sub

        ' ---- keyboard ----

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Tab, Keys.Enter
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If mCurrent Is Nothing OrElse mCurrent.SelectionMode = WorksheetSelectionMode.None Then Return
            Dim s As RangePosition = mCurrent.SelectionRange
            If e.Control Then
                Select Case e.KeyCode
                    Case Keys.C : mCurrent.Copy()
                    Case Keys.X : mCurrent.Cut()
                    Case Keys.V : mCurrent.Paste()
                    Case Keys.Z : Undo()
                    Case Keys.Y : Redo()
                    Case Keys.A : mCurrent.SelectAll()
                End Select
                Return
            End If
            Select Case e.KeyCode
                Case Keys.Up : MoveSelection(-1, 0, e.Shift)
                Case Keys.Down : MoveSelection(1, 0, e.Shift)
                Case Keys.Left : MoveSelection(0, -1, e.Shift)
                Case Keys.Right, Keys.Tab : MoveSelection(0, 1, e.Shift AndAlso e.KeyCode <> Keys.Tab)
                Case Keys.Enter : MoveForward()
                Case Keys.F2 : BeginEdit()
                Case Keys.Delete
                    For r As Integer = s.Row To s.EndRow
                        For c As Integer = s.Col To s.EndCol
                            Dim cell As Cell = mCurrent.GetCell(r, c)
                            If cell IsNot Nothing AndAlso Not cell.IsReadOnly AndAlso cell.Data IsNot Nothing Then mCurrent.SetDataByUser(cell, Nothing)
                        Next
                    Next
                Case Else
                    Return
            End Select
            e.Handled = True
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Char.IsControl(e.KeyChar) OrElse mCurrent Is Nothing Then Return
            If BeginEdit() AndAlso mEditor.Visible Then
                mEditor.Text = e.KeyChar.ToString()
                mEditor.SelectionStart = mEditor.Text.Length
            End If
            e.Handled = True
        End Sub

        Private Sub MoveSelection(dr As Integer, dc As Integer, extend As Boolean)
            Dim s As RangePosition = mCurrent.SelectionRange
            ' A selection set by code moves from its own first cell.
            If Not s.Contains(mAnchor.Row, mAnchor.Col) OrElse Not extend Then mAnchor = New CellPosition(s.Row, s.Col)
            Dim r As Integer = If(extend, If(dr <> 0, If(s.Row < mAnchor.Row OrElse (dr < 0 AndAlso s.Rows = 1), s.Row, s.EndRow), s.EndRow), mAnchor.Row)
            Dim c As Integer = If(extend, If(dc <> 0, If(s.Col < mAnchor.Col OrElse (dc < 0 AndAlso s.Cols = 1), s.Col, s.EndCol), s.EndCol), mAnchor.Col)
            If Not extend Then
                Dim m As RangePosition = mCurrent.GetMergedRange(r, c)
                r = If(dr > 0, m.EndRow, r)
                c = If(dc > 0, m.EndCol, c)
            End If
            r = Math.Max(0, Math.Min(mCurrent.RowCount - 1, r + dr))
            c = Math.Max(0, Math.Min(mCurrent.ColumnCount - 1, c + dc))
            While dr <> 0 AndAlso mCurrent.GetRowHeight(r) = 0 AndAlso r + dr >= 0 AndAlso r + dr < mCurrent.RowCount
                r += dr
            End While
            While dc <> 0 AndAlso mCurrent.GetColumnWidth(c) = 0 AndAlso c + dc >= 0 AndAlso c + dc < mCurrent.ColumnCount
                c += dc
            End While
            If Not extend Then
                Dim m As RangePosition = mCurrent.GetMergedRange(r, c)
                r = m.Row : c = m.Col
                mAnchor = New CellPosition(r, c)
            End If
            SelectTo(r, c)
            ScrollToCell(r, c)
        End Sub

        ''' <summary>After an edit the selection moves one cell in the worksheet's forward direction.</summary>
        Private Sub MoveForward()
            If mCurrent.SelectionForwardDirection = SelectionForwardDirection.Right Then MoveSelection(0, 1, False) Else MoveSelection(1, 0, False)
        End Sub

        Public Sub ScrollToCell(r As Integer, c As Integer)
            Dim l As GridLayout = CurrentLayout()
            Dim z As Single = mCurrent.ScaleFactor
            If r >= mCurrent.FreezePos.Row Then
                If r < mVScroll.Value Then
                    mVScroll.Value = r
                ElseIf l.RowY(r) = Integer.MinValue OrElse (l.RowY(r) + mCurrent.GetRowHeight(r)) * z > GridArea.Height Then
                    mVScroll.Value = Math.Min(mVScroll.Maximum, mVScroll.Value + 1 + Math.Max(0, r - (If(l.VisRows.Count > 0, l.VisRows.Last(), r))))
                End If
            End If
            If c >= mCurrent.FreezePos.Col Then
                If c < mHScroll.Value Then
                    mHScroll.Value = c
                ElseIf l.ColX(c) = Integer.MinValue OrElse (l.ColX(c) + mCurrent.GetColumnWidth(c)) * z > GridArea.Width Then
                    mHScroll.Value = Math.Min(mHScroll.Maximum, mHScroll.Value + 1 + Math.Max(0, c - (If(l.VisCols.Count > 0, l.VisCols.Last(), c))))
                End If
            End If
        End Sub

        ' ---- editing ----

        ''' <summary>Opens the editor on the selected cell: a list for a dropdown cell, else a text box.</summary>
        Public Function BeginEdit() As Boolean
            If mCurrent Is Nothing OrElse mCurrent.HasSettings(WorksheetSettings.Edit_Readonly) Then Return False
            Dim s As RangePosition = mCurrent.SelectionRange
            Dim cell As Cell = mCurrent.CreateAndGetCell(s.Row, s.Col)
            If cell.IsReadOnly Then Return False
            Dim l As GridLayout = CurrentLayout()
            If Not l.IsShown(cell.Row, cell.Column) Then ScrollToCell(cell.Row, cell.Column) : l = CurrentLayout()
            If Not l.IsShown(cell.Row, cell.Column) Then Return False
            Dim z As Single = mCurrent.ScaleFactor
            Dim rc As Rectangle = CellRect(mCurrent, l, cell.Row, cell.Column)
            Dim px As New Rectangle(CInt(rc.X * z), CInt(rc.Y * z), Math.Max(20, CInt(rc.Width * z)), Math.Max(16, CInt(rc.Height * z)))
            mEditCell = cell
            Dim list = TryCast(cell.Body, DropdownListCell)
            If list IsNot Nothing Then
                mDropdown.Items.Clear()
                For Each item In list.Items
                    mDropdown.Items.Add(item)
                Next
                mDropdown.SelectedIndex = list.Items.FindIndex(Function(i) Object.Equals(i, cell.Data) OrElse Convert.ToString(i) = Convert.ToString(cell.Data))
                mDropdown.SetBounds(px.X, px.Y, px.Width, px.Height)
                mDropdown.Visible = True
                mDropdown.Focus()
                mDropdown.DroppedDown = True
            Else
                mEditor.Font = cell.Style.CreateFont(z)
                mEditor.Text = Convert.ToString(cell.Data)
                mEditor.SetBounds(px.X, px.Y, px.Width, px.Height)
                mEditor.Visible = True
                mEditor.Focus()
                mEditor.SelectAll()
            End If
            Return True
        End Function

        Private Sub Editor_KeyDown(sender As Object, e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Enter
                    CommitEdit(True)
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    CancelEdit()
                    e.SuppressKeyPress = True
            End Select
        End Sub

        ''' <summary>Ends the edit: AfterCellEdit handlers see the new data, then the cell takes it.</summary>
        Public Sub CommitEdit(moveNext As Boolean)
            Dim cell As Cell = mEditCell
            If cell Is Nothing Then Return
            Dim newData As Object
            If mDropdown.Visible Then
                ' A list closed without a choice leaves the cell as it was.
                If mDropdown.SelectedIndex < 0 Then
                    HideEditors()
                    Return
                End If
                newData = mDropdown.SelectedItem
            Else
                newData = Worksheet.ParseInput(mEditor.Text)
            End If
            HideEditors()
            If newData Is Nothing AndAlso cell.Data Is Nothing Then
                ' Nothing typed into an empty cell: nothing to end.
            Else
                cell.Worksheet.EndEdit(cell, newData)
            End If
            Focus()
            If moveNext Then MoveForward()
        End Sub

        Public Sub CancelEdit()
            HideEditors()
        End Sub

        Private Sub HideEditors()
            mEditCell = Nothing
            mEditor.Visible = False
            mDropdown.Visible = False
        End Sub

        Public ReadOnly Property IsEditing As Boolean
            Get
                Return mEditCell IsNot Nothing
            End Get
        End Property
    End Class

End Namespace

Namespace unvell.ReoGrid.Print

    ''' <summary>Prints a worksheet's used cells, as many rows to a page as fit.</summary>
    Public Class PrintSession
        Private ReadOnly mSheet As Worksheet
        Private mNextRow As Integer

        Friend Sub New(sheet As Worksheet)
            mSheet = sheet
            PrintDocument = New System.Drawing.Printing.PrintDocument()
            AddHandler PrintDocument.BeginPrint, Sub() mNextRow = 0
            AddHandler PrintDocument.PrintPage, AddressOf PrintPage
        End Sub

        Public ReadOnly Property PrintDocument As System.Drawing.Printing.PrintDocument

        Private Sub PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
            Dim lastRow As Integer = 0, lastCol As Integer = 0
            For Each c In mSheet.AllCells
                If c.Data IsNot Nothing OrElse c.TopBorder.Style <> BorderLineStyle.None OrElse c.BottomBorder.Style <> BorderLineStyle.None Then
                    lastRow = Math.Max(lastRow, c.Row)
                    lastCol = Math.Max(lastCol, c.Column)
                End If
            Next
            Dim area As Rectangle = e.MarginBounds
            Dim l As GridLayout = ReoGridControl.MakeLayout(mSheet, area.Width, area.Height, mNextRow, 0, False)
            ' Rows that would cross the page's lower edge go to the next page.
            Dim rows = l.VisRows.Where(Function(r) r >= mNextRow AndAlso l.RowY(r) + mSheet.GetRowHeight(r) <= area.Height AndAlso r <= lastRow).ToList()
            For Each r In l.VisRows.Except(rows).ToList()
                l.RowY(r) = Integer.MinValue
                l.VisRows.Remove(r)
            Next
            For Each c In l.VisCols.Where(Function(x) x > lastCol).ToList()
                l.ColX(c) = Integer.MinValue
                l.VisCols.Remove(c)
            Next
            e.Graphics.TranslateTransform(area.X, area.Y)
            e.Graphics.SetClip(New Rectangle(0, 0, area.Width, area.Height))
            ReoGridControl.DrawSheet(e.Graphics, mSheet, l, False)
            e.Graphics.ResetTransform()
            mNextRow = If(rows.Count > 0, rows.Last() + 1, lastRow + 1)
            e.HasMorePages = mNextRow <= lastRow
        End Sub
    End Class

End Namespace
