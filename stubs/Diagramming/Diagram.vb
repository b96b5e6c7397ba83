' Stand-in for the Crainiate Diagramming control (namespace Crainiate.Diagramming.Forms): a
' scrollable panel that draws its Model's shapes and lines at the Zoom percentage, over a grid.
' Written from this project's calls only.
Namespace Crainiate.Diagramming.Forms

    ''' <summary>The blank border around a page, in page units.</summary>
    Public Class Margin
        Public Property Left As Single
        Public Property Top As Single
        Public Property Right As Single
        Public Property Bottom As Single
    End Class

    ''' <summary>How the diagram's workspace is laid out as pages.</summary>
    Public Class Paging
        Public Property Enabled As Boolean
        Public Property Margin As New Margin
        Public Property Padding As SizeF
        Public Property Page As Short = 1
        Public Property PageSize As SizeF
        Public Property WorkspaceColor As Color = SystemColors.AppWorkspace
    End Class

    Public Class Diagram
        Inherits UserControl

        Private eDModel As Model
        Private eDZoom As Single = 100
        Private eDPaging As New Paging

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            Model = New Model()
        End Sub

        Public Property Model As Model
            Get
                Return eDModel
            End Get
            Set(value As Model)
                If eDModel IsNot Nothing Then RemoveHandler eDModel.Changed, AddressOf eDModelChanged
                eDModel = value
                If eDModel IsNot Nothing Then AddHandler eDModel.Changed, AddressOf eDModelChanged
                Invalidate()
            End Set
        End Property

        ''' <summary>Magnification in percent.</summary>
        Public Property Zoom As Single
            Get
                Return eDZoom
            End Get
            Set(value As Single)
                If value <= 0 Then Throw New ArgumentOutOfRangeException(NameOf(Zoom))
                eDZoom = value
                Invalidate()
            End Set
        End Property

        Public Property Paging As Paging
            Get
                Return eDPaging
            End Get
            Set(value As Paging)
                eDPaging = If(value, New Paging)
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' DragElement is only stored, and this control has no mouse handling, so shapes cannot be
        ''' selected or dragged here, unlike the Crainiate diagram, which lets the user select and
        ''' drag elements.
        ''' </summary>
        Public Property DragElement As Element
        Public Property GridColor As Color = Color.Silver
        Public Property GridSize As Size = New Size(20, 20)

        ''' <summary>Removes every element from the diagram's model.</summary>
        Public Sub Clear()
            eDModel.Elements.ClearAll()
            Invalidate()
        End Sub

        Private Sub eDModelChanged(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        ''' <summary>Draws the model at the given scale on any surface (screen or printer).</summary>
        Friend Sub RenderModel(ByVal eDGraphics As Graphics, ByVal eDScale As Single)
            Dim eDState = eDGraphics.Save()
            eDGraphics.ScaleTransform(eDScale, eDScale)
            eDModel.Render(eDGraphics)
            eDGraphics.Restore(eDState)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim eDScale As Single = eDZoom / 100.0F
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            If GridSize.Width > 0 AndAlso GridSize.Height > 0 Then
                Dim eDStepX As Single = GridSize.Width * eDScale
                Dim eDStepY As Single = GridSize.Height * eDScale
                Dim eDRight As Single = Math.Max(ClientSize.Width, AutoScrollMinSize.Width) - AutoScrollPosition.X
                Dim eDBottom As Single = Math.Max(ClientSize.Height, AutoScrollMinSize.Height) - AutoScrollPosition.Y
                If eDStepX >= 4 AndAlso eDStepY >= 4 Then
                    Using eDBrush As New SolidBrush(GridColor)
                        Dim eDX As Single = 0
                        While eDX < eDRight
                            Dim eDY As Single = 0
                            While eDY < eDBottom
                                e.Graphics.FillRectangle(eDBrush, eDX, eDY, 1, 1)
                                eDY += eDStepY
                            End While
                            eDX += eDStepX
                        End While
                    End Using
                End If
            End If
            RenderModel(e.Graphics, eDScale)
        End Sub
    End Class

End Namespace

Namespace Crainiate.Diagramming.Printing

    ''' <summary>Prints the diagram set as View, scaled to fit one page.</summary>
    Public Class PrintDocument
        Inherits System.Drawing.Printing.PrintDocument

        Public Sub New(ByVal eDDiagram As Crainiate.Diagramming.Forms.Diagram)
            View = eDDiagram
        End Sub

        Public Property View As Crainiate.Diagramming.Forms.Diagram

        ''' <summary>Shows the print preview dialog for this document.</summary>
        Public Sub PrintPreview()
            Using eDDialog As New PrintPreviewDialog()
                eDDialog.Document = Me
                eDDialog.ShowDialog()
            End Using
        End Sub

        Protected Overrides Sub OnPrintPage(e As System.Drawing.Printing.PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            If View Is Nothing Then Exit Sub
            Dim eDExtent As New SizeF(1, 1)
            For Each eDElement As Element In View.Model.Elements.All
                Dim eDShape = TryCast(eDElement, Shape)
                If eDShape IsNot Nothing Then
                    eDExtent = New SizeF(Math.Max(eDExtent.Width, eDShape.X + eDShape.Width), Math.Max(eDExtent.Height, eDShape.Y + eDShape.Height))
                End If
            Next
            Dim eDScale As Single = Math.Min(1.0F, Math.Min(e.MarginBounds.Width / eDExtent.Width, e.MarginBounds.Height / eDExtent.Height))
            e.Graphics.TranslateTransform(e.MarginBounds.Left, e.MarginBounds.Top)
            View.RenderModel(e.Graphics, eDScale)
            e.HasMorePages = False
        End Sub
    End Class

End Namespace
