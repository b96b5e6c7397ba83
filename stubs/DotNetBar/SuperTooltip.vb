' Stand-in for DotNetBar's DevComponents.DotNetBar SuperTooltip / SuperTooltipInfo, written from this project's calls:
' a control's tooltip shows the header and body text.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    ''' <summary>Header, body and footer text of a tooltip.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class SuperTooltipInfo
        Public Sub New()
        End Sub

        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor)
            Me.HeaderText = headerText
            Me.FooterText = footerText
            Me.BodyText = bodyText
            Me.BodyImage = bodyImage
            Me.FooterImage = footerImage
            Me.Color = color
        End Sub

        Public Property HeaderText As String = ""
        Public Property FooterText As String = ""
        Public Property BodyText As String = ""
        Public Property BodyImage As Image
        Public Property FooterImage As Image
        Public Property Color As eTooltipColor

        ''' <summary>The text the tooltip shows: header, then body.</summary>
        Friend Function DisplayText() As String
            Dim header As String = If(HeaderText, "").Trim()
            Dim body As String = If(BodyText, "").Trim()
            If header = "" Then Return body
            If body = "" Then Return header
            ' Footer text and both images are left out of the text shown here, and the tooltip is
            ' a plain Windows Forms ToolTip, unlike DotNetBar's SuperTooltip, which draws its own
            ' window with header, body and footer and their images.
            Return header & vbCrLf & body
        End Function
    End Class

    ''' <summary>Gives controls and items a tooltip from a SuperTooltipInfo.</summary>
    Public Class SuperTooltip
        Inherits Component
        Private ReadOnly _tip As New ToolTip
        Private _showImmediately As Boolean

        Public Property DefaultTooltipSettings As SuperTooltipInfo
        ''' <summary>
        ''' IgnoreFormActiveState and MinimumTooltipSize are only stored in this stub and shape no
        ''' tooltip, unlike DotNetBar, where they decide whether a tooltip shows over an inactive
        ''' form and how small its window may be.
        ''' </summary>
        Public Property IgnoreFormActiveState As Boolean
        Public Property MinimumTooltipSize As Size

        Public Property Enabled As Boolean
            Get
                Return _tip.Active
            End Get
            Set(value As Boolean)
                _tip.Active = value
            End Set
        End Property

        Public Property ShowTooltipImmediately As Boolean
            Get
                Return _showImmediately
            End Get
            Set(value As Boolean)
                _showImmediately = value
                _tip.InitialDelay = If(value, 1, 500)
            End Set
        End Property

        ''' <summary>Sets (or with Nothing removes) the tooltip of a control or an item.</summary>
        Public Sub SetSuperTooltip(target As Object, info As SuperTooltipInfo)
            Dim text As String = If(info Is Nothing, "", info.DisplayText())
            Dim control As Control = TryCast(target, Control)
            If control IsNot Nothing Then
                _tip.ToolTipTitle = ""
                _tip.SetToolTip(control, text)
            Else
                Dim item As BaseItem = TryCast(target, BaseItem)
                If item IsNot Nothing Then item.Tooltip = text
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    ''' <summary>Draws a coloured frame around a registered control while it has the focus.</summary>
    Public Class Highlighter
        Inherits Component
        Private ReadOnly _controls As New HashSet(Of Control)
        Private _focused As Control

        Public Property ContainerControl As Control
        Public Property FocusHighlightColor As eHighlightColor = eHighlightColor.Blue

        Public Sub SetHighlightOnFocus(control As Control, highlight As Boolean)
            If control Is Nothing Then Return
            If highlight Then
                If _controls.Add(control) Then
                    AddHandler control.Enter, AddressOf Control_Enter
                    AddHandler control.Leave, AddressOf Control_Leave
                End If
            ElseIf _controls.Remove(control) Then
                RemoveHandler control.Enter, AddressOf Control_Enter
                RemoveHandler control.Leave, AddressOf Control_Leave
            End If
        End Sub

        Private Sub Control_Enter(sender As Object, e As EventArgs)
            _focused = CType(sender, Control)
            If _focused.Parent IsNot Nothing Then
                RemoveHandler _focused.Parent.Paint, AddressOf Parent_Paint
                AddHandler _focused.Parent.Paint, AddressOf Parent_Paint
                _focused.Parent.Invalidate()
            End If
        End Sub

        Private Sub Control_Leave(sender As Object, e As EventArgs)
            Dim c As Control = CType(sender, Control)
            If c Is _focused Then _focused = Nothing
            If c.Parent IsNot Nothing Then c.Parent.Invalidate()
        End Sub

        Private Sub Parent_Paint(sender As Object, e As PaintEventArgs)
            If _focused Is Nothing OrElse _focused.Parent IsNot sender OrElse FocusHighlightColor = eHighlightColor.None Then Return
            Dim color As Color
            Select Case FocusHighlightColor
                Case eHighlightColor.Orange : color = Color.Orange
                Case eHighlightColor.Green : color = Color.Green
                Case eHighlightColor.DarkBlue : color = Color.DarkBlue
                Case Else : color = Color.DodgerBlue
            End Select
            Dim r As Rectangle = _focused.Bounds
            r.Inflate(1, 1)
            Using p As New Pen(color, 2)
                e.Graphics.DrawRectangle(p, r)
            End Using
        End Sub
    End Class
End Namespace
