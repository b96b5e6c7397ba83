' Stand-in for Krypton's ComponentFactory.Krypton.Toolkit (palette values, styles and enums),
' written from this project's calls. Palette and style properties hold their values; the controls
' apply the fonts and colours they show (see Toolkit.Controls.vb).
Option Strict On
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    <Flags>
    Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        TopLeft = Top Or Left
        TopRight = Top Or Right
        BottomLeft = Bottom Or Left
        BottomRight = Bottom Or Right
        TopBottom = Top Or Bottom
        LeftRight = Left Or Right
        All = Top Or Bottom Or Left Or Right
        TopBottomLeftRight = All
        Inherit = 16
    End Enum

    Public Enum InheritBool
        Inherit
        [True]
        [False]
    End Enum

    ''' <summary>
    ''' Only Normal is defined here, while real Krypton's PaletteState also has Disabled, Tracking,
    ''' Pressed and other states.
    ''' </summary>
    Public Enum PaletteState
        Normal = 2
    End Enum

    Public Enum PaletteRelativeAlign
        Inherit = -1
        Near = 0
        Center = 1
        Far = 2
    End Enum

    Public Enum PaletteRelativeEdgeAlign
        Inherit = -1
        Near = 0
        Far = 2
    End Enum

    Public Enum RelativePositionAlign
        Near
        Center
        Far
    End Enum

    Public Enum VisualOrientation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum LabelStyle
        NormalControl
        TitleControl
        NormalPanel
        BoldPanel
        ItalicPanel
        TitlePanel
        LargeBoldTitle
        ToolTip
        SuperTip
        SuperTooltip = SuperTip
        KeyTip
    End Enum

    Public Enum PaletteBackStyle
        ButtonCalendarDay
        ButtonInputItem
        ButtonLowProfile
        ButtonNavigatorStack
        ControlClient
        ControlToolTip
        FormMain
        FormMDI
        GridBackgroundCustom1
        GridBackgroundSheet
        GridBackgroundSparkle
        GridDataCellCustom1
        GridDataCellSheet
        GroupBackLowProfile
        GroupBackgroundEtched
        GroupBoxClient
        GroupBoxLightProfessional
        GroupClient
        GroupClientStandalone
        GroupGeneral
        GroupPanelAlternate
        GroupToolStrip
        HeaderCustom1
        HeaderCustom2
        HeaderCustom3
        HeaderForm
        HeaderSecondary
        PanelAlternate
        PanelClient
        PanelCustom2
        TabBarInactive
        TabHighProfile
        TabNavigatorOverflow
        TabNonSelected
    End Enum

    Public Enum PaletteBorderStyle
        ButtonStandalone
    End Enum

    Public Enum PaletteButtonStyle
        Inherit
        Standalone
        Alternate
        LowProfile
        BreadCrumb
        ButtonSpec
    End Enum

    Public Enum ButtonStyle
        Standalone
        Alternate
        LowProfile
        BreadCrumb
        ButtonSpec
    End Enum

    Public Enum PaletteButtonOrientation
        Inherit
        Auto
        FixedTop
    End Enum

    Public Enum ButtonOrientation
        Auto
        FixedTop
    End Enum

    Public Enum PaletteButtonSpecStyle
        [Generic]
        ArrowLeft
        ArrowRight
        ''' <summary>A form's maximise button (the pop-up's maximise button names it by its number).</summary>
        FormMax = 14
    End Enum

    Public Enum ButtonCheckState
        NotCheckButton = 0
        Checked = 1
        Unchecked = 2
    End Enum

    Public Enum ButtonEnabled
        [True]
        [False]
        Container
    End Enum

    Public Enum PaletteMode
        [Global]
        Office2007Blue
        Office2007Black
        Office2010Blue
    End Enum

    Public Enum PaletteModeManager
        Office2010Silver
        Office2010Black
    End Enum

    Public Enum HeaderStyle
        Primary
        Secondary
        Form
    End Enum

    Public Enum GridStyle
        List
        Sheet
    End Enum

    Public Enum DataGridViewStyle
        List
        Sheet
    End Enum

    Public Enum TabBorderStyle
        SquareEqualSmall
        SquareOutsizeSmall
        SquareOutsizeMedium
    End Enum

    Public Enum TabStyle
        HighProfile
        StandardProfile
        LowProfile
    End Enum

    Public Enum ColorScheme
        OfficeStandard
    End Enum

    ''' <summary>Base of the palette value holders: tells its owner control when a value changes.</summary>
    Public MustInherit Class PaletteValues
        Friend Owner As Action

        Protected Sub OnValueChanged()
            If Owner IsNot Nothing Then Owner.Invoke()
        End Sub

        Protected Function Child(Of T As {PaletteValues, New})(ByRef field As T) As T
            If field Is Nothing Then
                field = New T()
                field.Owner = Owner
            End If
            Return field
        End Function
    End Class

    Public Class PaletteBack
        Inherits PaletteValues
        Private _color1 As Color = Color.Empty
        Private _color2 As Color = Color.Empty

        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                OnValueChanged()
            End Set
        End Property

        Public Property Color2 As Color
            Get
                Return _color2
            End Get
            Set(value As Color)
                _color2 = value
                OnValueChanged()
            End Set
        End Property

        ''' <summary>The colour set, else the global palette's back colour.</summary>
        Public Function GetBackColor1(state As PaletteState) As Color
            ' The state argument is ignored, and an empty colour falls back to the global back
            ' colour, while real Krypton resolves an unset colour for the given state through the
            ' palette it inherits from.
            If _color1.IsEmpty Then Return KryptonManager.Back
            Return _color1
        End Function
    End Class

    ''' <summary>
    ''' Setting these values calls no OnValueChanged, so the owner control is not told of a border
    ''' change, unlike the colour and font setters in this file; real Krypton repaints the control
    ''' when a border value changes.
    ''' </summary>
    Public Class PaletteBorder
        Inherits PaletteValues
        Public Property Color1 As Color = Color.Empty
        Public Property Color2 As Color = Color.Empty
        Public Property DrawBorders As PaletteDrawBorders = PaletteDrawBorders.All
        Public Property Rounding As Integer = -1
        Public Property Width As Integer = -1
    End Class

    Public Class PaletteContentText
        Inherits PaletteValues
        Private _color1 As Color = Color.Empty
        Private _font As Font

        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                OnValueChanged()
            End Set
        End Property

        ''' <summary>
        ''' Color2, TextH and MultiLine are plain properties that tell no owner of a change, whereas
        ''' real Krypton repaints on any of them.
        ''' </summary>
        Public Property Color2 As Color = Color.Empty

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                OnValueChanged()
            End Set
        End Property

        Public Property TextH As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
        Public Property MultiLine As InheritBool = InheritBool.Inherit
    End Class

    Public Class PaletteContent
        Inherits PaletteValues
        Private _shortText As PaletteContentText
        Private _longText As PaletteContentText
        Private _color1 As Color = Color.Empty
        Private _font As Font

        Public ReadOnly Property ShortText As PaletteContentText
            Get
                Return Child(_shortText)
            End Get
        End Property

        Public ReadOnly Property LongText As PaletteContentText
            Get
                Return Child(_longText)
            End Get
        End Property

        ''' <summary>Text colour of an input control.</summary>
        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                OnValueChanged()
            End Set
        End Property

        ''' <summary>Text font of an input control.</summary>
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                OnValueChanged()
            End Set
        End Property
    End Class

    Public Class PaletteDouble
        Inherits PaletteValues
        Private _back As PaletteBack
        Private _border As PaletteBorder

        Public ReadOnly Property Back As PaletteBack
            Get
                Return Child(_back)
            End Get
        End Property

        Public ReadOnly Property Border As PaletteBorder
            Get
                Return Child(_border)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Adds nothing to PaletteDouble, so nothing passes an unset value on to an inherited palette;
    ''' an empty colour or a null font stays as it is, while real Krypton takes it from the palette
    ''' it redirects to.
    ''' </summary>
    Public Class PaletteDoubleRedirect
        Inherits PaletteDouble
    End Class

    Public Class PaletteTriple
        Inherits PaletteDoubleRedirect
        Private _content As PaletteContent

        Public ReadOnly Property Content As PaletteContent
            Get
                Return Child(_content)
            End Get
        End Property
    End Class

    Public Class PaletteTripleRedirect
        Inherits PaletteTriple
    End Class

    ''' <summary>
    ''' The state values (StateCommon, StateNormal, StateDisabled...) of every Krypton control of this project:
    ''' back, border and content, the texts of a label, a panel's colours and the parts of the composite controls.
    ''' </summary>
    Public Class PaletteStates
        Inherits PaletteTripleRedirect
        ''' <summary>
        ''' One holder serves every control here, while real Krypton gives each control its own
        ''' state class with only the parts that control has.
        ''' </summary>
        Private _shortText, _longText As PaletteContentText
        Private _header, _headerPrimary, _headerSecondary, _item, _comboBox, _checkButton, _tab As PaletteTripleRedirect
        Private _page, _panel, _background As PaletteBack
        Private _color1 As Color = Color.Empty
        Private _color2 As Color = Color.Empty

        Public ReadOnly Property ShortText As PaletteContentText
            Get
                Return Child(_shortText)
            End Get
        End Property

        Public ReadOnly Property LongText As PaletteContentText
            Get
                Return Child(_longText)
            End Get
        End Property

        ''' <summary>First back colour of a panel.</summary>
        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                OnValueChanged()
            End Set
        End Property

        Public Property Color2 As Color
            Get
                Return _color2
            End Get
            Set(value As Color)
                _color2 = value
                OnValueChanged()
            End Set
        End Property

        Public ReadOnly Property Header As PaletteTripleRedirect
            Get
                Return Child(_header)
            End Get
        End Property

        Public ReadOnly Property HeaderPrimary As PaletteTripleRedirect
            Get
                Return Child(_headerPrimary)
            End Get
        End Property

        Public ReadOnly Property HeaderSecondary As PaletteTripleRedirect
            Get
                Return Child(_headerSecondary)
            End Get
        End Property

        Public ReadOnly Property Item As PaletteTripleRedirect
            Get
                Return Child(_item)
            End Get
        End Property

        Public ReadOnly Property ComboBox As PaletteTripleRedirect
            Get
                Return Child(_comboBox)
            End Get
        End Property

        Public ReadOnly Property CheckButton As PaletteTripleRedirect
            Get
                Return Child(_checkButton)
            End Get
        End Property

        Public ReadOnly Property Tab As PaletteTripleRedirect
            Get
                Return Child(_tab)
            End Get
        End Property

        Public ReadOnly Property Page As PaletteBack
            Get
                Return Child(_page)
            End Get
        End Property

        Public ReadOnly Property Panel As PaletteBack
            Get
                Return Child(_panel)
            End Get
        End Property

        Public ReadOnly Property Background As PaletteBack
            Get
                Return Child(_background)
            End Get
        End Property
    End Class

    ''' <summary>The grid styles of a KryptonDataGridView.</summary>
    Public Class DataGridViewStyles
        Public Property Style As DataGridViewStyle = DataGridViewStyle.List
        Public Property StyleBackground As PaletteBackStyle = PaletteBackStyle.GridBackgroundSheet
        Public Property StyleColumn As GridStyle = GridStyle.List
        Public Property StyleRow As GridStyle = GridStyle.List
        Public Property StyleDataCells As GridStyle = GridStyle.List
    End Class

End Namespace
