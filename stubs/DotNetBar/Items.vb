' Stand-in for DotNetBar's DevComponents.DotNetBar items and containers (BaseItem, ItemContainer, GalleryContainer,
' ButtonItem, LabelItem, TextBoxItem, ListBoxAdv/ListBoxItem, SuperTabControl with its items and panels, PanelEx,
' LabelX, ButtonX), written from this project's calls.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    ''' <summary>Items held by an item or a tab strip.</summary>
    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)
        Friend Event ItemsChanged As EventHandler

        Public Sub AddRange(items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        ''' <summary>
        ''' Only inserting and removing raise ItemsChanged here. Clear and replacing an item by
        ''' index raise nothing, so a SuperTabControl built on this collection keeps its old strip
        ''' after them. DotNetBar's own tab control follows every change to its Tabs.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            RaiseEvent ItemsChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent ItemsChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Base of the non-control items: name, text, visibility, tooltip, sub items, Click.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class BaseItem
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Event Click As EventHandler
        Friend Event Changed As EventHandler

        Public Property Name As String = ""
        Public Property GlobalItem As Boolean = True
        Public Property Tooltip As String = ""
        Public ReadOnly Property SubItems As New SubItemsCollection

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Raises Click, as a click on the item does.</summary>
        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Sub NotifyChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Item that arranges its sub items.</summary>
    Public Class ItemContainer
        Inherits BaseItem
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public ReadOnly Property TitleMouseOverStyle As New ElementStyle
        Public Property LayoutOrientation As eOrientation
        Public Property MinimumSize As Size
    End Class

    ''' <summary>Container of gallery items.</summary>
    Public Class GalleryContainer
        Inherits ItemContainer
        Public Property EnableGalleryPopup As Boolean = True
        Public Property MultiLine As Boolean = True
        Public Property PopupUsesStandardScrollbars As Boolean = True
    End Class

    ''' <summary>Shape of a button item: a rounded rectangle with the given corner size.</summary>
    Public Class RoundRectangleShapeDescriptor
        Public Sub New(cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub
        Public ReadOnly Property CornerSize As Integer
    End Class

    ''' <summary>Button item: text, icon, alignment; raises Click.</summary>
    Public Class ButtonItem
        Inherits BaseItem
        Private _icon As Icon
        Public Property ImagePosition As eImagePosition
        Public Property ItemAlignment As eItemAlignment
        ''' <summary>
        ''' The shape is held but never read when drawing in this stub, so the item keeps its plain
        ''' look. In DotNetBar, a RoundRectangleShapeDescriptor set here rounds the button's
        ''' corners.
        ''' </summary>
        Public Property Shape As RoundRectangleShapeDescriptor

        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(value As Icon)
                _icon = value
                NotifyChanged()
            End Set
        End Property
    End Class

    ''' <summary>Label item; used as the look of a list's items.</summary>
    Public Class LabelItem
        Inherits BaseItem
        Public Property BackColor As Color = Color.Empty
        Public Property BorderSide As eBorderSide
        Public Property Font As Font
        Public Property FontBold As Boolean
        Public Property Icon As Icon
    End Class

    ''' <summary>Text box item.</summary>
    Public Class TextBoxItem
        Inherits BaseItem
        Public Property WatermarkColor As Color = SystemColors.GrayText
    End Class

    ''' <summary>An item of a ListBoxAdv: text, colours, image, tooltip; raises MouseMove and MouseLeave.</summary>
    Public Class ListBoxItem
        Inherits BaseItem
        Private _textColor As Color = Color.Empty
        Friend Owner As ListBoxAdv

        Public Event MouseMove As MouseEventHandler
        Public Event MouseLeave As EventHandler

        Public Property Tag As Object
        Public Property Image As Image
        Public Property BackColors As Color()

        Public Property TextColor As Color
            Get
                Return _textColor
            End Get
            Set(value As Color)
                _textColor = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Friend Sub OnMouseMove(e As MouseEventArgs)
            RaiseEvent MouseMove(Me, e)
        End Sub

        Friend Sub OnMouseLeave()
            RaiseEvent MouseLeave(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>List of ListBoxItems drawn with their colours and images; ItemClick when an item is clicked.</summary>
    Public Class ListBoxAdv
        Inherits ListBox
        Private _hot As ListBoxItem
        Private ReadOnly _tip As New ToolTip

        Public Event ItemClick As EventHandler

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            ItemHeight = 22
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property Images As ImageList
        Public Property ItemTemplate As LabelItem
        Public Property Style As eDotNetBarStyle
        Public Property AutoScroll As Boolean

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim item As ListBoxItem = TryCast(Items(e.Index), ListBoxItem)
                Dim bounds As Rectangle = e.Bounds
                Dim color As Color = ForeColor
                If item IsNot Nothing Then
                    item.Owner = Me
                    If item.BackColors IsNot Nothing AndAlso item.BackColors.Length > 0 AndAlso (e.State And DrawItemState.Selected) = 0 Then
                        Using b As New SolidBrush(item.BackColors(0))
                            e.Graphics.FillRectangle(b, bounds)
                        End Using
                    End If
                    If item.Image IsNot Nothing Then
                        e.Graphics.DrawImage(item.Image, bounds.Left + 2, bounds.Top + (bounds.Height - Math.Min(item.Image.Height, bounds.Height)) \ 2, Math.Min(item.Image.Width, bounds.Height), Math.Min(item.Image.Height, bounds.Height))
                        bounds = New Rectangle(bounds.Left + bounds.Height + 4, bounds.Top, bounds.Width - bounds.Height - 4, bounds.Height)
                    End If
                    If Not item.TextColor.IsEmpty Then color = item.TextColor
                End If
                Dim font As Font = Me.Font
                If ItemTemplate IsNot Nothing AndAlso ItemTemplate.Font IsNot Nothing Then font = ItemTemplate.Font
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), font, bounds, color, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim index As Integer = IndexFromPoint(e.Location)
            Dim item As ListBoxItem = If(index >= 0 AndAlso index < Items.Count, TryCast(Items(index), ListBoxItem), Nothing)
            If item IsNot _hot Then
                If _hot IsNot Nothing Then _hot.OnMouseLeave()
                _hot = item
                _tip.SetToolTip(Me, If(item IsNot Nothing, item.Tooltip, ""))
            End If
            If item IsNot Nothing Then item.Owner = Me : item.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            If _hot IsNot Nothing Then _hot.OnMouseLeave()
            _hot = Nothing
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim index As Integer = IndexFromPoint(e.Location)
            If index >= 0 AndAlso index < Items.Count Then
                SelectedIndex = index
                Dim item As BaseItem = TryCast(Items(index), BaseItem)
                If item IsNot Nothing Then item.RaiseClick()
                RaiseEvent ItemClick(Items(index), EventArgs.Empty)
            End If
        End Sub
    End Class

    ''' <summary>Arguments of a tab change.</summary>
    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>A tab of a SuperTabControl; its AttachedControl is the page shown when it is selected.</summary>
    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property FixedTabSize As Size
        Public Property SelectedTabFont As Font
        Public Property TextAlignment As eItemAlignment
    End Class

    ''' <summary>The page of a SuperTabItem.</summary>
    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
    End Class

    ''' <summary>Control box of a tab strip (menu and close boxes).</summary>
    Public Class SuperTabStripControlBox
        Inherits BaseItem
        ''' <summary>
        ''' These menu and close boxes are plain items that nothing in this stub draws or clicks.
        ''' DotNetBar's tab strip shows them as buttons at the end of the tabs.
        ''' </summary>
        Public ReadOnly Property MenuBox As New BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
    End Class

    ''' <summary>Tab control: a strip of tabs and buttons; clicking a tab shows its page, clicking a button raises its Click.</summary>
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _strip As New FlowLayoutPanel
        Private _selectedTabIndex As Integer = -1

        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)

        Public Sub New()
            _strip.Dock = DockStyle.Top
            _strip.Height = 28
            _strip.WrapContents = False
            Controls.Add(_strip)
            AddHandler Tabs.ItemsChanged, Sub() BuildStrip()
        End Sub

        Public ReadOnly Property Tabs As New SubItemsCollection
        Public ReadOnly Property ControlBox As New SuperTabStripControlBox
        ''' <summary>
        ''' The value is held but never read in this stub, so tabs cannot be dragged into a new
        ''' order. In DotNetBar, this property lets the user reorder tabs by dragging them.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font

        Public Property SelectedTabIndex As Integer
            Get
                Return _selectedTabIndex
            End Get
            Set(value As Integer)
                If value = _selectedTabIndex Then Return
                _selectedTabIndex = value
                ShowSelectedPage()
                RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs)
            End Set
        End Property

        Private Sub BuildStrip()
            _strip.Controls.Clear()
            For i As Integer = 0 To Tabs.Count - 1
                Dim item As BaseItem = Tabs(i)
                Dim index As Integer = i
                Dim b As New Button With {.AutoSize = True, .Text = item.Text, .Visible = item.Visible, .FlatStyle = FlatStyle.Flat}
                Dim buttonItem As ButtonItem = TryCast(item, ButtonItem)
                If buttonItem IsNot Nothing AndAlso buttonItem.Icon IsNot Nothing Then b.Image = buttonItem.Icon.ToBitmap() : b.TextImageRelation = TextImageRelation.ImageBeforeText
                AddHandler item.Changed, Sub()
                                             b.Text = item.Text
                                             b.Visible = item.Visible
                                             Dim bi As ButtonItem = TryCast(item, ButtonItem)
                                             If bi IsNot Nothing AndAlso bi.Icon IsNot Nothing Then b.Image = bi.Icon.ToBitmap()
                                         End Sub
                AddHandler b.Click, Sub()
                                        If TypeOf item Is SuperTabItem Then SelectedTabIndex = index
                                        item.RaiseClick()
                                    End Sub
                _strip.Controls.Add(b)
            Next
            ShowSelectedPage()
        End Sub

        Private Sub ShowSelectedPage()
            For i As Integer = 0 To Tabs.Count - 1
                Dim tab As SuperTabItem = TryCast(Tabs(i), SuperTabItem)
                If tab IsNot Nothing AndAlso tab.AttachedControl IsNot Nothing Then
                    tab.AttachedControl.Visible = (i = _selectedTabIndex) OrElse (_selectedTabIndex < 0 OrElse _selectedTabIndex >= Tabs.Count OrElse Not TypeOf Tabs(_selectedTabIndex) Is SuperTabItem)
                    If i = _selectedTabIndex Then tab.AttachedControl.BringToFront()
                End If
                If i < _strip.Controls.Count Then _strip.Controls(i).Font = If(i = _selectedTabIndex AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, If(TabFont, Font))
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>After the designer has set the tabs and pages, the selected page is shown.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowSelectedPage()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot _strip Then _strip.SendToBack()
        End Sub
    End Class

    ''' <summary>Panel with a styled background, border and centred text.</summary>
    Public Class PanelEx
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property CanvasColor As Color = SystemColors.Control
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color = Color.Empty
        Public ReadOnly Property Style As New ItemStyle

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

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            ' Only the direct colour of BackColor1 is painted here. BackColor2, GradientAngle, the
            ' colour-scheme parts and the border colour are ignored. DotNetBar's PanelEx paints a
            ' gradient from BackColor1 to BackColor2 at GradientAngle.
            If Not Style.BackColor1.Color.IsEmpty Then
                Using b As New SolidBrush(Style.BackColor1.Color)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
            If Style.BackgroundImage IsNot Nothing Then e.Graphics.DrawImage(Style.BackgroundImage, ClientRectangle)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Style.Border = eBorderType.SingleLine Then
                e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            End If
            If Not String.IsNullOrEmpty(Text) AndAlso Controls.Count = 0 Then
                Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak
                flags = flags Or If(Style.Alignment = StringAlignment.Center, TextFormatFlags.HorizontalCenter, If(Style.Alignment = StringAlignment.Far, TextFormatFlags.Right, TextFormatFlags.Left))
                TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Style.ForeColor.Color.IsEmpty, ForeColor, Style.ForeColor.Color), flags)
            End If
        End Sub
    End Class

    ''' <summary>Label.</summary>
    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>Button.</summary>
    Public Class ButtonX
        Inherits Button
    End Class
End Namespace
