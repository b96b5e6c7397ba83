' Stand-in for Krypton's ComponentFactory.Krypton.Toolkit (form and controls), written from this
' project's calls. Each control derives from the nearest Windows Forms control and shows its text,
' values, images and fonts; palette states hold their values (Toolkit.Palette.vb).
Option Strict On
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>Text, extra text and image of a label, check box or button.</summary>
    Public Class ContentValues
        Friend Owner As Action
        Private _text As String = ""
        Private _extraText As String = ""
        Private _image As Image

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property

        Public Property ExtraText As String
            Get
                Return _extraText
            End Get
            Set(value As String)
                _extraText = If(value, "")
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property

        Public Property ImageTransparentColor As Color = Color.Empty
        Public ReadOnly Property ImageStates As New ImageStates()
    End Class

    ''' <summary>Images of a button or label in its states.</summary>
    Public Class ImageStates
        Public Property ImageNormal As Image
        Public Property ImageTracking As Image
        Public Property ImagePressed As Image
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedTracking As Image
        Public Property ImageCheckedPressed As Image
    End Class

    ''' <summary>Heading, description and image of a header.</summary>
    Public Class HeaderValuesBase
        Friend Owner As Action
        Private _heading As String = ""
        Private _description As String = ""
        Private _image As Image

        Public Property Heading As String
            Get
                Return _heading
            End Get
            Set(value As String)
                _heading = If(value, "")
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = If(value, "")
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property

        Public Property ImageTransparentColor As Color = Color.Empty
    End Class

    Friend Module KryptonText
        ''' <summary>The tooltips of button specs and navigator tabs, shown also on a tool's form that sits in a page.</summary>
        Friend ReadOnly KryptonToolTip As New ToolTip() With {.ShowAlways = True}

        ''' <summary>A tooltip's title and body as one text, on two lines as the ribbon shows them.</summary>
        Function ToolTipText(title As String, body As String) As String
            Return If(title <> "" AndAlso body <> "", title & vbCrLf & body, title & body)
        End Function

        ''' <summary>Text and extra text as the control shows them.</summary>
        Function Join(text As String, extraText As String) As String
            If String.IsNullOrEmpty(extraText) Then Return text
            If String.IsNullOrEmpty(text) Then Return extraText
            Return text & " " & extraText
        End Function

        ''' <summary>Font and colour of the first state that sets them, applied to the control.</summary>
        Sub ApplyText(c As Control, ParamArray texts As PaletteContentText())
            For Each t In texts
                If t IsNot Nothing AndAlso t.Font IsNot Nothing Then
                    If Not c.Font.Equals(t.Font) Then c.Font = t.Font
                    Exit For
                End If
            Next
            For Each t In texts
                If t IsNot Nothing AndAlso Not t.Color1.IsEmpty Then
                    c.ForeColor = t.Color1
                    Exit For
                End If
            Next
        End Sub

        Sub ApplyContent(c As Control, ParamArray contents As PaletteContent())
            For Each t In contents
                If t IsNot Nothing AndAlso t.Font IsNot Nothing Then
                    If Not c.Font.Equals(t.Font) Then c.Font = t.Font
                    Exit For
                End If
            Next
            For Each t In contents
                If t IsNot Nothing AndAlso Not t.Color1.IsEmpty Then
                    c.ForeColor = t.Color1
                    Exit For
                End If
            Next
        End Sub

        Function NewStates(owner As Action) As PaletteStates
            Return New PaletteStates() With {.Owner = owner}
        End Function
    End Module

    Public Class KryptonForm
        Inherits Form
        Implements IGlobalPalette
        Private ReadOnly _buttonSpecs As New KryptonCollection(Of ButtonSpecAny)(Me)

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateActive As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateInactive As PaletteStates = NewStates(AddressOf ApplyStates)
        ''' <summary>
        ''' Stored only in this stub, whereas Krypton shows this extra text in the form's caption
        ''' after its main text.
        ''' </summary>
        Public Property TextExtra As String = ""
        Public Property PaletteMode As PaletteMode
        ''' <summary>
        ''' GroupBackStyle and HeaderStyle are stored only here, whereas Krypton takes the look of
        ''' the form's back and caption from them.
        ''' </summary>
        Public Property GroupBackStyle As PaletteBackStyle = PaletteBackStyle.FormMain
        Public Property HeaderStyle As HeaderStyle = HeaderStyle.Form

        Private _specStrip As FlowLayoutPanel
        Private _loaded As Boolean
        Private _allowToolTips As Boolean

        ''' <summary>Whether the form's button specs show their tooltips.</summary>
        Public Property AllowButtonSpecToolTips As Boolean
            Get
                Return _allowToolTips
            End Get
            Set(value As Boolean)
                _allowToolTips = value
                ShowSpecs()
            End Set
        End Property

        Public Sub New()
            _buttonSpecs.Changed = AddressOf ShowSpecs
            KryptonManager.Join(Me)
        End Sub

        Public ReadOnly Property ButtonSpecs As KryptonCollection(Of ButtonSpecAny)
            Get
                Return _buttonSpecs
            End Get
        End Property

        ''' <summary>
        ''' Load runs once for a form shown modeless, as on .NET (Mono raises it again when an open tool's form
        ''' moves into a new page); a dialog still loads at each ShowDialog. The form's button specs show as small
        ''' buttons at its top right corner.
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            If _loaded AndAlso Not Modal Then Return
            _loaded = True
            ShowSpecs()
            MyBase.OnLoad(e)
        End Sub

        Private Sub ShowSpecs()
            If Not _loaded Then Return
            If _specStrip Is Nothing Then
                If _buttonSpecs.Count = 0 Then Return
                _specStrip = New FlowLayoutPanel() With {.WrapContents = False,
                    .FlowDirection = FlowDirection.RightToLeft, .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
                Controls.Add(_specStrip)
            End If
            _specStrip.Controls.Clear()
            For Each spec In _buttonSpecs
                _specStrip.Controls.Add(spec.CreateButton(_allowToolTips))
            Next
            _specStrip.Size = _specStrip.GetPreferredSize(Size.Empty)
            _specStrip.Location = New Point(ClientSize.Width - _specStrip.Width, 0)
            _specStrip.BringToFront()
            ' The strip stands for Krypton's caption, outside the client area the designer sized: the form grows by it,
            ' and docked content starts below it, so no spec covers another control's.
            If WindowState = FormWindowState.Normal Then Height += _specStrip.Height - Padding.Top
            Padding = New Padding(0, _specStrip.Height, 0, 0)
        End Sub

        Private Sub ApplyStates()
            If StateCommon.Back.Color1 <> Color.Empty Then BackColor = StateCommon.Back.Color1
        End Sub

        Private Sub ApplyPalette() Implements IGlobalPalette.ApplyPalette
            If PaletteMode = PaletteMode.Global AndAlso StateCommon.Back.Color1.IsEmpty Then BackColor = KryptonManager.Back
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label
        Private _values As ContentValues

        Public Sub New()
            AutoSize = True
            _values = New ContentValues() With {.Owner = AddressOf ShowValues}
        End Sub

        Public ReadOnly Property Values As ContentValues
            Get
                Return _values
            End Get
        End Property

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(AddressOf ApplyStates)
        ''' <summary>
        ''' LabelStyle and Orientation are stored only in this stub, whereas Krypton takes the
        ''' label's palette look from the style and turns its text for a Left or Right orientation.
        ''' </summary>
        Public Property LabelStyle As LabelStyle = LabelStyle.NormalControl
        Public Property Orientation As VisualOrientation = VisualOrientation.Top
        Public Property PaletteMode As PaletteMode

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                If _values Is Nothing Then Return MyBase.Text
                Return _values.Text
            End Get
            Set(value As String)
                If _values Is Nothing Then
                    MyBase.Text = value
                Else
                    _values.Text = value
                End If
            End Set
        End Property

        Private Sub ShowValues()
            MyBase.Text = Join(_values.Text, _values.ExtraText)
            If Image IsNot _values.Image Then
                Image = _values.Image
                ImageAlign = ContentAlignment.MiddleLeft
                TextAlign = ContentAlignment.MiddleRight
                If AutoSize Then Size = PreferredSize
            End If
        End Sub

        ''' <summary>Room for the image at the left of the text.</summary>
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Dim s = MyBase.GetPreferredSize(proposedSize)
            If Image Is Nothing Then Return s
            Return New Size(s.Width + Image.Width + 2, Math.Max(s.Height, Image.Height))
        End Function

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            ApplyText(Me, StateNormal.ShortText, StateCommon.ShortText)
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Private _values As ContentValues

        Public Sub New()
            _values = New ContentValues() With {.Owner = AddressOf ShowValues}
        End Sub

        Public ReadOnly Property Values As ContentValues
            Get
                Return _values
            End Get
        End Property

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(AddressOf ApplyStates)
        ''' <summary>
        ''' ButtonStyle and Orientation are stored only in this stub, whereas Krypton draws the
        ''' button in the style's palette look and turns its content for a Left or Right
        ''' orientation.
        ''' </summary>
        Public Property ButtonStyle As ButtonStyle = ButtonStyle.Standalone
        Public Property Orientation As VisualOrientation = VisualOrientation.Top
        Public Property PaletteMode As PaletteMode

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                If _values Is Nothing Then Return MyBase.Text
                Return _values.Text
            End Get
            Set(value As String)
                If _values Is Nothing Then
                    MyBase.Text = value
                Else
                    _values.Text = value
                End If
            End Set
        End Property

        Private Sub ShowValues()
            MyBase.Text = Join(_values.Text, _values.ExtraText)
            If Image IsNot _values.Image Then
                Image = _values.Image
                If Image IsNot Nothing AndAlso _values.Text <> "" Then
                    ImageAlign = ContentAlignment.MiddleLeft
                    TextImageRelation = TextImageRelation.ImageBeforeText
                End If
            End If
        End Sub

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            ApplyText(Me, StateNormal.Content.ShortText, StateCommon.Content.ShortText)
            If StateCommon.Back.Color1 <> Color.Empty Then BackColor = StateCommon.Back.Color1
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Private _values As ContentValues

        Public Sub New()
            AutoSize = True
            _values = New ContentValues() With {.Owner = AddressOf ShowValues}
        End Sub

        Public ReadOnly Property Values As ContentValues
            Get
                Return _values
            End Get
        End Property

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                If _values Is Nothing Then Return MyBase.Text
                Return _values.Text
            End Get
            Set(value As String)
                If _values Is Nothing Then
                    MyBase.Text = value
                Else
                    _values.Text = value
                End If
            End Set
        End Property

        Private Sub ShowValues()
            MyBase.Text = Join(_values.Text, _values.ExtraText)
            Image = _values.Image
        End Sub

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            ApplyText(Me, StateNormal.ShortText, StateCommon.ShortText)
        End Sub
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton
        Private _values As ContentValues

        Public Sub New()
            AutoSize = True
            _values = New ContentValues() With {.Owner = AddressOf ShowValues}
        End Sub

        Public ReadOnly Property Values As ContentValues
            Get
                Return _values
            End Get
        End Property

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                If _values Is Nothing Then Return MyBase.Text
                Return _values.Text
            End Get
            Set(value As String)
                If _values Is Nothing Then
                    MyBase.Text = value
                Else
                    _values.Text = value
                End If
            End Set
        End Property

        Private Sub ShowValues()
            MyBase.Text = Join(_values.Text, _values.ExtraText)
            Image = _values.Image
        End Sub

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            ApplyText(Me, StateNormal.ShortText, StateCommon.ShortText)
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
        Private ReadOnly _buttonSpecs As New KryptonCollection(Of ButtonSpecAny)(Me)

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        ''' <summary>
        ''' The active and disabled states take no owner here, so setting them changes nothing,
        ''' whereas Krypton draws the box with them while it has focus or is disabled.
        ''' </summary>
        Public ReadOnly Property StateActive As PaletteStates = NewStates(Nothing)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)

        ''' <summary>
        ''' The specs are held but never shown in this stub, whereas Krypton draws them as buttons
        ''' inside the text box.
        ''' </summary>
        Public ReadOnly Property ButtonSpecs As KryptonCollection(Of ButtonSpecAny)
            Get
                Return _buttonSpecs
            End Get
        End Property

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            ApplyContent(Me, StateNormal.Content, StateCommon.Content)
            If StateCommon.Back.Color1 <> Color.Empty Then BackColor = StateCommon.Back.Color1
        End Sub
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        ''' <summary>
        ''' As in the text box, the active and disabled states change nothing here, whereas Krypton
        ''' uses them for a focused or disabled box.
        ''' </summary>
        Public ReadOnly Property StateActive As PaletteStates = NewStates(Nothing)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            ApplyContent(Me, StateNormal.Content, StateCommon.Content)
        End Sub
    End Class

    Public Class KryptonRichTextBox
        Inherits RichTextBox

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateActive As PaletteStates = NewStates(Nothing)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            ApplyContent(Me, StateNormal.Content, StateCommon.Content)
            If StateCommon.Back.Color1 <> Color.Empty Then BackColor = StateCommon.Back.Color1
        End Sub
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize
        Private ReadOnly _buttonSpecs As New KryptonCollection(Of ButtonSpecAny)(Me)

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        ''' <summary>
        ''' The active and disabled states change nothing here, whereas Krypton draws the combo box
        ''' with them when it has focus or is disabled.
        ''' </summary>
        Public ReadOnly Property StateActive As PaletteStates = NewStates(Nothing)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)

        ''' <summary>
        ''' The specs are held but never shown in this stub, whereas Krypton draws them as buttons
        ''' beside the combo box's text.
        ''' </summary>
        Public ReadOnly Property ButtonSpecs As KryptonCollection(Of ButtonSpecAny)
            Get
                Return _buttonSpecs
            End Get
        End Property

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            ApplyContent(Me, StateNormal.ComboBox.Content, StateCommon.ComboBox.Content)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize, IGlobalPalette

        Public Sub New()
            KryptonManager.Join(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)
        Public Property PaletteMode As PaletteMode

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            If StateNormal.Color1 <> Color.Empty Then
                BackColor = StateNormal.Color1
            ElseIf StateCommon.Color1 <> Color.Empty Then
                BackColor = StateCommon.Color1
            End If
        End Sub

        Private Sub ApplyPalette() Implements IGlobalPalette.ApplyPalette
            If PaletteMode = PaletteMode.Global AndAlso StateNormal.Color1.IsEmpty AndAlso StateCommon.Color1.IsEmpty Then BackColor = KryptonManager.Back
        End Sub
    End Class

    ''' <summary>The panel of a KryptonHeaderGroup or of a side of a KryptonSplitContainer.</summary>
    Public Class KryptonGroupPanel
        Inherits KryptonPanel
    End Class

    ''' <summary>A header: a strip showing heading, description and image, with button specs at its side.</summary>
    Public Class KryptonHeader
        Inherits Control
        Implements IGlobalPalette
        Private ReadOnly _strip As HeaderStrip

        Public Sub New()
            _strip = New HeaderStrip(Me)
            _strip.Dock = DockStyle.Fill
            Controls.Add(_strip)
            Values = New HeaderValuesBase() With {.Owner = AddressOf ShowValues}
            ButtonSpecs = New KryptonCollection(Of ButtonSpecAny)(Me)
            ButtonSpecs.Changed = Sub() _strip.SetButtons(ButtonSpecs, _allowToolTips)
            Height = 28
            KryptonManager.Join(Me)
        End Sub

        Public ReadOnly Property Values As HeaderValuesBase
        Public ReadOnly Property ButtonSpecs As KryptonCollection(Of ButtonSpecAny)
        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)
        ''' <summary>
        ''' HeaderStyle and Orientation are stored only here, whereas Krypton takes the header's
        ''' palette look from the style and turns the header for a Left or Right orientation.
        ''' </summary>
        Public Property HeaderStyle As HeaderStyle = HeaderStyle.Primary
        Public Property Orientation As VisualOrientation = VisualOrientation.Top
        Private _allowToolTips As Boolean

        ''' <summary>Whether the header's button specs show their tooltips.</summary>
        Public Property AllowButtonSpecToolTips As Boolean
            Get
                Return _allowToolTips
            End Get
            Set(value As Boolean)
                _allowToolTips = value
                _strip.SetButtons(ButtonSpecs, value)
            End Set
        End Property

        ''' <summary>A header's text is its heading.</summary>
        Public Overrides Property Text As String
            Get
                If Values Is Nothing Then Return MyBase.Text
                Return Values.Heading
            End Get
            Set(value As String)
                If Values Is Nothing Then MyBase.Text = value Else Values.Heading = value
            End Set
        End Property

        Private Sub ShowValues()
            _strip.Show(Values)
        End Sub

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            _strip.ApplyStates(StateNormal, StateCommon)
        End Sub

        Private Sub ApplyPalette() Implements IGlobalPalette.ApplyPalette
            _strip.ApplyPalette()
        End Sub
    End Class

    ''' <summary>The strip of a header: image and heading on the left, description, then the buttons.</summary>
    Friend Class HeaderStrip
        Inherits Panel
        Friend ReadOnly Heading As New Label()
        Friend ReadOnly Description As New Label()
        Private ReadOnly _buttons As New FlowLayoutPanel()

        Public Sub New(owner As Control)
            Heading.AutoSize = True
            Heading.Dock = DockStyle.Left
            Heading.TextAlign = ContentAlignment.MiddleLeft
            Heading.ImageAlign = ContentAlignment.MiddleLeft
            Heading.Font = New Font(owner.Font, FontStyle.Bold)
            Description.AutoSize = True
            Description.Dock = DockStyle.Left
            Description.TextAlign = ContentAlignment.MiddleLeft
            _buttons.Dock = DockStyle.Right
            _buttons.AutoSize = True
            _buttons.WrapContents = False
            _buttons.FlowDirection = FlowDirection.RightToLeft
            Controls.Add(Description)
            Controls.Add(Heading)
            Controls.Add(_buttons)
            BackColor = SystemColors.ControlLight
            Height = 26
        End Sub

        Friend Sub Show(values As HeaderValuesBase)
            Heading.Image = values.Image
            If values.Image IsNot Nothing Then
                Heading.Padding = New Padding(values.Image.Width + 2, 0, 0, 0)
            Else
                Heading.Padding = Padding.Empty
            End If
            Heading.Text = values.Heading
            Description.Text = values.Description
        End Sub

        Friend Sub ApplyStates(normal As PaletteTriple, common As PaletteTriple)
            ApplyText(Heading, normal.Content.ShortText, common.Content.ShortText)
            ApplyText(Description, normal.Content.LongText, common.Content.LongText)
        End Sub

        ''' <summary>The palette's header colours; a text colour the states set stays on its label.</summary>
        Friend Sub ApplyPalette()
            BackColor = KryptonManager.HeaderBack
            ForeColor = KryptonManager.HeaderText
        End Sub

        ''' <summary>One button a visible button spec, its click raising the spec's Click; with toolTips, each shows its spec's tooltip.</summary>
        Friend Sub SetButtons(specs As IEnumerable(Of ButtonSpec), toolTips As Boolean)
            _buttons.Controls.Clear()
            For Each spec In specs
                _buttons.Controls.Add(spec.CreateButton(toolTips))
            Next
        End Sub
    End Class

    Public Class KryptonHeaderGroup
        Inherits Control
        Implements ISupportInitialize, IGlobalPalette
        Private ReadOnly _primary As HeaderStrip
        Private ReadOnly _secondary As HeaderStrip

        Public Sub New()
            Panel = New KryptonGroupPanel() With {.Dock = DockStyle.Fill}
            _primary = New HeaderStrip(Me) With {.Dock = DockStyle.Top}
            _secondary = New HeaderStrip(Me) With {.Dock = DockStyle.Bottom}
            Controls.Add(Panel)
            Controls.Add(_secondary)
            Controls.Add(_primary)
            ' Krypton draws the headers on the group itself: a click there, or the pointer entering or resting there, is the group's.
            For Each c As Control In New Control() {_primary, _primary.Heading, _primary.Description, _secondary, _secondary.Heading, _secondary.Description}
                AddHandler c.Click, Sub() OnClick(EventArgs.Empty)
                AddHandler c.MouseEnter, Sub() OnMouseEnter(EventArgs.Empty)
                AddHandler c.MouseHover, Sub() OnMouseHover(EventArgs.Empty)
            Next
            ValuesPrimary = New HeaderValuesBase() With {.Owner = Sub() _primary.Show(ValuesPrimary)}
            ValuesSecondary = New HeaderValuesBase() With {.Owner = Sub() _secondary.Show(ValuesSecondary)}
            ButtonSpecs = New KryptonCollection(Of ButtonSpecHeaderGroup)(Me)
            ButtonSpecs.Changed = AddressOf ShowButtons
            Size = New Size(200, 150)
            KryptonManager.Join(Me)
        End Sub

        Public ReadOnly Property Panel As KryptonGroupPanel
        Public ReadOnly Property ValuesPrimary As HeaderValuesBase
        Public ReadOnly Property ValuesSecondary As HeaderValuesBase
        Public ReadOnly Property ButtonSpecs As KryptonCollection(Of ButtonSpecHeaderGroup)
        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)
        ''' <summary>
        ''' Stored only in this stub, whereas Krypton draws the group's back in this style.
        ''' </summary>
        Public Property GroupBackStyle As PaletteBackStyle = PaletteBackStyle.ControlClient
        Public Property PaletteMode As PaletteMode
        Private _allowToolTips As Boolean

        ''' <summary>Whether the group's button specs show their tooltips.</summary>
        Public Property AllowButtonSpecToolTips As Boolean
            Get
                Return _allowToolTips
            End Get
            Set(value As Boolean)
                _allowToolTips = value
                ShowButtons()
            End Set
        End Property

        ''' <summary>A header group's text is its primary heading.</summary>
        Public Overrides Property Text As String
            Get
                If ValuesPrimary Is Nothing Then Return MyBase.Text
                Return ValuesPrimary.Heading
            End Get
            Set(value As String)
                If ValuesPrimary Is Nothing Then MyBase.Text = value Else ValuesPrimary.Heading = value
            End Set
        End Property

        Public Property HeaderVisiblePrimary As Boolean
            Get
                Return _primary.Visible
            End Get
            Set(value As Boolean)
                _primary.Visible = value
            End Set
        End Property

        Public Property HeaderVisibleSecondary As Boolean
            Get
                Return _secondary.Visible
            End Get
            Set(value As Boolean)
                _secondary.Visible = value
            End Set
        End Property

        Private Sub ShowButtons()
            ' This stub puts every spec on the primary header, whereas Krypton places each
            ' ButtonSpecHeaderGroup by its HeaderLocation, which can put it on the secondary
            ' header.
            _primary.SetButtons(ButtonSpecs, _allowToolTips)
        End Sub

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            _primary.ApplyStates(StateNormal.HeaderPrimary, StateCommon.HeaderPrimary)
            _secondary.ApplyStates(StateNormal.HeaderSecondary, StateCommon.HeaderSecondary)
            If StateCommon.Back.Color1 <> Color.Empty Then Panel.BackColor = StateCommon.Back.Color1
        End Sub

        Private Sub ApplyPalette() Implements IGlobalPalette.ApplyPalette
            If PaletteMode <> PaletteMode.Global Then Return
            _primary.ApplyPalette()
            _secondary.ApplyPalette()
        End Sub

        ''' <summary>
        ''' Lays out the headers and the panel when the group is first shown: a designer that sizes the
        ''' group after adding it to its parent, with layout suspended, leaves that layout undone.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            PerformLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A split container whose two sides are Krypton panels filling the real sides.</summary>
    Public Class KryptonSplitContainer
        Inherits SplitContainer
        Implements ISupportInitialize
        Private ReadOnly _panel1 As New KryptonGroupPanel() With {.Dock = DockStyle.Fill}
        Private ReadOnly _panel2 As New KryptonGroupPanel() With {.Dock = DockStyle.Fill}

        Public Sub New()
            MyBase.Panel1.Controls.Add(_panel1)
            MyBase.Panel2.Controls.Add(_panel2)
        End Sub

        Public Shadows ReadOnly Property Panel1 As KryptonGroupPanel
            Get
                Return _panel1
            End Get
        End Property

        Public Shadows ReadOnly Property Panel2 As KryptonGroupPanel
            Get
                Return _panel2
            End Get
        End Property

        ''' <summary>
        ''' These states take no owner, so setting them changes nothing in this stub, whereas
        ''' Krypton draws the splitter and back with them.
        ''' </summary>
        Public ReadOnly Property StateCommon As PaletteStates = NewStates(Nothing)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(Nothing)
        Private _splitterWidth As Integer = 5

        ''' <summary>The splitter's width; 0 (no splitter to drag) shows as a fixed one-pixel splitter.</summary>
        Public Shadows Property SplitterWidth As Integer
            Get
                Return _splitterWidth
            End Get
            Set(value As Integer)
                _splitterWidth = value
                MyBase.SplitterWidth = Math.Max(1, value)
                IsSplitterFixed = value <= 0
            End Set
        End Property

        Public Shadows Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Shadows Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonDataGridView
        Inherits DataGridView

        ''' <summary>
        ''' Stored only here, whereas Krypton styles the grid's columns, rows and background from
        ''' these settings.
        ''' </summary>
        Public ReadOnly Property GridStyles As New DataGridViewStyles()
        Public ReadOnly Property StateCommon As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(AddressOf ApplyStates)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)
        Public Property PaletteMode As PaletteMode

        Private Sub ApplyStates()
            If StateCommon Is Nothing OrElse StateNormal Is Nothing Then Return
            If StateCommon.Background.Color1 <> Color.Empty Then BackgroundColor = StateCommon.Background.Color1
            If StateNormal.Background.Color1 <> Color.Empty Then BackgroundColor = StateNormal.Background.Color1
        End Sub
    End Class

    Public Class KryptonTreeView
        Inherits TreeView

        ''' <summary>
        ''' All three states take no owner, so they change nothing in this stub, whereas Krypton
        ''' draws the tree with them.
        ''' </summary>
        Public ReadOnly Property StateCommon As PaletteStates = NewStates(Nothing)
        Public ReadOnly Property StateNormal As PaletteStates = NewStates(Nothing)
        Public ReadOnly Property StateDisabled As PaletteStates = NewStates(Nothing)
        Public Property PaletteMode As PaletteMode
    End Class

    ''' <summary>An item of a list: short text, long text and image.</summary>
    Public Class KryptonListItem
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(shortText As String)
            Me.ShortText = shortText
        End Sub

        Public Property ShortText As String = ""
        Public Property LongText As String = ""
        Public Property Image As Image
        Public Property Tag As Object

        Public Overrides Function ToString() As String
            Return ShortText
        End Function
    End Class

    ''' <summary>A Krypton control that shows the global palette's colours where it sets none of its own.</summary>
    Friend Interface IGlobalPalette
        Sub ApplyPalette()
    End Interface

    ''' <summary>
    ''' Holds the global palette of the program and shows it: the palette's plain colours go to the
    ''' Krypton controls made so far and to those made later.
    ''' </summary>
    Public Class KryptonManager
        Inherits Component
        Private Shared _mode As PaletteModeManager = PaletteModeManager.Office2010Silver
        Private Shared ReadOnly _controls As New List(Of WeakReference(Of IGlobalPalette))

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property GlobalPaletteMode As PaletteModeManager
            Get
                Return _mode
            End Get
            Set(value As PaletteModeManager)
                _mode = value
                Dim c As IGlobalPalette = Nothing
                _controls.RemoveAll(Function(w) Not w.TryGetTarget(c))
                For Each w In _controls.ToArray()
                    If w.TryGetTarget(c) Then c.ApplyPalette()
                Next
            End Set
        End Property

        ''' <summary>The palette's back colour of forms, panels and navigator pages.</summary>
        Friend Shared ReadOnly Property Back As Color
            Get
                ' In this stub only the black palette has colours of its own, and every other mode
                ' gives the same light colours, whereas Krypton draws each palette mode with its
                ' own full set of colours.
                Return If(_mode = PaletteModeManager.Office2010Black, Color.FromArgb(128, 128, 128), Color.FromArgb(233, 236, 240))
            End Get
        End Property

        ''' <summary>The palette's back colour of headers, bars and the ribbon.</summary>
        Friend Shared ReadOnly Property HeaderBack As Color
            Get
                Return If(_mode = PaletteModeManager.Office2010Black, Color.FromArgb(56, 56, 56), Color.FromArgb(208, 214, 222))
            End Get
        End Property

        Friend Shared ReadOnly Property HeaderText As Color
            Get
                Return If(_mode = PaletteModeManager.Office2010Black, Color.White, Color.Black)
            End Get
        End Property

        ''' <summary>A Krypton control made: it shows the palette now and after each change.</summary>
        Friend Shared Sub Join(c As IGlobalPalette)
            _controls.Add(New WeakReference(Of IGlobalPalette)(c))
            c.ApplyPalette()
        End Sub
    End Class

    ''' <summary>The Krypton message box: the Windows Forms message box with the same answer.</summary>
    Public NotInheritable Class KryptonMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(text As String) As DialogResult
            ' In this stub each overload shows the plain Windows Forms message box, whereas
            ' Krypton shows its own form drawn with the palette.
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

End Namespace
