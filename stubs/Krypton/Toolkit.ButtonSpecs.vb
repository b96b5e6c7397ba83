' Stand-in for Krypton's ComponentFactory.Krypton.Toolkit (button specs, context menus and the
' collections that hold them), written from this project's calls. A button spec shows as a small
' button on its owner's header (its image, or the glyph of its fixed kind; its tooltip where the
' owner allows); a context menu shows its items as a Windows Forms context menu.
Option Strict On
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>A list of components that tells its owner when it changes; a button spec put in it gets its Owner.</summary>
    Public Class KryptonCollection(Of T)
        Inherits Collection(Of T)
        Friend Changed As Action
        Private ReadOnly _owner As Object

        Public Sub New()
        End Sub

        Friend Sub New(owner As Object)
            _owner = owner
        End Sub

        ''' <summary>Adds the items of an array of any element type (the designer passes Component()).</summary>
        Public Sub AddRange(values As IEnumerable)
            For Each value In values
                Add(DirectCast(value, T))
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            Dim spec = TryCast(item, ButtonSpec)
            If spec IsNot Nothing AndAlso _owner IsNot Nothing Then spec.Owner = _owner
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Protected Sub OnChanged()
            If Changed IsNot Nothing Then Changed.Invoke()
        End Sub
    End Class

    ''' <summary>A button on the header of a form, header group or navigator.</summary>
    Public Class ButtonSpec
        Inherits Component
        Private _button As Button
        Private _text As String = ""
        Private _image As Image
        Private _visible As Boolean = True
        Private _enabled As ButtonEnabled = ButtonEnabled.Container
        Private _checked As ButtonCheckState = ButtonCheckState.NotCheckButton
        Private _toolTipTitle As String = ""
        Private _toolTipBody As String = ""
        Private _type As PaletteButtonSpecStyle = PaletteButtonSpecStyle.Generic
        Private _toolTips As Boolean

        Public Event Click As EventHandler

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                UpdateButton()
            End Set
        End Property

        Public Property ExtraText As String = ""

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                UpdateButton()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                UpdateButton()
            End Set
        End Property

        Public Property Enabled As ButtonEnabled
            Get
                Return _enabled
            End Get
            Set(value As ButtonEnabled)
                _enabled = value
                UpdateButton()
            End Set
        End Property

        Public Property Checked As ButtonCheckState
            Get
                Return _checked
            End Get
            Set(value As ButtonCheckState)
                _checked = value
                UpdateButton()
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _toolTipTitle
            End Get
            Set(value As String)
                _toolTipTitle = If(value, "")
                UpdateButton()
            End Set
        End Property

        Public Property ToolTipBody As String
            Get
                Return _toolTipBody
            End Get
            Set(value As String)
                _toolTipBody = If(value, "")
                UpdateButton()
            End Set
        End Property

        ''' <summary>The fixed kind of the spec: one with no image shows the kind's glyph.</summary>
        Public Property Type As PaletteButtonSpecStyle
            Get
                Return _type
            End Get
            Set(value As PaletteButtonSpecStyle)
                _type = value
                UpdateButton()
            End Set
        End Property

        Public Property UniqueName As String = ""
        Public Property ToolTipImage As Image
        Public Property ToolTipStyle As LabelStyle = LabelStyle.ToolTip
        ''' <summary>
        ''' Style, Orientation and Edge are stored but change nothing in this stub; in Krypton they
        ''' set the button's palette look, its drawing direction and the end of the header it sits
        ''' at.
        ''' </summary>
        Public Property Style As PaletteButtonStyle = PaletteButtonStyle.Inherit
        Public Property Orientation As PaletteButtonOrientation = PaletteButtonOrientation.Inherit
        Public Property Edge As PaletteRelativeEdgeAlign = PaletteRelativeEdgeAlign.Inherit
        ''' <summary>
        ''' This stub stores the color but never applies it, so the image shows unchanged; Krypton
        ''' draws the pixels of this color in the spec's image as transparent.
        ''' </summary>
        Public Property ImageTransparentColor As Color = Color.Empty
        Public Property KryptonContextMenu As KryptonContextMenu
        Public Property Tag As Object
        Public Property ContextMenuStrip As ContextMenuStrip
        Public ReadOnly Property ImageStates As New ImageStates()

        ''' <summary>The owner of the spec (its page or control), set when the spec is shown.</summary>
        Public Property Owner As Object

        ''' <summary>A click: a check button spec (Checked or Unchecked) changes its state first, then Click is raised.</summary>
        Public Sub PerformClick()
            If _enabled = ButtonEnabled.False Then Return
            Select Case _checked
                Case ButtonCheckState.Checked : Checked = ButtonCheckState.Unchecked
                Case ButtonCheckState.Unchecked : Checked = ButtonCheckState.Checked
            End Select
            OnClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
            If KryptonContextMenu IsNot Nothing AndAlso _button IsNot Nothing Then
                KryptonContextMenu.Show(_button, New Point(0, _button.Height))
            End If
        End Sub

        ''' <summary>
        ''' The button that shows this spec on its owner's header; where the owner allows button spec tooltips
        ''' (toolTips), its tooltip is the spec's title and body.
        ''' </summary>
        Friend Function CreateButton(toolTips As Boolean) As Button
            If _button IsNot Nothing Then KryptonToolTip.SetToolTip(_button, Nothing)
            _toolTips = toolTips
            _button = New Button() With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FlatStyle = FlatStyle.Flat, .Margin = New Padding(1)}
            _button.FlatAppearance.BorderSize = 0
            AddHandler _button.Click, Sub() PerformClick()
            UpdateButton()
            Return _button
        End Function

        Private Sub UpdateButton()
            If _button Is Nothing Then Return
            _button.Text = Join(_text, ExtraText)
            _button.Image = If(_image, Glyph(_type))
            _button.Visible = _visible
            _button.Enabled = _enabled <> ButtonEnabled.False
            _button.FlatAppearance.BorderSize = If(_checked = ButtonCheckState.Checked, 1, 0)
            KryptonToolTip.SetToolTip(_button, If(_toolTips, ToolTipText(_toolTipTitle, _toolTipBody), Nothing))
        End Sub

        ''' <summary>A plain 16 x 16 glyph of a fixed kind (an arrow, a maximise box); Nothing for a generic spec.</summary>
        Private Shared Function Glyph(kind As PaletteButtonSpecStyle) As Image
            If kind = PaletteButtonSpecStyle.Generic Then Return Nothing
            Dim bmp As New Bitmap(16, 16)
            Using g = Graphics.FromImage(bmp)
                Select Case kind
                    Case PaletteButtonSpecStyle.ArrowLeft
                        g.FillPolygon(SystemBrushes.ControlText, {New Point(4, 8), New Point(10, 2), New Point(10, 14)})
                    Case PaletteButtonSpecStyle.ArrowRight
                        g.FillPolygon(SystemBrushes.ControlText, {New Point(12, 8), New Point(6, 2), New Point(6, 14)})
                    Case PaletteButtonSpecStyle.FormMax
                        g.DrawRectangle(SystemPens.ControlText, 2, 2, 11, 11)
                        g.FillRectangle(SystemBrushes.ControlText, 2, 2, 12, 3)
                End Select
            End Using
            Return bmp
        End Function
    End Class

    Public Class ButtonSpecAny
        Inherits ButtonSpec
    End Class

    ''' <summary>A button spec of a header group; the project also uses it as any button spec (a form's, a page's).</summary>
    Public Class ButtonSpecHeaderGroup
        Inherits ButtonSpecAny
    End Class

    ''' <summary>Base of the items of a Krypton context menu.</summary>
    Public MustInherit Class KryptonContextMenuItemBase
        Inherits Component
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        ''' <summary>The Windows Forms items that show this item.</summary>
        Friend MustOverride Function CreateItems() As IEnumerable(Of ToolStripItem)
    End Class

    Public Class KryptonContextMenu
        Inherits Component
        Private _strip As ContextMenuStrip

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Items As New KryptonCollection(Of KryptonContextMenuItemBase)
        Public Property Tag As Object
        Public Property Font As Font

        Public Event Opening As CancelEventHandler
        Public Event Closed As ToolStripDropDownClosedEventHandler

        ''' <summary>Raises Opening, then puts the menu's visible items into target; False when Opening cancels.</summary>
        Friend Function FillItems(target As ToolStripItemCollection) As Boolean
            Dim ce As New CancelEventArgs()
            RaiseEvent Opening(Me, ce)
            If ce.Cancel Then Return False
            For Each item In Items
                If item.Visible Then target.AddRange(item.CreateItems().ToArray())
            Next
            Return True
        End Function

        Public Function Show(caller As Object, screenPt As Point) As Boolean
            _strip = New ContextMenuStrip()
            If Font IsNot Nothing Then _strip.Font = Font
            If Not FillItems(_strip.Items) Then Return False
            AddHandler _strip.Closed, Sub(s, e) RaiseEvent Closed(Me, e)
            Dim c = TryCast(caller, Control)
            If c IsNot Nothing Then
                _strip.Show(c, screenPt)
            Else
                _strip.Show(screenPt)
            End If
            Return True
        End Function

        Public Function Show(caller As Object) As Boolean
            Return Show(caller, Cursor.Position)
        End Function

        Public Sub Close()
            If _strip IsNot Nothing Then _strip.Close()
        End Sub
    End Class

    ''' <summary>A group of items of a context menu.</summary>
    Public Class KryptonContextMenuItems
        Inherits KryptonContextMenuItemBase

        Public Sub New()
        End Sub

        Public Sub New(children As KryptonContextMenuItemBase())
            Items.AddRange(children)
        End Sub

        Public ReadOnly Property Items As New KryptonCollection(Of KryptonContextMenuItemBase)
        ''' <summary>
        ''' ImageColumn and StandardStyle are stored but ignored here, since the items become plain
        ''' ToolStrip items; in Krypton they decide whether the group draws an image column and uses
        ''' the standard item style.
        ''' </summary>
        Public Property ImageColumn As Boolean = True
        Public Property StandardStyle As Boolean = True

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Dim list As New List(Of ToolStripItem)
            For Each item In Items
                If item.Visible Then list.AddRange(item.CreateItems())
            Next
            Return list
        End Function
    End Class

    Public Class KryptonContextMenuItem
        Inherits KryptonContextMenuItemBase
        Private _checked As Boolean

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public Property Text As String = ""
        Public Property ExtraText As String = ""
        Public Property Image As Image
        ''' <summary>
        ''' Stored but never applied in this stub, so the item's image shows unchanged; Krypton
        ''' draws pixels of this color in the image as transparent.
        ''' </summary>
        Public Property ImageTransparentColor As Color = Color.Empty
        Public Property Enabled As Boolean = True
        Public Property ShortcutKeys As Keys = Keys.None
        ''' <summary>
        ''' Ignored in this stub, where an item with children always opens them as an ordinary
        ''' submenu; in Krypton it splits the item into a clickable part and a separate part that
        ''' opens the submenu.
        ''' </summary>
        Public Property SplitSubMenu As Boolean
        Public Property CheckOnClick As Boolean
        Public ReadOnly Property Items As New KryptonCollection(Of KryptonContextMenuItemBase)

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' Only two states exist here: setting Indeterminate stores Checked, so the getter never
        ''' returns Indeterminate, while Krypton's menu item keeps and draws all three states.
        ''' </summary>
        Public Property CheckState As CheckState
            Get
                Return If(_checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                Checked = value <> CheckState.Unchecked
            End Set
        End Property

        Public Event Click As EventHandler
        Public Event CheckedChanged As EventHandler

        Public Sub PerformClick()
            If CheckOnClick Then Checked = Not Checked
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Dim mi As New ToolStripMenuItem(Join(Text, ExtraText), Image)
            mi.Enabled = Enabled
            mi.Checked = _checked
            If ShortcutKeys <> Keys.None Then
                Try
                    mi.ShortcutKeys = ShortcutKeys
                Catch ex As InvalidEnumArgumentException
                End Try
            End If
            For Each child In Items
                If child.Visible Then mi.DropDownItems.AddRange(child.CreateItems().ToArray())
            Next
            AddHandler mi.Click, Sub() PerformClick()
            Return {mi}
        End Function
    End Class

    Public Class KryptonContextMenuSeparator
        Inherits KryptonContextMenuItemBase

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Return {New ToolStripSeparator()}
        End Function
    End Class

    Public Class KryptonContextMenuHeading
        Inherits KryptonContextMenuItemBase
        Public Property Text As String = ""
        Public Property ExtraText As String = ""
        Public Property Image As Image

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Dim l As New ToolStripLabel(Join(Text, ExtraText), Image)
            l.Font = New Font(l.Font, FontStyle.Bold)
            Return {l}
        End Function
    End Class

    Public Class KryptonContextMenuLinkLabel
        Inherits KryptonContextMenuItemBase
        Public Property Text As String = ""
        Public Property ExtraText As String = ""
        Public Property Image As Image
        Public Event Click As EventHandler

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Dim l As New ToolStripLabel(Join(Text, ExtraText), Image) With {.IsLink = True}
            AddHandler l.Click, Sub() RaiseEvent Click(Me, EventArgs.Empty)
            Return {l}
        End Function
    End Class

    Public Class KryptonContextMenuCheckBox
        Inherits KryptonContextMenuItemBase
        Private _checked As Boolean

        Public Property Text As String = ""
        Public Property ExtraText As String = ""
        Public Property Image As Image
        Public Property Enabled As Boolean = True
        Public Event CheckedChanged As EventHandler
        Public Event Click As EventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' As on the menu item, Indeterminate is stored as Checked in this stub and is never read
        ''' back, unlike Krypton's check box, which keeps the third state.
        ''' </summary>
        Public Property CheckState As CheckState
            Get
                Return If(_checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                Checked = value <> CheckState.Unchecked
            End Set
        End Property

        Friend Overrides Function CreateItems() As IEnumerable(Of ToolStripItem)
            Dim mi As New ToolStripMenuItem(Join(Text, ExtraText), Image) With {.Checked = _checked, .Enabled = Enabled}
            AddHandler mi.Click, Sub()
                                     Checked = Not Checked
                                     RaiseEvent Click(Me, EventArgs.Empty)
                                 End Sub
            Return {mi}
        End Function
    End Class

End Namespace
