' Handles the main form's project commands: registering the file extension, backup and restore,
' creating a project file by copying a template database, opening a project, and resetting the
' form when no project is open. The new and open handlers both store the chosen path in the shared
' dradaRioProjectName and then call eDOpenProject. eDOpenProject connects to that file through the
' Jet OLE DB provider, reads it into dradaRioProjectToolsDataSet, and has
' eDMDBCompareAuthentication check its schema and version against
' dradaRioProjectToolsNativeDataSet. On success the tools page is docked into eDMainPanel and the
' file joins the recently used list; after a failed read or a cancelled check, the connection and
' data set point back at the default project and eDCloseProjectScene restores the no-project
' ribbon. The enable flags set in eDOpenProject and eDCloseProjectScene are exact opposites, so a
' command added to one should be added to the other.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports System.Xml.Serialization
Imports dradaRioAnimations.eDAnimator
Imports dradaRio.dradaRioGlobals
Imports Newtonsoft
Imports System.Threading.Thread
Imports ComponentFactory.Krypton.Toolkit
Imports dradaRio.eDControl
Imports dradaRio.dradaRioGlobals.SafeNativeMethods
Imports eDPropertyGrid
Imports eDPropertyGrid.eDProperty
Imports DevComponents.DotNetBar.Controls
Imports ComponentFactory.Krypton.Navigator
Imports Telerik

Partial Public Class eDMainF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Ribbon tab that eDOpenProject shows only after a tools project has loaded, and that
    ''' eDCloseProjectScene hides again.
    ''' </summary>
    Public WithEvents eDKRTTools As ComponentFactory.Krypton.Ribbon.KryptonRibbonTab
    ''' <summary>
    ''' One flyout is shared by the status bar click handler and eDOpenProject; its TargetControl is
    ''' set again before every Show and cleared when it closes.
    ''' </summary>
    Public WithEvents eDFlyOut As DevComponents.DotNetBar.Controls.Flyout
    ''' <summary>
    ''' Header and body labels of the flyout, filled from the target control's Tag and Text just
    ''' before each Show.
    ''' </summary>
    Public WithEvents eDFlyTextHeader As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents eDFlyTextBody As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Images at index 0 and 1 are placed on the three command buttons of the upgrade prompt in
    ''' eDMDBCompareAuthentication; the list must hold at least two images.
    ''' </summary>
    Public WithEvents eDCheckImageList As System.Windows.Forms.ImageList

    Private Sub eDKRGBFileRegistryB_Click(sender As Object, e As EventArgs) Handles eDKRGBFileRegistryB.Click
        ' An empty result from the registry check means no association exists yet, so registration
        ' is attempted; any other value only produces the already registered message.
        If dradaRioFileExtensionRegistryCheck("eDTool") = "" Then
            'Initiate File Extension Association
            If dradaRioFileExtensionRegister() = True Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "File Extension Registered Successfully", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Error In File Extension Registration", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Already Registered", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)
        End If
    End Sub

#Region "eDKRGBBackUpRestore"
    Private Sub eDKRGBCreateBackup_Click(sender As Object, e As EventArgs) Handles eDKRGBCreateBackup.Click
        'Create Back-Up
        dradaRioCreateBackUp()
    End Sub
    Private Sub eDKRGBRestoreBackup_Click(sender As Object, e As EventArgs) Handles eDKRGBRestoreBackup.Click
        'Retrieve Back-Up
        dradaRioRetrieveBackUpAfterRun()
    End Sub
