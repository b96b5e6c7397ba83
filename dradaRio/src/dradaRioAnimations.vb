Imports System.ComponentModel

''' <summary>
''' The main window's screen update: BeginUpdate covers a control with a picture of how it looks
''' now, so the caller's changes underneath are not seen half done; EndUpdate takes the picture
''' away and shows the new state. The animation settings are held as the designer sets them.
''' </summary>
Namespace Global.dradaRioAnimations

    Public Enum AnimationType
        Custom
        Transparent
        VertBlind
        HorizBlind
    End Enum

    Public Enum DecorationType
        None
        BottomMirror
    End Enum

    Public Class Animation
        Public Property AnimateOnlyDifferences As Boolean
        Public Property BlindCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property MaxTime As Single = 1.0!
        Public Property MinTime As Single
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
    End Class

    Public Class eDAnimator
        Inherits Component

        Private ReadOnly eDCovers As New Dictionary(Of Control, PictureBox)
        Private ReadOnly eDDecorations As New Dictionary(Of Control, DecorationType)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property AnimationType As AnimationType = AnimationType.VertBlind
        Public Property Cursor As Cursor
        Public Property DefaultAnimation As New Animation
        Public Property Interval As Integer = 10
        Public Property MaxAnimationTime As Integer = 1500

        Public Sub SetDecoration(ByVal control As Control, ByVal decoration As DecorationType)
            eDDecorations(control) = decoration
        End Sub

        ''' <summary>Covers control with a picture of its present look until EndUpdate.</summary>
        Public Sub BeginUpdate(ByVal control As Control, Optional ByVal parallel As Boolean = False, Optional ByVal animation As Animation = Nothing, Optional ByVal clipRectangle As Rectangle = Nothing)
            If eDCovers.ContainsKey(control) OrElse control.Width <= 0 OrElse control.Height <= 0 Then Exit Sub
            Dim eDPicture As New Bitmap(control.Width, control.Height)
            control.DrawToBitmap(eDPicture, New Rectangle(0, 0, control.Width, control.Height))
            Dim eDCover As New PictureBox With {.Bounds = control.ClientRectangle, .Image = eDPicture, .Tag = animation}
            If Cursor IsNot Nothing Then eDCover.Cursor = Cursor
            control.Controls.Add(eDCover)
            eDCover.BringToFront()
            eDCovers(control) = eDCover
        End Sub

        ''' <summary>Takes the cover off control, showing its new state at once.</summary>
        Public Sub EndUpdate(ByVal control As Control)
            Dim eDCover As PictureBox = Nothing
            If Not eDCovers.TryGetValue(control, eDCover) Then Exit Sub
            eDCovers.Remove(control)
            control.Controls.Remove(eDCover)
            eDCover.Image.Dispose()
            eDCover.Dispose()
        End Sub
    End Class

End Namespace
