' Stand-in for the Crainiate Diagramming model (namespace Crainiate.Diagramming): the elements,
' shapes, lines, labels and images that the short-circuit tool puts on its single line diagram.
' Written from this project's calls only; Forms.Diagram draws what the model holds.
Imports System.Drawing.Drawing2D

Namespace Crainiate.Diagramming

    ''' <summary>Anything the model holds under a key: a shape or a line.</summary>
    Public MustInherit Class Element
        Private eDKey As String

        Public Property Key As String
            Get
                Return eDKey
            End Get
            Friend Set(value As String)
                eDKey = value
            End Set
        End Property

        Public Property Tag As Object
        Public Property Tooltip As String
        Public Property Selected As Boolean
        Public Property Visible As Boolean = True

        Friend MustOverride Sub Render(eDGraphics As Graphics)
    End Class

    ''' <summary>A picture drawn inside a shape, at Location from the shape's top left corner.</summary>
    Public Class Image
        Friend ReadOnly Picture As System.Drawing.Image

        Public Sub New(ByVal eDPicture As System.Drawing.Image)
            Picture = eDPicture
        End Sub

        Public Property Location As PointF
    End Class

    ''' <summary>A text that a shape carries, drawn at Offset from the shape's corner.</summary>
    Public Class Label
        Friend Parent As Shape

        Public Property Text As String = ""
        Public Property Offset As PointF
        Public Property Size As SizeF
        Public Property Wrap As Boolean
        Public Property Visible As Boolean = True
        Public Property Opacity As Integer = 100

        Public Sub SetParent(ByVal eDParent As Shape)
            If Parent IsNot Nothing Then Parent.Labels.Remove(Me)
            Parent = eDParent
            If Parent IsNot Nothing Then Parent.Labels.Add(Me)
        End Sub

        Friend Sub Render(eDGraphics As Graphics)
            If Not Visible OrElse Parent Is Nothing OrElse String.IsNullOrEmpty(Text) Then Exit Sub
            Dim eDAlpha As Integer = Math.Max(0, Math.Min(255, Opacity * 255 \ 100))
            Using eDBrush As New SolidBrush(Color.FromArgb(eDAlpha, Color.Black))
                Dim eDArea As New RectangleF(Parent.X + Offset.X, Parent.Y + Offset.Y, Size.Width, Size.Height)
                Using eDFormat As New StringFormat()
                    If Not Wrap Then eDFormat.FormatFlags = StringFormatFlags.NoWrap
                    If eDArea.Width <= 0 OrElse eDArea.Height <= 0 Then
                        eDGraphics.DrawString(Text, SystemFonts.DefaultFont, eDBrush, eDArea.Location)
                    Else
                        eDGraphics.DrawString(Text, SystemFonts.DefaultFont, eDBrush, eDArea, eDFormat)
                    End If
                End Using
            End Using
        End Sub
    End Class

    ''' <summary>A box on the diagram with an optional picture and labels.</summary>
    Public Class Shape
        Inherits Element

        Private eDSize As New SizeF(40, 40)
        Friend ReadOnly Labels As New List(Of Label)

        Public Property Location As PointF
        ''' <summary>
        ''' AllowMove is only stored and never checked, since nothing in this stub moves a shape,
        ''' while the Crainiate control lets users drag shapes unless moving is turned off.
        ''' </summary>
        Public Property AllowMove As Boolean = True
        Public Property Image As Image
        Public Property MinimumSize As SizeF
        Public Property MaximumSize As SizeF

        ''' <summary>The size, kept within MinimumSize and MaximumSize where those are set.</summary>
        Public Property Size As SizeF
            Get
                Return eDSize
            End Get
            Set(value As SizeF)
                Dim eDWidth As Single = value.Width
                Dim eDHeight As Single = value.Height
                If MaximumSize.Width > 0 Then eDWidth = Math.Min(eDWidth, MaximumSize.Width)
                If MaximumSize.Height > 0 Then eDHeight = Math.Min(eDHeight, MaximumSize.Height)
                eDWidth = Math.Max(eDWidth, MinimumSize.Width)
                eDHeight = Math.Max(eDHeight, MinimumSize.Height)
                eDSize = New SizeF(eDWidth, eDHeight)
            End Set
        End Property

        Public ReadOnly Property X As Single
            Get
                Return Location.X
            End Get
        End Property

        Public ReadOnly Property Y As Single
            Get
                Return Location.Y
            End Get
        End Property

        Public ReadOnly Property Width As Single
            Get
                Return eDSize.Width
            End Get
        End Property

        Public ReadOnly Property Height As Single
            Get
                Return eDSize.Height
            End Get
        End Property

        Friend ReadOnly Property Bounds As RectangleF
            Get
                Return New RectangleF(Location, eDSize)
            End Get
        End Property

        Friend Overrides Sub Render(eDGraphics As Graphics)
            If Not Visible Then Exit Sub
            Dim eDArea As RectangleF = Bounds
            eDGraphics.FillRectangle(Brushes.White, eDArea)
            If Image IsNot Nothing AndAlso Image.Picture IsNot Nothing Then
                Dim eDPictureWidth As Single = Math.Min(Image.Picture.Width, eDArea.Width - Image.Location.X)
                Dim eDPictureHeight As Single = Math.Min(Image.Picture.Height, eDArea.Height - Image.Location.Y)
                If eDPictureWidth > 0 AndAlso eDPictureHeight > 0 Then
                    eDGraphics.DrawImage(Image.Picture, eDArea.X + Image.Location.X, eDArea.Y + Image.Location.Y, eDPictureWidth, eDPictureHeight)
                End If
            End If
            Using eDPen As New Pen(If(Selected, Color.OrangeRed, Color.Black), If(Selected, 2.0F, 1.0F))
                eDGraphics.DrawRectangle(eDPen, eDArea.X, eDArea.Y, eDArea.Width, eDArea.Height)
            End Using
            For Each eDLabel As Label In Labels
                eDLabel.Render(eDGraphics)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A line that leaves the bottom of its start shape and branches square-cornered to the top of
    ''' each end shape.
    ''' </summary>
    Public Class TreeLine
        Inherits Element

        Private eDStart As Shape
        Private ReadOnly eDEnds As New List(Of Shape)

        Public Sub AddStart(ByVal eDShape As Shape)
            eDStart = eDShape
        End Sub

        Public Sub AddEnd(ByVal eDShape As Shape)
            If eDShape IsNot Nothing AndAlso Not eDEnds.Contains(eDShape) Then eDEnds.Add(eDShape)
        End Sub

        Friend Overrides Sub Render(eDGraphics As Graphics)
            If Not Visible OrElse eDStart Is Nothing OrElse eDEnds.Count = 0 Then Exit Sub
            Dim eDFrom As New PointF(eDStart.X + eDStart.Width / 2, eDStart.Y + eDStart.Height)
            Using eDPen As New Pen(If(Selected, Color.OrangeRed, Color.Black), 1.0F)
                For Each eDEnd As Shape In eDEnds
                    Dim eDTo As New PointF(eDEnd.X + eDEnd.Width / 2, eDEnd.Y)
                    Dim eDMiddle As Single = (eDFrom.Y + eDTo.Y) / 2
                    eDGraphics.DrawLines(eDPen, New PointF() {eDFrom, New PointF(eDFrom.X, eDMiddle), New PointF(eDTo.X, eDMiddle), eDTo})
                Next
            End Using
        End Sub
    End Class

    ''' <summary>Every element of a model, in the order added, found by position or by key.</summary>
    Public Class ElementCollection
        Private ReadOnly eDModel As Model
        Private ReadOnly eDItems As New List(Of Element)
        Private eDModifiable As Boolean

        Friend Sub New(ByVal eDOwner As Model)
            eDModel = eDOwner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return eDItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal eDIndex As Integer) As Element
            Get
                Return eDItems(eDIndex)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal eDKey As String) As Element
            Get
                Return eDItems.Find(Function(eDElement) eDElement.Key = eDKey)
            End Get
        End Property

        ''' <summary>Removal is refused until the collection is set modifiable.</summary>
        Public Sub SetModifiable(ByVal eDValue As Boolean)
            eDModifiable = eDValue
        End Sub

        Public Sub Remove(ByVal eDElement As Element)
            If Not eDModifiable Then Throw New InvalidOperationException("The elements collection is not modifiable.")
            If eDElement Is Nothing Then Exit Sub
            eDItems.Remove(eDElement)
            eDModel.Shapes.Forget(eDElement)
            eDModel.Lines.Forget(eDElement)
            eDModel.OnChanged()
        End Sub

        Public Sub Clear()
            If Not eDModifiable Then Throw New InvalidOperationException("The elements collection is not modifiable.")
            ClearAll()
        End Sub

        Friend Sub ClearAll()
            eDItems.Clear()
            eDModel.Shapes.Forget(Nothing)
            eDModel.Lines.Forget(Nothing)
            eDModel.OnChanged()
        End Sub

        Friend Sub Add(ByVal eDElement As Element)
            If Item(eDElement.Key) IsNot Nothing Then Throw New ArgumentException("An element with the key '" & eDElement.Key & "' is already in the model.")
            eDItems.Add(eDElement)
            eDModel.OnChanged()
        End Sub

        Friend ReadOnly Property All As List(Of Element)
            Get
                Return eDItems
            End Get
        End Property
    End Class

    ''' <summary>The model's shapes, by key.</summary>
    Public Class ShapeCollection
        Private ReadOnly eDModel As Model
        Private ReadOnly eDItems As New List(Of Shape)

        Friend Sub New(ByVal eDOwner As Model)
            eDModel = eDOwner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return eDItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal eDKey As String) As Shape
            Get
                Dim eDShape As Shape = eDItems.Find(Function(eDItem) eDItem.Key = eDKey)
                If eDShape Is Nothing Then Throw New KeyNotFoundException("No shape with the key '" & eDKey & "'.")
                Return eDShape
            End Get
        End Property

        Public ReadOnly Property Keys As List(Of String)
            Get
                Return eDItems.ConvertAll(Function(eDItem) eDItem.Key)
            End Get
        End Property

        Public Sub Add(ByVal eDKey As String, ByVal eDShape As Shape)
            eDShape.Key = eDKey
            eDModel.Elements.Add(eDShape)
            eDItems.Add(eDShape)
        End Sub

        Friend Sub Forget(ByVal eDElement As Element)
            If eDElement Is Nothing Then eDItems.Clear() Else eDItems.Remove(TryCast(eDElement, Shape))
        End Sub
    End Class

    ''' <summary>The model's lines; each is given the next free key "LineN".</summary>
    Public Class LineCollection
        Private ReadOnly eDModel As Model
        Private ReadOnly eDItems As New List(Of Element)
        Private eDNextNumber As Integer

        Friend Sub New(ByVal eDOwner As Model)
            eDModel = eDOwner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return eDItems.Count
            End Get
        End Property

        Public Sub Add(ByVal eDLine As Element)
            Do
                eDNextNumber += 1
                eDLine.Key = "Line" & eDNextNumber
            Loop While eDModel.Elements.Item(eDLine.Key) IsNot Nothing
            eDModel.Elements.Add(eDLine)
            eDItems.Add(eDLine)
        End Sub

        Friend Sub Forget(ByVal eDElement As Element)
            If eDElement Is Nothing Then eDItems.Clear() Else eDItems.Remove(eDElement)
        End Sub
    End Class

    ''' <summary>What a diagram shows: its shapes and the lines between them.</summary>
    Public Class Model
        Public ReadOnly Property Elements As ElementCollection
        Public ReadOnly Property Shapes As ShapeCollection
        Public ReadOnly Property Lines As LineCollection

        Friend Event Changed As EventHandler

        Public Sub New()
            Elements = New ElementCollection(Me)
            Shapes = New ShapeCollection(Me)
            Lines = New LineCollection(Me)
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Draws the lines first, then the shapes over them.</summary>
        Friend Sub Render(eDGraphics As Graphics)
            eDGraphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each eDElement As Element In Elements.All
                If TypeOf eDElement IsNot Shape Then eDElement.Render(eDGraphics)
            Next
            For Each eDElement As Element In Elements.All
                If TypeOf eDElement Is Shape Then eDElement.Render(eDGraphics)
            Next
        End Sub
    End Class

End Namespace
