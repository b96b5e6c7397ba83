' Stand-in for the .NET Framework chart control (namespace
' System.Windows.Forms.DataVisualization.Charting), which Mono does not implement: a Chart control
' that draws the series it holds with GDI+. Written from this project's calls only (a radar chart of
' one series of plain Y values).
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>How a series is drawn.</summary>
    Public Enum SeriesChartType
        ''' <summary>One spoke a point, clockwise from the top; the values joined as a closed figure.</summary>
        Radar
    End Enum

    ''' <summary>One value of a series.</summary>
    Public Class DataPoint
        Public Property YValues As Double()

        Public Sub New(ByVal eDYValues As Double())
            YValues = eDYValues
        End Sub
    End Class

    ''' <summary>The points of a series; a change redraws the chart that shows it.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Owner As Series

        ''' <summary>Adds a point with these Y values and gives it back.</summary>
        Public Overloads Function Add(ByVal ParamArray eDYValues As Double()) As DataPoint
            Dim eDPoint As New DataPoint(eDYValues)
            MyBase.Add(eDPoint)
            Return eDPoint
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Redraw()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.Redraw()
        End Sub
    End Class

    ''' <summary>A named set of points and the way they are drawn.</summary>
    Public Class Series
        ''' <summary>
        ''' A new series starts as a radar chart in this stub, while in the real charting library a
        ''' new series defaults to a column chart.
        ''' </summary>
        Private eDChartType As SeriesChartType = SeriesChartType.Radar
        Private eDName As String = ""
        Private ReadOnly eDPoints As New DataPointCollection()

        Friend Chart As Chart

        Public Sub New()
            eDPoints.Owner = Me
        End Sub

        Public Property Name As String
            Get
                Return eDName
            End Get
            Set(value As String)
                eDName = If(value, "")
                Redraw()
            End Set
        End Property

        Public ReadOnly Property Points As DataPointCollection
            Get
                Return eDPoints
            End Get
        End Property

        Public Property ChartType As SeriesChartType
            Get
                Return eDChartType
            End Get
            Set(value As SeriesChartType)
                eDChartType = value
                Redraw()
            End Set
        End Property

        Friend Sub Redraw()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    ''' <summary>The series of a chart, found by index or by name; a change redraws the chart.</summary>
    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly eDChart As Chart

        Friend Sub New(ByVal eDOwner As Chart)
            eDChart = eDOwner
        End Sub

        ''' <summary>The series of that name; an unknown name throws, as a missing key does.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
            Get
                For Each eDSeries As Series In Me
                    If eDSeries.Name = name Then Return eDSeries
                Next
                Throw New ArgumentException("A chart element with the name '" & name & "' could not be found in the 'SeriesCollection'.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Chart = eDChart
            eDChart.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me.Item(index).Chart = Nothing
            MyBase.RemoveItem(index)
            eDChart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each eDSeries As Series In Me
                eDSeries.Chart = Nothing
            Next
            MyBase.ClearItems()
            eDChart.Invalidate()
        End Sub
    End Class

    ''' <summary>The chart control: draws its series with their scale, grid and spoke labels, and a legend of their names.</summary>
    Public Class Chart
        Inherits Control

        Private Shared ReadOnly eDPalette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Crimson, Color.MediumPurple, Color.SaddleBrown}
        Private ReadOnly eDSeries As SeriesCollection

        Public Sub New()
            eDSeries = New SeriesCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return eDSeries
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim eDGraphics As Graphics = e.Graphics
            eDGraphics.SmoothingMode = SmoothingMode.AntiAlias
            Dim eDArea As Rectangle = ClientRectangle
            eDArea.Inflate(-8, -8)
            Dim eDShown As New List(Of Series)
            For Each eDOne As Series In eDSeries
                If eDOne.Points.Count > 0 Then eDShown.Add(eDOne)
            Next
            If eDShown.Count = 0 OrElse eDArea.Width < 40 OrElse eDArea.Height < 40 Then Return
            ' This stub always draws a legend of the series names whenever any name is non-empty.
            ' The real Chart control draws a legend only when one has been added to its Legends
            ' collection.
            eDArea = DrawLegend(eDGraphics, eDArea, eDShown)
            DrawRadar(eDGraphics, eDArea, eDShown)
        End Sub

        ''' <summary>Names of the series with their colours down the right side; gives back the room left.</summary>
        Private Function DrawLegend(ByVal eDGraphics As Graphics, ByVal eDArea As Rectangle, ByVal eDShown As List(Of Series)) As Rectangle
            Dim eDWidth As Single = 0
            For Each eDOne As Series In eDShown
                eDWidth = Math.Max(eDWidth, eDGraphics.MeasureString(eDOne.Name, Font).Width)
            Next
            If eDWidth = 0 Then Return eDArea
            Dim eDLine As Single = Font.GetHeight(eDGraphics) + 4
            Dim eDBox As New RectangleF(eDArea.Right - eDWidth - 30, eDArea.Top, eDWidth + 30, eDLine * eDShown.Count + 6)
            eDGraphics.FillRectangle(Brushes.White, eDBox)
            eDGraphics.DrawRectangle(Pens.Gray, eDBox.X, eDBox.Y, eDBox.Width, eDBox.Height)
            For eDIndex As Integer = 0 To eDShown.Count - 1
                Dim eDY As Single = eDBox.Top + 3 + eDIndex * eDLine
                Using eDBrush As New SolidBrush(ColourOf(eDShown(eDIndex)))
                    eDGraphics.FillRectangle(eDBrush, eDBox.Left + 6, eDY + 2, 14, eDLine - 8)
                End Using
                Using eDText As New SolidBrush(ForeColor)
                    eDGraphics.DrawString(eDShown(eDIndex).Name, Font, eDText, eDBox.Left + 24, eDY)
                End Using
            Next
            Return New Rectangle(eDArea.Left, eDArea.Top, CInt(eDBox.Left) - eDArea.Left - 8, eDArea.Height)
        End Function

        ''' <summary>Spokes one a point from the top clockwise, rings at a round interval labelled up the first spoke, each series as a closed figure.</summary>
        Private Sub DrawRadar(ByVal eDGraphics As Graphics, ByVal eDArea As Rectangle, ByVal eDShown As List(Of Series))
            Dim eDSpokes As Integer = 0
            Dim eDMaximum As Double = 0
            For Each eDOne As Series In eDShown
                eDSpokes = Math.Max(eDSpokes, eDOne.Points.Count)
                For Each eDPoint As DataPoint In eDOne.Points
                    If eDPoint.YValues IsNot Nothing AndAlso eDPoint.YValues.Length > 0 AndAlso Not Double.IsNaN(eDPoint.YValues(0)) Then
                        eDMaximum = Math.Max(eDMaximum, eDPoint.YValues(0))
                    End If
                Next
            Next
            eDSpokes = Math.Max(eDSpokes, 3)
            Dim eDInterval As Double = RoundInterval(eDMaximum / 5)
            Dim eDRings As Integer = Math.Max(1, CInt(Math.Ceiling(eDMaximum / eDInterval - 0.000000001)))
            Dim eDTop As Double = eDRings * eDInterval
            Dim eDLabelHeight As Single = Font.GetHeight(eDGraphics)
            Dim eDRadius As Single = Math.Min(eDArea.Width, eDArea.Height) / 2.0F - eDLabelHeight - 6
            If eDRadius < 10 Then Return
            Dim eDCentre As New PointF(eDArea.Left + eDArea.Width / 2.0F, eDArea.Top + eDArea.Height / 2.0F)
            Dim eDAt = Function(eDSpoke As Integer, eDRadial As Double) As PointF
                           Dim eDAngle As Double = 2 * Math.PI * eDSpoke / eDSpokes
                           Return New PointF(CSng(eDCentre.X + eDRadial * Math.Sin(eDAngle)), CSng(eDCentre.Y - eDRadial * Math.Cos(eDAngle)))
                       End Function
            Using eDGrid As New Pen(Color.LightGray), eDAxis As New Pen(Color.Gray), eDText As New SolidBrush(ForeColor)
                For eDRing As Integer = 1 To eDRings
                    Dim eDRingPoints(eDSpokes - 1) As PointF
                    For eDSpoke As Integer = 0 To eDSpokes - 1
                        eDRingPoints(eDSpoke) = eDAt(eDSpoke, eDRadius * eDRing / eDRings)
                    Next
                    eDGraphics.DrawPolygon(If(eDRing = eDRings, eDAxis, eDGrid), eDRingPoints)
                Next
                For eDSpoke As Integer = 0 To eDSpokes - 1
                    eDGraphics.DrawLine(eDGrid, eDCentre, eDAt(eDSpoke, eDRadius))
                    Dim eDLabel As String = (eDSpoke + 1).ToString()
                    Dim eDSize As SizeF = eDGraphics.MeasureString(eDLabel, Font)
                    Dim eDEnd As PointF = eDAt(eDSpoke, eDRadius + eDLabelHeight / 2 + 4)
                    eDGraphics.DrawString(eDLabel, Font, eDText, eDEnd.X - eDSize.Width / 2, eDEnd.Y - eDSize.Height / 2)
                Next
                For eDRing As Integer = 0 To eDRings
                    Dim eDLabel As String = (eDRing * eDInterval).ToString("G6")
                    Dim eDPlace As PointF = eDAt(0, eDRadius * eDRing / eDRings)
                    eDGraphics.DrawString(eDLabel, Font, eDText, eDPlace.X + 2, eDPlace.Y - eDLabelHeight / 2)
                Next
            End Using
            For Each eDOne As Series In eDShown
                Dim eDFigure As New List(Of PointF)
                For eDSpoke As Integer = 0 To eDOne.Points.Count - 1
                    Dim eDValues As Double() = eDOne.Points(eDSpoke).YValues
                    Dim eDValue As Double = If(eDValues Is Nothing OrElse eDValues.Length = 0, 0, eDValues(0))
                    If Double.IsNaN(eDValue) OrElse eDValue < 0 Then eDValue = 0
                    eDFigure.Add(eDAt(eDSpoke, eDRadius * eDValue / eDTop))
                Next
                Dim eDColour As Color = ColourOf(eDOne)
                Using eDFill As New SolidBrush(Color.FromArgb(70, eDColour)), eDLine As New Pen(eDColour, 2), eDMark As New SolidBrush(eDColour)
                    If eDFigure.Count > 2 Then
                        eDGraphics.FillPolygon(eDFill, eDFigure.ToArray())
                        eDGraphics.DrawPolygon(eDLine, eDFigure.ToArray())
                    ElseIf eDFigure.Count = 2 Then
                        eDGraphics.DrawLine(eDLine, eDFigure(0), eDFigure(1))
                    End If
                    For Each eDPlace As PointF In eDFigure
                        eDGraphics.FillEllipse(eDMark, eDPlace.X - 3, eDPlace.Y - 3, 6, 6)
                    Next
                End Using
            Next
        End Sub

        Private Function ColourOf(ByVal eDOne As Series) As Color
            Return eDPalette(Math.Max(0, eDSeries.IndexOf(eDOne)) Mod eDPalette.Length)
        End Function

        ''' <summary>The round step (1, 2 or 5 times a power of ten) at or above this one; 1 for nothing to show.</summary>
        Private Shared Function RoundInterval(ByVal eDRaw As Double) As Double
            If Not eDRaw > 0 OrElse Double.IsInfinity(eDRaw) Then Return 1
            Dim eDPower As Double = Math.Pow(10, Math.Floor(Math.Log10(eDRaw)))
            For Each eDStep As Double In {1, 2, 5, 10}
                If eDStep * eDPower >= eDRaw * 0.999999 Then Return eDStep * eDPower
            Next
            Return 10 * eDPower
        End Function
    End Class

End Namespace
