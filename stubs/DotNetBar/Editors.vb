' Stand-in for DotNetBar's DevComponents.Editors (DoubleInput, ComboItem, Calculator and the input buttons),
' written from this project's calls.
Imports System.ComponentModel
Imports System.Globalization
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors
    ''' <summary>Settings of one of an input's buttons (custom, clear, free text, drop down).</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class InputButtonSettings
        Private _visible As Boolean
        Private _image As Image
        Private _symbol As String = ""
        Friend Event SettingsChanged As EventHandler

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RaiseEvent SettingsChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                RaiseEvent SettingsChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Symbol As String
            Get
                Return _symbol
            End Get
            Set(value As String)
                _symbol = value
                RaiseEvent SettingsChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Checked As Boolean
        Public Property Shortcut As eShortcut
        Public Property DisplayPosition As Integer
    End Class

    ''' <summary>Shows a text box's watermark while it is empty, and its custom button.</summary>
    Friend Class TextBoxDecorations
        Private ReadOnly _box As TextBox
        Private ReadOnly _watermark As New Label
        Private ReadOnly _button As New Button
        Private ReadOnly _settings As InputButtonSettings

        Public Sub New(box As TextBox, settings As InputButtonSettings, onButtonClick As EventHandler)
            _box = box
            _settings = settings
            _watermark.AutoSize = False
            _watermark.Dock = DockStyle.Fill
            _watermark.BackColor = Color.Transparent
            _watermark.ForeColor = SystemColors.GrayText
            _watermark.Visible = False
            _watermark.Cursor = Cursors.IBeam
            AddHandler _watermark.Click, Sub() _box.Focus()
            _button.Dock = DockStyle.Right
            _button.Width = 20
            _button.FlatStyle = FlatStyle.Flat
            _button.FlatAppearance.BorderSize = 0
            _button.TabStop = False
            _button.Cursor = Cursors.Default
            _button.Visible = False
            AddHandler _button.Click, onButtonClick
            AddHandler settings.SettingsChanged, Sub() UpdateButton()
            box.Controls.Add(_button)
            box.Controls.Add(_watermark)
            AddHandler box.TextChanged, Sub() Refresh()
            AddHandler box.GotFocus, Sub() Refresh()
            AddHandler box.LostFocus, Sub() Refresh()
        End Sub

        Public WatermarkText As String = ""
        Public WatermarkEnabled As Boolean = True

        Public Property WatermarkColor As Color
            Get
                Return _watermark.ForeColor
            End Get
            Set(value As Color)
                _watermark.ForeColor = value
            End Set
        End Property

        Public Property WatermarkFont As Font
            Get
                Return _watermark.Font
            End Get
            Set(value As Font)
                _watermark.Font = value
            End Set
        End Property

        Public Property WatermarkAlignment As ContentAlignment
            Get
                Return _watermark.TextAlign
            End Get
            Set(value As ContentAlignment)
                _watermark.TextAlign = value
            End Set
        End Property

        Public Property WatermarkImage As Image
            Get
                Return _watermark.Image
            End Get
            Set(value As Image)
                _watermark.Image = value
                _watermark.ImageAlign = ContentAlignment.MiddleLeft
            End Set
        End Property

        Public Sub Refresh()
            _watermark.Text = WatermarkText
            _watermark.Visible = WatermarkEnabled AndAlso Not String.IsNullOrEmpty(WatermarkText) AndAlso _box.TextLength = 0 AndAlso Not _box.Focused
        End Sub

        Private Sub UpdateButton()
            _button.Visible = _settings.Visible
            _button.Image = _settings.Image
            ' Any non-empty Symbol gives a plain "x" caption in this stub, while DotNetBar draws
            ' the symbol's own glyph on the button.
            _button.Text = If(_settings.Image Is Nothing, If(String.IsNullOrEmpty(_settings.Symbol), "...", "x"), "")
        End Sub
    End Class

    ''' <summary>Base of the editors: a text box with a watermark shown while it is empty.</summary>
    Public Class VisualControlBase
        Inherits TextBox
        Implements ISupportInitialize
        Friend ReadOnly Decorations As TextBoxDecorations
        Private _disabledBackColor As Color = Color.Empty
        Private _disabledForeColor As Color = Color.Empty

        Public Event ButtonCustomClick As EventHandler

        Public Sub New()
            Decorations = New TextBoxDecorations(Me, ButtonCustom, Sub(s, e) RaiseEvent ButtonCustomClick(Me, EventArgs.Empty))
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>
        ''' In this stub the style is held but never read, so it changes no border or background; in
        ''' DotNetBar this style paints the control's border and background.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        ''' <summary>
        ''' Only ButtonCustom is tied to a drawn button here, so setting Visible on this one shows
        ''' nothing; in DotNetBar a visible ButtonClear appears in the control and clears its value.
        ''' </summary>
        Public ReadOnly Property ButtonClear As New InputButtonSettings
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public Property FieldNavigation As eInputFieldNavigation
        Public Property Style As eDotNetBarStyle

        Public Property WatermarkText As String
            Get
                Return Decorations.WatermarkText
            End Get
            Set(value As String)
                Decorations.WatermarkText = If(value, "")
                Decorations.Refresh()
            End Set
        End Property

        Public Property WatermarkColor As Color
            Get
                Return Decorations.WatermarkColor
            End Get
            Set(value As Color)
                Decorations.WatermarkColor = value
            End Set
        End Property

        Public Property WatermarkFont As Font
            Get
                Return Decorations.WatermarkFont
            End Get
            Set(value As Font)
                Decorations.WatermarkFont = value
            End Set
        End Property

        Public Property WatermarkEnabled As Boolean
            Get
                Return Decorations.WatermarkEnabled
            End Get
            Set(value As Boolean)
                Decorations.WatermarkEnabled = value
                Decorations.Refresh()
            End Set
        End Property

        Private _watermarkAlignment As eTextAlignment
        Public Property WatermarkAlignment As eTextAlignment
            Get
                Return _watermarkAlignment
            End Get
            Set(value As eTextAlignment)
                _watermarkAlignment = value
                Decorations.WatermarkAlignment = If(value = eTextAlignment.Right, ContentAlignment.MiddleRight, If(value = eTextAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
            End Set
        End Property

        ''' <summary>Back colour while the control is disabled.</summary>
        Public Property DisabledBackColor As Color
            Get
                Return _disabledBackColor
            End Get
            Set(value As Color)
                _disabledBackColor = value
                ApplyEnabledColors()
            End Set
        End Property

        ''' <summary>Fore colour while the control is disabled.</summary>
        Public Property DisabledForeColor As Color
            Get
                Return _disabledForeColor
            End Get
            Set(value As Color)
                _disabledForeColor = value
                ApplyEnabledColors()
            End Set
        End Property

        Private _enabledBackColor As Color = Color.Empty
        Private _enabledForeColor As Color = Color.Empty
        Private _applying As Boolean

        Private Sub ApplyEnabledColors()
            If Enabled Then Return
            _applying = True
            If Not _disabledBackColor.IsEmpty Then MyBase.BackColor = _disabledBackColor
            If Not _disabledForeColor.IsEmpty Then MyBase.ForeColor = _disabledForeColor
            _applying = False
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            If Enabled Then
                _applying = True
                If Not _enabledBackColor.IsEmpty Then MyBase.BackColor = _enabledBackColor
                If Not _enabledForeColor.IsEmpty Then MyBase.ForeColor = _enabledForeColor
                _applying = False
            Else
                _enabledBackColor = MyBase.BackColor
                _enabledForeColor = MyBase.ForeColor
                ApplyEnabledColors()
            End If
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            If Not _applying AndAlso Enabled Then _enabledBackColor = MyBase.BackColor
            MyBase.OnBackColorChanged(e)
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            If Not _applying AndAlso Enabled Then _enabledForeColor = MyBase.ForeColor
            MyBase.OnForeColorChanged(e)
        End Sub

        ''' <summary>True between BeginInit and EndInit, while the designer sets the properties.</summary>
        Protected Initializing As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
        End Sub

        ''' <summary>The text the control shows; empty when it holds no value.</summary>
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Base of the numeric inputs: raises ValueChanged when the value changes.</summary>
    Public Class NumericInputBase
        Inherits VisualControlBase
        Public Event ValueChanged As EventHandler
        Protected Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>Numeric input of a Double: Value, range, display format, ValueChanged when the value changes.</summary>
    Public Class DoubleInput
        Inherits NumericInputBase
        Private _value As Double
        Private _hasValue As Boolean
        Private _displayFormat As String = ""
        Private _settingText As Boolean

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
        End Sub

        Public Property MinValue As Double = Double.MinValue
        Public Property MaxValue As Double = Double.MaxValue
        Public Property Increment As Double = 1
        ''' <summary>
        ''' In this stub the control is only stored: there is no drop-down button and it is never
        ''' shown. In DotNetBar it opens in a popup when the drop-down button is pressed.
        ''' </summary>
        Public Property DropDownControl As Control
        Public Property LockUpdateChecked As Boolean
        ''' <summary>
        ''' The flag is only stored here, so no check box appears; in DotNetBar it shows a check box
        ''' in the control.
        ''' </summary>
        Public Property ShowCheckBox As Boolean

        Public Property DisplayFormat As String
            Get
                Return _displayFormat
            End Get
            Set(value As String)
                _displayFormat = If(value, "")
                ShowValue()
            End Set
        End Property

        ''' <summary>The value; 0 while the control is empty.</summary>
        Public Property Value As Double
            Get
                Return If(_hasValue, _value, 0)
            End Get
            Set(value As Double)
                SetValue(True, value)
            End Set
        End Property

        ''' <summary>The value as an object; Nothing while the control is empty.</summary>
        Public Property ValueObject As Object
            Get
                Return If(_hasValue, CObj(_value), Nothing)
            End Get
            Set(value As Object)
                If value Is Nothing OrElse value Is DBNull.Value OrElse (TypeOf value Is String AndAlso CStr(value).Trim() = "") Then
                    SetValue(False, 0)
                Else
                    SetValue(True, Convert.ToDouble(value, CultureInfo.CurrentCulture))
                End If
            End Set
        End Property

        Private Sub SetValue(hasValue As Boolean, value As Double)
            Dim changed As Boolean = hasValue <> _hasValue OrElse value <> _value
            _hasValue = hasValue
            _value = If(hasValue, value, 0)
            ShowValue()
            If changed AndAlso Not Initializing Then OnValueChanged(EventArgs.Empty)
        End Sub

        Private Sub ShowValue()
            _settingText = True
            If Not _hasValue Then
                MyBase.Text = ""
            ElseIf _displayFormat <> "" Then
                MyBase.Text = _value.ToString(_displayFormat, CultureInfo.CurrentCulture)
            Else
                MyBase.Text = _value.ToString(CultureInfo.CurrentCulture)
            End If
            _settingText = False
        End Sub

        ''' <summary>Typing updates the value as soon as the text is a number in range.</summary>
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _settingText Then
                Dim typed As Double
                Dim t As String = MyBase.Text.Trim()
                If t = "" Then
                    If _hasValue Then
                        _hasValue = False
                        _value = 0
                        OnValueChanged(EventArgs.Empty)
                    End If
                ElseIf Double.TryParse(t, NumberStyles.Float, CultureInfo.CurrentCulture, typed) AndAlso typed >= MinValue AndAlso typed <= MaxValue Then
                    If Not _hasValue OrElse typed <> _value Then
                        _hasValue = True
                        _value = typed
                        OnValueChanged(EventArgs.Empty)
                    End If
                End If
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>Only characters of a number are typed in.</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Return
            Dim nf As NumberFormatInfo = CultureInfo.CurrentCulture.NumberFormat
            Dim k As String = e.KeyChar.ToString()
            If k = nf.NumberDecimalSeparator OrElse k = nf.NegativeSign OrElse k = "e" OrElse k = "E" OrElse k = "+" Then Return
            e.Handled = True
        End Sub

        ''' <summary>On leaving, the text shows the value in its display format again.</summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            ShowValue()
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>Up and down keys step the value by Increment.</summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse Me.ReadOnly Then Return
            If e.KeyCode = Keys.Up AndAlso Value + Increment <= MaxValue Then
                Value = Value + Increment : e.Handled = True
            ElseIf e.KeyCode = Keys.Down AndAlso Value - Increment >= MinValue Then
                Value = Value - Increment : e.Handled = True
            End If
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim parsed As Double
                If String.IsNullOrEmpty(value) OrElse value.Trim() = "" Then
                    SetValue(False, 0)
                ElseIf Double.TryParse(value, NumberStyles.Float, CultureInfo.CurrentCulture, parsed) Then
                    SetValue(True, parsed)
                Else
                    ' Text that is not a number is shown as it is; the control then holds no value.
                    SetValue(False, 0)
                    _settingText = True
                    MyBase.Text = value
                    _settingText = False
                End If
            End Set
        End Property
    End Class

    ''' <summary>An item of a ComboBoxEx: it shows its Text.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class ComboItem
        Inherits Component
        Public Property Text As String = ""
        Public Property Value As Object
        Public Property FontName As String = ""
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>A small calculator: digit and operator keys and a display.</summary>
    Public Class Calculator
        Inherits UserControl
        Private ReadOnly _display As New TextBox
        Private _accumulator As Double
        Private _pending As String = ""
        Private _fresh As Boolean = True

        Public Sub New()
            _display.ReadOnly = True
            _display.TextAlign = HorizontalAlignment.Right
            _display.Dock = DockStyle.Top
            _display.Text = "0"
            Dim keys As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 4, .RowCount = 5}
            For i As Integer = 0 To 3
                keys.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25))
            Next
            For i As Integer = 0 To 4
                keys.RowStyles.Add(New RowStyle(SizeType.Percent, 20))
            Next
            For Each k As String In {"7", "8", "9", "/", "4", "5", "6", "*", "1", "2", "3", "-", "0", ".", "=", "+", "C"}
                Dim b As New Button With {.Text = k, .Dock = DockStyle.Fill, .Margin = New Padding(1)}
                AddHandler b.Click, Sub(s, e) Press(CType(s, Button).Text)
                keys.Controls.Add(b)
            Next
            Controls.Add(keys)
            Controls.Add(_display)
        End Sub

        Private Sub Press(k As String)
            Select Case k
                Case "C"
                    _accumulator = 0 : _pending = "" : _display.Text = "0" : _fresh = True
                Case "+", "-", "*", "/", "="
                    Dim x As Double = Val(_display.Text)
                    Select Case _pending
                        Case "+" : _accumulator += x
                        Case "-" : _accumulator -= x
                        Case "*" : _accumulator *= x
                        Case "/" : _accumulator = If(x = 0, Double.NaN, _accumulator / x)
                        Case Else : _accumulator = x
                    End Select
                    _display.Text = _accumulator.ToString(CultureInfo.InvariantCulture)
                    _pending = If(k = "=", "", k)
                    _fresh = True
                Case Else
                    If _fresh Then _display.Text = "" : _fresh = False
                    If k <> "." OrElse Not _display.Text.Contains(".") Then _display.Text &= k
            End Select
        End Sub
    End Class
End Namespace
