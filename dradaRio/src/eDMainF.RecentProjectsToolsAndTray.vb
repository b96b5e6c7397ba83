' Manages the main form's recent-project lists, the tool search and launch grid, the tray icon
' menus and several ribbon buttons. Recent projects are held in eDMRU with the oldest first.
' eDRecentProjectInitialise and eDAddToMRU feed that list, and eDUpdateMRU rebuilds both the
' ribbon's recent documents and the start-page list newest first, then rewrites the MRU file
' through eDMRUFileSaving. Tools are looked up by name in the "Project Master Table", checked for
' a form name and a permission flag, then created through eDKProjectToolsF and shown modally,
' either from the grid or from the tray's calculation menu. The two Disposed handlers uncheck the
' ribbon menu entry whose text matches the closed form's table name.
Imports ComponentFactory.Krypton
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports System.IO
Imports eDControlTreeView.eDControlTree
Imports eDAnimations.eDAnimations
Imports eDGridViewFilterControl.DataGridViewAutoFilter
Imports System.Threading
Imports System.Reflection
Imports DevComponents.DotNetBar


Partial Public Class eDMainF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Start-page list of recent projects; each item's Tag and tooltip hold the full path, and its
    ''' display order mirrors eDMRU reversed.
    ''' </summary>
    Private WithEvents eDKRecentProjects As DevComponents.DotNetBar.ListBoxAdv
    Public WithEvents eDNIconTray As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' Besides any dialog use, its Tag is the target path for the sample report zip export.
    ''' </summary>
    Public WithEvents eDOpenDlg As System.Windows.Forms.OpenFileDialog

#Region "Form Events"

    ''' <summary>
    ''' Walks every group, triple and button of the library ribbon tab, looking for the context-menu
    ''' item named after the closed form's table. The first checked match is unchecked, the ribbon
    ''' is re-enabled and focused, and a notification is raised, so nothing happens when no checked
    ''' match exists.
    ''' </summary>
    Private Sub eDLibraryF_Disposed(sender As Object, e As EventArgs)
        ' Keeps the disposed form in the shared field so its Tag, expected to be a DataTable, can
        ' supply the name to match.
        eDKForm = sender
        For Each EDRtab As Ribbon.KryptonRibbonGroup In eDKRTLibrary.Groups
            For Each EDitem As Ribbon.KryptonRibbonGroupTriple In EDRtab.Items
                For Each EDGItem As Ribbon.KryptonRibbonGroupButton In EDitem.Items
                    For Each ctx As ToolStripMenuItem In EDGItem.ContextMenuStrip.Items
                        If ctx.Text = CType(eDKForm.Tag, DataTable).TableName Then
                            If ctx.Checked Then
                                ctx.Checked = False
                                eDKRibbon.Enabled = True
                                eDKRibbon.Focus()
                                dradaRioDeskTopNotification("Ready", "Library Close",
                                                    "Processing Request...Completed", 0,
                                                    eDSBProgress)
                                Me.Focus()
                                Me.Refresh()
                                Return
                            End If
                        End If
                    Next

                Next

            Next

        Next
    End Sub

    ''' <summary>
    ''' Same search over the device library tab, but the notification is raised first and always,
    ''' and a match only clears the check mark without touching the ribbon's enabled state.
    ''' </summary>
    Private Sub eDDeviceLibraryF_Disposed(sender As Object, e As EventArgs)
        dradaRioDeskTopNotification("Ready", "Device Library Close", "Processing Request...Completed", 0, eDSBProgress)
        eDKForm = sender
        For Each EDRtab As Ribbon.KryptonRibbonGroup In eDKRTDeviceLibrary.Groups
            For Each EDitem As Ribbon.KryptonRibbonGroupTriple In EDRtab.Items
                For Each EDGItem As Ribbon.KryptonRibbonGroupButton In EDitem.Items
                    For Each ctx As ToolStripMenuItem In EDGItem.ContextMenuStrip.Items
                        If ctx.Text = CType(eDKForm.Tag, DataTable).TableName Then
                            If ctx.Checked Then
                                ctx.Checked = False
                                Return
                            End If
                        End If
                    Next

                Next

            Next

        Next
    End Sub

#End Region

#Region "Form SysTem Tray"

    Private Sub eDTrayExit_Click(sender As Object, e As EventArgs) Handles eDTrayExit.Click
        ' End stops the application at once without running the usual form closing events; a
        ' cancelled exit dialog just returns focus here.
        If eDExitF.ShowDialog = DialogResult.OK Then
            End
        Else
            Me.Focus()
        End If
    End Sub


#End Region

#Region "Form Ribbon Kevious"

    Private Sub eDKBAbout_Click(sender As Object, e As EventArgs) Handles eDKBAbout.Click, eDTrayAbout.Click
        ' Show the About box and restore focus back to the owner form
        eDAboutF.ShowDialog(Me)
        Me.Focus()
    End Sub

    Private Sub eDKRGBSupport_Click(sender As Object, e As EventArgs) Handles eDKBSupport.Click, eDKRGBSupport.Click
        ' Opens the support help file from the default project folder at its table of contents.
        Help.ShowHelp(Me, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.TableOfContents, "AboutdradaRio")
    End Sub

    ''' <summary>
    ''' Writes the embedded sample report zip to disk, replacing any existing file at that location.
    ''' </summary>
    Private Sub eDKBReportsZip_Click(sender As Object, e As EventArgs) Handles eDKBReportsZip.Click
        Dim eDSavePath As String = dradaRioOpenSaveDLG("*.zip", "New", "dradaRio Report Files in Zip|", "dradaRio - Zip Export")
        ' An empty result from the save dialog helper stops the export before anything is written.
        If eDSavePath = "" Then Return
        ' The file written and replaced is the one named by eDOpenDlg.Tag, not the returned
        ' string.
        If System.IO.File.Exists(eDOpenDlg.Tag) Then
            ' If the old file cannot be deleted the export stops, so the existing file is left
            ' unchanged.
            If Not dradaRioReportFileDelete(eDOpenDlg.Tag) Then Exit Sub
            Thread.Sleep(500)
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Reports.zip", eDOpenDlg.Tag) Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Sample Report Zip File Created Sucessfully !!!",
                                    MessageBoxIcon.Information, "Ok")
            End If
        Else
            If dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Reports.zip", eDOpenDlg.Tag) Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(6), "Sample Report Zip File Created Sucessfully !!!",
                               MessageBoxIcon.Information, "Ok")
            End If
        End If
    End Sub

