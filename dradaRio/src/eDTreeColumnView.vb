Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' The tree-with-columns view of the short circuit and transformer forms: a TreeModel of Node
''' objects (eDElements inherits Node), shown as rows whose cells are the Node's properties named
''' by each NodeTextBox's DataPropertyName, under the TreeColumn headers.
''' </summary>
Namespace Global.eDTreeColumnView.Controls.Tree

    ''' <summary>
    ''' The values work as bit flags: HorizontalAndVertical is 3, which is Horizontal (1) Or
    ''' Vertical (2). OnPaint tests each bit on its own, so 3 draws both kinds of line.
    ''' </summary>
    Public Enum GridLineStyle
        None = 0
        Horizontal = 1
        Vertical = 2
        HorizontalAndVertical = 3
    End Enum

    Public Enum ImageScaleMode
        Clip
        Fit
        ScaleDown
        ScaleUp
        AlwaysScale
    End Enum

    ''' <summary>
    ''' The children of one Node, or the roots of a TreeModel. Adding sets the child's Parent.
    ''' </summary>
    Public Class NodeCollection
        Inherits Collection(Of Node)

        ''' <summary>
        ''' This is the node whose children this collection holds. Each added child gets it as its
        ''' eDParent, and each change is reported through it.
        ''' </summary>
        Private ReadOnly eDOwner As Node

        Friend Sub New(ByVal eDOwnerNode As Node)
            eDOwner = eDOwnerNode
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Node)
            ' The parent is set before the item is stored, so by the time the change is reported
            ' the child already points to its owner.
            item.eDParent = eDOwner
            MyBase.InsertItem(index, item)
            eDOwner.eDNotifyChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Node)
            ' The old item is detached before the new one is attached. If an item replaces itself
            ' at the same index, it therefore ends with the owner as parent, not Nothing.
            Me(index).eDParent = Nothing
            item.eDParent = eDOwner
            MyBase.SetItem(index, item)
            eDOwner.eDNotifyChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).eDParent = Nothing
            MyBase.RemoveItem(index)
            eDOwner.eDNotifyChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            ' Every child is detached before the list is emptied, because after MyBase.ClearItems
            ' the children can no longer be reached.
            For Each eDChild As Node In Me
                eDChild.eDParent = Nothing
            Next
            MyBase.ClearItems()
            eDOwner.eDNotifyChanged()
        End Sub
    End Class

    Public Class Node
        ''' <summary>
        ''' For a root of a TreeModel this holds the model's hidden root node, not Nothing. The
        ''' public Parent property hides that node.
        ''' </summary>
        Friend eDParent As Node
        ''' <summary>
        ''' This is set only on the hidden root that a TreeModel creates. eDNotifyChanged uses it to
        ''' find the model at the top of a chain of parents.
        ''' </summary>
        Friend eDModel As TreeModel
        Private ReadOnly eDNodes As NodeCollection

        Public Sub New()
            eDNodes = New NodeCollection(Me)
        End Sub

        Public ReadOnly Property Nodes As NodeCollection
            Get
                Return eDNodes
            End Get
        End Property

        ''' <summary>The parent node; Nothing for a root of the model.</summary>
        Public ReadOnly Property Parent As Node
            Get
                ' A parent that has a model is the TreeModel's hidden root, so a model root
                ' reports Nothing even though eDParent is set.
                If eDParent IsNot Nothing AndAlso eDParent.eDModel IsNot Nothing Then Return Nothing
                Return eDParent
            End Get
        End Property

        Friend Sub eDNotifyChanged()
            Dim eDNode As Node = Me
            ' The loop climbs to the topmost ancestor. Only that node can carry the model
            ' reference.
            While eDNode.eDParent IsNot Nothing
                eDNode = eDNode.eDParent
            End While
            ' A subtree that is not attached to any model has no model at its top, so its changes
            ' raise no event.
            If eDNode.eDModel IsNot Nothing Then eDNode.eDModel.eDRaiseChanged()
        End Sub
    End Class

    Public Class TreeModel
        ''' <summary>
        ''' This node is never shown. Its Nodes collection holds the model's roots, and its eDModel
        ''' link is how any change in the tree reaches StructureChanged.
        ''' </summary>
        Private ReadOnly eDRoot As New Node

        Public Event StructureChanged As EventHandler

        Public Sub New()
            eDRoot.eDModel = Me
        End Sub

        Public ReadOnly Property Nodes As NodeCollection
            Get
                Return eDRoot.Nodes
            End Get
        End Property

        Friend Sub eDRaiseChanged()
            RaiseEvent StructureChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' One row of the view: Tag is the model node; Parent and Children are the rows of its parent
    ''' and child nodes.
    ''' </summary>
    Public Class TreeNodeAdv
        ''' <summary>
        ''' A row wraps its model node and depth. Rows are built anew on each request, so the
        ''' wrapped node, not the row object, identifies a row.
        ''' </summary>
        Private ReadOnly eDNode As Node
        Private ReadOnly eDLevel As Integer

        Friend Sub New(ByVal eDModelNode As Node, ByVal eDNodeLevel As Integer)
            eDNode = eDModelNode
            eDLevel = eDNodeLevel
        End Sub

        Public ReadOnly Property Tag As Object
            Get
                Return eDNode
            End Get
        End Property

        Public ReadOnly Property Level As Integer
            Get
                Return eDLevel
            End Get
        End Property

        Public ReadOnly Property Parent As TreeNodeAdv
            Get
                If eDNode.Parent Is Nothing Then Return Nothing
                ' Each call builds a new wrapper one level up. Equals compares the wrapped nodes,
                ' so such copies still compare equal.
                Return New TreeNodeAdv(eDNode.Parent, eDLevel - 1)
            End Get
        End Property

        Public ReadOnly Property Children As List(Of TreeNodeAdv)
            Get
                ' Child rows are built from the node's current children on each access, so they
                ' reflect the latest model structure.
                Dim eDChildren As New List(Of TreeNodeAdv)
                For Each eDChild As Node In eDNode.Nodes
                    eDChildren.Add(New TreeNodeAdv(eDChild, eDLevel + 1))
                Next
                Return eDChildren
            End Get
        End Property

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim eDOther = TryCast(obj, TreeNodeAdv)
            ' Equality is the identity of the wrapped node. This lets rows from different AllNodes
            ' calls match each other.
            Return eDOther IsNot Nothing AndAlso eDOther.eDNode Is eDNode
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return eDNode.GetHashCode()
        End Function
    End Class

    Public Class TreeNodeAdvMouseEventArgs
        Inherits MouseEventArgs

        Private ReadOnly eDNode As TreeNodeAdv

        Public Sub New(ByVal node As TreeNodeAdv, ByVal e As MouseEventArgs)
            ' The button, click count, position and wheel delta are copied from the original mouse
            ' event. The row is added to them.
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            eDNode = node
        End Sub

        Public ReadOnly Property Node As TreeNodeAdv
            Get
                Return eDNode
            End Get
        End Property
    End Class

    <ToolboxItem(False)>
    Public Class TreeColumn
        Inherits Component

        Public Property Header As String = ""
        Public Property TooltipText As String
        Public Property Width As Integer = 50
        Public Property MinColumnWidth As Integer
        Public Property MaxColumnWidth As Integer
        Public Property IsVisible As Boolean = True
        Public Property SortOrder As SortOrder = SortOrder.None
        Public Property TextAlign As HorizontalAlignment = HorizontalAlignment.Left
    End Class

    Public Class eDTreeColumnView
        Inherits Control

        Private ReadOnly eDColumns As New List(Of TreeColumn)
        Private ReadOnly eDNodeControls As New List(Of NodeControls.NodeControl)
        ''' <summary>
        ''' The selection is kept as model nodes, not rows, because rows are rebuilt on every
        ''' AllNodes call while nodes persist.
        ''' </summary>
        Private ReadOnly eDSelected As New List(Of Node)
        Private ReadOnly eDToolTip As New ToolTip
        Private eDModel As TreeModel
        Private eDBorderStyle As BorderStyle = BorderStyle.None
        Private eDScrollBar As New VScrollBar
        Private eDToolTipText As String

        Public Event SelectionChanged As EventHandler
        Public Event NodeMouseDoubleClick As EventHandler(Of TreeNodeAdvMouseEventArgs)

        Public Sub New()
            ' UserPaint with double buffering lets OnPaint draw everything without flicker.
            ' ResizeRedraw repaints on every resize, and Selectable lets OnMouseDown take focus.
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            eDScrollBar.Dock = DockStyle.Right
            eDScrollBar.Visible = False
            ' The scroll value decides the first painted row, so any change to it needs a repaint.
            AddHandler eDScrollBar.ValueChanged, Sub() Invalidate()
            Controls.Add(eDScrollBar)
        End Sub

        Public ReadOnly Property Columns As List(Of TreeColumn)
            Get
                Return eDColumns
            End Get
        End Property

        Public ReadOnly Property NodeControls As List(Of NodeControls.NodeControl)
            Get
                Return eDNodeControls
            End Get
        End Property

        Public Property Model As TreeModel
            Get
                Return eDModel
            End Get
            Set(value As TreeModel)
                ' The handler is removed from the old model before the field is replaced; after
                ' the assignment the old model could no longer be reached.
                If eDModel IsNot Nothing Then RemoveHandler eDModel.StructureChanged, AddressOf eDModelChanged
                eDModel = value
                If eDModel IsNot Nothing Then AddHandler eDModel.StructureChanged, AddressOf eDModelChanged
                ' The old selection belongs to the previous model. It is cleared before
                ' eDModelChanged recalculates scrolling and repaints.
                eDSelected.Clear()
                eDModelChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BorderStyle As BorderStyle
            Get
                Return eDBorderStyle
            End Get
            Set(value As BorderStyle)
                eDBorderStyle = value
                Invalidate()
            End Set
        End Property

        Public Property ColumnHeaderHeight As Integer = 20
        Public Property RowHeight As Integer = 16
        Public Property UseColumns As Boolean
        Public Property FullRowSelect As Boolean
        Public Property FullRowSelectActiveColor As Color = SystemColors.Highlight
        Public Property FullRowSelectInactiveColor As Color = SystemColors.InactiveBorder
        Public Property GridLineStyle As GridLineStyle = GridLineStyle.None
        Public Property LineColor As Color = SystemColors.ControlDark
        Public Property DragDropMarkColor As Color = Color.Black
        Public Property ShowNodeToolTips As Boolean
        Public Property DefaultToolTipProvider As Object
        Public Property NodeFilter As Object

        ''' <summary>Every row of the model, parents before their children.</summary>
        Public ReadOnly Property AllNodes As List(Of TreeNodeAdv)
            Get
                Dim eDRows As New List(Of TreeNodeAdv)
                ' Rows are collected depth-first, with roots at level 0. Each node is listed
                ' before its descendants.
                If eDModel IsNot Nothing Then eDAddRows(eDModel.Nodes, 0, eDRows)
                Return eDRows
            End Get
        End Property

        Public ReadOnly Property SelectedNodes As List(Of TreeNodeAdv)
            Get
                Dim eDRows As New List(Of TreeNodeAdv)
                For Each eDRow As TreeNodeAdv In AllNodes
                    ' Rows come out in tree order, not in the order the nodes were selected.
                    If eDSelected.Contains(CType(eDRow.Tag, Node)) Then eDRows.Add(eDRow)
                Next
                Return eDRows
            End Get
        End Property

        Public Property SelectedNode As TreeNodeAdv
            Get
                ' The first selected row in tree order is returned. That is not necessarily the
                ' node selected first.
                Dim eDRows = SelectedNodes
                If eDRows.Count = 0 Then Return Nothing
                Return eDRows(0)
            End Get
            Set(value As TreeNodeAdv)
                eDSelected.Clear()
                ' Setting Nothing leaves the selection empty, but SelectionChanged is still
                ' raised.
                If value IsNot Nothing Then eDSelected.Add(CType(value.Tag, Node))
                Invalidate()
                RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Sub SelectAllNodes()
            eDSelected.Clear()
            For Each eDRow As TreeNodeAdv In AllNodes
                eDSelected.Add(CType(eDRow.Tag, Node))
            Next
            Invalidate()
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Every node is shown expanded, so this only repaints the rows.</summary>
        Public Sub ExpandAll()
            eDModelChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' This recurses once per node, adding it and then its subtree one level deeper, so a
        ''' node's descendants follow it directly in the list.
        ''' </summary>
        Private Sub eDAddRows(ByVal eDNodes As NodeCollection, ByVal eDLevel As Integer, ByVal eDRows As List(Of TreeNodeAdv))
            For Each eDNode As Node In eDNodes
                eDRows.Add(New TreeNodeAdv(eDNode, eDLevel))
                eDAddRows(eDNode.Nodes, eDLevel + 1, eDRows)
            Next
        End Sub

        Private Sub eDModelChanged(sender As Object, e As EventArgs)
            ' A selected node that left the model is no longer selected.
            Dim eDRows = AllNodes
            ' Nodes still selected but no longer found in any row are collected first. They are
            ' then removed in a separate loop, so eDSelected is not changed while it is being
            ' enumerated.
            Dim eDRemoved = eDSelected.Where(Function(n) Not eDRows.Any(Function(r) r.Tag Is n)).ToList()
            For Each eDNode As Node In eDRemoved
                eDSelected.Remove(eDNode)
            Next
            ' Both Max(1, ...) guards keep the row count at least 1 and avoid division by zero.
            ' For example, a 200 px height with a 20 px header and 16 px rows gives 180 \ 16 = 11
            ' visible rows.
            Dim eDVisibleRows = Math.Max(1, (ClientSize.Height - eDHeaderHeight()) \ Math.Max(1, RowHeight))
            eDScrollBar.Visible = eDRows.Count > eDVisibleRows
            ' With 30 rows and 11 visible, the scroll bar shows, Maximum is 29 and LargeChange is
            ' 11. The highest value a user can scroll to is then 29 − 11 + 1 = 19.
            eDScrollBar.Maximum = Math.Max(0, eDRows.Count - 1)
            eDScrollBar.LargeChange = eDVisibleRows
            Invalidate()
            ' The event is raised only when nodes actually left the selection, so a plain resize
            ' or repaint raises nothing.
            If eDRemoved.Count > 0 Then RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Private Function eDHeaderHeight() As Integer
            ' Without columns there is no header band, so rows start at the top of the control.
            Return If(UseColumns, ColumnHeaderHeight, 0)
        End Function

        Private Function eDRowAt(ByVal eDY As Integer) As TreeNodeAdv
            If eDY < eDHeaderHeight() Then Return Nothing
            ' The index counts from the top of the row area and then adds the first row the scroll
            ' bar skips. For example, y = 60 with a 20 px header, 16 px rows and scroll value 5
            ' gives 40 \ 16 + 5 = 7.
            Dim eDIndex = (eDY - eDHeaderHeight()) \ Math.Max(1, RowHeight) + If(eDScrollBar.Visible, eDScrollBar.Value, 0)
            Dim eDRows = AllNodes
            If eDIndex < 0 OrElse eDIndex >= eDRows.Count Then Return Nothing
            Return eDRows(eDIndex)
        End Function

        Private Function eDVisibleColumns() As List(Of TreeColumn)
            ' Hidden columns and columns of zero or negative width are left out, both for layout
            ' and for hit-testing.
            Return eDColumns.Where(Function(c) c.IsVisible AndAlso c.Width > 0).ToList()
        End Function

        Private Function eDColumnLeft(ByVal eDColumn As TreeColumn) As Integer
            ' A column's left edge is the sum of the widths of the visible columns before it. A
            ' column that is not visible gives -1.
            Dim eDLeft As Integer = 0
            For Each eDC As TreeColumn In eDVisibleColumns()
                If eDC Is eDColumn Then Return eDLeft
                eDLeft += eDC.Width
            Next
            Return -1
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            ' Focus is taken first, so the repaint that follows uses the active selection colour.
            Focus()
            Dim eDRow = eDRowAt(e.Y)
            If eDRow IsNot Nothing Then
                If (ModifierKeys And Keys.Control) = Keys.Control Then
                    Dim eDNode = CType(eDRow.Tag, Node)
                    ' With Ctrl held, the click toggles this node alone and leaves the rest of the
                    ' selection as it was.
                    If eDSelected.Contains(eDNode) Then eDSelected.Remove(eDNode) Else eDSelected.Add(eDNode)
                    Invalidate()
                    RaiseEvent SelectionChanged(Me, EventArgs.Empty)
                ElseIf Not (eDSelected.Count = 1 AndAlso eDSelected(0) Is eDRow.Tag) Then
                    SelectedNode = eDRow
                End If
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            Dim eDRow = eDRowAt(e.Y)
            ' Double clicks outside any row, such as on the header or below the last row, raise no
            ' node event.
            If eDRow IsNot Nothing Then RaiseEvent NodeMouseDoubleClick(Me, New TreeNodeAdvMouseEventArgs(eDRow, e))
            MyBase.OnMouseDoubleClick(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim eDText As String = Nothing
            ' Tooltips come only from the header band. Anywhere else, eDText stays Nothing, which
            ' clears the tooltip.
            If e.Y < eDHeaderHeight() Then
                For Each eDC As TreeColumn In eDVisibleColumns()
                    Dim eDLeft = eDColumnLeft(eDC)
                    If e.X >= eDLeft AndAlso e.X < eDLeft + eDC.Width Then eDText = eDC.TooltipText
                Next
            End If
            ' The tooltip is set only when the text changes, so moving within one header does not
            ' reset it on every mouse move.
            If eDText <> eDToolTipText Then
                eDToolTipText = eDText
                eDToolTip.SetToolTip(Me, eDText)
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If eDScrollBar.Visible Then
                ' Each wheel notch moves one row whatever the delta's size; scrolling up (positive
                ' delta) lowers the value. The value is clamped between 0 and Maximum −
                ' LargeChange + 1, so with Maximum 29 and LargeChange 11 it stops at 19.
                eDScrollBar.Value = Math.Max(0, Math.Min(eDScrollBar.Maximum - eDScrollBar.LargeChange + 1, eDScrollBar.Value - Math.Sign(e.Delta)))
            End If
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            ' A resize changes how many rows fit, so scroll bar visibility and LargeChange are
            ' recalculated.
            eDModelChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim eDG As Graphics = e.Graphics
            ' When the scroll bar shows, rows and grid lines stop at its left edge so they are not
            ' drawn under it.
            Dim eDWidth = ClientSize.Width - If(eDScrollBar.Visible, eDScrollBar.Width, 0)
            Dim eDColumnsShown = eDVisibleColumns()
            Using eDLinePen As New Pen(LineColor)
                ' Column headers.
                If UseColumns Then
                    For Each eDC As TreeColumn In eDColumnsShown
                        Dim eDRect As New Rectangle(eDColumnLeft(eDC), 0, eDC.Width, ColumnHeaderHeight)
                        eDG.FillRectangle(SystemBrushes.Control, eDRect)
                        eDG.DrawRectangle(eDLinePen, eDRect.X, eDRect.Y, eDRect.Width - 1, eDRect.Height - 1)
                        TextRenderer.DrawText(eDG, eDC.Header, Font, eDRect, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis)
                    Next
                End If
                ' Rows.
                Dim eDRows = AllNodes
                ' Painting starts at the first row the scroll bar leaves at the top.
                Dim eDFirst = If(eDScrollBar.Visible, eDScrollBar.Value, 0)
                Dim eDTop = eDHeaderHeight()
                For eDIndex As Integer = eDFirst To eDRows.Count - 1
                    ' Once a row would start below the client area, the rest are not drawn.
                    If eDTop > ClientSize.Height Then Exit For
                    Dim eDRow = eDRows(eDIndex)
                    Dim eDNode = CType(eDRow.Tag, Node)
                    Dim eDRowRect As New Rectangle(0, eDTop, eDWidth, RowHeight)
                    If eDSelected.Contains(eDNode) Then
                        ' Selected rows use the active colour only while the control has focus,
                        ' and the inactive colour otherwise.
                        Using eDBrush As New SolidBrush(If(Focused, FullRowSelectActiveColor, FullRowSelectInactiveColor))
                            eDG.FillRectangle(eDBrush, eDRowRect)
                        End Using
                    End If
                    For Each eDControl As NodeControls.NodeControl In eDNodeControls
                        Dim eDCell As Rectangle
                        If UseColumns Then
                            ' In column mode, a node control with no column, or with a hidden or
                            ' zero-width column, is not drawn.
                            If eDControl.ParentColumn Is Nothing OrElse Not eDColumnsShown.Contains(eDControl.ParentColumn) Then Continue For
                            eDCell = New Rectangle(eDColumnLeft(eDControl.ParentColumn), eDTop, eDControl.ParentColumn.Width, RowHeight)
                        Else
                            ' Without columns, every node control draws across the whole row, so
                            ' controls overlap unless their LeftMargin values separate them.
                            eDCell = eDRowRect
                        End If
                        ' The first column is indented by the node's level.
                        If UseColumns AndAlso eDColumnsShown.Count > 0 AndAlso eDControl.ParentColumn Is eDColumnsShown(0) Then
                            ' Each level indents 12 px, so a level-2 row's first cell starts 24 px
                            ' to the right, and its width shrinks by the same amount (never below
                            ' 0).
                            Dim eDIndent = eDRow.Level * 12
                            eDCell = New Rectangle(eDCell.X + eDIndent, eDCell.Y, Math.Max(0, eDCell.Width - eDIndent), eDCell.Height)
                        End If
                        ' The control's own margin is applied after the indent, so it is measured
                        ' from the indented edge.
                        eDCell = New Rectangle(eDCell.X + eDControl.LeftMargin, eDCell.Y, Math.Max(0, eDCell.Width - eDControl.LeftMargin), eDCell.Height)
                        eDControl.eDDraw(eDG, eDCell, eDNode, Me)
                    Next
                    If (GridLineStyle And GridLineStyle.Horizontal) = GridLineStyle.Horizontal Then
                        ' The line sits on the last pixel row of each row, inside its height, so
                        ' the next row does not cover it.
                        eDG.DrawLine(eDLinePen, 0, eDTop + RowHeight - 1, eDWidth, eDTop + RowHeight - 1)
                    End If
                    eDTop += RowHeight
                Next
                ' eDTop now marks the bottom of the last painted row, so vertical lines end where
                ' the rows end instead of at the control's bottom.
                If (GridLineStyle And GridLineStyle.Vertical) = GridLineStyle.Vertical Then
                    For Each eDC As TreeColumn In eDColumnsShown
                        Dim eDX = eDColumnLeft(eDC) + eDC.Width - 1
                        ' Each line is drawn on the last pixel of its column, matching the right
                        ' edge of the header rectangle.
                        eDG.DrawLine(eDLinePen, eDX, eDHeaderHeight(), eDX, eDTop)
                    Next
                End If
            End Using
            If eDBorderStyle <> BorderStyle.None Then
                ControlPaint.DrawBorder(eDG, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            ' The tooltip is not a child control, so the control's own disposal does not reach it
            ' and it is disposed here.
            If disposing Then eDToolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace Global.eDTreeColumnView.Controls.Tree.NodeControls

    ''' <summary>The colour and font of one cell's text, which a DrawText handler may change.</summary>
    Public Class DrawTextEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' The text starts as the cell's value, and the font and colour start as what eDDraw would
        ''' use without a handler.
        ''' </summary>
        Public Sub New(ByVal node As Node, ByVal text As String, ByVal font As Font, ByVal textColor As Color)
            Me.Node = node
            Me.Text = text
            Me.Font = font
            Me.TextColor = textColor
        End Sub

        Public ReadOnly Property Node As Node
        Public Property Text As String
        Public Property Font As Font
        Public Property TextColor As Color
    End Class

    <ToolboxItem(False)>
    Public MustInherit Class NodeControl
        Inherits Component

        Public Property ParentColumn As TreeColumn
        Public Property LeftMargin As Integer

        ''' <summary>
        ''' This is Friend MustOverride, so only classes in this assembly can supply a cell painter.
        ''' The view calls it once per row and control, with the cell already indented and margined.
        ''' </summary>
        Friend MustOverride Sub eDDraw(ByVal eDG As Graphics, ByVal eDCell As Rectangle, ByVal eDNode As Node, ByVal eDTree As eDTreeColumnView)
    End Class

    ''' <summary>Shows the node's property named by DataPropertyName as text.</summary>
    Public Class NodeTextBox
        Inherits NodeControl

        Public Property DataPropertyName As String
        Public Property Font As Font
        Public Property TextAlign As HorizontalAlignment = HorizontalAlignment.Left
        Public Property IncrementalSearchEnabled As Boolean

        Public Event DrawText As EventHandler(Of DrawTextEventArgs)

        ''' <summary>The value of the named property; empty when the node has no such property.</summary>
        Public Function GetValue(ByVal node As Node) As Object
            If node Is Nothing OrElse String.IsNullOrEmpty(DataPropertyName) Then Return Nothing
            ' The property is looked up by name on the node's runtime type, so subclasses of Node
            ' can expose any public property to a column.
            Dim eDProperty As PropertyInfo = node.GetType().GetProperty(DataPropertyName)
            If eDProperty Is Nothing Then Return Nothing
            ' Each paint reads the property again, so the cell always shows the node's current
            ' value.
            Return eDProperty.GetValue(node, Nothing)
        End Function

        Friend Overrides Sub eDDraw(ByVal eDG As Graphics, ByVal eDCell As Rectangle, ByVal eDNode As Node, ByVal eDTree As eDTreeColumnView)
            Dim eDValue = GetValue(eDNode)
            ' A Nothing value becomes an empty string, and a NodeTextBox without its own Font uses
            ' the view's Font.
            Dim eDArgs As New DrawTextEventArgs(eDNode, If(eDValue Is Nothing, "", eDValue.ToString()), If(Font, eDTree.Font), eDTree.ForeColor)
            ' Handlers run before drawing, so any changes they make to Text, Font or TextColor are
            ' what get drawn.
            RaiseEvent DrawText(Me, eDArgs)
            Dim eDFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine
            ' Left needs no flag, because left alignment is what TextRenderer does without one.
            Select Case TextAlign
                Case HorizontalAlignment.Right : eDFlags = eDFlags Or TextFormatFlags.Right
                Case HorizontalAlignment.Center : eDFlags = eDFlags Or TextFormatFlags.HorizontalCenter
            End Select
            TextRenderer.DrawText(eDG, eDArgs.Text, eDArgs.Font, eDCell, eDArgs.TextColor, eDFlags)
        End Sub
    End Class

    ''' <summary>Shows the image a node's Icon property holds, if it has one.</summary>
    Public Class NodeIcon
        Inherits NodeControl

        Public Property ScaleMode As ImageScaleMode = ImageScaleMode.Clip

        Friend Overrides Sub eDDraw(ByVal eDG As Graphics, ByVal eDCell As Rectangle, ByVal eDNode As Node, ByVal eDTree As eDTreeColumnView)
            ' The image is found by the fixed property name "Icon". A node without that property,
            ' or with a value that is not an Image, draws nothing.
            Dim eDProperty As PropertyInfo = eDNode.GetType().GetProperty("Icon")
            Dim eDImage = If(eDProperty Is Nothing, Nothing, TryCast(eDProperty.GetValue(eDNode, Nothing), Image))
            If eDImage Is Nothing Then Exit Sub
            If ScaleMode = ImageScaleMode.Clip Then
                ' In Clip mode the image keeps its natural size. The destination is cut to the
                ' cell, so a 32×32 image in a 16 px row shows only its top-left 16 px square.
                eDG.DrawImageUnscaledAndClipped(eDImage, New Rectangle(eDCell.Location, New Size(Math.Min(eDImage.Width, eDCell.Width), Math.Min(eDImage.Height, eDCell.Height))))
            Else
                ' Every other mode draws the image into a square as tall as the cell, so a 16 px
                ' row gives a 16×16 image at the cell's left edge.
                eDG.DrawImage(eDImage, New Rectangle(eDCell.X, eDCell.Y, eDCell.Height, eDCell.Height))
            End If
        End Sub
    End Class

End Namespace
