' Builds the installer's Windows shortcuts and its tree of modules and tools on the setup form.
' eDCreateShortCuts uses the WScript.Shell COM object through late binding to write .lnk files for
' the checked locations. eDCreateToolsTree reads the shared cytaVikGlobal.dradaRioDataTable and
' puts tools under their modules. eDAssignImages gives each node an image by its text. The
' check-all, expand and BeforeCheck handlers then act on that tree, so the tree must be built
' before they run.
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Imports ComponentFactory.Krypton.Navigator
Imports System.Security.Principal
Imports System.IO.Compression


Partial Public Class dradaRioMainSetup
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    ''' <summary>
    ''' Returns True when neither box is checked. Any exception returns False, but a shortcut
    ''' already saved before the failure stays on disk.
    ''' </summary>
    Private Function eDCreateShortCuts() As Boolean

        Try

            Dim eDWSObject
            Dim eDShortCutFileName
            Dim eDShortCut

            eDWSObject = CreateObject("WScript.Shell")
            eDWSObject = CreateObject("WScript.Shell")

            'Create Desktop Shortcut
            If CBDeskTopShortCut.Checked = True Then
                eDShortCutFileName = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
                eDShortCut = eDWSObject.CreateShortcut(eDShortCutFileName & "\dradaRio.lnk")
                ' ExpandEnvironmentStrings resolves %VAR% tokens typed into the install path. For
                ' example, "%ProgramFiles%" becomes the real folder before it is stored as the
                ' target.
                eDShortCut.TargetPath = eDWSObject.ExpandEnvironmentStrings(eDInstallLocationT.Text & "\dradaRio\dradaRio.exe")
                eDShortCut.Description = "dradaRio - Electrical Design Solution"
                eDShortCut.WorkingDirectory = eDWSObject.ExpandEnvironmentStrings(eDInstallLocationT.Text & "\dradaRio")
                eDShortCut.WindowStyle = 4
                eDShortCut.Save()
            End If


            'Create Programs Shortcut
            If CBStartMenuPrograms.Checked = True Then
                eDShortCutFileName = Environment.GetFolderPath(Environment.SpecialFolder.Programs)
                eDShortCut = eDWSObject.CreateShortcut(eDShortCutFileName & "\dradaRio.lnk")
                eDShortCut.TargetPath = eDWSObject.ExpandEnvironmentStrings(eDInstallLocationT.Text & "\dradaRio\dradaRio.exe")
                eDShortCut.Description = "dradaRio - Electrical Design Solution"
                eDShortCut.WorkingDirectory = eDWSObject.ExpandEnvironmentStrings(eDInstallLocationT.Text & "\dradaRio")
                eDShortCut.WindowStyle = 4
                eDShortCut.Save()

            End If

            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function


    Private Sub eDCreateToolsTree()

        'Clear Tree 
        eDKToolsTree.Nodes.Clear()

        ' Passing True to ToTable keeps only distinct ModuleName values, so each module gets
        ' exactly one root node.
        cytaVikGlobal.dradaRioDataTableContent = cytaVikGlobal.dradaRioDataTable.DefaultView.ToTable(True, "ModuleName")

        For i = 0 To cytaVikGlobal.dradaRioDataTableContent.Rows.Count - 1
            If (IsDBNull(cytaVikGlobal.dradaRioDataTableContent.Rows(i).Item("ModuleName")) = True) Then
                Continue For
            Else
                eDKToolsTree.Nodes.Add(cytaVikGlobal.dradaRioDataTableContent.Rows(i).Item("ModuleName"))
            End If
        Next

        ' Gives distinct (Tools, ModuleName) pairs. For example, rows (A,T1), (A,T1), (A,T2) and
        ' (B,null) become three pairs. A then gets children T1 and T2, and B gets none because its
        ' null tool is skipped.
        cytaVikGlobal.dradaRioDataTableContent = cytaVikGlobal.dradaRioDataTable.DefaultView.ToTable(True, "Tools", "ModuleName")

        'Add Tools Sub Nodes
        For i = 0 To eDKToolsTree.Nodes.Count - 1
            For j = 0 To cytaVikGlobal.dradaRioDataTableContent.Rows.Count - 1
                ' Compares each pair's module with the node text. Each root node therefore scans
                ' every pair, which takes modules × pairs steps.
                If (Not IsDBNull(cytaVikGlobal.dradaRioDataTableContent.Rows(j).Item("ModuleName")) AndAlso cytaVikGlobal.dradaRioDataTableContent.Rows(j).Item("ModuleName") = eDKToolsTree.Nodes(i).Text) Then
                    If (IsDBNull(cytaVikGlobal.dradaRioDataTableContent.Rows(j).Item("Tools")) = True) Then
                        Continue For
                    Else
                        eDKToolsTree.Nodes(i).Nodes.Add(cytaVikGlobal.dradaRioDataTableContent.Rows(j).Item("Tools"))
                    End If
                End If
            Next
        Next

        ' Images are assigned in a separate pass after the tree is built, so both levels are
        ' looked up by their final text.
        For i = 0 To eDKToolsTree.Nodes.Count - 1
            'Assign Module Node Images
            eDKToolsTree.Nodes(i).ImageIndex = eDAssignImages(eDKToolsTree.Nodes(i).Text, eDToolsImgList)
            eDKToolsTree.Nodes(i).SelectedImageIndex = eDKToolsTree.Nodes(i).ImageIndex

            For j = 0 To eDKToolsTree.Nodes(i).Nodes.Count - 1
                'Assign Tools Sub Node Images
                eDKToolsTree.Nodes(i).Nodes(j).ImageIndex = eDAssignImages(eDKToolsTree.Nodes(i).Nodes(j).Text, eDToolsImgList)
                eDKToolsTree.Nodes(i).Nodes(j).SelectedImageIndex = eDKToolsTree.Nodes(i).Nodes(j).ImageIndex
                eDKToolsTree.Nodes(i).Nodes(j).ToolTipText = eDKToolsTree.Nodes(i).Nodes(j).Text
                ' Tag holds the tool name, so later code can read the name from the node without
                ' parsing its display text.
                eDKToolsTree.Nodes(i).Nodes(j).Tag = eDKToolsTree.Nodes(i).Nodes(j).Text
            Next

        Next

        eDKToolsTree.ExpandAll()
        eDKToolsTree.SelectedNode = eDKToolsTree.Nodes(0)

    End Sub


    ''' <summary>
    ''' Searches the image list keys one by one for an exact match with the name. If no key matches,
    ''' it returns 0, so the node shows the first image in the list.
    ''' </summary>
    Private Function eDAssignImages(ByVal eDImageName As String, ByVal eDImageList As ImageList) As Integer

        For i = 0 To eDImageList.Images.Count - 1
            If eDImageName = eDImageList.Images.Keys(i) Then
                Return i
            End If
        Next i

        Return 0

    End Function

    Private Sub eDKToolsTree_BeforeCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles eDKToolsTree.BeforeCheck
        ' Setting Checked in code also raises BeforeCheck. Gray nodes therefore stay unchanged
        ' even during check-all, as well as on user clicks.
        If (e.Node.ForeColor = System.Drawing.Color.Gray) Then e.Cancel = True
    End Sub

    Private Sub eDCheckAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDCheckAll.CheckedChanged

        For Each eDMyTreeNode As TreeNode In eDKToolsTree.Nodes

            If eDCheckAll.Checked = True Then
                eDCheckUnCheckAllNodes(eDMyTreeNode, True, True, True)
            Else
                eDCheckUnCheckAllNodes(eDMyTreeNode, True, True, False)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Sets the node itself, then each child. When eDCheckEntireTree is True, it recurses into each
    ''' child so that every depth gets the same state.
    ''' </summary>
    Private Sub eDCheckUnCheckAllNodes(ByVal eDTreeNode As TreeNode, ByVal eDCheckChildNode As Boolean, ByVal eDCheckEntireTree As Boolean, ByVal eDCheckUnCheck As Boolean)

        eDTreeNode.Checked = eDCheckUnCheck

        If eDCheckChildNode = True Then

            For Each eDChildNode As TreeNode In eDTreeNode.Nodes

                eDChildNode.Checked = eDCheckUnCheck

                If eDCheckEntireTree Then

                    eDCheckUnCheckAllNodes(eDChildNode, True, True, eDCheckUnCheck)

                End If

            Next

        End If

    End Sub

    Private Sub eDExpandCollapse_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDExpandCollapse.CheckedChanged

        'Expand Collapse Tree
        If eDExpandCollapse.Checked = True Then
            ' The caption names the action the next click will do, which is the opposite of the
            ' tree's current state.
            eDExpandCollapse.Text = "Collapse List"
            eDKToolsTree.ExpandAll()
        Else
            eDExpandCollapse.Text = "Expand List"
            eDKToolsTree.CollapseAll()
        End If

    End Sub

End Class
