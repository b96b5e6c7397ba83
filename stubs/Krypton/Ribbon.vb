' Stand-in for Krypton's ComponentFactory.Krypton.Ribbon, written from this project's calls.
' The ribbon shows a top strip (application menu, quick-access buttons, one button a tab) and a
' strip with the groups of the selected tab; each ribbon item owns the tool-strip item that shows
' it, so its text, image, check state and enabled state show, and its Click event fires.
Option Strict On
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit

Namespace ComponentFactory.Krypton.Ribbon

    ''' <summary>
    ''' Maps the ribbon model onto two WinForms tool strips. Groups, tabs and quick-access buttons
    ''' each hand out the tool-strip items that show them, through CreateItems or Item.
    ''' KryptonRibbon.RefreshRibbon clears both strips and adds those items again whenever tabs,
    ''' groups, quick-access buttons or the selected tab change, and calls made between BeginInit
    ''' and EndInit wait for EndInit. Buttons build their tool-strip item once, on first use, and
    ''' later property changes reach it through UpdateItem.
    ''' </summary>
    Public Enum GroupButtonType
        Push
        Check
        DropDown
        Split
    End Enum

    Public Enum GroupItemSize
        Small
        Medium
        Large
    End Enum

    Public Class ButtonSpecAppMenu
        Inherits ButtonSpec
    End Class

    ''' <summary>Base of everything a ribbon group holds.</summary>
    Public MustInherit Class KryptonRibbonGroupItem
        Inherits Component
        Private _visible As Boolean = True

        Public Property Tag As Object
        ''' <summary>
        ''' The key tip is only stored; this stub shows no key tips, unlike Krypton, which shows
        ''' them over the ribbon items when Alt is pressed.
        ''' </summary>
        Public Property KeyTip As String = ""

        Public Overridable Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                For Each i In CreateItems()
                    i.Visible = value
                Next
            End Set
        End Property

        ''' <summary>The tool-strip items that show this item (the same ones each time).</summary>
        Friend MustOverride Function CreateItems() As IEnumerable(Of ToolStripItem)
    End Class

    ''' <summary>A container of ribbon items: triple, lines or cluster.</summary>
    Public MustInherit Class KryptonRibbonGroupContainer
        Inherits KryptonRibbonGroupItem

        Public ReadOnly Property Items As New KryptonCollection(Of KryptonRibbonGroupItem)

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Dim list As New List(Of ToolStripItem)
            For Each i In Items
                list.AddRange(i.CreateItems())
            Next
            Return list
        End Function
    End Class

    Public Class KryptonRibbonGroupTriple
        Inherits KryptonRibbonGroupContainer
        ''' <summary>
        ''' Both sizes are only stored and never read, so items keep one layout however narrow the
        ''' strip gets, unlike Krypton, which steps a triple's or lines' items between these sizes
        ''' as the ribbon narrows.
        ''' </summary>
        Public Property MaximumSize As GroupItemSize = GroupItemSize.Large
        Public Property MinimumSize As GroupItemSize = GroupItemSize.Small
    End Class

    Public Class KryptonRibbonGroupLines
        Inherits KryptonRibbonGroupContainer
        Public Property MaximumSize As GroupItemSize = GroupItemSize.Large
        Public Property MinimumSize As GroupItemSize = GroupItemSize.Small
    End Class

    Public Class KryptonRibbonGroupCluster
        Inherits KryptonRibbonGroupContainer
    End Class

    Public Class KryptonRibbonGroupSeparator
        Inherits KryptonRibbonGroupContainer
        Private ReadOnly _item As New ToolStripSeparator()

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Return {_item}
        End Function
    End Class

    ''' <summary>A button of a group or cluster: push, check, drop-down or split.</summary>
    Public MustInherit Class RibbonButtonBase
        Inherits KryptonRibbonGroupItem
        Private _item As ToolStripItem
        Private _type As GroupButtonType = GroupButtonType.Push
        Private _checked As Boolean
        Private _enabled As Boolean = True
        Private _imageSmall As Image
        Private _imageLarge As Image

        Public Event Click As EventHandler
        Public Event CheckedChanged As EventHandler
        Public Event DropDown As EventHandler

        Public Property KryptonContextMenu As KryptonContextMenu
        Private _contextMenuStrip As ContextMenuStrip

        ''' <summary>The menu a drop-down or split button opens (when no Krypton context menu is set).</summary>
        Public Property ContextMenuStrip As ContextMenuStrip
            Get
                Return _contextMenuStrip
            End Get
            Set(value As ContextMenuStrip)
                _contextMenuStrip = value
                UpdateItem()
            End Set
        End Property
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipBody As String = ""
        ''' <summary>
        ''' The tooltip image and style are only stored; the tooltip is plain text, title then body
        ''' on a new line, unlike Krypton's super tip, which draws the image and styled title.
        ''' </summary>
        Public Property ToolTipImage As Image
        Public Property ToolTipStyle As LabelStyle = LabelStyle.SuperTip

        Protected MustOverride Function DisplayText() As String
        Protected Overridable ReadOnly Property Large As Boolean
            Get
                Return False
            End Get
        End Property

        Public Property ButtonType As GroupButtonType
            Get
                Return _type
            End Get
            Set(value As GroupButtonType)
                If value = _type Then Return
                _type = value
                _item = Nothing
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                _checked = value
                UpdateItem()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateItem()
            End Set
        End Property

        Public Property ImageSmall As Image
            Get
                Return _imageSmall
            End Get
            Set(value As Image)
                _imageSmall = value
                UpdateItem()
            End Set
        End Property

        Public Property ImageLarge As Image
            Get
                Return _imageLarge
            End Get
            Set(value As Image)
                _imageLarge = value
                UpdateItem()
            End Set
        End Property

        ''' <summary>Does what a click on the button does: a check button toggles, then Click is raised; a drop-down button opens its menu.</summary>
        Public Sub PerformClick()
            If Not _enabled Then Return
            If _type = GroupButtonType.Check Then Checked = Not Checked
            RaiseEvent Click(Me, EventArgs.Empty)
            Dim dd = TryCast(_item, ToolStripDropDownButton)
            If _type = GroupButtonType.DropDown AndAlso dd IsNot Nothing AndAlso dd.Owner IsNot Nothing Then dd.ShowDropDown()
        End Sub

        ''' <summary>Fills the drop-down from the Krypton context menu as it opens.</summary>
        Private Sub FillDropDown(sender As Object, e As EventArgs)
            RaiseEvent DropDown(Me, EventArgs.Empty)
            Dim dd = DirectCast(_item, ToolStripDropDownItem)
            If _contextMenuStrip Is Nothing AndAlso KryptonContextMenu IsNot Nothing Then
                dd.DropDownItems.Clear()
                KryptonContextMenu.FillItems(dd.DropDownItems)
            End If
        End Sub

        Protected Sub UpdateItem()
            If _item Is Nothing Then Return
            _item.Text = DisplayText()
            _item.Image = If(Large, If(_imageLarge, _imageSmall), If(_imageSmall, _imageLarge))
            _item.Enabled = _enabled
            _item.Visible = Visible
            _item.ToolTipText = If(ToolTipBody <> "", ToolTipTitle & vbCrLf & ToolTipBody, ToolTipTitle)
            Dim b = TryCast(_item, ToolStripButton)
            If b IsNot Nothing Then b.Checked = _checked
            Dim dd = TryCast(_item, ToolStripDropDownItem)
            If dd IsNot Nothing Then
                If _contextMenuStrip IsNot Nothing Then
                    dd.DropDown = _contextMenuStrip
                ElseIf dd.DropDownItems.Count = 0 Then
                    dd.DropDownItems.Add(New ToolStripSeparator())
                End If
            End If
        End Sub

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            If _item Is Nothing Then
                Select Case _type
                    Case GroupButtonType.Split
                        Dim s As New ToolStripSplitButton()
                        AddHandler s.ButtonClick, Sub() PerformClick()
                        AddHandler s.DropDownOpening, AddressOf FillDropDown
                        _item = s
                    Case GroupButtonType.DropDown
                        Dim d As New ToolStripDropDownButton()
                        AddHandler d.Click, Sub()
                                                If _type = GroupButtonType.DropDown AndAlso _enabled Then RaiseEvent Click(Me, EventArgs.Empty)
                                            End Sub
                        AddHandler d.DropDownOpening, AddressOf FillDropDown
                        _item = d
                    Case Else
                        Dim b As New ToolStripButton()
                        AddHandler b.Click, Sub() PerformClick()
                        _item = b
                End Select
                ' Each image shows at its own size (a cluster's small image at 16 x 16), not stretched to the strip's scaling size.
                _item.ImageScaling = ToolStripItemImageScaling.None
                If Large Then
                    _item.TextImageRelation = TextImageRelation.ImageAboveText
                Else
                    _item.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                End If
                _item.Tag = Me
                UpdateItem()
            End If
            Return {_item}
        End Function
    End Class

    Public Class KryptonRibbonGroupButton
        Inherits RibbonButtonBase
        Private _textLine1 As String = ""
        Private _textLine2 As String = ""

        Public Property TextLine1 As String
            Get
                Return _textLine1
            End Get
            Set(value As String)
                _textLine1 = If(value, "")
                UpdateItem()
            End Set
        End Property

        Public Property TextLine2 As String
            Get
                Return _textLine2
            End Get
            Set(value As String)
                _textLine2 = If(value, "")
                UpdateItem()
            End Set
        End Property

        Protected Overrides Function DisplayText() As String
            Return Join(_textLine1, _textLine2)
        End Function

        Protected Overrides ReadOnly Property Large As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    Public Class KryptonRibbonGroupClusterButton
        Inherits RibbonButtonBase
        Private _text As String = ""

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                UpdateItem()
            End Set
        End Property

        Protected Overrides Function DisplayText() As String
            Return _text
        End Function
    End Class

    ''' <summary>A cluster button that holds a colour; its drop-down asks for a new one.</summary>
    Public Class KryptonRibbonGroupClusterColorButton
        Inherits KryptonRibbonGroupItem
        Private _item As ToolStripSplitButton
        Private _selectedColor As Color = Color.Red
        Private _imageSmall As Image

        Public Event Click As EventHandler

        ''' <summary>
        ''' Text is read only when the item is first built, so setting it later does not change what
        ''' the strip shows.
        ''' </summary>
        Public Property Text As String = ""
        Public Property RecentColors As Color() = {}
        Public Property SchemeStandard As ColorScheme = ColorScheme.OfficeStandard
        Public Property VisibleMoreColors As Boolean = True
        Public Property VisibleNoColor As Boolean = True
        Public Property VisibleThemes As Boolean = True
        ''' <summary>
        ''' Enabled is only stored and never reaches the split button, so the button stays clickable
        ''' when this is False, unlike Krypton, where a disabled button takes no clicks.
        ''' </summary>
        Public Property Enabled As Boolean = True

        Public Property ImageSmall As Image
            Get
                Return _imageSmall
            End Get
            Set(value As Image)
                _imageSmall = value
                If _item IsNot Nothing Then _item.Image = value
            End Set
        End Property

        Public Property SelectedColor As Color
            Get
                Return _selectedColor
            End Get
            Set(value As Color)
                _selectedColor = value
            End Set
        End Property

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            If _item Is Nothing Then
                _item = New ToolStripSplitButton(Text, _imageSmall) With {.Tag = Me, .ImageScaling = ToolStripItemImageScaling.None}
                AddHandler _item.ButtonClick, Sub() PerformClick()
                ' Opening the drop-down shows the system colour dialog, seeded with the current
                ' colour, and stores the chosen colour on OK. Krypton's colour buttons instead
                ' drop a palette of theme, standard and recent colours, which RecentColors and the
                ' Visible flags shape here without effect.
                AddHandler _item.DropDownOpening,
                    Sub()
                        Using dlg As New ColorDialog() With {.Color = _selectedColor}
                            If dlg.ShowDialog() = DialogResult.OK Then SelectedColor = dlg.Color
                        End Using
                    End Sub
            End If
            Return {_item}
        End Function
    End Class

    Public Class KryptonRibbonGroupComboBox
        Inherits KryptonRibbonGroupItem
        Private ReadOnly _item As New ToolStripComboBox()

        Public Sub New()
            _item.Tag = Me
            AddHandler _item.TextChanged, Sub() RaiseEvent TextChanged(Me, EventArgs.Empty)
            AddHandler _item.SelectedIndexChanged, Sub() RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Public Event TextChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return _item.Items
            End Get
        End Property

        Public Property Text As String
            Get
                Return _item.Text
            End Get
            Set(value As String)
                _item.Text = value
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _item.SelectedIndex
            End Get
            Set(value As Integer)
                _item.SelectedIndex = value
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Return _item.SelectedItem
            End Get
            Set(value As Object)
                _item.SelectedItem = value
            End Set
        End Property

        Public Property DropDownWidth As Integer
            Get
                Return _item.DropDownWidth
            End Get
            Set(value As Integer)
                _item.DropDownWidth = value
            End Set
        End Property

        Public Property DropDownStyle As ComboBoxStyle
            Get
                Return _item.DropDownStyle
            End Get
            Set(value As ComboBoxStyle)
                _item.DropDownStyle = value
            End Set
        End Property

        Public Property FormattingEnabled As Boolean
            Get
                Return _item.ComboBox.FormattingEnabled
            End Get
            Set(value As Boolean)
                _item.ComboBox.FormattingEnabled = value
            End Set
        End Property

        Public Property ItemHeight As Integer
            Get
                Return _item.ComboBox.ItemHeight
            End Get
            Set(value As Integer)
                _item.ComboBox.ItemHeight = value
            End Set
        End Property

        Public Property Sorted As Boolean
            Get
                Return _item.Sorted
            End Get
            Set(value As Boolean)
                _item.Sorted = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _item.Enabled
            End Get
            Set(value As Boolean)
                _item.Enabled = value
            End Set
        End Property

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Return {_item}
        End Function
    End Class

    Public Class KryptonRibbonGroup
        Inherits Component
        Private ReadOnly _title As New ToolStripLabel()
        Private _textLine1 As String = ""
        Private _textLine2 As String = ""

        Public ReadOnly Property Items As New KryptonCollection(Of KryptonRibbonGroupContainer)
        Public Property Image As Image
        Public Property AllowCollapsed As Boolean = True
        ''' <summary>
        ''' The widths and AllowCollapsed are only stored, so a group never shrinks or collapses to
        ''' a single button, unlike Krypton, which does both as the ribbon narrows.
        ''' </summary>
        Public Property MinimumWidth As Integer = -1
        Public Property MaximumWidth As Integer = -1
        ''' <summary>
        ''' No launcher button is drawn for a group here, whatever this flag holds, unlike Krypton,
        ''' which draws one at the group's title corner when it is True.
        ''' </summary>
        Public Property DialogBoxLauncher As Boolean = True
        Public Property KeyTipDialogLauncher As String = ""
        Public Property KeyTipGroup As String = ""
        ''' <summary>
        ''' Setting Visible does not rebuild the strip, so the change shows only at the next
        ''' RefreshRibbon, unlike Krypton, where the group hides or shows at once.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        Public Property TextLine1 As String
            Get
                Return _textLine1
            End Get
            Set(value As String)
                _textLine1 = If(value, "")
                _title.Text = Join(_textLine1, _textLine2)
            End Set
        End Property

        Public Property TextLine2 As String
            Get
                Return _textLine2
            End Get
            Set(value As String)
                _textLine2 = If(value, "")
                _title.Text = Join(_textLine1, _textLine2)
            End Set
        End Property

        ''' <summary>The group's items on the strip: a title, the items, then a separator.</summary>
        Friend Function CreateItems() As IEnumerable(Of ToolStripItem)
            Dim list As New List(Of ToolStripItem)
            _title.Font = New Font(_title.Font, FontStyle.Italic)
            _title.ForeColor = SystemColors.GrayText
            list.Add(_title)
            For Each c In Items
                list.AddRange(c.CreateItems())
            Next
            list.Add(New ToolStripSeparator())
            Return list
        End Function
    End Class

    Public Class KryptonRibbonTab
        Inherits Component
        Friend Ribbon As KryptonRibbon
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Sub New()
            Groups = New KryptonCollection(Of KryptonRibbonGroup)
            Groups.Changed = Sub()
                                 If Ribbon IsNot Nothing Then Ribbon.RefreshRibbon()
                             End Sub
        End Sub

        Public ReadOnly Property Groups As KryptonCollection(Of KryptonRibbonGroup)
        Public Property KeyTip As String = ""
        Public Property Tag As Object

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Ribbon IsNot Nothing Then Ribbon.RefreshRibbon()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.RefreshRibbon()
            End Set
        End Property
    End Class

    Public Class KryptonRibbonQATButton
        Inherits Component
        Private ReadOnly _item As New ToolStripButton() With {.DisplayStyle = ToolStripItemDisplayStyle.Image}

        Public Sub New()
            _item.Tag = Me
            AddHandler _item.Click, Sub() PerformClick()
        End Sub

        Public Event Click As EventHandler

        Public Property ToolTipTitle As String = ""
        Public Property ToolTipBody As String = ""
        Public Property ToolTipImage As Image
        Public Property ToolTipStyle As LabelStyle = LabelStyle.SuperTip
        Public Property Tag As Object

        Public Property Text As String
            Get
                Return _item.Text
            End Get
            Set(value As String)
                _item.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _item.Image
            End Get
            Set(value As Image)
                _item.Image = value
                _item.DisplayStyle = If(value Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.Image)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _item.Available
            End Get
            Set(value As Boolean)
                _item.Available = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _item.Enabled
            End Get
            Set(value As Boolean)
                _item.Enabled = value
            End Set
        End Property

        Public Sub PerformClick()
            If _item.Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend ReadOnly Property Item As ToolStripItem
            Get
                Return _item
            End Get
        End Property
    End Class

    Public Class KryptonRibbonRecentDoc
        Inherits Component

        Public Event Click As EventHandler

        Public Property Text As String = ""
        Public Property ExtraText As String = ""
        Public Property Image As Image
        Public Property Tag As Object

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The application button and its menu.</summary>
    Public Class RibbonAppButton
        Public ReadOnly Property AppButtonMenuItems As New KryptonCollection(Of KryptonContextMenuItemBase)
        Public ReadOnly Property AppButtonRecentDocs As New KryptonCollection(Of KryptonRibbonRecentDoc)
        Public ReadOnly Property AppButtonSpecs As New KryptonCollection(Of ButtonSpecAppMenu)
        Public Property AppButtonImage As Image
        Public Property AppButtonText As String = "File"
        Public Property AppButtonMinRecentSize As Size = New Size(250, 250)
        Public Property AppButtonBaseColorDark As Color = Color.Empty
        Public Property AppButtonBaseColorLight As Color = Color.Empty
    End Class

    Public Class RibbonStrings
        Public Property RecentDocuments As String = "Recent Documents"
    End Class

    Public Class KryptonRibbon
        Inherits Control
        Implements ISupportInitialize, IGlobalPalette
        Private ReadOnly _top As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top}
        Private ReadOnly _groups As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Fill,
            .ImageScalingSize = New Size(32, 32), .AutoSize = False}
        Private ReadOnly _appButton As New ToolStripDropDownButton()
        Private ReadOnly _specs As New FlowLayoutPanel() With {.WrapContents = False, .FlowDirection = FlowDirection.RightToLeft, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
        Private _allowToolTips As Boolean
        Private _selectedTab As KryptonRibbonTab
        Private _initializing As Boolean

        Public Sub New()
            RibbonTabs = New KryptonCollection(Of KryptonRibbonTab)
            RibbonTabs.Changed = AddressOf RefreshRibbon
            QATButtons = New KryptonCollection(Of KryptonRibbonQATButton)
            QATButtons.Changed = AddressOf RefreshRibbon
            ButtonSpecs = New KryptonCollection(Of ButtonSpecAny)(Me)
            ButtonSpecs.Changed = AddressOf ShowSpecs
            _appButton.ShowDropDownArrow = False
            _appButton.Font = New Font(_appButton.Font, FontStyle.Bold)
            AddHandler _appButton.DropDownOpening, AddressOf FillAppMenu
            Controls.Add(_groups)
            Controls.Add(_top)
            Controls.Add(_specs)
            _specs.BringToFront()
            Dock = DockStyle.Top
            Height = 115
            KryptonManager.Join(Me)
        End Sub

        Public ReadOnly Property RibbonTabs As KryptonCollection(Of KryptonRibbonTab)
        Public ReadOnly Property QATButtons As KryptonCollection(Of KryptonRibbonQATButton)
        Public ReadOnly Property ButtonSpecs As KryptonCollection(Of ButtonSpecAny)
        Public ReadOnly Property RibbonAppButton As New RibbonAppButton()
        Public ReadOnly Property RibbonStrings As New RibbonStrings()
        Public ReadOnly Property StateCommon As PaletteStates = New PaletteStates()
        ''' <summary>Whether the ribbon's button specs show their tooltips.</summary>
        Public Property AllowButtonSpecToolTips As Boolean
            Get
                Return _allowToolTips
            End Get
            Set(value As Boolean)
                _allowToolTips = value
                ShowSpecs()
            End Set
        End Property

        ''' <summary>
        ''' Only stored; the ribbon always stays a docked control below the caption, unlike Krypton,
        ''' which draws it into a Krypton form's title bar when this is True.
        ''' </summary>
        Public Property AllowFormIntegrate As Boolean
        Public Property InDesignHelperMode As Boolean
        Public Property PaletteMode As PaletteMode

        Public Property SelectedTab As KryptonRibbonTab
            Get
                Return _selectedTab
            End Get
            Set(value As KryptonRibbonTab)
                If value Is _selectedTab Then Return
                _selectedTab = value
                RefreshRibbon()
            End Set
        End Property

        ''' <summary>Rebuilds both strips from the tabs, the quick-access buttons and the selected tab's groups.</summary>
        Friend Sub RefreshRibbon()
            If _initializing Then Return
            For Each t In RibbonTabs
                t.Ribbon = Me
            Next
            If _selectedTab Is Nothing OrElse Not RibbonTabs.Contains(_selectedTab) Then
                _selectedTab = RibbonTabs.FirstOrDefault(Function(t) t.Visible)
            End If
            _top.SuspendLayout()
            _top.Items.Clear()
            _appButton.Text = RibbonAppButton.AppButtonText
            _appButton.Image = RibbonAppButton.AppButtonImage
            _appButton.DisplayStyle = If(_appButton.Image Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.Image)
            _top.Items.Add(_appButton)
            For Each q In QATButtons
                _top.Items.Add(q.Item)
            Next
            _top.Items.Add(New ToolStripSeparator())
            For Each t In RibbonTabs
                If Not t.Visible Then Continue For
                Dim tab = t
                Dim b As New ToolStripButton(t.Text) With {.Checked = t Is _selectedTab, .Tag = t}
                AddHandler b.Click, Sub() SelectedTab = tab
                _top.Items.Add(b)
            Next
            _top.ResumeLayout()
            _groups.SuspendLayout()
            _groups.Items.Clear()
            If _selectedTab IsNot Nothing Then
                For Each g In _selectedTab.Groups
                    If g.Visible Then _groups.Items.AddRange(g.CreateItems().ToArray())
                Next
            End If
            _groups.ResumeLayout()
        End Sub

        ''' <summary>The button specs show as small buttons at the right end of the tabs strip, whose tabs stay clear of them.</summary>
        Private Sub ShowSpecs()
            _specs.Controls.Clear()
            For Each spec In ButtonSpecs
                _specs.Controls.Add(spec.CreateButton(_allowToolTips))
            Next
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            _top.Padding = New Padding(0, 0, _specs.Width, 0)
            _specs.Location = New Point(Width - _specs.Width, _top.Top + Math.Max(0, (_top.Height - _specs.Height) \ 2))
        End Sub

        ''' <summary>The application menu: its items, the recent documents, then its button specs.</summary>
        Private Sub FillAppMenu(sender As Object, e As EventArgs)
            _appButton.DropDownItems.Clear()
            For Each item In RibbonAppButton.AppButtonMenuItems
                If item.Visible Then _appButton.DropDownItems.AddRange(item.CreateItems().ToArray())
            Next
            If RibbonAppButton.AppButtonRecentDocs.Count > 0 Then
                _appButton.DropDownItems.Add(New ToolStripSeparator())
                _appButton.DropDownItems.Add(New ToolStripLabel(RibbonStrings.RecentDocuments))
                For Each doc In RibbonAppButton.AppButtonRecentDocs
                    Dim d = doc
                    _appButton.DropDownItems.Add(Join(doc.Text, doc.ExtraText), doc.Image, Sub() d.PerformClick())
                Next
            End If
            For Each spec In RibbonAppButton.AppButtonSpecs
                If Not spec.Visible Then Continue For
                Dim s = spec
                _appButton.DropDownItems.Add(s.Text, s.Image, Sub() s.PerformClick())
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            RefreshRibbon()
        End Sub

        ''' <summary>The palette's colours: its header colours on the tabs strip, its back colour behind the groups.</summary>
        Private Sub ApplyPalette() Implements IGlobalPalette.ApplyPalette
            If PaletteMode <> PaletteMode.Global Then Return
            _top.BackColor = KryptonManager.HeaderBack
            _top.ForeColor = KryptonManager.HeaderText
            _specs.BackColor = KryptonManager.HeaderBack
            _groups.BackColor = KryptonManager.Back
        End Sub
    End Class

End Namespace