#End Region

#Region "Form Ribbon Recent Project And Applications"

    ''' <summary>
    ''' Loads the MRU file from the program folder into eDMRU and refreshes the lists. A missing
    ''' file only shows an error dialog; the form continues with an empty list.
    ''' </summary>
    Private Sub eDRecentProjectInitialise()
        eDMRUPath = dradaRioDefaultProgramDir & "\" & "dradaRio.eDMRU"
        If Not System.IO.File.Exists(eDMRUPath) Then dradaRioTaskDLG(dradaRioErrorMsgHeader(0),
                                                                    "Recent Project Data Is Missing", MessageBoxIcon.Error,
                                                                    "Ok", "NoYes",
                                                                    "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                                                                    "Contact Software Administrator", "www.vendorsupport.example", MessageBoxIcon.Information)
        If System.IO.File.Exists(eDMRUPath) Then
            For Each eDline In System.IO.File.ReadAllLines(eDMRUPath)
                ' Blank lines and paths whose file no longer exists are dropped. Because
                ' eDUpdateMRU rewrites the file, those stale entries are removed from disk as
                ' well, but only when at least one entry survives.
                If Not String.IsNullOrEmpty(eDline) Then
                    If File.Exists(eDline) Then
                        eDMRU.Add(eDline)
                    End If
                End If

            Next
        End If
        ' With no surviving entries the lists are not rebuilt and the file is not rewritten.
        If eDMRU.Count > 0 Then eDUpdateMRU()
    End Sub

    ''' <summary>
    ''' Moves an existing path to the newest position instead of duplicating it, then trims from the
    ''' oldest end. Example: with eDMRUMaxLength 5 and five entries, adding a new path gives six,
    ''' and index 0 is removed.
    ''' </summary>
    Private Sub eDAddToMRU(ByVal eDPath As String)
        If eDMRU.Contains(eDPath) Then eDMRU.Remove(eDPath)
        eDMRU.Add(eDPath)
        Do While eDMRU.Count > eDMRUMaxLength
            eDMRU.RemoveAt(0)
        Loop
        eDUpdateMRU()
    End Sub

    ''' <summary>
    ''' Rebuilds both lists from scratch on every call. Iterating from the last index down puts the
    ''' newest project at the top of each, so list index i corresponds to eDMRU(Count - 1 - i).
    ''' </summary>
    Private Sub eDUpdateMRU()
        eDKRibbon.RibbonAppButton.AppButtonRecentDocs.Clear()
        eDKRecentProjects.Items.Clear()
        For eDitem As Integer = eDMRU.Count - 1 To 0 Step -1
            ' Populate recent projects for show at right 
            eDProjectRecDoc = New Ribbon.KryptonRibbonRecentDoc
            eDKRibbon.RibbonAppButton.AppButtonRecentDocs.Add(eDProjectRecDoc)
            eDProjectRecDoc.Text = Path.GetFileName(eDMRU(eDitem))
            ' A handler is attached to each new recent-doc object; the old objects are cleared
            ' from the ribbon, not reused.
            AddHandler eDProjectRecDoc.Click, AddressOf eDKRibbonRecentDocument_Click
            ' Tag carries the full path that the click handler opens, while Text shows only the
            ' file name.
            eDProjectRecDoc.Tag = eDMRU(eDitem)
            'Populate Recent Projects For MDI Start Page
            eDKRecentProjects.Items.Add(eDCreateNewListItem(Path.GetFileName(eDMRU(eDitem)), eDMRU(eDitem)))
        Next
        ' Save to disk.
        eDMRUFileSaving()
    End Sub

    ''' <summary>
    ''' Deletes the file and appends one line per entry in eDMRU order, oldest first, which is the
    ''' order eDRecentProjectInitialise reads back. Each AppendAllText opens, writes and closes the
    ''' file, creating it on the first call.
    ''' </summary>
    Private Sub eDMRUFileSaving()
        If System.IO.File.Exists(eDMRUPath) Then
            System.IO.File.Delete(eDMRUPath)
        End If
        For Each eDitem As String In eDMRU
            ' Write the new text to the file effectively re-writing it  
            System.IO.File.AppendAllText(eDMRUPath, eDitem & vbCrLf)
        Next
    End Sub

    ''' <summary>
    ''' Takes the full path from the clicked recent-doc's Tag into the shared project name, rejects
    ''' missing files with a dialog, and picks the project type from the extension. Any extension
    ''' other than the three listed opens nothing.
    ''' </summary>
    Private Sub eDKRibbonRecentDocument_Click(sender As Object, e As EventArgs)
        dradaRioProjectName = CType(CType(sender, Ribbon.KryptonRibbonRecentDoc).Tag, String)
        If Not System.IO.File.Exists(dradaRioProjectName) Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Project is not Available in Destination Path.",
                            MessageBoxIcon.Information, "Ok",
                            "NoYes",
                            "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                            False,
                            "Check Destination path of project", Nothing, MessageBoxIcon.None)
            Return
        End If
        Dim eDExt As String
        eDExt = IO.Path.GetExtension(dradaRioProjectName)
        Select Case eDExt
            Case ".eDTool"
                eDOpenProject("Tools")
            Case ".eDSLD"
                eDOpenProject("SLD")
            Case ".eDPanel"
                eDOpenProject("PanelGA")
        End Select
    End Sub

    ''' <summary>
    ''' Maps the list index back to eDMRU in reverse. Example: eDMRU holds A, B, C, so the list
    ''' shows C, B, A; selecting index 0 gives eDMRU(3 - 1 - 0), which is C.
    ''' </summary>
    Private Sub eDKRecentProjects_ItemClick(sender As Object, e As EventArgs) Handles eDKRecentProjects.ItemClick
        ' A click with nothing selected leaves SelectedIndex at -1 and is ignored.
        If eDKRecentProjects.SelectedIndex < 0 Then Return
        dradaRioProjectName = eDMRU(eDKRecentProjects.Items.Count - 1 - eDKRecentProjects.SelectedIndex)
        If Not System.IO.File.Exists(dradaRioProjectName) Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Project is not Available in Destination Path.",
                            MessageBoxIcon.Information, "Ok",
                            "NoYes",
                            "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox",
                            False,
                            "Check Destination path of project", Nothing, MessageBoxIcon.None)
            Return
        End If
        Dim eDExt As String
        eDExt = IO.Path.GetExtension(dradaRioProjectName)
        Select Case eDExt
            Case ".eDTool"
                eDOpenProject("Tools")
            Case ".eDSLD"
                eDOpenProject("SLD")
            Case ".eDPanel"
                eDOpenProject("PanelGA")
        End Select
    End Sub

    ''' <summary>
    ''' Builds a start-page item showing the file name, with the full path as Tag and tooltip, blue
    ''' text, the first library image and hover handlers. It reuses the shared eDListItem field,
    ''' which then refers to the last item created.
    ''' </summary>
    Private Function eDCreateNewListItem(ByVal eDText As String, ByVal eDToolTip As String)
        eDListItem = New ListBoxItem
        eDListItem.Text = eDText
        eDListItem.Tag = eDToolTip
        eDListItem.Tooltip = eDToolTip
        eDListItem.TextColor = Color.Blue
        eDListItem.BackColors = New Color() {Color.White}
        eDListItem.Image = eDLibraryImgList.Images(0)
        AddHandler eDListItem.MouseMove, AddressOf eDListItemMouseMove
        AddHandler eDListItem.MouseLeave, AddressOf eDListItemMouseLeave
        Return eDListItem
    End Function

    ''' <summary>
    ''' Hover colour: the item under the mouse turns black and returns to blue on leave.
    ''' </summary>
    Private Sub eDListItemMouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        eDListItem = sender
        eDListItem.TextColor = Color.Black
    End Sub

    Private Sub eDListItemMouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        eDListItem = sender
        eDListItem.TextColor = Color.Blue
    End Sub

    Private Sub eDKCMExit_Click(sender As Object, e As EventArgs) Handles eDKCMExit.Click
        Me.Close()
    End Sub

#End Region

#Region "Properties,Methods.."

    ''' <summary>
    ''' Clearing the box raises TextChanged, which refills the grid with every tool.
    ''' </summary>
    Private Sub eDToolsTextT_ButtonCustomClick(ByVal sender As Object, ByVal e As EventArgs) Handles eDToolsTextT.ButtonCustomClick
        eDToolsTextT.Clear()
    End Sub

    Private Sub eDToolsTextT_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles eDToolsTextT.KeyPress
        ' Chr(27) is the Escape key, so Escape clears the search and restores the full list.
        If e.KeyChar = Chr(27) Then eDToolsTextT.Clear()
    End Sub

    ''' <summary>
    ''' Rebuilds the tools grid on every keystroke from the distinct Tools values of the master
    ''' table, filtered by a LIKE match on the typed text. An empty box yields '%%', which matches
    ''' every non-null tool name.
    ''' </summary>
    Private Sub eDToolsTextT_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles eDToolsTextT.TextChanged
        dradaRioDataTableView = New DataView(dradaRioProjectToolsDataSet.Tables("Project Master Table").DefaultView.ToTable(True, New String() {"Tools"}))
        dradaRioDataTableView.RowFilter = "[Tools] Like '%" & eDEscapeLikeValue(eDToolsTextT.Text) & "%'"
        eDToolsList.Rows.Clear()
        ' Each matching row gets an image chosen by tool name and the name itself, added one row
        ' at a time to the last grid row.
        eDDataTable = dradaRioDataTableView.ToTable()
        For Each eDRow As DataRow In eDDataTable.Rows
            eDToolsList.Rows.Add()
            eDToolsList.Rows(eDToolsList.Rows.Count - 1).Cells("Img").Value = eDAssignImages(eDRow("Tools"), eDToolsImgList)
            eDToolsList.Rows(eDToolsList.Rows.Count - 1).Cells("Tools").Value = eDRow("Tools")
        Next
    End Sub

    ''' <summary>
    ''' Makes user text literal inside a DataView LIKE pattern: wildcard and bracket characters are
    ''' wrapped in brackets and single quotes are doubled. Example: 50%'s becomes 50[%]''s.
    ''' </summary>
    Private Function eDEscapeLikeValue(ByVal eDValue As String) As String
        Dim eDBuilder As New System.Text.StringBuilder()
        For Each eDChar As Char In eDValue
            Select Case eDChar
                Case "["c, "]"c, "*"c, "%"c
                    eDBuilder.Append("[").Append(eDChar).Append("]")
                Case "'"c
                    eDBuilder.Append("''")
                Case Else
                    eDBuilder.Append(eDChar)
            End Select
        Next
        Return eDBuilder.ToString()
    End Function

    ''' <summary>
    ''' Opens the tool selected in the grid as a modal dialog. The lookup needs a matching master
    ''' row, a non-null Form Name (otherwise "under development") and a true permission status
    ''' (otherwise a licence message).
    ''' </summary>
    Private Sub eDOpenToolsB_Click(sender As Object, e As EventArgs) Handles eDOpenToolsB.Click
        If eDToolsList.SelectedRows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Tool To Open", MessageBoxIcon.Information, "Ok",
                           "NoYes",
                           "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton",
                           "NoCheckBox", False,
                           Nothing, Nothing, MessageBoxIcon.Information)
            Return
        End If
        Try
            dradaRioDeskTopNotification("Processing...", "Tool Open In Scratch", "Processing Request...", 0,
                                       eDSBProgress)
            ' Single quotes in the tool name are doubled so the Select filter string stays well
            ' formed.
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Project Master Table").Select("[Tools]='" &
                                                                                       eDToolsList.SelectedRows _
                                                                                           (
                                                                                               0).Cells("Tools").Value.ToString().Replace("'", "''") &
                                                                                       "'")
            If dradaRioRecordRow.Count > 0 Then
                If Not IsDBNull(dradaRioRecordRow(0).Item("Form Name")) Then
                    If dradaRioRecordRow(0).Item("Tools Permission Status") = True Then
                        Me.AccessibleName = "Tools ShortCut"
                        ' This local variable hides the shared eDKForm field, so the tray and
                        ' Disposed handlers are unaffected by it.
                        Dim eDKForm As KryptonForm = eDKProjectToolsF.eDCreateFormObjectInstance(dradaRioRecordRow(0).Item(
                            "Form Name"))
                        ' A Nothing result from the factory ends the request quietly with focus
                        ' back on the main form.
                        If IsNothing(eDKForm) Then
                            Me.Focus()
                            Return
                        End If
                        eDKForm.StartPosition = FormStartPosition.CenterParent
                        dradaRioDeskTopNotification("Ready", "Tool Open", "Processing Request...Completed", 0,
                                                   eDSBProgress)
                        If eDKForm IsNot Nothing Then
                            ' ShowDialog blocks until the tool closes; afterwards the form is
                            ' closed and the project scene is cleaned up before the final
                            ' notification.
                            eDKForm.ShowDialog(Me)
                            eDKForm.Close()
                            eDCloseProjectScene()
                        End If

                    Else
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Not Part Of License Copy !!!",
                                       MessageBoxIcon.Information, "Ok",
                                       "NoYes",
                                       "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton",
                                       "NoCheckBox", False,
                                       "Contact Software Administrator", "www.vendorsupport.example", MessageBoxIcon.Information)
                        Return
                    End If
                Else
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Under Development !!!",
                                   MessageBoxIcon.Information, "Ok",
                                   "NoYes",
                                   "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton",
                                   "NoCheckBox", False,
                                   "Contact Software Administrator", "www.vendorsupport.example", MessageBoxIcon.Information)
                    Return
                End If
            Else
                ' No master row for the selected name returns silently without any message.
                Return
            End If
            dradaRioDeskTopNotification("Ready", "Tool Close", "Processing Request...Completed", 0, eDSBProgress)
        Catch ex As Exception
            ' Any exception in the lookup or tool shows its message in an error dialog instead of
            ' propagating.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(15), "!!! Unable To Execute Request !!!", MessageBoxIcon.Error, "Ok", _
                                "NoYes",
                                "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                                False,
                                ex.Message, "Contact: Vendor Support", MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub eDToolsList_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles _
        eDToolsList.CellDoubleClick
        ' A double-click on a cell reuses the button logic, including its check for a selected
        ' row.
        eDOpenToolsB_Click(sender, e)
    End Sub