#End Region
    ''' <summary>
    ''' One handler serves every listed status bar item; sender is late bound, so each of them must
    ''' expose Focus, Tag, Text and AccessibleName, and the flyout content is read from those values
    ''' at click time.
    ''' </summary>
    Private Sub eDSB_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles eDSpentTime.MouseClick, eDSBLogInDate.MouseClick, eDSBReady.MouseClick, eDSBProgress.MouseClick, eDSBUser.MouseClick, eDSBUserType.MouseClick, eDSBLogInTime.MouseClick, eDDeviceLibraryLoading.MouseClick, eDLibraryLoading.MouseClick, eDProjectLoading.MouseClick, eDINetAvailable.MouseClick
        sender.focus()
        eDFlyOut.TargetControl = sender
        ' The spent-time item is recognised by its AccessibleName, not by reference; its Tag is
        ' shown after the attempts text, while every other item supplies the heading through Tag
        ' and the body through Text.
        If sender.accessiblename = "eDSpentTime" Then
            eDFlyTextHeader.Text = "dradaRio Validation"
            eDFlyTextBody.Text = "Attempts Left: " & sender.tag
        Else
            eDFlyTextHeader.Text = sender.tag
            eDFlyTextBody.Text = sender.Text
        End If
        eDFlyOut.Show(sender)
    End Sub
    Private Sub eDFlyClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDFlyClose.Click
        eDFlyOut.Close()
    End Sub
    ''' <summary>
    ''' Clearing the target on close unties the flyout from the last clicked control; each path that
    ''' shows it sets the target again first.
    ''' </summary>
    Private Sub eDFlyOut_FlyoutClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles eDFlyOut.FlyoutClosing
        eDFlyOut.TargetControl = Nothing
    End Sub

#Region "File New"
    ''' <summary>
    ''' Asks for a path, stores it in the shared dradaRioProjectName and copies a template database
    ''' there. It returns False only when the dialog is dismissed or the user refuses to overwrite,
    ''' and True otherwise. The template is dradaRioPanelGA.eDB for *.eDPanel and
    ''' dradaRioProject.eDB for *.eDTool and *.eDSLD. The outer branches differ in how an existing
    ''' file is handled: when dradaRioDefaultProjectDir exists, the file is deleted without asking;
    ''' otherwise the user is asked first.
    ''' </summary>
    Private Function eDNewProjectFile(ByVal eDFileType As String) As Boolean
        'See If Project Directory Exists or Not
        If My.Computer.FileSystem.DirectoryExists(dradaRioDefaultProjectDir) Then
            'Project Directory Exists
            dradaRioProjectName = dradaRioOpenSaveDLG(eDFileType, "New", "dradaRio Project Files|",
                                                    "dradaRio - Create New Project")
            ' An empty name means the dialog was dismissed; dradaRioProjectName stays empty and
            ' the caller opens nothing.
            If dradaRioProjectName = "" Then
                'dradaRio New Tool Not Created
                Return False
            Else
                'Check If File eDTool Already Exists
                If File.Exists(dradaRioProjectName) Then
                    'File Exits--> Delete it
                    File.Delete(dradaRioProjectName)
                    'Pause For A While So that System Can Release File Access
                    Sleep(500)
                    'Create New File From Master File
                    Select Case eDFileType
                        Case "*.eDTool"
                            'Copy File eDTool Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioProject.eDB", dradaRioProjectName)
                        Case "*.eDSLD"
                            'Copy File eDSLD Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioProject.eDB", dradaRioProjectName)
                        Case "*.eDPanel"
                            'Copy File eDPanel Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioPanelGA.eDB", dradaRioProjectName)
                    End Select
                Else
                    'Create New File From Master File
                    Select Case eDFileType
                        Case "*.eDTool"
                            'Copy File eDTool Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioProject.eDB", dradaRioProjectName)
                        Case "*.eDSLD"
                            'Copy File eDSLD Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioProject.eDB", dradaRioProjectName)
                        Case "*.eDPanel"
                            'Copy File eDPanel Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioPanelGA.eDB", dradaRioProjectName)
                    End Select
                End If
            End If
        Else
            ' Does Not Exists
            dradaRioProjectName = dradaRioOpenSaveDLG(eDFileType, "New", "dradaRio Project Files|",
                                                    "dradaRio - Create New Project")
            If dradaRioProjectName = "" Then
                'dradaRio Project Not Created
                Return False
            Else
                'Check If File eDProject Already Exists
                If File.Exists(dradaRioProjectName) Then
                    'File Exits--> Ask For Delete and Overwrite
                    If dradaRioTaskDLG(
                        dradaRioErrorMsgHeader(6),
                        "Project Already Exists. " & "Overwrite?", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        'Delete Existing File
                        File.Delete(dradaRioProjectName)
                        'Pause For A While So that System Can Release File Access
                        Sleep(500)
                        'Create New File From Master Projects File
                        Select Case eDFileType
                            Case "*.eDTool"
                                'Copy File eDTool Format
                                File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioProject.eDB", dradaRioProjectName)
                            Case "*.eDSLD"
                                'Copy File eDSLD Format
                                File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioProject.eDB", dradaRioProjectName)
                            Case "*.eDPanel"
                                'Copy File eDPanel Format
                                File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioPanelGA.eDB", dradaRioProjectName)
                        End Select
                    Else
                        'Delete Or Overwrite Declined
                        Return False
                    End If
                Else
                    'Create New File From Master Projects File
                    Select Case eDFileType
                        Case "*.eDTool"
                            'Copy File eDTool Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioProject.eDB", dradaRioProjectName)
                        Case "*.eDSLD"
                            'Copy File eDSLD Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioProject.eDB", dradaRioProjectName)
                        Case "*.eDPanel"
                            'Copy File eDPanel Format
                            File.Copy(dradaRioDefaultProgramDir & "\" & "dradaRioPanelGA.eDB", dradaRioProjectName)
                    End Select
                End If
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Four controls share this handler; the project opens only when the new-file step did not
    ''' decline, and the Tools project type goes with the *.eDTool template.
    ''' </summary>
    Private Sub eDNewToolsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKQANew.Click, eDKCMNew.Click, eDKRGBNewProject.Click, eDKNewTools.Click
        'Create dradaRio New Tool Project
        If eDNewProjectFile("*.eDTool") = True Then
            eDOpenProject("Tools")
        End If
    End Sub
    Private Sub eDNewSLDMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKNewSLD.Click
        dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Under Development !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)
    End Sub
    Private Sub eDNewPanelGAMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKNewPanelGA.Click
        dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Available Under Separate Package !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Visit Download Section of Website (https://www.vendor-site.example/downloads/)", "www.vendor-site.example", MessageBoxIcon.Information)
    End Sub
#End Region

    ''' <summary>
    ''' Moves the form into the open-project state and loads the file named by dradaRioProjectName,
    ''' which must hold a full path when this runs. Both callers set it from a file dialog just
    ''' before the call. The flyout is shown twice: once at the start with the progress item's
    ''' current text, and once at the end with Request Completed.
    ''' </summary>
    Private Sub eDOpenProject(ByVal eDProjectType As String)
        'Enable Important Ribbon, Tool Strip, Tool Strip Menu Items
        eDKRGBProjectSave.Enabled = True
        eDKRGBSaveAs.Enabled = True
        eDKRGBClose.Enabled = True
        eDKRGBPrint.Enabled = True
        eDKRGBPrintPreviewB.Enabled = True
        ' New, Open and the setup commands are disabled while a project is open;
        ' eDCloseProjectScene is where they are enabled again.
        eDKRGBNewProject.Enabled = False
        eDKRGBOpenProject.Enabled = False
        eDKRGBUpgradeProject.Enabled = False
        eDKRGBOptionB.Enabled = False
        eDKRGBLogInManagerB.Enabled = False
        eDKRGBFileRegistryB.Enabled = False
        eDKRGBCalculatorShow.Enabled = True
        eDKRGBPowerCalculatorShow.Enabled = True

        ' The quick-access and context-menu copies of these commands follow the same on and off
        ' pattern as the ribbon buttons above.
        eDKQANew.Enabled = False
        eDKQAOpen.Enabled = False
        eDKQASave.Enabled = True
        eDKQAClose.Enabled = True

        eDKCMNew.Enabled = False
        eDKCMOpen.Enabled = False
        eDKCMSave.Enabled = True
        eDKCMSaveAs.Enabled = True
        eDKCMClose.Enabled = True

        'Disable Default Open / New Forms
        eDKToolsShortCut.Visible = False
        AccessibleName = ""
        'Notify User That Project Is Opened
        eDFlyOut.TargetControl = eDSBProgress
        eDFlyTextHeader.Text = eDSBProgress.Tag
        eDFlyTextBody.Text = eDSBProgress.Text
        ' Shown before the Select, so the user sees the progress text while the database is read.
        eDFlyOut.Show(eDSBProgress)

        Select Case eDProjectType
            Case "Tools"
                'dradaRio New Tool Project is Opened
                eDSBReady.Text = "Processing Request...Opening Project"
                eDSBProgress.Text = "Processing Request...Opening Project"
                ' Refresh repaints the form so the processing text appears before the blocking
                ' database read starts.
                Refresh()
                ' The connection is kept in a shared field because the upgrade path in
                ' eDMDBCompareAuthentication replaces it with a fresh one on the same file.
                dradaRioProjectMDBConnection = New OleDbConnection(
                    "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dradaRioProjectName)
                dradaRioDataSetRead(dradaRioProjectMDBConnection, "eDProjectTemp.eD",
                                   dradaRioProjectToolsDataSet, True)
                ' A Nothing dataset means the read failed. The connection and the dataset are pointed back at the
                ' default project and the screen is reset. Exit Sub skips the MRU and title
                ' update, and eDCloseProjectScene sets the name to "New Project".
                If dradaRioProjectToolsDataSet Is Nothing Then
                    dradaRioProjectMDBConnection = New OleDbConnection(
                        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" &
                        dradaRioDefaultProjectDir & "\" & "dradaRioProject.eDB")
                    ' Assigning the native data set shares the same object, so from here on any
                    ' change made through either field is visible through the other.
                    dradaRioProjectToolsDataSet = dradaRioProjectToolsNativeDataSet
                    eDCloseProjectScene()
                    eDSBProgress.Value = 0
                    ' Failure is reported through the shared desktop notification helper aimed at
                    ' the progress item, not through the flyout used at the end of a successful
                    ' open.
                    dradaRioDeskTopNotification("Ready", eDSBProgress.Tag, "Request Completed", 0, eDSBProgress)
                    Exit Sub
                End If
                ' This call can upgrade the file and reload dradaRioProjectToolsDataSet before it
                ' returns.
                eDMDBCompareAuthentication()

                ' The flag is set True by a passing comparison, by choosing to keep the old
                ' version, or by a successful upgrade; Cancel sets it False and leads to the same
                ' fallback as a failed read.
                If eDMDBCompareAuthenticated = False Then
                    'MDB Compare Fail. Open Default Project
                    dradaRioProjectMDBConnection = New OleDbConnection(
                        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" &
                        dradaRioDefaultProjectDir & "\" & "dradaRioProject.eDB")
                    dradaRioProjectToolsDataSet = dradaRioProjectToolsNativeDataSet
                    eDCloseProjectScene()
                    eDSBProgress.Value = 0
                    dradaRioDeskTopNotification("Ready", eDSBProgress.Tag, "Request Completed", 0, eDSBProgress)
                    Exit Sub
                End If
                'Condition : MDB Compare Success / Project Upgraded / Default Project File Opened

                eDKRTTools.Visible = True
                ' The tools page is hidden while it is added to eDMainPanel and initialized, then
                ' made visible between BeginUpdate and EndUpdate, so the visibility change happens
                ' inside an eDAnimator update of the panel.
                eDKProjectToolsF.eDKDWTools.Visible = False
                ' Adding the control to this form's panel takes it out of eDKProjectToolsF's
                ' control tree, since a Windows Forms control has only one parent.
                eDMainPanel.Controls.Add(eDKProjectToolsF.eDKDWTools)
                eDKProjectToolsF.eDKDWTools.BringToFront()
                eDKProjectToolsF.eDKDWTools_Initialized()
                eDAnimator.BeginUpdate(eDMainPanel, False, Nothing, Nothing)
                eDKProjectToolsF.eDKDWTools.Visible = True
                eDAnimator.EndUpdate(eDMainPanel)

            Case "SLD"
                'dradaRio New SLD Project is Opened
            Case "PanelGA"
                'dradaRio New Panel GA Project is Opened
        End Select
        'Add MRU
        eDAddToMRU(dradaRioProjectName)


        'Change Project Title
        dradaRioProjectName = Path.GetFileNameWithoutExtension(dradaRioProjectName).ToUpper
        ' dradaRioProjectName now holds only the upper-cased name, not a path: D:\Work\plant.eDTool
        ' becomes PLANT. The MRU above already got the full path, so anything that needs the file
        ' location must run before this point.
        Text = "dradaRio - " & dradaRioProjectName
        ' Final status: Ready on the status item, progress reset to zero, and the flyout shown
        ' again on the progress item so its body reads Request Completed.
        eDSBReady.Text = "Ready"
        eDSBProgress.Value = 0
        eDSBProgress.Text = "Request Completed"
        eDFlyOut.TargetControl = eDSBProgress
        eDFlyTextHeader.Text = eDSBProgress.Tag
        eDFlyTextBody.Text = eDSBProgress.Text
        eDFlyOut.Show(eDSBProgress)
    End Sub

#Region "MDB Compare"
    ''' <summary>
    ''' Compares the opened project data set with dradaRioProjectToolsNativeDataSet, the reference
    ''' schema, and sets the shared eDMDBCompareAuthenticated flag. A mismatch is any of these: a
    ''' table missing from either side, a missing column in a shared table, a differing column type,
    ''' or a differing VNo in the first row of Project Master Table. On a mismatch the user chooses
    ''' between upgrading, keeping the old version, or cancelling.
    ''' </summary>
    Private Sub eDMDBCompareAuthentication()
        Dim eDMDBCompareStatus As Boolean = False
        ' Precondition: both data sets contain Project Master Table with at least one row and a
        ' VNo column. Otherwise these reads throw before any comparison runs.
        Dim eDDeviseProjectVersion As String = dradaRioProjectToolsNativeDataSet.Tables("Project Master Table").Rows(0).Item("VNo")
        Dim eDOpeningUserProjectFileVersion As String = dradaRioProjectToolsDataSet.Tables("Project Master Table").Rows(0).Item("VNo")
        'Comparing MDB File With Devise MDB
        'Comparing1 : Deleted Table File
        For Each eDTable As DataTable In dradaRioProjectToolsNativeDataSet.Tables
            ' The loops only ever set the flag and never clear it, so every check runs to the end
            ' even after the first mismatch, and one failure is enough to prompt the user.
            If Not dradaRioProjectToolsDataSet.Tables.Contains(eDTable.TableName) Then
                'Verification Failed
                eDMDBCompareStatus = True
            End If
        Next
        'Comparing2 : Added Table File
        For Each eDTable As DataTable In dradaRioProjectToolsDataSet.Tables
            If Not dradaRioProjectToolsNativeDataSet.Tables.Contains(eDTable.TableName) Then
                'Verification Failed
                eDMDBCompareStatus = True
            End If
        Next
        'Comparing3 : Added Column/ Deleted Column/ Column Datatype Mismatch Check
        For Each eDTableCurrent As DataTable In dradaRioProjectToolsNativeDataSet.Tables
            If dradaRioProjectToolsDataSet.Tables.Contains(eDTableCurrent.TableName) Then
                ' The inner loop finds the same-named table by scanning the collection, so only
                ' that one table is compared against eDTableCurrent.
                For Each table2 As DataTable In dradaRioProjectToolsDataSet.Tables
                    If table2.TableName = eDTableCurrent.TableName Then
                        For Each eDColum1 As DataColumn In eDTableCurrent.Columns
                            ' Looking up a column by name returns Nothing when the opened file
                            ' lacks it, which is the deleted-column case tested next.
                            Dim eDColumn2 As DataColumn = table2.Columns(eDColum1.ColumnName)
                            ' Deleted Column
                            If eDColumn2 Is Nothing Then
                                eDMDBCompareStatus = True
                                ' Datatype Mismatch
                            Else
                                ' Types are compared as .NET types: for example, a column read as
                                ' Int32 in the reference and as Double in the opened file counts
                                ' as a mismatch.
                                If Not eDColum1.DataType.Equals(eDColumn2.DataType) Then
                                    eDMDBCompareStatus = True
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next
        'Comparing4 : DevisVersion & FileVerion of ProjectToolsNativeDataSet & ProjectToolsDataSet (UpgradeDetection)
        If eDOpeningUserProjectFileVersion <> eDDeviseProjectVersion Then
            'Verification Failed
            eDMDBCompareStatus = True
        End If
        'MDB Comparison Actions----------------------------------------
        If eDMDBCompareStatus = True Then
            'MDB Comparison Fail
            eDMDBCompareAuthenticated = False
            ' The three command buttons are labelled and given images before the dialog call,
            ' which receives "3" in its command-button position. The Select below treats Yes, No
            ' and Cancel as the upgrade, retain and cancel choices, matching the button texts.
            dradaRioCommand1.Image = eDCheckImageList.Images(0)
            dradaRioCommand2.Image = eDCheckImageList.Images(0)
            dradaRioCommand3.Image = eDCheckImageList.Images(1)
            Dim eDUpgradeMessage As String
            eDUpgradeMessage = "Project Is Created With Old Version Of Software " & vbCrLf & " " & vbCrLf & "Choose Your Option:" & vbCrLf & " "
            dradaRioCommand1.Text = "Upgrade Project To New Version And Project Open"
            dradaRioCommand2.Text = "Retain Old Version And Project Open"
            dradaRioCommand3.Text = "Cancel Project Opening"
            'Give User Warning for the Action MS
            Select Case dradaRioTaskDLG(dradaRioErrorMsgHeader(3), eDUpgradeMessage, MessageBoxIcon.Question,
                                       "NoOk", "NoYes", "NoNo", "Cancel", "NoClose", "NoRetry", "NoRadioButton", "3",
                                       "NoCheckBox", False, "Upgraded Project Can't Be Reverted Back To Old Version",
                                       Nothing, MessageBoxIcon.Information)

                ' After eDProjectUpgrade reports success, the file is reopened with a fresh
                ' connection and read again, so eDOpenProject continues with the upgraded data and
                ' not with what it read first.
                Case Windows.Forms.DialogResult.Yes
                    'User Selected Upgrade Project To New Version And Project Open
                    'Upgrade Project
                    eDProjectUpgrade()
                    If eDProjectUpgraded = True Then
                        'Project Upgraded Successfully
                        'Re-Open Project
                        dradaRioProjectMDBConnection = New OleDbConnection(
                            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dradaRioProjectName)
                        dradaRioDataSetRead(dradaRioProjectMDBConnection, "eDProjectTemp.eD", dradaRioProjectToolsDataSet, True)
                        'Project Authenticated, Open Project
                        eDMDBCompareAuthenticated = True
                    End If
                ' Keeping the old version accepts the file as already read, even though its
                ' tables, columns or version differ from the reference.
                Case Windows.Forms.DialogResult.No
                    'User Selected Retain Old Version And Project Open
                    eDMDBCompareAuthenticated = True
                    'Open Project
                Case Windows.Forms.DialogResult.Cancel
                    'User Selected Cancel Project Open
                    eDMDBCompareAuthenticated = False
            End Select
        Else
            'MDB Comparison Pass. Open Project
            eDMDBCompareAuthenticated = True
        End If
    End Sub
