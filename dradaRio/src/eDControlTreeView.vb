Imports System.Collections.ObjectModel
Imports System.ComponentModel

''' <summary>
''' A tree whose nodes are controls (eDDevicePanel inherits NodeControl), drawn top-down: each
''' node's control sits one level below its parent, children side by side IndentWidth apart, the
''' root at the left padding, with lines from each parent to its children. Clicking a node's
''' control selects the node.
''' </summary>
Namespace Global.eDControlTreeView

    Public Enum CTreeViewDrawStyle
        LinearTree
        DrawText
    End Enum

    Public Class CTreeViewEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Holds the node passed to the constructor, which is the node eDSelect has just made the
        ''' only selected one.
        ''' </summary>
        Private ReadOnly eDNode As CTreeNode

        Public Sub New(ByVal node As CTreeNode)
            eDNode = node
        End Sub

        Public ReadOnly Property Node As CTreeNode
            Get
                Return eDNode
            End Get
        End Property
    End Class

    ''' <summary>The control shown for one node.</summary>
    Public Class NodeControl
        Inherits UserControl

        ''' <summary>
        ''' Set by the CTreeNode constructor when this control is passed in, so a click on the
        ''' control can select that node.
        ''' </summary>
        Friend eDOwnerNode As CTreeNode

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ' Only direct child controls are hooked, as they are added, so a click on a label or
            ' button inside the panel also selects the node.
            AddHandler e.Control.MouseDown, AddressOf eDChildMouseDown
        End Sub

        Private Sub eDChildMouseDown(sender As Object, e As MouseEventArgs)
            OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            ' The IsSelected setter ignores this while the node is not on a tree.
            If eDOwnerNode IsNot Nothing Then eDOwnerNode.IsSelected = True
            MyBase.OnMouseDown(e)
        End Sub
    End Class

    Public Class CTreeNodeCollection
        Inherits Collection(Of CTreeNode)

        ''' <summary>
        ''' Set only for the tree's own root collection; a node's child collection is built with
        ''' Nothing here and an owner node instead.
        ''' </summary>
        Private ReadOnly eDTree As CTreeView
        Private ReadOnly eDOwner As CTreeNode

        Friend Sub New(ByVal eDTreeView As CTreeView, ByVal eDOwnerNode As CTreeNode)
            eDTree = eDTreeView
            eDOwner = eDOwnerNode
        End Sub

        ''' <summary>
        ''' A child collection reads the tree from its owner node on every call, so nodes added
        ''' under a node that is later attached still reach the right tree.
        ''' </summary>
        Private ReadOnly Property eDTreeOf As CTreeView
            Get
                If eDOwner IsNot Nothing Then Return eDOwner.TreeView
                Return eDTree
            End Get
        End Property

        ''' <summary>The nodes named name, in this collection and, with searchAllChildren, below it.</summary>
        Public Function Find(ByVal name As String, ByVal searchAllChildren As Boolean) As CTreeNode()
            Dim eDFound As New List(Of CTreeNode)
            ' Depth first: each match comes before matches among its descendants, in collection
            ' order.
            For Each eDNode As CTreeNode In Me
                If eDNode.Name = name Then eDFound.Add(eDNode)
                If searchAllChildren Then eDFound.AddRange(eDNode.Nodes.Find(name, True))
            Next
            Return eDFound.ToArray()
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As CTreeNode)
            MyBase.InsertItem(index, item)
            ' The parent is set before eDAttach so the whole subtree is on the tree before the
            ' layout walks it.
            item.eDParent = eDOwner
            ' Adds the node's control and its descendants' controls to the tree, or attaches
            ' nothing when the collection has no tree yet.
            item.eDAttach(eDTreeOf)
            If eDTreeOf IsNot Nothing Then eDTreeOf.eDLayout()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            ' Read before the base removal, which drops the node from the list.
            Dim eDNode = Me(index)
            MyBase.RemoveItem(index)
            eDNode.eDParent = Nothing
            eDNode.eDAttach(Nothing)
            If eDTreeOf IsNot Nothing Then eDTreeOf.eDLayout()
        End Sub

        Protected Overrides Sub ClearItems()
            ' Each node is detached while the list still holds it; after MyBase.ClearItems there
            ' would be nothing to loop over.
            For Each eDNode As CTreeNode In Me
                eDNode.eDParent = Nothing
                eDNode.eDAttach(Nothing)
            Next
            MyBase.ClearItems()
            ' Relaid out once for the whole clear instead of once per node.
            If eDTreeOf IsNot Nothing Then eDTreeOf.eDLayout()
        End Sub
    End Class

    Public Class CTreeNode
        Friend eDParent As CTreeNode
        Private eDTree As CTreeView
        ''' <summary>
        ''' Can be Nothing; such a node still takes a slot in the layout but has no control placed,
        ''' drawn or outlined.
        ''' </summary>
        Private ReadOnly eDControl As Control
        Private ReadOnly eDNodes As CTreeNodeCollection

        Public Sub New(ByVal name As String, ByVal control As Control)
            Me.Name = name
            eDControl = control
            ' A node starts with no tree; its children reach one only through eDAttach.
            eDNodes = New CTreeNodeCollection(Nothing, Me)
            Dim eDNodeControl = TryCast(control, NodeControl)
            If eDNodeControl IsNot Nothing Then eDNodeControl.eDOwnerNode = Me
        End Sub

        Public Property Name As String

        Public ReadOnly Property Control As Control
            Get
                Return eDControl
            End Get
        End Property

        Public ReadOnly Property Nodes As CTreeNodeCollection
            Get
                Return eDNodes
            End Get
        End Property

        Public ReadOnly Property Parent As CTreeNode
            Get
                Return eDParent
            End Get
        End Property

        Public ReadOnly Property TreeView As CTreeView
            Get
                Return eDTree
            End Get
        End Property

        Public Property IsSelected As Boolean
            Get
                ' False for any node that is not on a tree.
                Return eDTree IsNot Nothing AndAlso eDTree.SelectedNodes.Contains(Me)
            End Get
            Set(value As Boolean)
                If eDTree Is Nothing Then Exit Property
                If value Then eDTree.eDSelect(Me) Else eDTree.eDUnselect(Me)
            End Set
        End Property

        ''' <summary>Puts this node's control, and those of its children, on the tree (or takes them off).</summary>
        Friend Sub eDAttach(ByVal eDTreeView As CTreeView)
            ' The control is taken off the old tree and its selection dropped before the tree
            ' reference changes; otherwise the old tree would keep showing a node that is no
            ' longer on it.
            If eDTree IsNot Nothing AndAlso eDControl IsNot Nothing Then
                eDTree.Controls.Remove(eDControl)
                eDTree.eDUnselect(Me)
            End If
            eDTree = eDTreeView
            If eDTree IsNot Nothing AndAlso eDControl IsNot Nothing Then eDTree.Controls.Add(eDControl)
            ' Children follow, so a subtree moves, or comes off, as a whole.
            For Each eDChild As CTreeNode In eDNodes
                eDChild.eDAttach(eDTreeView)
            Next
        End Sub
    End Class

    Public Class CTreeView
        Inherits Panel

        Private ReadOnly eDNodes As CTreeNodeCollection
        ''' <summary>
        ''' eDSelect keeps this to the one node it was given; eDUnselect only removes.
        ''' </summary>
        Private ReadOnly eDSelectedNodes As New List(Of CTreeNode)

        Public Event SelectNode As EventHandler(Of CTreeViewEventArgs)

        Public Sub New()
            eDNodes = New CTreeNodeCollection(Me, Nothing)
            ' Panel painting is buffered so redrawing the connector lines on every layout does not
            ' flicker.
            DoubleBuffered = True
            ' Lines run between controls anywhere in the panel, so a resize repaints everything.
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property Nodes As CTreeNodeCollection
            Get
                Return eDNodes
            End Get
        End Property

        Public ReadOnly Property SelectedNodes As List(Of CTreeNode)
            Get
                Return eDSelectedNodes
            End Get
        End Property

        Public Property DrawStyle As CTreeViewDrawStyle = CTreeViewDrawStyle.LinearTree
        Public Property IndentWidth As Integer = 100
        Public Property ShowRootLines As Boolean = True

        ''' <summary>Every node is always shown, so this lays the nodes out again.</summary>
        Public Sub ExpandAll()
            eDLayout()
        End Sub

        Friend Sub eDSelect(ByVal eDNode As CTreeNode)
            ' Returns early so clicking the selected node again neither repaints nor raises
            ' SelectNode a second time.
            If eDSelectedNodes.Count = 1 AndAlso eDSelectedNodes(0) Is eDNode Then Exit Sub
            eDSelectedNodes.Clear()
            eDSelectedNodes.Add(eDNode)
            Invalidate()
            RaiseEvent SelectNode(Me, New CTreeViewEventArgs(eDNode))
        End Sub

        Friend Sub eDUnselect(ByVal eDNode As CTreeNode)
            If eDSelectedNodes.Remove(eDNode) Then Invalidate()
        End Sub

        Private Function eDLevelHeight() As Integer
            Dim eDHeight As Integer = 0
            For Each eDNode As CTreeNode In eDAllNodes()
                If eDNode.Control IsNot Nothing Then eDHeight = Math.Max(eDHeight, eDNode.Control.Height)
            Next
            ' Every level is as tall as the tallest control plus a 40 pixel gap; with controls 60
            ' and 80 high each level is 120.
            Return eDHeight + 40
        End Function

        Private Function eDAllNodes() As List(Of CTreeNode)
            Dim eDList As New List(Of CTreeNode)
            ' The roots are pushed in reverse and each node's children likewise, so nodes pop in
            ' tree order: roots A (children B, C) and D give A, B, C, D.
            Dim eDStack As New Stack(Of CTreeNode)(eDNodes.Reverse())
            While eDStack.Count > 0
                Dim eDNode = eDStack.Pop()
                eDList.Add(eDNode)
                For i As Integer = eDNode.Nodes.Count - 1 To 0 Step -1
                    eDStack.Push(eDNode.Nodes(i))
                Next
            End While
            Return eDList
        End Function

        ''' <summary>
        ''' Places the controls: leaves take consecutive slots IndentWidth apart, a parent sits
        ''' over the middle of its children, and the first root sits at the left padding.
        ''' </summary>
        Friend Sub eDLayout()
            Dim eDSlots As New Dictionary(Of CTreeNode, Double)
            Dim eDNext As Double = 0
            ' eDNext is passed ByRef, so each root's leaves continue to the right of the previous
            ' root's.
            For Each eDRoot As CTreeNode In eDNodes
                eDPlace(eDRoot, eDSlots, eDNext)
            Next
            If eDNodes.Count = 0 Then
                Invalidate()
                Exit Sub
            End If
            ' Slots are shifted so the first root has offset zero. With root R over leaves A and
            ' B, A is 0, B is 1 and R is 0.5; with IndentWidth 100, A lands 50 pixels left of the
            ' padding, R on it and B 50 to the right.
            Dim eDOrigin = eDSlots(eDNodes(0))
            Dim eDLevel = eDLevelHeight()
            ' Scrolled content moves up and left by the scroll bars' values.
            Dim eDScroll = If(AutoScroll, New Point(HorizontalScroll.Value, VerticalScroll.Value), Point.Empty)
            For Each eDPair In eDSlots
                Dim eDControl = eDPair.Key.Control
                If eDControl Is Nothing Then Continue For
                ' Depth is counted by walking up the parents: a root is 0 and its children are 1.
                Dim eDDepth As Integer = 0
                Dim eDUp = eDPair.Key.Parent
                While eDUp IsNot Nothing
                    eDDepth += 1
                    eDUp = eDUp.Parent
                End While
                ' CInt rounds half slots to whole pixels. Y is Padding.Top + 10 + depth × level
                ' height, so with top padding 0 and level 120, depth 2 sits at 250.
                eDControl.Location = New Point(CInt(Padding.Left + (eDPair.Value - eDOrigin) * IndentWidth) - eDScroll.X, Padding.Top + 10 + eDDepth * eDLevel - eDScroll.Y)
            Next
            ' Repainted even when no control moved, because the lines are drawn from the controls'
            ' current positions.
            Invalidate()
        End Sub

        Private Sub eDPlace(ByVal eDNode As CTreeNode, ByVal eDSlots As Dictionary(Of CTreeNode, Double), ByRef eDNext As Double)
            If eDNode.Nodes.Count = 0 Then
                ' A leaf takes the next free slot, and the counter moves on by one.
                eDSlots(eDNode) = eDNext
                eDNext += 1
                Exit Sub
            End If
            For Each eDChild As CTreeNode In eDNode.Nodes
                eDPlace(eDChild, eDSlots, eDNext)
            Next
            ' A parent sits midway between its first and last child, so leaves (0, 1, 2) put their
            ' parent at 1, and that parent with a leaf sibling at 3 puts the grandparent at 2.
            eDSlots(eDNode) = (eDSlots(eDNode.Nodes(0)) + eDSlots(eDNode.Nodes(eDNode.Nodes.Count - 1))) / 2
        End Sub

        Protected Overrides Sub OnPaddingChanged(e As EventArgs)
            ' Positions include Padding.Left and Padding.Top, so a padding change must relay the
            ' controls out.
            eDLayout()
            MyBase.OnPaddingChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using eDPen As New Pen(ForeColor)
                For Each eDNode As CTreeNode In eDAllNodes()
                    Dim eDParentControl = eDNode.Control
                    If eDParentControl Is Nothing Then Continue For
                    ' Parent bottom centre, down half a level, across, and down to each child's top centre.
                    Dim eDFrom As New Point(eDParentControl.Left + eDParentControl.Width \ 2, eDParentControl.Bottom)
                    For Each eDChild As CTreeNode In eDNode.Nodes
                        If eDChild.Control Is Nothing Then Continue For
                        Dim eDTo As New Point(eDChild.Control.Left + eDChild.Control.Width \ 2, eDChild.Control.Top)
                        ' The horizontal run sits halfway between the parent's bottom and the
                        ' child's top, so every child of one parent shares the same crossbar
                        ' height.
                        Dim eDMiddle = (eDFrom.Y + eDTo.Y) \ 2
                        e.Graphics.DrawLines(eDPen, {eDFrom, New Point(eDFrom.X, eDMiddle), New Point(eDTo.X, eDMiddle), eDTo})
                    Next
                    If eDSelectedNodes.Contains(eDNode) Then
                        Dim eDBounds = eDParentControl.Bounds
                        ' The focus rectangle is drawn 2 pixels outside the control's bounds so
                        ' the control does not cover it.
                        eDBounds.Inflate(2, 2)
                        ControlPaint.DrawFocusRectangle(e.Graphics, eDBounds)
                    End If
                Next
            End Using
        End Sub
    End Class

End Namespace