#End Region

#Region "Form NotifyIcon Tray"

    ''' <summary>
    ''' Restores the form maximised and disables the tray's calculation menu until
    ''' eDLoadTrayCalculationMenu fills it again.
    ''' </summary>
    Private Sub eDTrayShow_Click(sender As Object, e As EventArgs) Handles eDTrayShow.Click
        Me.WindowState = FormWindowState.Maximized
        eDTrayOpenCalculation.Enabled = False
        Me.Show()
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds the tray's calculation submenu from the semicolon-separated
    ''' dradaRioMinimisedCalculations string. The menu stays disabled when the string is empty or
    ''' contains a period. Example: "A;B;" gives two items, A and B, because the empty piece after
    ''' the last semicolon is skipped.
    ''' </summary>
    Private Sub eDLoadTrayCalculationMenu()
        eDTrayOpenCalculation.DropDownItems.Clear()
        eDTrayOpenCalculation.Enabled = False
        If dradaRioMinimisedCalculations = "" Or dradaRioMinimisedCalculations.Contains(".") Then Return
        For Each eDitm As String In dradaRioMinimisedCalculations.Split(CChar(";")).ToList
            If eDitm <> "" Then
                eDTrayOpenCalculation.DropDownItems.Add(eDitm)
                eDTrayOpenCalculation.DropDownItems(eDTrayOpenCalculation.DropDownItems.Count - 1).ForeColor = Color.Blue
                eDTrayOpenCalculation.DropDownItems(eDTrayOpenCalculation.DropDownItems.Count - 1).Font = _
                    New Font("Tahoma", 10.0!)
                AddHandler eDTrayOpenCalculation.DropDownItems(eDTrayOpenCalculation.DropDownItems.Count - 1).Click, _
                    AddressOf eDClickTrayCalculationMenu
            End If
        Next
        ' Images are assigned in a second pass once all items exist, looked up by each item's
        ' text.
        For Each eDitm As ToolStripMenuItem In eDTrayOpenCalculation.DropDownItems
            eDitm.Image = eDAssignImages(eDitm.Text, eDToolsImgList)
        Next
        eDTrayOpenCalculation.Enabled = True
    End Sub

    ''' <summary>
    ''' Launches the tool named by the clicked menu item's text, using the same master-table checks
    ''' as the grid button but with no progress notifications.
    ''' </summary>
    Private Sub eDClickTrayCalculationMenu(sender As Object, e As EventArgs)
        Try
            dradaRioRecordRow = dradaRioProjectToolsDataSet.Tables("Project Master Table").Select("[Tools]='" & CStr(sender.text).Replace("'", "''") & _
                        "'")
            If dradaRioRecordRow.Count > 0 Then
                If Not IsDBNull(dradaRioRecordRow(0).Item("Form Name")) Then
                    If dradaRioRecordRow(0).Item("Tools Permission Status") = True Then
                        Me.AccessibleName = "Tools ShortCut"
                        ' Unlike the grid handler, this stores the new form in the shared eDKForm
                        ' field.
                        eDKForm = eDKProjectToolsF.eDCreateFormObjectInstance(dradaRioRecordRow(0).Item("Form Name"))
                        If IsNothing(eDKForm) Then
                            Me.Focus()
                            Return
                        End If
                        eDKForm.StartPosition = FormStartPosition.CenterScreen
                        If eDKForm IsNot Nothing Then
                            ' The tray icon is hidden while the tool is open modally and shown
                            ' again after the form is disposed. Because there is no owner form,
                            ' the tool is centred on the screen.
                            eDNIconTray.Visible = False
                            eDKForm.ShowDialog()
                            eDKForm.Dispose()
                            eDNIconTray.Visible = True
                        End If
                    Else
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Not Part Of License Copy !!!",
                                       MessageBoxIcon.Information, "Ok",
                                       "NoYes",
                                       "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton",
                                       "NoCheckBox", False,
                                       "Contact Software Administrator", "www.vendorsupport.example", MessageBoxIcon.Information)
                        Return
                    End If
                Else
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Under Development !!!",
                                   MessageBoxIcon.Information, "Ok",
                                   "NoYes",
                                   "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton",
                                   "NoCheckBox", False,
                                   "Contact Software Administrator", "www.vendorsupport.example", MessageBoxIcon.Information)
                    Return
                End If
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(15), "!!! Unable To Execute Request !!!", MessageBoxIcon.Error, "Ok", _
                            "NoYes",
                            "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", _
                            False,
                            ex.Message, "Contact : Vendor Support", MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
