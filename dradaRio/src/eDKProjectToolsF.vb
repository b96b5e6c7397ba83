' Runs the project tools panel, which lists each module and its tools in a tree taken from the
' "Project Master Table". A double-click on a tool opens its form, either inside a new KryptonPage
' of the main navigator or floating over eDMainF, and each open adds a row to the "Project Tools
' Manager" log that the grid shows. The page's UniqueName is copied into the form's
' AccessibleName, and that shared key lets the page and form handlers find each other. All closes
' end in eDKNavigatorMain_CloseAction. It updates the log row, restores the tree node's colour and
' count, and unchecks the matching ribbon menu item. eDKDWTools_Initialized must run first,
' because it fills the tree and binds the grid that the other methods read.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Public Class eDKProjectToolsF
    ''' <summary>
    ''' Scratch table shared by the tree builder and the close handler. Each use overwrites it, so
    ''' no value survives between methods.
    ''' </summary>
    Dim eDDataTable As DataTable
    ''' <summary>
    ''' The form being handled right now. Open, close, maximise and shutdown code each reassign it.
    ''' Starting with a new KryptonForm means it is never Nothing before the first assignment.
    ''' </summary>
    Private eDKForm As KryptonForm = New ComponentFactory.Krypton.Toolkit.KryptonForm
    ''' <summary>
    ''' Holds the result of eDCreateFormObjectInstance and keeps the last value between calls.
    ''' </summary>
    Private eDFormObject As Object
    ''' <summary>
    ''' Set from the "Form Name" column only when the tool is licensed, and kept between calls.
    ''' </summary>
    Private eDKFormName As String
    ''' <summary>
    ''' Last save state read from a closing form's Tag. It is written to the log's "Modified"
    ''' column. If a Tag matches none of the four known states, the value from the previous close is
    ''' reused.
    ''' </summary>
    Private eDIsToolsModified As String
    ''' <summary>
    ''' ID shared by the next log row and its page. It is the log row count plus one at open time.
    ''' </summary>
    Private eDPageNo As Long = 0
    ''' <summary>
    ''' Width of the index cell saved just before collapsing, so expanding can restore it. It is 0
    ''' until the first collapse.
    ''' </summary>
    Private eDKDockableNavigatorWidth As Long
    ''' <summary>
    ''' Page created by the most recent open.
    ''' </summary>
    Private eDKPage As KryptonPage
    ''' <summary>
    ''' True tells the close handler to close the hosted form itself. False means the form is
    ''' already closing and only the page and log still need handling.
    ''' </summary>
    Private eDIsFormCloseByPage As Boolean = True
    ''' <summary>
    ''' The three header buttons are replaced by new instances on every open. These fields hold only
    ''' the latest ones.
    ''' </summary>
    Private eDCloseB As ButtonSpecHeaderGroup = New ButtonSpecHeaderGroup
    Private eDMinimiseB As ButtonSpecHeaderGroup = New ButtonSpecHeaderGroup
    Private eDMaximiseB As ButtonSpecHeaderGroup = New ButtonSpecHeaderGroup
    ''' <summary>
    ''' Scratch references used while searching the ribbon for a tool's menu item during close.
    ''' </summary>
    Private eDKTripler As KryptonRibbonGroupTriple
    Private eDKButton As KryptonRibbonGroupButton
    Private eDChedkedMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Frees the native icon handle made by Bitmap.GetHicon in eDProjectToolsOpen.
    ''' </summary>
    Private Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean
    '*****************************************************************************
    'Name  : eDKDWTools_Initialized
    'inputs: None
    'returns: none
    'description: Initialised Event Of Dockable Workspace
    Public Sub eDKDWTools_Initialized()
        ' Clears the tree first so that running this again does not duplicate every node.
        eDKToolsTree.Nodes.Clear()
        ' The grid shows the session log. Its first four columns are hidden by position, so their
        ' order in the table matters.
        eDKToolsGrid.DataSource = dradaRioProjectToolsDataSet.Tables("Project Tools Manager")
        eDKToolsGrid.Columns(0).Visible = False
        eDKToolsGrid.Columns(1).Visible = False
        eDKToolsGrid.Columns(2).Visible = False
        eDKToolsGrid.Columns(3).Visible = False
        eDCreateToolsTree()
        eDKPMain.ClearFlags(CType(116, KryptonPageFlags))
        ' Moves the calculator navigator from eDACDCPowerCalculatorF into this form. A WinForms
        ' control has only one parent, so it leaves its old one.
        eDKNPowerCalculator.SelectedPage.Controls.Add(eDACDCPowerCalculatorF.eDKNPowerCalculator)
        ' Both calculators start visible only if their ribbon check boxes are checked when this
        ' runs.
        If eDMainF.eDKRGBPowerCalculatorShow.Checked = True Then
            eDKNPowerCalculator.Visible = True
        Else
            eDKNPowerCalculator.Visible = False
        End If
        '*****************************************************************************************************
        If eDMainF.eDKRGBCalculatorShow.Checked = True Then
            eDCalculator.Visible = True
        Else
            eDCalculator.Visible = False
        End If
        '*****************************************************************************************************
        If dradaRioUserType = "Administrator" Then
            eDShowDetails.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
        Else
            eDShowDetails.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
        End If
    End Sub
    '*****************************************************************************
    'Name  : eDCreateToolsTree
    'inputs: None
    'returns: none
    'description: Creation Of Tools Tree In Project Tools
    Private Sub eDCreateToolsTree()
        '*****************************************************************************************************
        dradaRioDataTableView = New DataView(dradaRioProjectToolsDataSet.Tables("Project Master Table").DefaultView.ToTable(True, "ModuleName"))
        ' ToTable(True, "ModuleName") keeps one row per distinct module, and sorting it makes the
        ' root nodes alphabetical.
        dradaRioDataTableView.Sort = "ModuleName ASC"
        eDDataTable = dradaRioDataTableView.ToTable()
        For i = 0 To eDDataTable.Rows.Count - 1
            ' A null module name would give a blank root node, so those rows are skipped.
            If IsDBNull(eDDataTable.Rows(i).Item("ModuleName")) = True Then Continue For
            eDKToolsTree.Nodes.Add(eDDataTable.Rows(i).Item("ModuleName"))
        Next
        '*****************************************************************************************************
        dradaRioDataTableView = New DataView(dradaRioProjectToolsDataSet.Tables("Project Master Table").DefaultView.ToTable(True, "ModuleName", "Tools"))
        ' Distinct (ModuleName, Tools) pairs, ordered by module and then tool, so the children of
        ' each root come out alphabetical.
        dradaRioDataTableView.Sort = "ModuleName,Tools ASC"
        eDDataTable = dradaRioDataTableView.ToTable()
        ' Each root is matched against every row by text. A tool paired with two modules therefore
        ' appears under both roots.
        For i = 0 To eDKToolsTree.Nodes.Count - 1
            For j = 0 To eDDataTable.Rows.Count - 1
                ' AndAlso tests for DBNull before comparing, so a null module never reaches the
                ' text comparison.
                If Not IsDBNull(eDDataTable.Rows(j).Item("ModuleName")) AndAlso eDDataTable.Rows(j).Item("ModuleName") = eDKToolsTree.Nodes(i).Text Then
                    If IsDBNull(eDDataTable.Rows(j).Item("Tools")) = True Then Continue For
                    eDKToolsTree.Nodes(i).Nodes.Add(eDDataTable.Rows(j).Item("Tools"))
                End If
            Next
        Next
        '************************************************************************************
        For i = 0 To eDKToolsTree.Nodes.Count - 1
            ' Images are chosen by key equal to the node text. Names with no matching key get
            ' image 0.
            eDKToolsTree.Nodes(i).ImageIndex = eDAssignImagesByValue(eDKToolsTree.Nodes(i).Text, eDToolsImgList)
            eDKToolsTree.Nodes(i).SelectedImageIndex = eDKToolsTree.Nodes(i).ImageIndex
            For j = 0 To eDKToolsTree.Nodes(i).Nodes.Count - 1
                eDKToolsTree.Nodes(i).Nodes(j).ImageIndex = eDAssignImagesByValue(eDKToolsTree.Nodes(i).Nodes(j).Text, eDToolsImgList)
                eDKToolsTree.Nodes(i).Nodes(j).SelectedImageIndex = eDKToolsTree.Nodes(i).Nodes(j).ImageIndex
                ' The tooltip keeps the bare tool name. The close handler matches ribbon menu
                ' items against it, because Text may gain a count suffix.
                eDKToolsTree.Nodes(i).Nodes(j).ToolTipText = eDKToolsTree.Nodes(i).Nodes(j).Text
                ' Tag also keeps the bare name. Double-click passes it to eDProjectToolsOpen, and
                ' the close handler compares it with the page text.
                eDKToolsTree.Nodes(i).Nodes(j).Tag = eDKToolsTree.Nodes(i).Nodes(j).Text
                ' Only tools that have a dataset table of the same name get a count.
                If dradaRioProjectToolsDataSet.Tables.Contains(eDKToolsTree.Nodes(i).Nodes(j).Text) = True Then
                    eDDataTable.Rows.Clear()
                    ' Counts distinct "Design ID" values. For example, rows with Design IDs 1, 1
                    ' and 2 turn "Tool" into "Tool (2)".
                    eDDataTable = dradaRioProjectToolsDataSet.Tables(eDKToolsTree.Nodes(i).Nodes(j).Text).DefaultView.ToTable(True, "Design ID")
                    eDKToolsTree.Nodes(i).Nodes(j).Text = eDKToolsTree.Nodes(i).Nodes(j).Text & " (" & eDDataTable.Rows.Count.ToString & ")"
                End If
            Next
        Next
        eDKToolsTree.ExpandAll()
        '****************************************************************************************************************************
    End Sub
    '*****************************************************************************
    'Name  : eDAssignImagesByValue 
    'inputs: Image Name, Image List
    'returns: Image Index
    'description: Assign Images In Tree View By eDImageNameValue Not By Index No
    Private Function eDAssignImagesByValue(ByVal eDImageName As String, ByVal eDImageList As ImageList) As Integer
        ' Linear search over the list's keys, returning the first index whose key equals the name.
        For eDImageIndex = 0 To eDImageList.Images.Count - 1
            If eDImageName = eDImageList.Images.Keys(eDImageIndex) Then
                Return eDImageIndex
            End If
        Next
        ' Fallback when no key matches or the list is empty, so every node gets a valid index.
        Return 0
    End Function
    '*****************************************************************************
    'Name  : eDAssignImages
    'inputs: Image Name, Image List
    'returns: Image
    'description: Assign Images In Tree View By eDImageNameValue
    Private Function eDAssignImages(ByVal eDImageName As String, ByVal eDImageList As ImageList) As Image
        ' Same key search as eDAssignImagesByValue, but returns the image itself for use on page
        ' headers.
        For eDImageIndex = 0 To eDImageList.Images.Count - 1
            If eDImageName = eDImageList.Images.Keys(eDImageIndex) Then
                Return eDImageList.Images(eDImageIndex)
            End If
        Next
        ' Fallback to the first image. The list must hold at least one image, or this read fails.
        Return eDImageList.Images(0)
    End Function
    '*****************************************************************************
    'Name  : eDBSNIndex_Click
    'inputs: None
    'returns: None
    'description: Generated On Clicking Of Show Index Task Based
    '*****************************************************************************
    Private Sub eDBSNIndex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDBSNIndex.Click
        eDKNIndex.ResumeLayout()
        ' Toggles the index navigator. BarTabGroup collapses it to a narrow OutlookMini strip
        ' docked left, and any other mode restores the full view.
        If eDKNIndex.NavigatorMode = NavigatorMode.BarTabGroup Then
            ' Saved before the cell shrinks to 10, so the other branch can put it back.
            eDKDockableNavigatorWidth = eDKWorkspaceCellIndex.Width
            eDKWorkspaceCellIndex.Width = 10
            eDKNIndex.NavigatorMode = NavigatorMode.OutlookMini
            eDKNIndex.AutoSize = True
            eDKNIndex.Dock = DockStyle.Left
            ' The arrow points the way the next click will move the panel.
            eDBSNIndex.TypeRestricted = PaletteNavButtonSpecStyle.ArrowRight
            eDKWorkspaceCellIndex.StarSize = "5*, 5*"
            ' Setting the splitter width to 0 removes the drag bar while collapsed. The tools page
            ' is then held at least 200 wide and as tall as the main page.
            eDKDWTools.SplitterWidth = 0
            eDKPageTools.MinimumSize = New Size(200, eDKPMain.Height)
        Else
            ' Restores the width saved by the collapse branch.
            eDKWorkspaceCellIndex.Width = eDKDockableNavigatorWidth
            eDKNIndex.NavigatorMode = NavigatorMode.BarTabGroup
            eDKNIndex.AutoSize = False
            eDKNIndex.Dock = DockStyle.Fill
            eDBSNIndex.TypeRestricted = PaletteNavButtonSpecStyle.ArrowLeft
            eDKWorkspaceCellIndex.StarSize = "50*, 50*"
            eDKDWTools.SplitterWidth = 3
            eDKPageTools.MinimumSize = New Size(50, 50)
        End If
        eDKNIndex.ResumeLayout()
    End Sub
    '*****************************************************************************
    'Name  : eDShowDetailsB_Click
    'inputs: None
    'returns: None
    'description: Generated On Clicking Of Show Details Of Index Task Based
    '*****************************************************************************
    Private Sub eDShowDetailsB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDShowDetailsB.Click
        ' The grid becomes visible only when eDShowDetailsT holds exactly the fixed text compared
        ' here. Anything else, including empty text, shows the reserved-feature message through
        ' dradaRioTaskDLG.
        If eDShowDetailsT.Text = "<ADMIN_PASSWORD>" Then eDKToolsGrid.Visible = True Else dradaRioTaskDLG(dradaRioErrorMsgHeader(11), _
                                                                                                     "!!! Feature Is Reserved For NORTHWIND SOFTWARE !!!", _
                                                                                                     MessageBoxIcon.Information, _
                                                                                                     "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                                                     "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                                                     False, _
                                                                                                     "Contact Software Administrator", _
                                                                                                     "www.northwindsoftware.example", _
                                                                                                     MessageBoxIcon.Information)
    End Sub
    '*****************************************************************************
    'Name  :  eDHideDetailsB_Click
    'inputs: None
    'returns: None
    'description: Generated On Clicking Of Hide Details Of Project Tools Grid
    '*****************************************************************************
    Private Sub eDHideDetailsB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDHideDetailsB.Click
        ' Same check as the show button, so hiding the grid again needs the same text in
        ' eDShowDetailsT.
        If eDShowDetailsT.Text = "<ADMIN_PASSWORD>" Then eDKToolsGrid.Visible = False Else dradaRioTaskDLG(dradaRioErrorMsgHeader(11), _
                                                                                                      "!!! Feature Is Reserved For NORTHWIND SOFTWARE !!!", _
                                                                                                      MessageBoxIcon.Information, _
                                                                                                      "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                                                                                      "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                                                                                      False, _
                                                                                                      "Contact Software Administrator", _
                                                                                                      "www.northwindsoftware.example", _
                                                                                                      MessageBoxIcon.Information)
    End Sub
    '*****************************************************************************
    'Name  :  eDExpand_Click
    'inputs: None
    'returns: None
    'description: Generated On Contex Menu Strip Click Event Of Expand Project Tools Tree
    '*****************************************************************************
    Private Sub eDExpand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDExpand.Click
        eDKToolsTree.ExpandAll()
    End Sub
    '*****************************************************************************
    'Name  : eDCollapse_Click 
    'inputs: None
    'returns: None
    'description: Generated On Contex Menu Strip Click Event Of Collapse Project Tools Tree
    '*****************************************************************************
    Private Sub eDCollapse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDCollapse.Click
        eDKToolsTree.CollapseAll()
    End Sub
    '*****************************************************************************
    'Name  : eDKNavigatorMain_CloseAction
    'inputs : None
    'returns : None
    'description: Closing Of Page Excludign First Page 
    Private Sub eDKNavigatorMain_CloseAction(ByVal sender As Object, ByVal e As ComponentFactory.Krypton.Navigator.CloseActionEventArgs) Handles eDKNavigatorMain.CloseAction
        Try
            ' The main page can never close, and neither can any page whose Text equals the main
            ' page's text.
            If e.Item.Text = eDKPMain.Text Then
                e.Action = CloseButtonAction.None
            Else
                ' Finds the page being closed by UniqueName, which eDProjectToolsOpen set to "ID :
                ' tool name".
                For Each page As KryptonPage In eDKNavigatorMain.Pages
                    If e.Item.UniqueName = page.UniqueName Then
                        For Each eDKFormControl As Control In page.Controls
                            If TypeOf eDKFormControl Is KryptonForm Then
                                eDKForm = eDKFormControl
                                ' Closing the form raises FormClosed, which runs eDForm_Close.
                                ' That starts a nested close action for this same page with the
                                ' flag False, and the nested run does the logging.
                                If eDIsFormCloseByPage = True Then eDKForm.Close()
                                ' A closed form has already run the close action for its page (eDForm_Close), which
                                ' removed the page and wrote its log row.
                                If Not eDKNavigatorMain.Pages.Contains(page) Then Exit Sub
                                ' The hosted form reports its save state through its Tag. "Wait
                                ' for Saving" keeps the page open and skips logging. The other
                                ' three known states remove the page and log the close.
                                If eDKForm.Tag = "Close Without Saving" Then
                                    e.Action = CloseButtonAction.RemovePage
                                    eDIsToolsModified = "Close Without Saving"
                                    Exit For
                                ElseIf eDKForm.Tag = "Wait for Saving" Then
                                    e.Action = CloseButtonAction.None
                                    eDIsToolsModified = "Wait for Saving"
                                    Exit Sub
                                ElseIf eDKForm.Tag = "Modified" Then
                                    e.Action = CloseButtonAction.RemovePage
                                    eDIsToolsModified = "Modified"
                                    Exit For
                                ElseIf eDKForm.Tag = "Not Modified" Then
                                    e.Action = CloseButtonAction.RemovePage
                                    eDIsToolsModified = "Not Modified"
                                    Exit For
                                End If
                            End If
                        Next
                        ' The page's Tag is its log row ID, for example "ID=5". If no row matches,
                        ' reading index 0 throws and the Catch below shows the error.
                        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Project Tools Manager").Select("ID=" & page.Tag)
                        dradaRioRecordRow(0).Item("Close Time") = TimeOfDay
                        dradaRioRecordRow(0).Item("Tools Status") = "Close"
                        dradaRioRecordRow(0).Item("Modified") = eDIsToolsModified
                        ' Rebinding the grid makes it show the updated close time and status.
                        eDKToolsGrid.DataSource = dradaRioProjectToolsDataSet.Tables("Project Tools Manager")
                        ' Finds the tree node for this tool by comparing its bare-name Tag with
                        ' the page text set at open.
                        For Each eDTreeNode As TreeNode In eDKToolsTree.Nodes
                            For Each eDFilterItem As TreeNode In eDTreeNode.Nodes
                                If page.Text = eDFilterItem.Tag Then
                                    ' Undoes the orange highlight that eDProjectToolsOpen put on
                                    ' the node.
                                    eDFilterItem.BackColor = Color.White
                                    ' Searches every triple-item button on the ribbon's tools tab
                                    ' for a context menu item whose text is the tool name, and
                                    ' unchecks it.
                                    For eDRibbonGroupIndex = 0 To eDMainF.eDKRTTools.Groups.Count - 1
                                        For eDRibbonGroupItemIndex = 0 To eDMainF.eDKRTTools.Groups(eDRibbonGroupIndex).Items.Count - 1
                                            If TypeOf eDMainF.eDKRTTools.Groups(eDRibbonGroupIndex).Items(eDRibbonGroupItemIndex) Is KryptonRibbonGroupTriple Then
                                                eDKTripler = eDMainF.eDKRTTools.Groups(eDRibbonGroupIndex).Items(eDRibbonGroupItemIndex)
                                                For eDMenuIndex = 0 To eDKTripler.Items.Count - 1
                                                    If TypeOf eDKTripler.Items(eDMenuIndex) Is KryptonRibbonGroupButton Then
                                                        eDKButton = eDKTripler.Items(eDMenuIndex)
                                                        For eDMenuItemIndex = 0 To eDKButton.ContextMenuStrip.Items.Count - 1
                                                            If eDKButton.ContextMenuStrip.Items(eDMenuItemIndex).Text = eDFilterItem.ToolTipText Then
                                                                eDChedkedMenuItem = eDKButton.ContextMenuStrip.Items(eDMenuItemIndex)
                                                                If eDChedkedMenuItem.Checked = True Then eDChedkedMenuItem.Checked = False
                                                                ' GoTo leaves all four nested loops at once. The
                                                                ' label is also reached when no menu item matched.
                                                                GoTo eDStop
                                                            End If
                                                        Next
                                                    End If
                                                Next
                                            End If
                                        Next
                                    Next
eDStop:
                                    '***********************************************************
                                    If eDIsToolsModified = "Modified" Then
                                        eDDataTable.Rows.Clear()
                                        eDDataTable = dradaRioProjectToolsDataSet.Tables(eDFilterItem.Tag).DefaultView.ToTable(True, "Design ID")
                                        eDFilterItem.Text = eDFilterItem.Tag & " (" & eDDataTable.Rows.Count.ToString & ")"
                                    End If
                                    '********************************************
                                    Exit Sub
                                End If
                            Next
                        Next
                    Else
                        ' Every page that does not match sets the action to None. The action
                        ' chosen above therefore stands only when the handler leaves before
                        ' reaching a later page.
                        e.Action = CloseButtonAction.None
                    End If
                Next
            End If
            ' Reached only when no Exit Sub fired, for example when the main page was refused.
            eDIsFormCloseByPage = False
        Catch ex As Exception
            ' Any failure during the close is shown as a message, and e.Action keeps whatever
            ' value it was last given.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Exceptional Error: " & ex.Message, _
                           MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", _
                           "NoCancel", "NoClose", "NoRetry", _
                           "NoRadioButton", "NoCommandButton", _
                           "NoCheckBox", False, "Contact Software Administrator", _
                           "www.northwindsoftware.example", MessageBoxIcon.Information)
        End Try

    End Sub

    '*****************************************************************************
    'Name  : eDKToolsTree_NodeMouseDoubleClick 
    'inputs : None
    'returns : None
    'description: On Clikc Double Click Event In Tree View
    Private Sub eDKToolsTree_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles eDKToolsTree.NodeMouseDoubleClick
        ' Works from SelectedNode rather than e.Node, and ignores root module nodes.
        If eDKToolsTree.SelectedNode Is Nothing = True Then Exit Sub
        If eDKToolsTree.SelectedNode.Level = 0 Then
            Return
        Else
            ' Passes the bare tool name from Tag, not the Text with its count suffix.
            eDProjectToolsOpen(eDKToolsTree.SelectedNode.Tag)
        End If
    End Sub
    '*****************************************************************************
    'Name  : eDProjectToolsOpen
    'inputs : Module, Tool, Form Name, Tree Node 
    'returns : None
    'description:                     1.0 Verify Tool Name > If Not Abort  
    '                                    1.1 Extract Form Name > If Not Abort 
    '                                    1.2 If Form Name > Execute Form Name > If Not Abort
    '                                2.0 Close Exisitng Instance Via Form Close Event
    '                                3.0 Create Instance > If Not Abort
    '                                4.0 Show Form   
    Public Sub eDProjectToolsOpen(ByVal eDString As String)
        '************************************************************************************
        '******************1.0 Verify Tool Name > If Not Abort************************
        dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Project Master Table").Select("[Tools]='" & Replace(eDString, "'", "''") & "'")
        ' An unknown tool name ends the call without any message.
        If dradaRioRecordRow.Count <= 0 Then Exit Sub
        '*********1.1 Extract Form Name > If Not Abort ****************
        If IsDBNull(dradaRioRecordRow(0).Item("Form Name")) = False Then
            ' The tool opens only when its permission column is True. A null "Form Name" means the
            ' tool is not available yet.
            If dradaRioRecordRow(0).Item("Tools Permission Status") = True Then
                eDKFormName = dradaRioRecordRow(0).Item("Form Name")
                ' Marks the node as open. The close handler sets it back to white.
                If eDKToolsTree.SelectedNode Is Nothing = False Then eDKToolsTree.SelectedNode.BackColor = Color.Orange
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Not Part Of License Copy !!!", MessageBoxIcon.Information, "Ok", _
                                    "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                    "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                                    "Contact Software Administrator", "www.northwindsoftware.example", MessageBoxIcon.Information)
                Exit Sub
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Under Development !!!", MessageBoxIcon.Information, "Ok", _
                           "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                           "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                           "Contact Software Administrator", "www.northwindsoftware.example", MessageBoxIcon.Information)
            Exit Sub
        End If
        '********************************************************************************************************
        Try
            '********1.2 If Form Name > Execute Form Name > If Not Abort *****************************
            If eDKFormName Is Nothing = False Then
                ' Resolves the stored form name to a form object. An unknown name, or one that
                ' fails to load, gives Nothing and stops the open here.
                If IsNothing(eDCreateFormObjectInstance(eDKFormName)) = True Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Unable To Execute Request !!!", MessageBoxIcon.Information, "Ok", _
                                   "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                                   "NoRadioButton", "NoCommandButton", "NoCheckBox", False, _
                                   "Re-Start dradaRio", "www.northwindsoftware.example", MessageBoxIcon.Information)
                    Exit Sub
                End If
                '****************************************2.0 Close Exisitng Instance Via Form Close Event**************************************
                eDKForm = eDCreateFormObjectInstance(eDKFormName)
                eDKForm.SuspendLayout()
                eDKForm.StartPosition = FormStartPosition.CenterParent
                ' A form must not be top-level before it is added to another control's Controls
                ' collection, as both display modes below do.
                eDKForm.TopLevel = False
                eDKForm.Text = eDString
                eDKForm.KeyPreview = True
                eDKForm.AllowButtonSpecToolTips = True
                eDKForm.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Form
                '************************************** Minimise Button On Form *****************************************
                eDMinimiseB = New ButtonSpecHeaderGroup
                eDMinimiseB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Alternate
                ' Icons come from embedded resources by name. A missing resource makes the Bitmap
                ' constructor throw, which the Catch below reports.
                eDMinimiseB.Image = New Bitmap(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.Minimize.ico"))
                eDMinimiseB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
                eDMinimiseB.ToolTipBody = "Minimise Window"
                eDMinimiseB.ToolTipTitle = "dradaRio"
                eDMinimiseB.ToolTipImage = New Bitmap(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.dradaRio16.ico"))
                eDKForm.ButtonSpecs.Add(eDMinimiseB)
                ' The minimise button lives on the form and docks a floating form back into its
                ' page.
                AddHandler eDMinimiseB.Click, AddressOf eDMinimiseB_Click
                '*************************************************************************************************************************
                AddHandler eDKForm.FormClosed, AddressOf eDForm_Close
                ' With four rows already logged, the new page and row get ID 5.
                eDPageNo = dradaRioProjectToolsDataSet.Tables("Project Tools Manager").Rows.Count + 1
                eDKPage = New KryptonPage
                '************************************** Maximise Button On Tool And Page *****************************************
                eDMaximiseB = New ButtonSpecHeaderGroup
                eDMaximiseB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Alternate
                eDMaximiseB.Image = New Bitmap(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.Maximize.ico"))
                eDMaximiseB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
                eDMaximiseB.ToolTipBody = "Maximise Window"
                eDMaximiseB.ToolTipTitle = "dradaRio"
                eDMaximiseB.ToolTipImage = New Bitmap(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.dradaRio16.ico"))
                ' Maximise and close buttons go on the page, because their handlers use the page
                ' as sender.Owner.
                eDKPage.ButtonSpecs.Add(eDMaximiseB)
                AddHandler eDMaximiseB.Click, AddressOf eDMaximiseB_Click
                '*******************************************************************************************************************
                eDCloseB = New ButtonSpecHeaderGroup
                eDCloseB.Image = New Bitmap(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.Close.ico"))
                eDCloseB.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Alternate
                eDCloseB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
                eDCloseB.ToolTipBody = "Close Window"
                eDCloseB.ToolTipTitle = "dradaRio"
                eDCloseB.ToolTipImage = New Bitmap(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("dradaRio.dradaRio16.ico"))
                eDKPage.ButtonSpecs.Add(eDCloseB)
                eDKNavigatorMain.ToolTips.AllowButtonSpecToolTips = True
                '*************************************************************************************************************************
                AddHandler eDCloseB.Click, AddressOf eDCloseB_Click
                eDKPage.TextTitle = eDString
                eDKPage.ImageSmall = eDAssignImages(eDString, eDToolsImgList)
                eDKPage.ImageLarge = eDKPage.ImageSmall
                Dim eDHIcon As IntPtr = DirectCast(eDKPage.ImageSmall, Bitmap).GetHicon
                ' The form gets a clone rather than the icon built directly on eDHIcon, because
                ' that handle is destroyed next.
                eDKForm.Icon = DirectCast(Drawing.Icon.FromHandle(eDHIcon).Clone, Drawing.Icon)
                ' GetHicon makes a Windows icon handle that only DestroyIcon frees; Mono has no user32.
                If Environment.OSVersion.Platform = PlatformID.Win32NT Then DestroyIcon(eDHIcon)
                ' The page text is the bare tool name, which the close handler matches against
                ' tree node tags.
                eDKPage.Text = eDString
                ' The page Tag holds the log row ID that the close handler selects by.
                eDKPage.Tag = eDPageNo
                ' For example "5 : Cable Sizing". It is copied into the form's AccessibleName so
                ' handlers that only have the form can find its page.
                eDKPage.UniqueName = eDPageNo & " : " & eDKForm.Text
                eDKForm.AccessibleName = eDKPage.UniqueName
                eDKPage.AutoScroll = True
                ' Clears all page flags, so the page behaves only as the buttons added above
                ' allow.
                eDKPage.ClearFlags(KryptonPageFlags.All)
                ' Reuses element 0 of the lookup array from step 1, which has at least one
                ' element, to hold the new log row.
                dradaRioRecordRow(0) = dradaRioProjectToolsDataSet.Tables("Project Tools Manager").Rows.Add()
                dradaRioRecordRow(0).Item("ID") = eDPageNo
                dradaRioRecordRow(0).Item("VNo") = dradaRioVersionNo
                dradaRioRecordRow(0).Item("VDate") = dradaRioVersionDate
                dradaRioRecordRow(0).Item("Project Name") = dradaRioProjectName
                dradaRioRecordRow(0).Item("Tools") = eDKPage.Text
                dradaRioRecordRow(0).Item("Open Date") = Date.Today
                dradaRioRecordRow(0).Item("Open Time") = TimeOfDay
                dradaRioRecordRow(0).Item("Tools Status") = "Open"
                eDKToolsGrid.DataSource = dradaRioProjectToolsDataSet.Tables("Project Tools Manager")
                ' Open Time and Close Time both use 12-hour hours. For example, the same
                ' instant shows as 02:05:09 PM in both columns.
                eDKToolsGrid.Columns("Open Time").DefaultCellStyle.Format = "hh:mm:ss tt"
                eDKToolsGrid.Columns("Close Time").DefaultCellStyle.Format = "hh:mm:ss tt "
                '****************************************************************************************************
                If eDMainF.eDTabSelectionT.Text = "Open Tools In New Tab" Then
                    ' Tab mode puts a borderless form at (5, 5) inside the page and selects that
                    ' page.
                    eDKForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    eDKPage.Controls.Add(eDKForm)
                    eDKNavigatorMain.Pages.Add(eDKPage)
                    eDKForm.Location = New System.Drawing.Point(5, 5)
                    eDKNavigatorMain.SelectedPage = eDKPage
                    eDKForm.ResumeLayout()
                    eDKForm.Show()
                ElseIf eDMainF.eDTabSelectionT.Text = "Open Tools In New Window" Then
                    ' Window mode puts a bordered form straight on eDMainF. The page is still
                    ' added but hidden, so maximise, minimise and close can find it by UniqueName.
                    eDKForm.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
                    eDMainF.Controls.Add(eDKForm)
                    eDKForm.ResumeLayout()
                    eDKForm.Show()
                    ' Centres the form on the main form. For example, a 1000×700 main form and a
                    ' 400×300 tool form give (300, 200).
                    eDKForm.Location = New Point((eDMainF.Width - (eDKForm.Width)) / 2, (eDMainF.Height - (eDKForm.Height)) / 2)
                    eDKNavigatorMain.Pages.Add(eDKPage)
                    eDKForm.BringToFront()
                    eDKPage.Visible = False
                End If
                eDMainF.Refresh()
                '**************************************************************************************************
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Exceptional Error: " & ex.Message, _
                      MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", _
                      "NoCancel", "NoClose", "NoRetry", _
                      "NoRadioButton", "NoCommandButton", _
                      "NoCheckBox", False, "Contact Software Administrator", _
                      "www.northwindsoftware.example", MessageBoxIcon.Information)
        End Try
    End Sub
    '*****************************************************************************
    'Name  : eDCloseB_Click 
    'inputs : None
    'returns : None
    'description: Closing Of Page Via Close Button On Page 
    Private Sub eDCloseB_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        eDIsFormCloseByPage = True
        ' sender is the ButtonSpec and its Owner is the page it was added to. The flag tells the
        ' close handler to close the hosted form first.
        eDKNavigatorMain.PerformCloseAction(sender.owner)
    End Sub
    '*****************************************************************************
    'Name  : eDForm_Close
    'inputs: None
    'returns: None
    'description: Generated On Forms Closing Via Form Close Button
    '*****************************************************************************
    Private Sub eDForm_Close(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        For Each eDPage As KryptonPage In eDKNavigatorMain.Pages
            ' Finds the form's page through the AccessibleName key set at open.
            If sender.AccessibleName = eDPage.UniqueName Then
                ' The form is already closed, so the close handler must not close it again.
                eDIsFormCloseByPage = False
                ' Moves the form back into its page in case it was floating on eDMainF. The close
                ' handler looks for the form among the page's controls to read its Tag.
                eDPage.Controls.Add(sender)
                eDKNavigatorMain.PerformCloseAction(eDPage)
                Exit For
            End If
        Next
    End Sub
    '*****************************************************************************
    'Name  : eDMinimiseB_Click
    'inputs: None
    'returns: None
    'description: Generated On Minimise The Page And Form
    '*****************************************************************************
    Public Sub eDMinimiseB_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            For Each eDKPage As KryptonPage In eDKNavigatorMain.Pages
                ' sender.Owner is the form carrying the button. Its page is found by UniqueName,
                ' and the form is docked back into it as in tab mode.
                If eDKPage.UniqueName = sender.Owner.AccessibleName Then
                    eDKPage.Controls.Add(sender.Owner)
                    eDKPage.Visible = True
                    eDKNavigatorMain.SelectedPage = eDKPage
                    sender.Owner.Location = New Point(5, 5)
                    sender.Owner.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                    sender.Owner.focus()
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", _
                           "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", _
                           "www.northwindsoftware.example", MessageBoxIcon.Information)
        End Try
    End Sub
    '*****************************************************************************
    'Name  : eDMaximiseB_Click
    'inputs: None
    'returns: None
    'description: Generated On Maximise The Page And Form
    '*****************************************************************************
    Private Sub eDMaximiseB_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender.Owner is the page. Its hosted form is given a border, the page is hidden, and the
        ' form is centred on eDMainF as in window mode.
        For Each eDControl As Control In sender.Owner.Controls
            If TypeOf eDControl Is KryptonForm Then
                eDKForm = eDControl
                eDKForm = eDControl
                eDKForm.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
                sender.Owner.visible = False
                eDKForm.Location = New Point((eDMainF.Width - (eDKForm.Width)) / 2, (eDMainF.Height - (eDKForm.Height)) / 2)
                ' Adding the form to eDMainF takes it out of the page's Controls, which is why the
                ' loop exits right after.
                eDMainF.Controls.Add(eDControl)
                eDKForm.BringToFront()
                eDKForm.Focus()
                Exit For
            End If
        Next
    End Sub
    '*****************************************************************************
    'Name  : eDCreateFormObjectInstance
    'inputs: eDFormObjectName 
    'returns: Form Object
    'description: Returns The Object Of The Tools Form
    '*****************************************************************************
    Public Function eDCreateFormObjectInstance(ByVal eDFormObjectName As String) As Object
        Try
            ' Maps the text from the "Form Name" column to a form object. The two 2006-suffixed
            ' names open the same forms as their shorter names.
            Select Case eDFormObjectName
                Case "eDAreaExhaustFanCalculationF" : eDFormObject = eDAreaExhaustFanCalculationF
                Case "eDBatterySizingBackUpF" : eDFormObject = eDBatterySizingBackUpF
                Case "eDCapacitorSizingF" : eDFormObject = eDCapacitorSizingF
                Case "eDBatterySizingSubstationF" : eDFormObject = eDBatterySizingSubstationF
                Case "eDEquipmentFoundationSizingF" : eDFormObject = eDEquipmentFoundationSizingF
                Case "eDLightningProtectionIECF" : eDFormObject = eDLightningProtectionIECF
                Case "eDLightningProtectionISF" : eDFormObject = eDLightningProtectionISF
                Case "eDBusbarSelectionF" : eDFormObject = eDBusbarSelectionF
                Case "eDBusbarTrunkCalculationF" : eDFormObject = eDBusbarTrunkCalculationF
                Case "eDCableSelectionLVF" : eDFormObject = eDCableSelectionLVF
                Case "eDCableSelectionMVF" : eDFormObject = eDCableSelectionMVF
                Case "eDCalculationofCrossBondingofEHVCableF" : eDFormObject = eDCalculationofCrossBondingofEHVCableF
                Case "eDWiringVoltageDropF" : eDFormObject = eDWiringVoltageDropF
                Case "eDDCCableSizingCalculationF" : eDFormObject = eDDCCableSizingCalculationF
                Case "eDParallelOperationOfCablesF" : eDFormObject = eDParallelOperationOfCablesF
                Case "eDStreetLightCableSizingF" : eDFormObject = eDStreetLightCableSizingF
                Case "eDDGBackPresureCalculationF" : eDFormObject = eDDGBackPresureCalculationF
                Case "eDDGSetFoundationSizingF" : eDFormObject = eDDGSetFoundationSizingF
                Case "eDDGCostManagerF" : eDFormObject = eDDGCostManagerF
                Case "eDDGSizingF" : eDFormObject = eDDGSizingF
                Case "eDEarthResistivityCalculationF" : eDFormObject = eDEarthResistivityCalculationF
                Case "eDCostCalculationF" : eDFormObject = eDCostCalculationF
                Case "eDEarthingNetworkCalculationF" : eDFormObject = eDEarthingNetworkCalculationF
                Case "eDGridEarthingIEEE802013F" : eDFormObject = eDGridEarthingIEEE802013F
                Case "eDNeutral_IS30432006F" : eDFormObject = eDNeutral_IS3043F
                Case "eDNeutral_IS3043F" : eDFormObject = eDNeutral_IS3043F
                Case "eDNGRSizingCalculationF" : eDFormObject = eDNGRSizingCalculationF
                Case "eDPECS_IS30432006F" : eDFormObject = eDPECS_IS3043F
                Case "eDPECS_IS3043F" : eDFormObject = eDPECS_IS3043F
                Case "eDPECS_BS74301991F" : eDFormObject = eDPECS_BS74301991F
                Case "eDPECS_IEC603645542011F" : eDFormObject = eDPECS_IEC603645542011F
                Case "eDPECS_IEE1991F" : eDFormObject = eDPECS_IEE1991F
                Case "eDPECS_IEEE802000F" : eDFormObject = eDPECS_IEEE802000F
                Case "eDAssortedEarthingCalculationF" : eDFormObject = eDAssortedEarthingCalculationF
                Case "eDPanelBusbarCalculationALF" : eDFormObject = eDPanelBusbarCalculationALF
                Case "eDPanelBusbarSizingCalculationCBIPF" : eDFormObject = eDPanelBusbarSizingCalculationCBIPF
                Case "eDPanelBusbarCalculationCUF" : eDFormObject = eDPanelBusbarCalculationCUF
                Case "eDPanelHeatLoadCalculationF" : eDFormObject = eDPanelHeatLoadCalculationF
                Case "eDMotorStartingF" : eDFormObject = eDMotorStartingF
                Case "eDPumpMotorSizingF" : eDFormObject = eDPumpMotorSizingF
                Case "eDShortCircuitCalculationF" : eDFormObject = eDShortCircuitCalculationF
                Case "eDRelaySettingCalculationF" : eDFormObject = eDRelaySettingCalculationF
                Case "eDHarmonicsKFactorF" : eDFormObject = eDHarmonicsKFactorF
                Case "eDReactorSizingF" : eDFormObject = eDReactorSizingF
                Case "eDTransformerLossCapitalisationF" : eDFormObject = eDTransformerLossCapitalisationF
                Case "eDTransformerTappingsF" : eDFormObject = eDTransformerTappingsF
                Case "eDTransformerSizingF" : eDFormObject = eDTransformerSizingF
                ' Unknown names show a message and give Nothing, which the caller treats as a
                ' failed open.
                Case Else
                    eDMainF.Focus()
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Unable To Open Calculation !!!", _
                                          MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", _
                                          "NoCancel", "NoClose", "NoRetry", "NoRadioButton", _
                                          "NoCommandButton", "NoCheckBox", _
                                          False, "Re-Start dradaRio", _
                                          "www.northwindsoftware.example", MessageBoxIcon.Information)
                    eDFormObject = Nothing
            End Select
            ' Normal return. The return after the Catch is reached only when an exception gave
            ' Nothing.
            Return eDFormObject
        Catch ex As Exception
            eDFormObject = Nothing
        End Try
        Return eDFormObject
    End Function
    Public Sub CLoseProjectFormsAndPages()
        '***************Close Tool Grid Tab Which Are Started Today ****************************************
        For Each row As DataGridViewRow In eDKToolsGrid.Rows
            ' Handles only rows opened today. A cell with no value converts to DateTime.MinValue
            ' and fails this test.
            If Date.Compare(Date.Today, Convert.ToDateTime(row.Cells("Open Date").Value).Date) = 0 Then
                Dim eDApplicationLogInTime As DateTime = DateTime.Parse(dradaRioLogInTime)
                ' Open Time was stored from TimeOfDay, so only the time parts are compared.
                ' dradaRioLogInTime must parse as a DateTime.
                If Convert.ToDateTime(row.Cells("Open Time").Value).TimeOfDay < eDApplicationLogInTime.TimeOfDay Then Continue For
                If IsDBNull(row.Cells("Tools Status").Value) = True Then Continue For
                ' Only tools still marked "Open" have a form left to close.
                If row.Cells("Tools Status").Value = "Open" Then
                    dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Project Master Table").Select("[Tools]='" & Replace(row.Cells("Tools").Value & "", "'", "''") & "'")
                    Dim eDControl() As Control
                    ' Searches all of eDMainF's descendants by control name, so the form is found
                    ' whether it sits in a page or floats on eDMainF. The "Form Name" value must
                    ' equal the form's Name.
                    eDControl = eDMainF.Controls.Find(dradaRioRecordRow(0).Item("Form Name"), True)
                    ' Rows whose form is not found are skipped.
                    If eDControl Is Nothing Or eDControl.Count <= 0 Then Continue For
                    eDKForm = eDControl(0)
                    '****************************** Start CLosing **********************************
                    For Each eDPage As KryptonPage In eDKNavigatorMain.Pages
                        If eDPage.UniqueName = eDKForm.AccessibleName Then
                            ' The form is put back in its page and the flag set to True, so the
                            ' close handler finds it there, closes it and logs the close.
                            eDPage.Controls.Add(eDKForm)
                            eDIsFormCloseByPage = True
                            eDKNavigatorMain.PerformCloseAction(eDPage)
                            Exit For
                        End If
                    Next
                End If
            End If
        Next
        '*********************************Close All Pages In Main Tab*****************************************************
        For eDPageIndex As Integer = eDKNavigatorMain.Pages.Count - 1 To 0 Step -1
            eDKNavigatorMain.PerformCloseAction(eDKNavigatorMain.Pages(eDPageIndex))
        Next
        '*********************************************************************************
        For Each eDControl As Control In eDMainF.Controls
            If TypeOf eDControl Is KryptonForm Then
                eDKForm = eDControl
                eDKForm.Close()
            End If
        Next
    End Sub
End Class