#End Region
#Region "File New & Open"

    ''' <summary>
    ''' Only asks for a path. The result goes into the shared dradaRioProjectName, and eDOpenProject
    ''' then opens whatever the dialog returned.
    ''' </summary>
    Private Function eDOpenProjectFile(ByVal eDFileType As String) As Boolean
        'Check If User Selected Any File or Declined File Dialog Box(eDProjectName)
        dradaRioProjectName = dradaRioOpenSaveDLG(eDFileType, "Open", "dradaRio Project Files|",
                                                "dradaRio - Open Project")
        'Check For Any Error
        If dradaRioProjectName = "" Then
            'dradaRio New Tool Not Opened
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Shared by four controls; dismissing the dialog leaves the form in its current state.
    ''' </summary>
    Private Sub eDOpenToolsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKQAOpen.Click, eDKCMOpen.Click, eDKRGBOpenProject.Click, eDKOpenTools.Click
        'Open dradaRio Tool Project
        If eDOpenProjectFile("*.eDTool") = True Then
            eDOpenProject("Tools")
        End If
    End Sub

    Private Sub eDOpenSLDMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKOpenSLD.Click
        dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Under Development !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)
    End Sub

    Private Sub eDOpenPanelGAMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKOpenPanelGA.Click
        dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "!!! Feature Is Available Under Separate Package !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Visit Download Section of Website (https://www.vendor-site.example/downloads/)", "www.vendor-site.example", MessageBoxIcon.Information)
    End Sub
#End Region

    ''' <summary>
    ''' Returns the form to its no-project state. It reverses each enable flag set by eDOpenProject
    ''' and hides the tools tab and page, then resets the title and dradaRioProjectName to their
    ''' no-project values. eDOpenProject calls it when a project cannot be loaded or the check is
    ''' cancelled.
    ''' </summary>
    Private Sub eDCloseProjectScene()
        ' Moves eDACDCPowerCalculatorF's calculator control into the page currently selected in
        ' eDKNPowerCalculator; this needs a page to be selected.
        eDKNPowerCalculator.SelectedPage.Controls.Add(eDACDCPowerCalculatorF.eDKNPowerCalculator)
        eDKRGBProjectSave.Enabled = False
        eDKRGBSaveAs.Enabled = False
        eDKRGBClose.Enabled = False
        eDKRGBPrint.Enabled = False
        eDKRGBPrintPreviewB.Enabled = False
        eDKRGBNewProject.Enabled = True
        eDKRGBOpenProject.Enabled = True
        eDKRGBUpgradeProject.Enabled = True
        eDKRGBOptionB.Enabled = True
        eDKRGBLogInManagerB.Enabled = True
        eDKRGBFileRegistryB.Enabled = True

        eDKRGBCalculatorShow.Enabled = False
        eDKRGBPowerCalculatorShow.Enabled = False

        eDKRTTools.Visible = False

        eDKQANew.Enabled = True
        eDKQAOpen.Enabled = True
        eDKQASave.Enabled = False
        eDKQAClose.Enabled = False


        eDKCMNew.Enabled = True
        eDKCMOpen.Enabled = True
        eDKCMSave.Enabled = False
        eDKCMSaveAs.Enabled = False
        eDKCMClose.Enabled = False

        'Hide All Editing Screen
        eDKToolsShortCut.Visible = True
        ' The tools page is only hidden, not removed from eDMainPanel, so the next open adds the
        ' same control to the same parent again.
        eDKProjectToolsF.eDKDWTools.Visible = False
        Text = "dradaRio - No Project"
        ' This overwrites any path held in dradaRioProjectName, so code running after this cannot
        ' recover the last opened file's location from it.
        dradaRioProjectName = "New Project"
    End Sub

End Class
