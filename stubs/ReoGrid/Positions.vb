' Stand-in for ReoGrid's unvell.ReoGrid namespace (positions, settings, borders, styles, outline errors),
' written from this project's calls.
Namespace unvell.ReoGrid

    ''' <summary>Settings of a worksheet's view, switched by SetSettings. Headers are the two header bits.</summary>
    <Flags()>
    Public Enum WorksheetSettings As Long
        None = 0
        Edit_Readonly = &H1L
        View_ShowColumnHeader = &H10000L
        View_ShowRowHeader = &H20000L
        View_ShowHeaders = View_ShowColumnHeader Or View_ShowRowHeader
        View_ShowHorizontalScrollBar = &H40000L
        View_ShowVerticalScrollBar = &H80000L
        View_ShowScrolls = View_ShowHorizontalScrollBar Or View_ShowVerticalScrollBar
        View_ShowGridLine = &H100000L
        View_Default = View_ShowHeaders Or View_ShowScrolls Or View_ShowGridLine
    End Enum

    Public Enum WorksheetSelectionMode
        None
        Cell
        Range
        SingleRow
        Row
        SingleColumn
        Column
    End Enum

    Public Enum WorksheetSelectionStyle
        None
        [Default]
        FocusRect
    End Enum

    Public Enum SelectionForwardDirection
        Right
        Down
    End Enum

    Public Enum RowOrColumn
        Row = 1
        Column = 2
        Both = 3
    End Enum

    Public Enum EndEditReason
        NormalFinish
        Cancel
    End Enum

    Public Enum ReoGridHorAlign
        General
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum ReoGridVerAlign
        General
        Top
        Middle
        Bottom
    End Enum

    <Flags()>
    Public Enum BorderPositions
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        InsideHorizontal = 16
        InsideVertical = 32
        Slash = 64
        Backslash = 128
        TopBottom = Top Or Bottom
        LeftRight = Left Or Right
        Outside = Top Or Bottom Or Left Or Right
        InsideAll = InsideHorizontal Or InsideVertical
        All = Outside Or InsideAll
        X = Slash Or Backslash
    End Enum

    ''' <summary>
    ''' This stub has only five line styles, while ReoGrid's BorderLineStyle has more, such as
    ''' DoubleLine and bold dashed and dotted kinds.
    ''' </summary>
    Public Enum BorderLineStyle
        None
        Solid
        Dotted
        Dashed
        BoldSolid
    End Enum

    ''' <summary>A border's line: its style and colour. The Black... members are the ones the toolbar picks.</summary>
    Public Structure RangeBorderStyle
        Public Property Style As BorderLineStyle
        Public Property Color As Color

        Public Sub New(color As Color, style As BorderLineStyle)
            Me.Color = color
            Me.Style = style
        End Sub

        Public Shared ReadOnly Property Empty As RangeBorderStyle
            Get
                Return New RangeBorderStyle(Color.Empty, BorderLineStyle.None)
            End Get
        End Property
        Public Shared ReadOnly Property BlackSolid As RangeBorderStyle
            Get
                Return New RangeBorderStyle(Color.Black, BorderLineStyle.Solid)
            End Get
        End Property
        Public Shared ReadOnly Property BlackBoldSolid As RangeBorderStyle
            Get
                Return New RangeBorderStyle(Color.Black, BorderLineStyle.BoldSolid)
            End Get
        End Property
        Public Shared ReadOnly Property BlackDotted As RangeBorderStyle
            Get
                Return New RangeBorderStyle(Color.Black, BorderLineStyle.Dotted)
            End Get
        End Property
        Public Shared ReadOnly Property BlackDash As RangeBorderStyle
            Get
                Return New RangeBorderStyle(Color.Black, BorderLineStyle.Dashed)
            End Get
        End Property
    End Structure

    ''' <summary>Style to apply to a range: only the properties that were set are applied.</summary>
    Public Class WorksheetRangeStyle
        ''' <summary>
        ''' In this stub a property is applied when it is not null, while ReoGrid's
        ''' WorksheetRangeStyle uses a Flag property of PlainStyleFlag bits to choose which
        ''' properties are applied.
        ''' </summary>
        Public Property FontName As String
        Public Property FontSize As Single?
        Public Property Bold As Boolean?
        Public Property Italic As Boolean?
        Public Property Underline As Boolean?
        Public Property Strikethrough As Boolean?
        Public Property HAlign As ReoGridHorAlign?
        Public Property VAlign As ReoGridVerAlign?
        Public Property BackColor As Color?
        Public Property TextColor As Color?
        Public Property WrapText As Boolean?
    End Class

    ''' <summary>Zero-based row and column of one cell; also built from an address such as "B11".</summary>
    Public Structure CellPosition
        Public Property Row As Integer
        Public Property Col As Integer

        Public Sub New(row As Integer, col As Integer)
            Me.Row = row
            Me.Col = col
        End Sub

        Public Sub New(address As String)
            Dim s As String = address.Replace("$", "").Trim().ToUpperInvariant()
            Dim i As Integer = 0
            Dim c As Integer = 0
            While i < s.Length AndAlso Char.IsLetter(s(i))
                c = c * 26 + (AscW(s(i)) - AscW("A"c) + 1)
                i += 1
            End While
            If i = 0 OrElse i = s.Length Then Throw New ArgumentException("Invalid cell address: " & address)
            Me.Col = c - 1
            Me.Row = Integer.Parse(s.Substring(i)) - 1
        End Sub

        Public Shared Function ColumnName(col As Integer) As String
            Dim name As String = ""
            Dim n As Integer = col + 1
            While n > 0
                Dim m As Integer = (n - 1) Mod 26
                name = ChrW(AscW("A"c) + m) & name
                n = (n - 1) \ 26
            End While
            Return name
        End Function

        Public Function ToAddress() As String
            Return ColumnName(Col) & (Row + 1).ToString()
        End Function

        Public Overrides Function ToString() As String
            Return ToAddress()
        End Function
    End Structure

    ''' <summary>A rectangle of cells: first row and column, and how many rows and columns.</summary>
    Public Structure RangePosition
        Public Property Row As Integer
        Public Property Col As Integer
        Public Property Rows As Integer
        Public Property Cols As Integer

        Public Sub New(row As Integer, col As Integer, rows As Integer, cols As Integer)
            Me.Row = row
            Me.Col = col
            Me.Rows = rows
            Me.Cols = cols
        End Sub

        Public Sub New(address As String)
            Dim parts As String() = address.Split(":"c)
            Dim a As New CellPosition(parts(0))
            Dim b As CellPosition = If(parts.Length > 1, New CellPosition(parts(1)), a)
            Row = Math.Min(a.Row, b.Row)
            Col = Math.Min(a.Col, b.Col)
            Rows = Math.Abs(b.Row - a.Row) + 1
            Cols = Math.Abs(b.Col - a.Col) + 1
        End Sub

        Public ReadOnly Property EndRow As Integer
            Get
                Return Row + Rows - 1
            End Get
        End Property

        Public ReadOnly Property EndCol As Integer
            Get
                Return Col + Cols - 1
            End Get
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Rows <= 0 OrElse Cols <= 0
            End Get
        End Property

        Public Function Contains(r As Integer, c As Integer) As Boolean
            Return r >= Row AndAlso r <= EndRow AndAlso c >= Col AndAlso c <= EndCol
        End Function

        Public Function IntersectWith(other As RangePosition) As Boolean
            Return Not (other.Row > EndRow OrElse other.EndRow < Row OrElse other.Col > EndCol OrElse other.EndCol < Col)
        End Function

        Public Function ToAddress() As String
            Return New CellPosition(Row, Col).ToAddress() & ":" & New CellPosition(EndRow, EndCol).ToAddress()
        End Function

        Public Overrides Function ToString() As String
            Return ToAddress()
        End Function
    End Structure

    Public Class OutlineOutOfRangeException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OutlineAlreadyDefinedException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OutlineIntersectedException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OutlineTooMuchException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OutlineNotFoundException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>A group of rows or columns added by AddOutline.</summary>
    Public Class Outline
        Public Property Kind As RowOrColumn
        Public Property Start As Integer
        Public Property Count As Integer
        Public Property Level As Integer
        Public Property Collapsed As Boolean
    End Class

End Namespace
