' Stand-in for the Visual Basic PowerPacks line and shape controls
' (namespace Microsoft.VisualBasic.PowerPacks): a ShapeContainer control that draws the
' LineShape and OvalShape items it holds. Written from this project's calls only.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A figure drawn by its ShapeContainer; a change of any property redraws it.</summary>
    Public MustInherit Class Shape
        Inherits Component

        Private eDBorderColor As Color = SystemColors.WindowText
        Private eDBorderWidth As Integer = 1
        Private eDVisible As Boolean = True

        Public Property Name As String

        Public Property Parent As ShapeContainer

        Public Property BorderColor As Color
            Get
                Return eDBorderColor
            End Get
            Set(value As Color)
                eDBorderColor = value
                Redraw()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return eDBorderWidth
            End Get
            Set(value As Integer)
                eDBorderWidth = value
                Redraw()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return eDVisible
            End Get
            Set(value As Boolean)
                eDVisible = value
                Redraw()
            End Set
        End Property

        Protected Sub Redraw()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Friend MustOverride Sub DrawOn(ByVal eDGraphics As Graphics)
    End Class

    ''' <summary>A straight line from (X1, Y1) to (X2, Y2) in the container's coordinates.</summary>
    Public Class LineShape
        Inherits Shape

        Private eDX1, eDY1, eDX2, eDY2 As Integer

        Public Property X1 As Integer
            Get
                Return eDX1
            End Get
            Set(value As Integer)
                eDX1 = value
                Redraw()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return eDY1
            End Get
            Set(value As Integer)
                eDY1 = value
                Redraw()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return eDX2
            End Get
            Set(value As Integer)
                eDX2 = value
                Redraw()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return eDY2
            End Get
            Set(value As Integer)
                eDY2 = value
                Redraw()
            End Set
        End Property

        Friend Overrides Sub DrawOn(ByVal eDGraphics As Graphics)
            Using eDPen As New Pen(BorderColor, BorderWidth)
                eDGraphics.DrawLine(eDPen, eDX1, eDY1, eDX2, eDY2)
            End Using
        End Sub
    End Class

    ''' <summary>An ellipse outline within the rectangle at Location of the given Size.</summary>
    Public Class OvalShape
        Inherits Shape

        Private eDLocation As Point
        Private eDSize As New Size(75, 23)

        Public Property Location As Point
            Get
                Return eDLocation
            End Get
            Set(value As Point)
                eDLocation = value
                Redraw()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return eDSize
            End Get
            Set(value As Size)
                eDSize = value
                Redraw()
            End Set
        End Property

        Friend Overrides Sub DrawOn(ByVal eDGraphics As Graphics)
            Using eDPen As New Pen(BorderColor, BorderWidth)
                eDGraphics.DrawEllipse(eDPen, New Rectangle(eDLocation, eDSize))
            End Using
        End Sub
    End Class

    ''' <summary>The shapes of one container; adding a shape makes the container its parent.</summary>
    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly eDOwner As ShapeContainer

        Friend Sub New(ByVal eDContainer As ShapeContainer)
            eDOwner = eDContainer
        End Sub

        Public Sub AddRange(ByVal eDShapes As Shape())
            For Each eDShape As Shape In eDShapes
                Add(eDShape)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = eDOwner
            eDOwner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Parent = Nothing
            MyBase.RemoveItem(index)
            eDOwner.Invalidate()
        End Sub
    End Class

    ''' <summary>A see-through control that draws its shapes in the order they were added.</summary>
    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each eDShape As Shape In Shapes
                If eDShape.Visible Then eDShape.DrawOn(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
