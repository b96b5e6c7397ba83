' Stand-in for Krypton's ComponentFactory.Krypton.Navigator, written from this project's calls.
' A navigator holds KryptonPage panels and shows the selected one; in its bar modes a strip of
' check buttons switches the pages (each with its page's tooltip where ToolTips allows), and the
' selected page's button specs and a close button sit at the strip's end. Changing the page raises
' SelectedPageChanged.
Option Strict On
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit

Namespace ComponentFactory.Krypton.Navigator

    Public Enum NavigatorMode
        BarTabGroup
        BarCheckButtonGroupInside
        BarCheckButtonGroupOutside
        BarRibbonTabGroup
        HeaderBarCheckButtonHeaderGroup
        OutlookMini
        Group
        Panel
    End Enum

    Public Enum ButtonDisplay
        Hide
        ShowDisabled
        ShowEnabled
        Logic
    End Enum

    Public Enum ButtonDisplayLogic
        None
        Context
        NextPrevious
        ContextNextPrevious
    End Enum

    Public Enum CloseButtonAction
        None
        RemovePage
        RemovePageAndDispose
        HidePage
    End Enum

    Public Enum BarItemSizing
        Individual
        SameHeight
        SameWidth
        SameWidthAndHeight
    End Enum

    Public Enum BarMultiline
        Singleline
        Multiline
        Exactline
        Expandline
    End Enum

    Public Enum MapKryptonPageText
        None
        Text
        TextTitle
        TextTitle_Text
    End Enum

    Public Enum MapKryptonPageImage
        None
        Small
    End Enum

    Public Enum PaletteNavButtonSpecStyle
        ArrowLeft
        ArrowRight
    End Enum

    <Flags>
    Public Enum KryptonPageFlags
        None = 0
        All = 65534
    End Enum

    ''' <summary>A button spec of a navigator; the project also uses it as any button spec.</summary>
    Public Class ButtonSpecNavigator
        Inherits ButtonSpecAny
        Private _typeRestricted As PaletteNavButtonSpecStyle = PaletteNavButtonSpecStyle.ArrowLeft

        ''' <summary>The navigator's kind of the spec, which sets its Type (the arrow it shows).</summary>
        Public Property TypeRestricted As PaletteNavButtonSpecStyle
            Get
                Return _typeRestricted
            End Get
            Set(value As PaletteNavButtonSpecStyle)
                _typeRestricted = value
                Type = If(value = PaletteNavButtonSpecStyle.ArrowRight, PaletteButtonSpecStyle.ArrowRight, PaletteButtonSpecStyle.ArrowLeft)
            End Set
        End Property
    End Class

    Public Class CloseActionEventArgs
        Inherits EventArgs

        Public Sub New(item As KryptonPage, index As Integer, action As CloseButtonAction)
            Me.Item = item
            Me.Index = index
            Me.Action = action
        End Sub

        Public ReadOnly Property Item As KryptonPage
        Public ReadOnly Property Index As Integer
        Public Property Action As CloseButtonAction
    End Class

    Public Class KryptonPage
        Inherits Panel
        Implements ISupportInitialize
        Private _pageVisible As Boolean = True
        Private _text As String = ""
        Private _textTitle As String = ""
        Private _imageSmall As Image
        Friend Navigator As KryptonNavigator

        Public Sub New()
            ButtonSpecs = New KryptonCollection(Of ButtonSpec)(Me)
            ButtonSpecs.Changed = AddressOf Changed
        End Sub

        Public ReadOnly Property ButtonSpecs As KryptonCollection(Of ButtonSpec)
        Public Property UniqueName As String = Guid.NewGuid().ToString("N").ToUpperInvariant()
        Public Property TextDescription As String = ""
        ''' <summary>
        ''' ImageMedium, ImageLarge and TextDescription are stored but never read in this stub,
        ''' where a tab shows only ImageSmall and the mapped text, unlike Krypton, whose
        ''' larger-button modes and text mappings use them.
        ''' </summary>
        Public Property ImageMedium As Image
        Public Property ImageLarge As Image
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipBody As String = ""
        ''' <summary>
        ''' The tab tooltips built in RefreshBar use only ToolTipTitle and ToolTipBody, so
        ''' ToolTipImage and ToolTipStyle have no effect here, unlike Krypton, which shows the image
        ''' and style in the page's tooltip.
        ''' </summary>
        Public Property ToolTipImage As Image
        Public Property ToolTipStyle As LabelStyle = LabelStyle.ToolTip
        Public Property Flags As Integer = KryptonPageFlags.All
        Public Property LastVisibleSet As Boolean = True
        Public Property AutoHiddenSlideSize As Size = New Size(200, 200)
        Public Property KeyTip As String = ""
        Public Property TextAlignment As ContentAlignment
        Public ReadOnly Property StateCommon As PaletteStates = New PaletteStates()
        Public ReadOnly Property StateNormal As PaletteStates = New PaletteStates()
        Public ReadOnly Property StateDisabled As PaletteStates = New PaletteStates()

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                MyBase.Text = _text
                Changed()
            End Set
        End Property

        Public Property TextTitle As String
            Get
                Return _textTitle
            End Get
            Set(value As String)
                _textTitle = If(value, "")
                Changed()
            End Set
        End Property

        Public Property ImageSmall As Image
            Get
                Return _imageSmall
            End Get
            Set(value As Image)
                _imageSmall = value
                Changed()
            End Set
        End Property

        ''' <summary>Whether the page has its place in the navigator; the navigator shows only the selected page.</summary>
        Public Shadows Property Visible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                _pageVisible = value
                LastVisibleSet = value
                If Navigator Is Nothing Then
                    MyBase.Visible = value
                Else
                    Navigator.PageVisibleChanged(Me)
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub ClearFlags(flags As KryptonPageFlags)
            Me.Flags = Me.Flags And Not CInt(flags)
        End Sub

        Friend Sub ShowAsSelected(selected As Boolean)
            MyBase.Visible = selected
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Changed()
        End Sub

        Private Sub Changed()
            If Navigator IsNot Nothing Then Navigator.RefreshBar()
        End Sub
    End Class

    ''' <summary>
    ''' Of these settings only BarOrientation, BarMinimumHeight and BarMapText change the strip in
    ''' this stub; tab style, item sizing, alignment and multiline layout are stored without effect,
    ''' unlike Krypton, where they shape how the bar draws its items.
    ''' </summary>
    Public Class NavigatorBar
        Public Property BarOrientation As VisualOrientation = VisualOrientation.Top
        Public Property ItemOrientation As ButtonOrientation = ButtonOrientation.Auto
        Public Property ItemSizing As BarItemSizing = BarItemSizing.SameHeight
        Public Property ItemAlignment As RelativePositionAlign = RelativePositionAlign.Near
        Public Property BarMinimumHeight As Integer = 21
        Public Property BarMultiline As BarMultiline = BarMultiline.Singleline
        Public Property TabBorderStyle As TabBorderStyle = TabBorderStyle.SquareEqualSmall
        Public Property TabStyle As TabStyle = TabStyle.HighProfile
        Public Property BarMapText As MapKryptonPageText = MapKryptonPageText.TextTitle
        Public Property ItemMinimumSize As Size = New Size(20, 20)
        Public Property CheckButtonStyle As ButtonStyle = ButtonStyle.Standalone
    End Class

    Public Class NavigatorButton
        Friend Owner As Action

        Public Sub New(navigator As Object)
            ButtonSpecs = New KryptonCollection(Of ButtonSpecNavigator)(navigator)
            ButtonSpecs.Changed = Sub()
                                      If Owner IsNot Nothing Then Owner.Invoke()
                                  End Sub
        End Sub

        Public ReadOnly Property ButtonSpecs As KryptonCollection(Of ButtonSpecNavigator)
        Public Property CloseButtonAction As CloseButtonAction = CloseButtonAction.RemovePageAndDispose
        Public Property ButtonDisplayLogic As ButtonDisplayLogic = ButtonDisplayLogic.Context
        Public Property ContextButtonDisplay As ButtonDisplay = ButtonDisplay.Logic
        Public Property NextButtonDisplay As ButtonDisplay = ButtonDisplay.Logic
        Public Property PreviousButtonDisplay As ButtonDisplay = ButtonDisplay.Logic
        Public ReadOnly Property ContextButton As New ButtonSpecNavigator()
        Private _closeDisplay As ButtonDisplay = ButtonDisplay.Logic

        Public Property CloseButtonDisplay As ButtonDisplay
            Get
                Return _closeDisplay
            End Get
            Set(value As ButtonDisplay)
                _closeDisplay = value
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property
    End Class

    Public Class NavigatorHeader
        Public ReadOnly Property HeaderValuesPrimary As New HeaderValuesBase()
        Public Property HeaderVisiblePrimary As Boolean = True
        Public Property HeaderVisibleSecondary As Boolean = True
        Public Property HeaderStyleBar As HeaderStyle = HeaderStyle.Secondary
        Public Property HeaderPositionBar As VisualOrientation = VisualOrientation.Top
    End Class

    ''' <summary>Whether the navigator's button specs and its pages' tabs show their tooltips.</summary>
    Public Class NavigatorToolTips
        Friend Owner As Action
        Private _allowButtonSpecToolTips As Boolean
        Private _allowPageToolTips As Boolean

        Public Property MapImage As MapKryptonPageImage

        Public Property AllowButtonSpecToolTips As Boolean
            Get
                Return _allowButtonSpecToolTips
            End Get
            Set(value As Boolean)
                _allowButtonSpecToolTips = value
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property

        Public Property AllowPageToolTips As Boolean
            Get
                Return _allowPageToolTips
            End Get
            Set(value As Boolean)
                _allowPageToolTips = value
                If Owner IsNot Nothing Then Owner.Invoke()
            End Set
        End Property
    End Class

    Public Class NavigatorStack
        Public Property StackAlignment As RelativePositionAlign = RelativePositionAlign.Center
        Public Property ItemOrientation As ButtonOrientation = ButtonOrientation.Auto
        Public Property CheckButtonStyle As ButtonStyle = ButtonStyle.Standalone
        Public Property BorderEdgeStyle As PaletteBackStyle = PaletteBackStyle.ControlClient
    End Class

    ''' <summary>
    ''' No mode of this stub reads the Stack or Outlook settings, unlike Krypton, whose stack and
    ''' Outlook modes use them for their stacked check buttons and overflow area.
    ''' </summary>
    Public Class NavigatorOutlook
        Public Property TextMoreButtons As String = ""
        Public Property TextFewerButtons As String = ""
        Public Property TextAddRemoveButtons As String = ""
        Public Property ShowDropDownButton As Boolean = True
        Public Property OverflowButtonStyle As ButtonStyle = ButtonStyle.Standalone
        Public Property CheckButtonStyle As ButtonStyle = ButtonStyle.Standalone
    End Class

    Public Class KryptonNavigator
        Inherits Control
        Implements ISupportInitialize, IGlobalPalette
        Private ReadOnly _strip As New FlowLayoutPanel()
        Private ReadOnly _client As New Panel()
        Private ReadOnly _primary As HeaderStrip
        Private ReadOnly _tabs As New Dictionary(Of KryptonPage, CheckBox)
        Private _selected As KryptonPage
        Private _mode As NavigatorMode = NavigatorMode.BarTabGroup
        Private _initializing As Boolean

        Public Sub New()
            Pages = New KryptonCollection(Of KryptonPage)
            Pages.Changed = AddressOf SyncPages
            Button = New NavigatorButton(Me) With {.Owner = AddressOf RefreshBar}
            ToolTips.Owner = AddressOf RefreshBar
            _strip.Dock = DockStyle.Top
            _strip.AutoSize = True
            _strip.WrapContents = True
            _strip.BackColor = SystemColors.ControlLight
            _client.Dock = DockStyle.Fill
            Controls.Add(_client)
            Controls.Add(_strip)
            _primary = New HeaderStrip(Me) With {.Dock = DockStyle.Top, .Visible = False}
            Controls.Add(_primary)
            Size = New Size(250, 150)
            KryptonManager.Join(Me)
        End Sub

        Public ReadOnly Property Pages As KryptonCollection(Of KryptonPage)
        Public ReadOnly Property Button As NavigatorButton
        Public ReadOnly Property Bar As New NavigatorBar()
        Public ReadOnly Property Header As New NavigatorHeader()
        Public ReadOnly Property ToolTips As New NavigatorToolTips()
        Public ReadOnly Property Stack As New NavigatorStack()
        Public ReadOnly Property Outlook As New NavigatorOutlook()
        Public ReadOnly Property StateCommon As PaletteStates = New PaletteStates()
        Public ReadOnly Property StateNormal As PaletteStates = New PaletteStates()
        Public ReadOnly Property StateDisabled As PaletteStates = New PaletteStates()
        Public Property PageBackStyle As PaletteBackStyle = PaletteBackStyle.ControlClient
        ''' <summary>
        ''' AllowPageReorder and AllowPageDrag are only stored, and no tab here can be dragged,
        ''' whereas Krypton lets the user drag tabs to reorder pages when AllowPageReorder is set.
        ''' </summary>
        Public Property AllowPageReorder As Boolean = True
        Public Property AllowPageDrag As Boolean
        Public Property AllowTabFocus As Boolean = True
        Public Property PaletteMode As PaletteMode

        Public Event SelectedPageChanged As EventHandler
        Public Event CloseAction As EventHandler(Of CloseActionEventArgs)
        ''' <summary>Raised when the designer's initialisation ends.</summary>
        Public Event Initialized As EventHandler

        Public Property NavigatorMode As NavigatorMode
            Get
                Return _mode
            End Get
            Set(value As NavigatorMode)
                _mode = value
                RefreshBar()
            End Set
        End Property

        Public Property SelectedPage As KryptonPage
            Get
                Return _selected
            End Get
            Set(value As KryptonPage)
                If value IsNot Nothing AndAlso Not Pages.Contains(value) Then Return
                If value Is _selected Then Return
                _selected = value
                If _initializing Then Return
                ShowSelected()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                If _selected Is Nothing Then Return -1
                Return Pages.IndexOf(_selected)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Pages.Count Then
                    SelectedPage = Pages(value)
                Else
                    SelectedPage = Nothing
                End If
            End Set
        End Property

        ''' <summary>Raises CloseAction for the page, then does the action the handler leaves.</summary>
        Public Sub PerformCloseAction(page As KryptonPage)
            If page Is Nothing OrElse Not Pages.Contains(page) Then Return
            Dim e As New CloseActionEventArgs(page, Pages.IndexOf(page), Button.CloseButtonAction)
            RaiseEvent CloseAction(Me, e)
            Select Case e.Action
                Case CloseButtonAction.RemovePage
                    Pages.Remove(page)
                Case CloseButtonAction.RemovePageAndDispose
                    Pages.Remove(page)
                    page.Dispose()
                Case CloseButtonAction.HidePage
                    page.Visible = False
            End Select
        End Sub

        Friend Sub PageVisibleChanged(page As KryptonPage)
            If Not page.Visible AndAlso page Is _selected Then
                SelectedPage = Pages.FirstOrDefault(Function(p) p.Visible AndAlso p IsNot page)
            ElseIf page.Visible AndAlso _selected Is Nothing Then
                SelectedPage = page
            End If
            RefreshBar()
        End Sub

        Private Sub SyncPages()
            For Each c In _client.Controls.OfType(Of KryptonPage)().ToList()
                If Not Pages.Contains(c) Then
                    _client.Controls.Remove(c)
                    c.Navigator = Nothing
                End If
            Next
            For Each p In Pages
                If p.Navigator IsNot Me Then
                    p.Navigator = Me
                    p.Dock = DockStyle.Fill
                    p.ShowAsSelected(False)
                    _client.Controls.Add(p)
                End If
            Next
            If _selected IsNot Nothing AndAlso Not Pages.Contains(_selected) Then
                _selected = Nothing
                SelectedPage = Pages.FirstOrDefault(Function(p) p.Visible)
            ElseIf _selected Is Nothing AndAlso Not _initializing Then
                SelectedPage = Pages.FirstOrDefault(Function(p) p.Visible)
            Else
                ShowSelected()
            End If
        End Sub

        Private Sub ShowSelected()
            For Each p In Pages
                p.ShowAsSelected(p Is _selected AndAlso p.Visible)
            Next
            RefreshBar()
        End Sub

        Private Function TabText(p As KryptonPage) As String
            Select Case Bar.BarMapText
                Case MapKryptonPageText.Text
                    Return p.Text
                Case MapKryptonPageText.TextTitle_Text
                    Return If(p.TextTitle <> "", p.TextTitle, p.Text)
                ' None and TextTitle both fall back to Text when TextTitle is empty in this stub,
                ' unlike Krypton, where None gives a tab no text and TextTitle gives the title
                ' alone.
                Case Else
                    Return If(p.TextTitle <> "", p.TextTitle, p.Text)
            End Select
        End Function

        ''' <summary>Rebuilds the strip: one check button a visible page, then the buttons of the selected page and the navigator, each shown while its spec is Visible.</summary>
        Friend Sub RefreshBar()
            If _initializing Then Return
            _strip.SuspendLayout()
            _strip.Controls.Clear()
            For Each old In _tabs.Values
                KryptonToolTip.SetToolTip(old, Nothing)
            Next
            _tabs.Clear()
            ' A mode the project names by number only (the setup's pages, reached through Next and Previous) shows no
            ' page tabs: a primary header shows the selected page's title and the navigator's buttons instead.
            Dim numbered = Not [Enum].IsDefined(GetType(NavigatorMode), _mode)
            ' Every defined mode except Panel and Group gets the same strip of check buttons here,
            ' so the tab, ribbon-tab, header-group and OutlookMini modes look alike, unlike
            ' Krypton, which draws each mode in its own way.
            _strip.Visible = Not numbered AndAlso _mode <> NavigatorMode.Panel AndAlso _mode <> NavigatorMode.Group
            _primary.Visible = numbered AndAlso Header.HeaderVisiblePrimary
            If numbered Then
                _primary.Heading.Text = If(_selected Is Nothing, "", _selected.TextTitle)
                _primary.SetButtons(Button.ButtonSpecs, ToolTips.AllowButtonSpecToolTips)
            End If
            Dim vertical = Bar.BarOrientation = VisualOrientation.Left OrElse Bar.BarOrientation = VisualOrientation.Right
            Select Case Bar.BarOrientation
                Case VisualOrientation.Left : _strip.Dock = DockStyle.Left
                Case VisualOrientation.Right : _strip.Dock = DockStyle.Right
                Case VisualOrientation.Bottom : _strip.Dock = DockStyle.Bottom
                Case Else : _strip.Dock = DockStyle.Top
            End Select
            _strip.FlowDirection = If(vertical, FlowDirection.TopDown, FlowDirection.LeftToRight)
            Dim minimum = If(vertical, New Size(Bar.BarMinimumHeight, 0), New Size(0, Bar.BarMinimumHeight))
            For Each p In Pages
                If Not p.Visible Then Continue For
                Dim page = p
                Dim tab As New CheckBox() With {
                    .Appearance = Appearance.Button, .AutoSize = True, .Text = TabText(p), .Image = p.ImageSmall,
                    .TextImageRelation = TextImageRelation.ImageBeforeText, .Checked = p Is _selected,
                    .AutoCheck = False, .Margin = New Padding(1, 1, 0, 0), .Tag = p, .MinimumSize = minimum, .Enabled = p.Enabled}
                If ToolTips.AllowPageToolTips Then KryptonToolTip.SetToolTip(tab, ToolTipText(p.ToolTipTitle, p.ToolTipBody))
                AddHandler tab.Click, Sub() SelectedPage = page
                _tabs(p) = tab
                _strip.Controls.Add(tab)
            Next
            If _selected IsNot Nothing Then
                For Each spec In _selected.ButtonSpecs
                    _strip.Controls.Add(spec.CreateButton(ToolTips.AllowButtonSpecToolTips))
                Next
            End If
            ' No context, next or previous button is made here, whatever ButtonDisplayLogic and
            ' the other ButtonDisplay settings say, unlike Krypton, whose bar modes show those
            ' buttons as the settings decide.
            For Each spec In Button.ButtonSpecs
                If Not numbered Then _strip.Controls.Add(spec.CreateButton(ToolTips.AllowButtonSpecToolTips))
            Next
            If Button.CloseButtonDisplay <> ButtonDisplay.Hide AndAlso _selected IsNot Nothing Then
                Dim close As New System.Windows.Forms.Button() With {.Text = "X", .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Margin = New Padding(1),
                    .Enabled = Button.CloseButtonDisplay <> ButtonDisplay.ShowDisabled}
                AddHandler close.Click, Sub() PerformCloseAction(_selected)
                _strip.Controls.Add(close)
            End If
            _strip.ResumeLayout()
        End Sub

        ''' <summary>The pages keep the designer's size (their controls are anchored from it) until the navigator is laid out after its initialisation.</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Not _initializing Then _client.ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
            _client.SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _selected Is Nothing Then SelectedPage = Pages.FirstOrDefault(Function(p) p.Visible)
            ShowSelected()
            RaiseEvent Initialized(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The palette's colours: its header colour on the bar, its back colour behind the pages.</summary>
        Private Sub ApplyPalette() Implements IGlobalPalette.ApplyPalette
            If PaletteMode <> PaletteMode.Global Then Return
            _strip.BackColor = KryptonManager.HeaderBack
            _client.BackColor = KryptonManager.Back
        End Sub
    End Class

End Namespace
