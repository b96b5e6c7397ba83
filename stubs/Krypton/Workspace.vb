' Stand-in for Krypton's ComponentFactory.Krypton.Workspace, written from this project's calls.
' A workspace lays its cells (navigators) side by side, each taking the share of the width that
' its StarSize gives ("200*" a share, "200" fixed pixels), with SplitterWidth between them.
Option Strict On
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit

Namespace ComponentFactory.Krypton.Workspace

    <Flags>
    Public Enum CompactFlags
        None = 0
        RemoveEmptyCells = 1
        RemoveEmptySequences = 2
        PromoteLeafs = 4
        AtLeastOneVisibleCell = 8
    End Enum

    Public Class KryptonWorkspaceCell
        Inherits KryptonNavigator
        Private _starSize As String = "50*,50*"

        Public Property UniqueName As String = Guid.NewGuid().ToString("N").ToUpperInvariant()

        Public Property StarSize As String
            Get
                Return _starSize
            End Get
            Set(value As String)
                _starSize = value
                If Parent IsNot Nothing Then Parent.PerformLayout()
            End Set
        End Property
    End Class

    ''' <summary>The sequence of cells a workspace lays out.</summary>
    Public Class KryptonWorkspaceSequence
        Inherits Component
        Friend Owner As KryptonWorkspace

        Public Sub New()
            Children = New KryptonCollection(Of Component)
            Children.Changed = Sub()
                                   If Owner IsNot Nothing Then Owner.SyncCells()
                               End Sub
        End Sub

        Public ReadOnly Property Children As KryptonCollection(Of Component)
        Public Property UniqueName As String = ""
        Public Property WorkspaceControl As KryptonWorkspace
        Public Property Orientation As Orientation = Orientation.Horizontal
    End Class

    Public Class KryptonWorkspace
        Inherits Control
        Implements ISupportInitialize
        Private _splitterWidth As Integer = 5

        Public Sub New()
            Root = New KryptonWorkspaceSequence() With {.Owner = Me}
            Size = New Size(300, 200)
        End Sub

        Public ReadOnly Property Root As KryptonWorkspaceSequence
        ''' <summary>
        ''' Held only: no compacting is done here, whereas real Krypton removes empty cells and
        ''' sequences and promotes leaves as these flags ask.
        ''' </summary>
        Public Property CompactFlags As CompactFlags = CompactFlags.RemoveEmptyCells Or CompactFlags.RemoveEmptySequences Or CompactFlags.PromoteLeafs
        ''' <summary>
        ''' Held only: no maximize button is shown in this stub, unlike real Krypton.
        ''' </summary>
        Public Property ShowMaximizeButton As Boolean = True

        Public Property SplitterWidth As Integer
            Get
                Return _splitterWidth
            End Get
            Set(value As Integer)
                _splitterWidth = value
                PerformLayout()
            End Set
        End Property

        Friend Sub SyncCells()
            For Each c In Root.Children.OfType(Of Control)()
                If c.Parent IsNot Me Then Controls.Add(c)
            Next
            PerformLayout()
        End Sub

        ''' <summary>Width share of a cell: a number with a star is a weight, without one fixed pixels.</summary>
        Private Shared Function ParseWidth(starSize As String, ByRef isStar As Boolean) As Double
            Dim first = If(starSize, "").Split(","c)(0).Trim()
            isStar = first.EndsWith("*")
            Dim v As Double
            If Not Double.TryParse(first.TrimEnd("*"c), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, v) Then
                isStar = True
                v = 1
            End If
            Return v
        End Function

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            ' The Orientation of a sequence and any nested sequences are ignored, since a sequence
            ' is not a Control: visible cells always go left to right at full height, and only the
            ' width part of StarSize is read, unlike real Krypton.
            Dim cells = Root.Children.OfType(Of Control)().Where(Function(c) c.Visible).ToList()
            If cells.Count = 0 Then Return
            Dim fixedTotal As Integer = 0
            Dim starTotal As Double = 0
            Dim sizes As New List(Of Double)
            Dim stars As New List(Of Boolean)
            For Each c In cells
                Dim isStar As Boolean
                Dim cell = TryCast(c, KryptonWorkspaceCell)
                Dim v = ParseWidth(If(cell IsNot Nothing, cell.StarSize, "1*"), isStar)
                sizes.Add(v)
                stars.Add(isStar)
                If isStar Then starTotal += v Else fixedTotal += CInt(v)
            Next
            Dim free = Math.Max(0, ClientSize.Width - fixedTotal - _splitterWidth * (cells.Count - 1))
            Dim x = 0
            For i = 0 To cells.Count - 1
                Dim w = If(stars(i), If(starTotal > 0, CInt(free * sizes(i) / starTotal), 0), CInt(sizes(i)))
                If i = cells.Count - 1 Then w = Math.Max(0, ClientSize.Width - x)
                cells(i).SetBounds(x, 0, w, ClientSize.Height)
                x += w + _splitterWidth
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SyncCells()
        End Sub
    End Class

End Namespace
