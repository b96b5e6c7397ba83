' Stand-in for DotNetBar's DevComponents.DotNetBar.Controls (TextBoxX, ComboBoxEx, CheckBoxX, DataGridViewX and its
' columns, Line, Flyout, ProgressBarX, DesktopAlert), written from this project's calls.
Imports System.ComponentModel
Imports System.Globalization
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Namespace DevComponents.DotNetBar.Controls
    ''' <summary>Text box with a watermark shown while empty and an optional custom button.</summary>
    Public Class TextBoxX
        Inherits TextBox
        Private ReadOnly _decorations As TextBoxDecorations

        Public Event ButtonCustomClick As EventHandler

        Public Sub New()
            _decorations = New TextBoxDecorations(Me, ButtonCustom, Sub(s, e) RaiseEvent ButtonCustomClick(Me, EventArgs.Empty))
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>
        ''' Border and DisabledBackColor are only stored and never drawn, unlike DotNetBar's
        ''' TextBoxX, which paints its border style and uses the disabled back colour while the box
        ''' is disabled.
        ''' </summary>
        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        ''' <summary>
        ''' ButtonCustom2 is not handed to the decorations, so no second button ever appears and
        ''' nothing raises a click for it, unlike DotNetBar's TextBoxX, which can show a second
        ''' custom button.
        ''' </summary>
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
        Public Property DisabledBackColor As Color = Color.Empty
        Public Property PreventEnterBeep As Boolean

        Public Property WatermarkText As String
            Get
                Return _decorations.WatermarkText
            End Get
            Set(value As String)
                _decorations.WatermarkText = If(value, "")
                _decorations.Refresh()
            End Set
        End Property

        Public Property WatermarkColor As Color
            Get
                Return _decorations.WatermarkColor
            End Get
            Set(value As Color)
                _decorations.WatermarkColor = value
            End Set
        End Property

        Public Property WatermarkFont As Font
            Get
                Return _decorations.WatermarkFont
            End Get
            Set(value As Font)
                _decorations.WatermarkFont = value
            End Set
        End Property

        Public Property WatermarkImage As Image
            Get
                Return _decorations.WatermarkImage
            End Get
            Set(value As Image)
                _decorations.WatermarkImage = value
            End Set
        End Property

        ''' <summary>Enter does not beep when PreventEnterBeep is set.</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If PreventEnterBeep AndAlso Not Multiline AndAlso e.KeyChar = ChrW(13) Then e.Handled = True
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Combo box that shows its items' text (ComboItem or any object) and a watermark while nothing is chosen.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property DisabledBackColor As Color = Color.Empty
        Public Property DisabledForeColor As Color = Color.Empty
        ''' <summary>
        ''' FocusHighlightColor and Style are only stored here, while DotNetBar's ComboBoxEx uses
        ''' them to colour the focused box and choose its visual style.
        ''' </summary>
        Public Property FocusHighlightColor As Color = Color.Empty
        Public Property Style As eDotNetBarStyle
        Public Property WatermarkColor As Color = SystemColors.GrayText
        Public Property WatermarkFont As Font
        Private _watermarkText As String = ""
        Public Property WatermarkText As String
            Get
                Return _watermarkText
            End Get
            Set(value As String)
                _watermarkText = If(value, "")
                Invalidate()
            End Set
        End Property

        ''' <summary>Owner-drawn items are drawn with their text; an empty box shows the watermark.</summary>
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            Dim text As String
            Dim color As Color
            Dim font As Font = If(e.Font, Me.Font)
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                text = GetItemText(Items(e.Index))
                color = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, SystemColors.HighlightText, If(Enabled, ForeColor, If(DisabledForeColor.IsEmpty, SystemColors.GrayText, DisabledForeColor)))
            Else
                text = _watermarkText
                color = WatermarkColor
                If WatermarkFont IsNot Nothing Then font = WatermarkFont
            End If
            TextRenderer.DrawText(e.Graphics, text, font, e.Bounds, color, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        ''' <summary>The text shown; empty while nothing is chosen.</summary>
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Check box with a text colour and a value held for the checked state.</summary>
    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' CheckValue is a plain stored value here, not tied to Checked: setting it does not tick
        ''' the box, and ticking the box does not change it, unlike DotNetBar's CheckBoxX, where
        ''' CheckValue follows the check state.
        ''' </summary>
        Public Property CheckValue As Object
        ''' <summary>
        ''' Style and BackgroundStyle are only stored and change nothing drawn, unlike DotNetBar,
        ''' which renders the check box in the chosen style.
        ''' </summary>
        Public Property Style As eDotNetBarStyle

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    ''' <summary>The project's data grid.</summary>
    Public Class DataGridViewX
        Inherits DataGridView

        Public Sub New()
            RowTemplate.HeaderCell = New DataGridViewXRowHeaderCell
        End Sub
    End Class

    ''' <summary>Row header cell that takes any value as its text (Mono's own takes only strings).</summary>
    Public Class DataGridViewXRowHeaderCell
        Inherits DataGridViewRowHeaderCell

        Protected Overrides Function SetValue(rowIndex As Integer, value As Object) As Boolean
            Return MyBase.SetValue(rowIndex, If(value Is Nothing OrElse TypeOf value Is String, value, Convert.ToString(value, CultureInfo.CurrentCulture)))
        End Function
    End Class

    ''' <summary>Grid cell whose numeric value is shown in its column's display format.</summary>
    Public Class DataGridViewDoubleInputCell
        Inherits DataGridViewTextBoxCell

        Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As TypeConverter, formattedValueTypeConverter As TypeConverter, context As DataGridViewDataErrorContexts) As Object
            Dim column As DataGridViewDoubleInputColumn = TryCast(OwningColumn, DataGridViewDoubleInputColumn)
            If column IsNot Nothing AndAlso column.DisplayFormat <> "" AndAlso value IsNot Nothing AndAlso value IsNot DBNull.Value Then
                Dim d As Double
                If Double.TryParse(Convert.ToString(value, CultureInfo.CurrentCulture), NumberStyles.Float, CultureInfo.CurrentCulture, d) Then
                    Return d.ToString(column.DisplayFormat, CultureInfo.CurrentCulture)
                End If
            End If
            Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function
    End Class

    ''' <summary>Grid column of Double values with a display format.</summary>
    Public Class DataGridViewDoubleInputColumn
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            CellTemplate = New DataGridViewDoubleInputCell
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property DisplayFormat As String = ""
        ''' <summary>
        ''' Increment and MinValue are copied by Clone but never enforced, since cells edit in a
        ''' plain text box: no stepping by Increment, and values below MinValue are kept, unlike
        ''' DotNetBar's column, which edits with a numeric input control.
        ''' </summary>
        Public Property Increment As Double = 1
        Public Property MinValue As Double = Double.MinValue

        Public Overrides Function Clone() As Object
            Dim c As DataGridViewDoubleInputColumn = CType(MyBase.Clone(), DataGridViewDoubleInputColumn)
            c.DisplayFormat = DisplayFormat
            c.Increment = Increment
            c.MinValue = MinValue
            Return c
        End Function
    End Class

    ''' <summary>Grid column of text labels; WordWrap wraps the cell text.</summary>
    Public Class DataGridViewLabelXColumn
        Inherits DataGridViewTextBoxColumn

        Public Property Text As String = ""

        Public Property WordWrap As Boolean
            Get
                Return DefaultCellStyle.WrapMode = DataGridViewTriState.True
            End Get
            Set(value As Boolean)
                DefaultCellStyle.WrapMode = If(value, DataGridViewTriState.True, DataGridViewTriState.False)
            End Set
        End Property
    End Class

    ''' <summary>Grid column of drop-down lists.</summary>
    Public Class DataGridViewComboBoxExColumn
        Inherits DataGridViewComboBoxColumn
    End Class

    ''' <summary>A horizontal or vertical line drawn in the fore colour.</summary>
    Public Class Line
        Inherits Control
        Private _vertical As Boolean
        Private _thickness As Integer = 1

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            TabStop = False
        End Sub

        Public Property VerticalLine As Boolean
            Get
                Return _vertical
            End Get
            Set(value As Boolean)
                _vertical = value
                Invalidate()
            End Set
        End Property

        Public Property Thickness As Integer
            Get
                Return _thickness
            End Get
            Set(value As Integer)
                _thickness = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(ForeColor, Math.Max(1, _thickness))
                If _vertical Then
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
                Else
                    e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub
    End Class

    ''' <summary>Progress bar that also holds a status text, drawn on the bar while TextVisible.</summary>
    Public Class ProgressBarX
        Inherits ProgressBar
        Private _textVisible As Boolean
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(value As Boolean)
                _textVisible = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso _textVisible AndAlso Not String.IsNullOrEmpty(Text) AndAlso IsHandleCreated Then
                Using g As Graphics = CreateGraphics()
                    TextRenderer.DrawText(g, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End Using
            End If
        End Sub

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>Popup that shows its Content beside its TargetControl.</summary>
    Public Class Flyout
        Inherits Component
        Private _popup As Form
        Private _target As Control
        Private _displayMode As eFlyoutDisplayMode = eFlyoutDisplayMode.Manual

        Public Event FlyoutClosing As FormClosingEventHandler
        Public Event PrepareContent As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Content As Control
        Public Property BackColor As Color = SystemColors.Control
        Public Property CloseMode As eFlyoutCloseMode
        ''' <summary>
        ''' DropShadow and PointerSide's callout are not drawn: the popup is a plain tool window,
        ''' and PointerSide only picks the anchor corner, unlike DotNetBar's Flyout, which draws a
        ''' shadow and a pointer toward its target.
        ''' </summary>
        Public Property DropShadow As Boolean
        Public Property PointerSide As ePointerSide
        Public Property ActivateOnShow As Boolean
        Public Property Parent As Control

        ''' <summary>With MouseOver/MouseHover the popup shows when the mouse enters the target.</summary>
        Public Property DisplayMode As eFlyoutDisplayMode
            Get
                Return _displayMode
            End Get
            Set(value As eFlyoutDisplayMode)
                _displayMode = value
                HookTarget()
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.MouseEnter, AddressOf Target_MouseEnter
                    RemoveHandler _target.MouseHover, AddressOf Target_MouseHover
                    RemoveHandler _target.Click, AddressOf Target_Click
                End If
                _target = value
                HookTarget()
            End Set
        End Property

        Private Sub HookTarget()
            If _target Is Nothing Then Return
            RemoveHandler _target.MouseEnter, AddressOf Target_MouseEnter
            RemoveHandler _target.MouseHover, AddressOf Target_MouseHover
            RemoveHandler _target.Click, AddressOf Target_Click
            AddHandler _target.MouseEnter, AddressOf Target_MouseEnter
            AddHandler _target.MouseHover, AddressOf Target_MouseHover
            AddHandler _target.Click, AddressOf Target_Click
        End Sub

        Private Sub Target_MouseEnter(sender As Object, e As EventArgs)
            If _displayMode = eFlyoutDisplayMode.MouseOver Then Show()
        End Sub

        Private Sub Target_MouseHover(sender As Object, e As EventArgs)
            If _displayMode = eFlyoutDisplayMode.MouseHover Then Show()
        End Sub

        Private Sub Target_Click(sender As Object, e As EventArgs)
            If _displayMode = eFlyoutDisplayMode.AutoExpand Then Show()
        End Sub

        ''' <summary>Shows the popup beside the target control.</summary>
        Public Sub Show()
            Show(_target)
        End Sub

        ''' <summary>Shows the popup beside the given control.</summary>
        Public Sub Show(target As Object)
            Dim anchor As Control = TryCast(target, Control)
            If anchor Is Nothing Then anchor = _target
            RaiseEvent PrepareContent(Me, EventArgs.Empty)
            If _popup Is Nothing OrElse _popup.IsDisposed Then
                _popup = New Form With {
                    .FormBorderStyle = FormBorderStyle.FixedToolWindow,
                    .ShowInTaskbar = False,
                    .StartPosition = FormStartPosition.Manual,
                    .ControlBox = False,
                    .Text = ""}
                AddHandler _popup.FormClosing, AddressOf Popup_FormClosing
                AddHandler _popup.Deactivate, AddressOf Popup_Deactivate
            End If
            _popup.BackColor = BackColor
            If Content IsNot Nothing AndAlso Content.Parent IsNot _popup Then
                _popup.ClientSize = Content.Size
                Content.Location = Point.Empty
                _popup.Controls.Add(Content)
                Content.Visible = True
            End If
            Dim screenPoint As Point
            If anchor IsNot Nothing AndAlso anchor.IsHandleCreated Then
                screenPoint = If(PointerSide = ePointerSide.Left, anchor.PointToScreen(New Point(anchor.Width, 0)), anchor.PointToScreen(New Point(0, anchor.Height)))
            Else
                screenPoint = Cursor.Position
            End If
            _popup.Location = screenPoint
            Dim owner As Form = If(anchor IsNot Nothing, anchor.FindForm(), Nothing)
            If Not _popup.Visible Then
                If owner IsNot Nothing AndAlso owner IsNot _popup AndAlso Not owner.IsDisposed Then
                    _popup.Show(owner)
                Else
                    _popup.Show()
                End If
            End If
            If Not ActivateOnShow AndAlso owner IsNot Nothing Then owner.Activate()
        End Sub

        ''' <summary>Closes the popup; FlyoutClosing may cancel.</summary>
        Public Sub Close()
            If _popup Is Nothing OrElse _popup.IsDisposed OrElse Not _popup.Visible Then Return
            Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
            RaiseEvent FlyoutClosing(Me, e)
            If e.Cancel Then Return
            _popup.Hide()
        End Sub

        Private Sub Popup_FormClosing(sender As Object, e As FormClosingEventArgs)
            If e.CloseReason = CloseReason.UserClosing Then
                e.Cancel = True
                Close()
            End If
        End Sub

        Private Sub Popup_Deactivate(sender As Object, e As EventArgs)
            If (CloseMode And (eFlyoutCloseMode.ClickOutside Or eFlyoutCloseMode.ParentFormDeactivate Or eFlyoutCloseMode.LostFocus)) <> 0 Then Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _popup IsNot Nothing Then
                If Content IsNot Nothing AndAlso Content.Parent Is _popup Then _popup.Controls.Remove(Content)
                _popup.Dispose()
                _popup = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A small alert window that shows a message for a few seconds at a corner of the screen.</summary>
    Public NotInheritable Class DesktopAlert
        Private Sub New()
        End Sub

        ''' <summary>Shows text (simple &lt;b&gt; and &lt;br/&gt; markup) at the given corner.</summary>
        Public Shared Sub Show(text As String, position As eAlertPosition, owner As Control)
            ' Only line breaks survive; every other tag, bold included, is stripped to plain text,
            ' unlike DotNetBar's DesktopAlert, which renders its text markup.
            Dim plain As String = System.Text.RegularExpressions.Regex.Replace(If(text, ""), "<br\s*/?>", vbCrLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            plain = System.Text.RegularExpressions.Regex.Replace(plain, "<[^>]+>", "")
            Dim alert As New Form With {
                .FormBorderStyle = FormBorderStyle.FixedToolWindow,
                .ShowInTaskbar = False,
                .StartPosition = FormStartPosition.Manual,
                .TopMost = True,
                .ControlBox = False,
                .Size = New Size(300, 90)}
            alert.Controls.Add(New Label With {.Text = plain.Trim(), .Dock = DockStyle.Fill, .Padding = New Padding(8), .TextAlign = ContentAlignment.MiddleLeft})
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            Select Case position
                Case eAlertPosition.TopLeft : alert.Location = New Point(area.Left, area.Top)
                Case eAlertPosition.TopRight : alert.Location = New Point(area.Right - alert.Width, area.Top)
                Case eAlertPosition.BottomLeft : alert.Location = New Point(area.Left, area.Bottom - alert.Height)
                Case Else : alert.Location = New Point(area.Right - alert.Width, area.Bottom - alert.Height)
            End Select
            Dim timer As New Timer With {.Interval = 3000}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       alert.Close()
                                   End Sub
            AddHandler alert.Click, Sub() alert.Close()
            Dim ownerForm As Form = If(owner IsNot Nothing, owner.FindForm(), Nothing)
            If ownerForm IsNot Nothing AndAlso ownerForm.Visible Then alert.Show(ownerForm) Else alert.Show()
            timer.Start()
        End Sub
    End Class
End Namespace
