Imports dradaRio.dradaRioGlobals
Imports System.Math
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports System.Xml.Serialization
Imports System.IO
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon
Imports System.Drawing.Drawing2D
Imports eDCrypt.dradaRio.Classes
Imports dradaRio.dradaRioLibrary
Imports dradaRio.dradaRioPanelGA
Partial Public Class eDMainF
    Inherits KryptonForm

#Region "Non Windows Variables"

#End Region

#Region "Form Main Events"
    ''' <summary>
    ''' Builds the main window's first state. It sizes and centres the form, and sets the ribbon
    ''' checkboxes, calculator panels and tab choices from the single row of
    ''' dradaRioMainSettingTable. The data-driven ribbons are not built here; eDProcessTimer builds
    ''' them later, once their tables report loaded.
    ''' </summary>
    Private Sub eDMainF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Stop the form drawing during initialisation
        Me.SuspendLayout()
        ' Starts polling the three loaded flags. Each tick of eDProcessTimer_Tick builds whatever
        ' ribbon has become ready.
        eDProcessTimer.Start()

        ' Network availability is sampled once at load. The label text set here is later compared
        ' in eDKLWhatsNew_CheckedChanged to decide whether the web content may be used.
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
            eDINetAvailable.Values.Image = eDImageList.Images("ProcessCOMPLETE.ico")
            eDINetAvailable.Text = "PC Is Connected To Internet"
        Else

            ' Only the text changes on this branch; the label keeps its designer image.
            eDINetAvailable.Text = "PC Is Not Connected To Internet"

        End If


        'Changed form boundaries based on screen width and height
        Me.Width = Screen.PrimaryScreen.Bounds.Width - 10
        ' Each dimension is 10 pixels smaller than the primary screen, which leaves a 5 pixel
        ' margin on every side once centred.
        Me.Height = Screen.PrimaryScreen.Bounds.Height - 10
        'Changing form startup location 
        Me.StartPosition = FormStartPosition.Manual
        ' For example, on a 1920 wide screen the width becomes 1910, so X is (1920 - 1910) / 2 =
        ' 5.
        Me.Location = New Point((Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2, (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)

        'Manage Fleating for forms
        eDKDockingManager.ManageFloating(Me)

        'Setting up Recent Projects
        eDKRGBOpenProject.ContextMenuStrip = eDKCMNOpenProject
        ' Each recent-project ribbon button gets its own context menu.
        eDKRGBNewProject.ContextMenuStrip = eDKCMNewProject
        eDNIconTray.Visible = False
        ' The "Windows 2007" column drives the dark style checkbox and "Windows 2010" drives the
        ' light one. eDKRGBSaveSetting_Click writes them back the same way.
        eDKRGBStyleWin10Dark.Checked = CType(dradaRioMainSettingTable.Rows(0)("Windows 2007"), Boolean)
        eDKRGBStyleWin10Light.Checked = CType(dradaRioMainSettingTable.Rows(0)("Windows 2010"), Boolean)

        ' Calling the click handler applies the stored style at startup. When neither column is
        ' True, the light style is applied.
        If eDKRGBStyleWin10Dark.Checked Then
            eDKRGBStyleWin10Dark_Click(sender, e)
        Else
            eDKRGBStyleWin10Light_Click(sender, e)
        End If

        ' These three flags are read from the same settings row that eDKRGBSaveSetting_Click
        ' writes.
        eDKRGBCalculatorShow.Checked = CType(dradaRioMainSettingTable.Rows(0)("Calculator"), Boolean)
        eDKRGBPowerCalculatorShow.Checked = CType(dradaRioMainSettingTable.Rows(0)("Power Calculator"), Boolean)
        eDKRGBShowToolTip.Checked = CType(dradaRioMainSettingTable.Rows(0)("Show ToolTip"), Boolean)

        ' The checkbox state read above decides whether each calculator panel is shown at start.
        If eDKRGBPowerCalculatorShow.Checked = True Then
            eDKNPowerCalculator.Visible = True
        Else
            eDKNPowerCalculator.Visible = False
        End If

        If eDKRGBCalculatorShow.Checked = True Then
            eDCalculator.Visible = True
        Else
            eDCalculator.Visible = False
        End If
        ' Adding the other form's control to this page moves it here, because a control can only
        ' have one parent.
        eDKNPowerCalculator.SelectedPage.Controls.Add(eDACDCPowerCalculatorF.eDKNPowerCalculator)

        ' Any stored value other than the exact text "Open Tools In New Tab" selects the second
        ' entry. On saving, the combo's Text is written back, so the round trip depends on the
        ' item texts matching.
        If dradaRioMainSettingTable.Rows(0)("Add Form") = "Open Tools In New Tab" Then eDTabSelectionT.SelectedIndex = 0 Else eDTabSelectionT.SelectedIndex = 1

        ' Works the same way: only the exact text "Text" selects index 0.
        If dradaRioMainSettingTable.Rows(0)("Add Icon") = "Text" Then eDTabControlTextT.SelectedIndex = 0 Else eDTabControlTextT.SelectedIndex = 1

        ' The tooltip lists the creation time of each backup file in the application folder.
        ' GetCreationTime does not throw for a missing file; it returns the file system's earliest
        ' time, so a missing backup shows that value instead.
        eDKRGBCreateBackup.ToolTipBody = "Last Back on :" & Environment.NewLine &
                "dradaRio :" & File.GetCreationTime(My.Application.Info.DirectoryPath & "\dradaRio.eDB.1.bak") & Environment.NewLine &
                "dradaRio :" & File.GetCreationTime(My.Application.Info.DirectoryPath & "\dradaRio.eDB.2.bak") & Environment.NewLine &
                "dradaRioDeviceLibrary :" & File.GetCreationTime(My.Application.Info.DirectoryPath & "\dradaRioDeviceLibrary.bak") & Environment.NewLine &
                "dradaRioElements :" & File.GetCreationTime(My.Application.Info.DirectoryPath & "\dradaRioElements.bak") & Environment.NewLine &
                "dradaRioLibrary :" & File.GetCreationTime(My.Application.Info.DirectoryPath & "\dradaRioLibrary.bak") & Environment.NewLine &
                "dradaRioPanelGA :" & File.GetCreationTime(My.Application.Info.DirectoryPath & "\dradaRioPanelGA.bak") & Environment.NewLine &
                "dradaRioProject :" & File.GetCreationTime(My.Application.Info.DirectoryPath & "\dradaRioProject.bak")
        eDCloseProjectScene()
        'Enable drawing: user is now allowed to make changes.
        Me.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Runs until all three tables are loaded. Each flag is set back to False as soon as it is
    ''' seen, so each ribbon and list is built only once, even though the timer keeps ticking.
    ''' </summary>
    Private Sub eDProcessTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDProcessTimer.Tick
        'Populating Ribbon's Library
        If dradaRioLibraryTablesLoaded = True Then
            ' The flag is reset before the ribbon is built, so a later tick cannot start a second
            ' build.
            dradaRioLibraryTablesLoaded = False
            eDLibraryLoading.Values.Image = eDImageList.Images("ProcessCOMPLETE.ico")
            eDLibraryLoading.Text = "Loaded"
            eDCreateLibraryRibbon()
        End If
        'Populating Ribbon Device's Library
        If dradaRioDeviceLibraryTablesLoaded = True Then
            dradaRioDeviceLibraryTablesLoaded = False
            eDDeviceLibraryLoading.Values.Image = eDImageList.Images("ProcessCOMPLETE.ico")
            eDDeviceLibraryLoading.Text = "Loaded"
            eDCreateDeviceLibraryRibbon()
        End If

        If dradaRioProjectToolsTablesLoaded = True Then
            dradaRioProjectToolsTablesLoaded = False
            eDProjectLoading.Values.Image = eDImageList.Images("ProcessCOMPLETE.ico")
            eDProjectLoading.Text = "Loaded"
            ' The Tools ribbon reads dradaRioProjectToolsNativeDataSet, so it must be assigned
            ' before eDCreateToolsRibbon runs.
            dradaRioProjectToolsNativeDataSet = dradaRioProjectToolsDataSet
            eDCreateToolsRibbon()

            ' ToTable(True, ...) keeps one row per distinct ModuleName and Tools pair. The sort
            ' then groups the tools list by module, and by tool name within each module.
            dradaRioDataTableView = New Data.DataView(dradaRioProjectToolsDataSet.Tables("Project Master Table").DefaultView.ToTable(True, "ModuleName", "Tools"))
            dradaRioDataTableView.Sort = "ModuleName,Tools ASC"
            ' Clearing first means the grid only ever holds the rows from this table.
            eDToolsList.Rows.Clear()
            eDDataTable = dradaRioDataTableView.ToTable
            For Each eDrow As Data.DataRow In eDDataTable.Rows
                eDToolsList.Rows.Add()
                ' The image is looked up by tool name and falls back to the list's first image
                ' when no key matches.
                eDToolsList.Rows(eDToolsList.Rows.Count - 1).Cells("Img").Value = eDAssignImages(eDrow("Tools"), eDToolsImgList)
                eDToolsList.Rows(eDToolsList.Rows.Count - 1).Cells("Tools").Value = eDrow("Tools")
            Next
            ' The recent projects and the tray menu are loaded only after the project tables
            ' exist, because both open tools through those tables.
            eDRecentProjectInitialise()
            eDLoadTrayCalculationMenu()
            'Open the project passed to the form, once the project data it is compared with is read
            If Me.Tag <> "" Then
                ' The form's Tag carries a project path given at startup, and it is opened like a
                ' recent project.
                dradaRioProjectName = Me.Tag

                ' Any extension other than these three leaves the path set but opens nothing.
                Select Case Path.GetExtension(Me.Tag)
                    Case ".eDTool"
                        eDOpenProject("Tools")
                    Case ".eDSLD"
                        eDOpenProject("SLD")
                    Case ".eDPanel"
                        eDOpenProject("PanelGA")
                End Select
            End If

        End If


        ' Readiness is judged by the three status label texts. Each text becomes "Loaded" only in
        ' the matching branch above, so the timer stops only after all three builds have run.
        If eDLibraryLoading.Text = "Loaded" And eDProjectLoading.Text = "Loaded" And eDDeviceLibraryLoading.Text = "Loaded" Then
            eDSBReady.Text = "Ready"
            eDSBProgress.Value = 0
            eDSBProgress.Text = ("Completed")
            eDProcessTimer.Stop()
            ' The recent-projects list is shown between BeginUpdate and EndUpdate so that
            ' eDAnimator animates its appearance on eDMainPanel.
            eDAnimator.BeginUpdate(eDMainPanel)
            eDKRecentProjects.Show()
            eDAnimator.EndUpdate(eDMainPanel)
            eDKTools.Visible = True
            eDKToolsShortCut.SelectedPage = eDKTools
        End If

    End Sub

    ''' <summary>
    ''' Adds one ribbon group for each distinct ModuleName. Each group holds one split button, whose
    ''' context menu lists that module's tools, and every menu's ItemClicked goes to
    ''' eDOpenRibbonButton.
    ''' </summary>
    Private Sub eDCreateToolsRibbon()
        Me.SuspendLayout()
        ' The distinct ModuleName values decide how many groups are built, and their order.
        eDRibbonDataTable = dradaRioProjectToolsNativeDataSet.Tables("Project Master Table").DefaultView.ToTable(True, "ModuleName")

        For i As Integer = 0 To eDRibbonDataTable.Rows.Count - 1
            ' A null module name gets no group or button.
            If IsDBNull(eDRibbonDataTable.Rows(i)("ModuleName")) Then
            Else
                eDKGroup = New KryptonRibbonGroup
                eDContextMenuStrip = New ContextMenuStrip
                eDKGroup.TextLine1 = " "
                ' MaximumWidth limits each group to 300 pixels however long the module name is.
                eDKGroup.MaximumWidth = 300
                eDKRTTools.Groups.Add(eDKGroup)
                'Create then Add Triple Group
                eDKGroupTripple = New KryptonRibbonGroupTriple
                eDKGroupButton = New KryptonRibbonGroupButton
                ' A split button lets its drop-down part show the ContextMenuStrip attached below.
                eDKGroupButton.ButtonType = GroupButtonType.Split
                eDKGroupButton.TextLine1 = eDRibbonDataTable.Rows(i)("ModuleName")
                eDKGroupButton.ImageLarge = eDAssignImages(eDRibbonDataTable.Rows(i)("ModuleName"), eDToolsImgList)
                eDKGroupButton.ImageSmall = eDKGroupButton.ImageLarge
                eDKGroupTripple.Items.Add(eDKGroupButton)
                eDKGroup.Items.Add(eDKGroupTripple)
                eDKGroupButton.ContextMenuStrip = eDContextMenuStrip
                AddHandler eDContextMenuStrip.ItemClicked, AddressOf eDOpenRibbonButton
            End If
            ' The distinct Tools/ModuleName table is rebuilt on every outer pass. The inner loop
            ' keeps only the rows whose ModuleName equals the current one.
            eDDataTable = dradaRioProjectToolsNativeDataSet.Tables("Project Master Table").DefaultView.ToTable(True, "Tools", "ModuleName")
            For j As Integer = 0 To eDDataTable.Rows.Count - 1
                If eDDataTable.Rows(j)("ModuleName") = eDRibbonDataTable.Rows(i)("ModuleName") Then
                    ' Null tool names are left out of the menu.
                    If IsDBNull(eDDataTable.Rows(j)("Tools")) Then
                    Else
                        eDContextMenuStrip.Items.Add(eDDataTable.Rows(j)("Tools"))
                    End If
                End If
            Next

            ' Icons are set in a second pass, each matched by the item's own text in
            ' eDToolsImgList.
            For Each eDContextMenu As ToolStripMenuItem In eDContextMenuStrip.Items
                eDContextMenu.Image = eDAssignImages(eDContextMenu.Text, eDToolsImgList)

            Next

        Next
        Me.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Works like eDCreateToolsRibbon, but on "Library Master Table": each distinct "Group Name"
    ''' becomes a group, and its menu lists the "Database" values of that group.
    ''' </summary>
    Private Sub eDCreateLibraryRibbon()
        Me.SuspendLayout()
        eDRibbonDataTable = dradaRioLibraryDataSet.Tables("Library Master Table").DefaultView.ToTable(True, "Group Name")

        For i As Integer = 0 To eDRibbonDataTable.Rows.Count - 1
            If IsDBNull(eDRibbonDataTable.Rows(i)("Group Name")) Then
            Else
                eDKGroup = New KryptonRibbonGroup
                eDContextMenuStrip = New ContextMenuStrip
                eDKGroup.TextLine1 = " "
                eDKGroup.MaximumWidth = 300
                eDKRTLibrary.Groups.Add(eDKGroup)
                'Create then Add Triple Group
                eDKGroupTripple = New KryptonRibbonGroupTriple
                eDKGroupButton = New KryptonRibbonGroupButton
                eDKGroupButton.ButtonType = GroupButtonType.Split
                eDKGroupButton.TextLine1 = eDRibbonDataTable.Rows(i)("Group Name")
                eDKGroupButton.ImageLarge = eDAssignImages(eDRibbonDataTable.Rows(i)("Group Name"), eDLibraryImgList)
                eDKGroupButton.ImageSmall = eDKGroupButton.ImageLarge
                eDKGroupTripple.Items.Add(eDKGroupButton)
                eDKGroup.Items.Add(eDKGroupTripple)
                eDKGroupButton.ContextMenuStrip = eDContextMenuStrip
                AddHandler eDContextMenuStrip.ItemClicked, AddressOf eDOpenRibbonButton
            End If
            ' The menu entries are database names. When a library form closes, eDLibraryF_Disposed
            ' compares these texts with the closing table's TableName.
            eDDataTable = dradaRioLibraryDataSet.Tables("Library Master Table").DefaultView.ToTable(True, "Database", "Group Name")
            For j As Integer = 0 To eDDataTable.Rows.Count - 1
                If eDDataTable.Rows(j)("Group Name") = eDRibbonDataTable.Rows(i)("Group Name") Then
                    If IsDBNull(eDDataTable.Rows(j)("Database")) Then
                    Else
                        eDContextMenuStrip.Items.Add(eDDataTable.Rows(j)("Database"))
                    End If
                End If
            Next

            For Each eDContextMenu As ToolStripMenuItem In eDContextMenuStrip.Items
                ' As in the Tools ribbon, each icon is looked up by the item's text, here in
                ' eDLibraryImgList.
                eDContextMenu.Image = eDAssignImages(eDContextMenu.Text, eDLibraryImgList)
            Next

        Next
        Me.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Builds the device ribbon from "Device Library Master Table", with one group per distinct
    ''' "Device Category" and its "Device Name" values as menu items.
    ''' </summary>
    Private Sub eDCreateDeviceLibraryRibbon()
        '************************************************************
        ' Ribbon created using eDDeviceLibrary database
        '************************************************************
        Me.SuspendLayout()
        eDRibbonDataTable = dradaRioDeviceLibraryDataSet.Tables("Device Library Master Table").DefaultView.ToTable(True, "Device Category")

        For i As Integer = 0 To eDRibbonDataTable.Rows.Count - 1
            If IsDBNull(eDRibbonDataTable.Rows(i)("Device Category")) Then
            Else
                eDKGroup = New KryptonRibbonGroup
                eDContextMenuStrip = New ContextMenuStrip
                eDKGroup.TextLine1 = " "
                eDKGroup.MaximumWidth = 300
                eDKRTDeviceLibrary.Groups.Add(eDKGroup)
                'Create then Add Triple Group
                eDKGroupTripple = New KryptonRibbonGroupTriple
                eDKGroupButton = New KryptonRibbonGroupButton
                eDKGroupButton.ButtonType = GroupButtonType.Split
                eDKGroupButton.TextLine1 = eDRibbonDataTable.Rows(i)("Device Category")
                eDKGroupButton.ImageLarge = eDAssignImages(eDRibbonDataTable.Rows(i)("Device Category"), eDDeviceLibraryImgList)
                eDKGroupButton.ImageSmall = eDKGroupButton.ImageLarge
                eDKGroupTripple.Items.Add(eDKGroupButton)
                eDKGroup.Items.Add(eDKGroupTripple)
                eDKGroupButton.ContextMenuStrip = eDContextMenuStrip
                AddHandler eDContextMenuStrip.ItemClicked, AddressOf eDOpenRibbonButton
                ' The split button itself (not its list of device tables) opens the device library spreadsheet.
                AddHandler eDKGroupButton.Click, Sub() eDDeviceLibrarySpreadSheetF.Show(Me)
            End If
            eDDataTable = dradaRioDeviceLibraryDataSet.Tables("Device Library Master Table").DefaultView.ToTable(True, "Device Category", "Device Name")
            For j As Integer = 0 To eDDataTable.Rows.Count - 1
                If eDDataTable.Rows(j)("Device Category") = eDRibbonDataTable.Rows(i)("Device Category") Then
                    If IsDBNull(eDDataTable.Rows(j)("Device Name")) Then
                    Else
                        eDContextMenuStrip.Items.Add(eDDataTable.Rows(j)("Device Name"))
                        ' Each device item takes its category's icon, not one looked up by the
                        ' device name, so every item under a category shares one image.
                        eDContextMenuStrip.Items(eDContextMenuStrip.Items.Count - 1).Image = eDAssignImages(eDDataTable.Rows(j)("Device Category"), eDDeviceLibraryImgList)
                    End If
                End If
            Next

        Next
        Me.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Scans the keys in order and returns the image of the first key equal to the name. With no
    ''' match it returns the image at index 0, so each list passed in needs at least one image.
    ''' </summary>
    Private Function eDAssignImages(ByVal eDImageName As String, ByVal eDImageList As ImageList) As System.Drawing.Image
        For i As Integer = 0 To eDImageList.Images.Count - 1
            If eDImageName = eDImageList.Images.Keys(i) Then
                Return eDImageList.Images(i)
            End If
        Next
        Return eDImageList.Images(0)
    End Function

    Private Sub eDActivityTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDActivityTimer.Tick
        ' Shows the current time of day on each tick, in the long time format.
        eDSpentTime.Text = "Time : " & (TimeOfDay.ToLongTimeString)
    End Sub

    ''' <summary>
    ''' Closing waits on the eDExitF dialog. Cancel keeps the form open; any other result hides the
    ''' tray icon and writes the recent-project list to disk.
    ''' </summary>
    Private Sub eDMainF_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim eDCloseResponse = eDExitF.ShowDialog()

        If eDCloseResponse = Windows.Forms.DialogResult.Cancel Then
            e.Cancel = True
        Else
            eDNIconTray.Visible = False
            ' Saves eDMRU in oldest-first order, so eDRecentProjectInitialise can rebuild the same
            ' list on the next start.
            eDMRUFileSaving()

        End If

    End Sub

    Private Sub eDMainF_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Hides the tray icon again after the close, so it does not stay behind.
        eDNIconTray.Visible = False
    End Sub
#End Region

#Region "SMenu Events"

    Private Sub eDKRGBChangePassWordB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBLogInManagerB.Click
        eDLogInManagerF.ShowDialog(Me)
    End Sub

    Private Sub eDKRGBOptionB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBOptionB.Click
        eDOptions.ShowDialog(Me)
    End Sub

    Private Sub eDKRGBAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBAbout.Click
        eDAboutF.ShowDialog(Me)
    End Sub

#End Region


#Region "Options SMenu Events"

    Private Sub eDKRGBSaveSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBSaveSetting.Click
        ' Only a Yes answer writes anything; any other answer leaves the stored settings
        ' unchanged.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Do you want to save settings..??", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
            If eDKRGBStyleWin10Light.Checked Then
                ' Each checkbox is stored in the same column that eDMainF_Load read it from.
                dradaRioMainSettingTable.Rows(0)("Windows 2010") = True
            Else
                dradaRioMainSettingTable.Rows(0)("Windows 2010") = False
            End If

            If eDKRGBStyleWin10Dark.Checked Then
                dradaRioMainSettingTable.Rows(0)("Windows 2007") = True
            Else
                dradaRioMainSettingTable.Rows(0)("Windows 2007") = False
            End If
            If eDKRGBCalculatorShow.Checked Then
                dradaRioMainSettingTable.Rows(0)("Calculator") = True
            Else
                dradaRioMainSettingTable.Rows(0)("Calculator") = False
            End If
            If eDKRGBPowerCalculatorShow.Checked Then
                dradaRioMainSettingTable.Rows(0)("Power Calculator") = True
            Else
                dradaRioMainSettingTable.Rows(0)("Power Calculator") = False
            End If
            If eDKRGBShowToolTip.Checked Then
                dradaRioMainSettingTable.Rows(0)("Show ToolTip") = True
            Else
                dradaRioMainSettingTable.Rows(0)("Show ToolTip") = False
            End If

            ' The combo texts are stored as they are, and eDMainF_Load compares them with fixed
            ' strings.
            dradaRioMainSettingTable.Rows(0)("Add Form") = eDTabSelectionT.Text
            dradaRioMainSettingTable.Rows(0)("Add Icon") = eDTabControlTextT.Text
            ' The program database stays split between runs; it is joined only to store the settings.
            dradaRioJoinDataBase()
            dradaRioDataTableStore(dradaRioMainSettingTable, dradaRioMDBConnection)
            dradaRioSplitDataBase()

            ' The confirmation is shown only after the store and the split have returned.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Settings Saved Succesfully", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Fills eDWhatNew from eDWeb the first time it is checked. Later checks and unchecks only show
    ''' or hide it.
    ''' </summary>
    Private Sub eDKLWhatsNew_CheckedChanged(sender As Object, e As EventArgs) Handles eDKLWhatsNew.CheckedChanged
        ' The test uses the label text set at load, so the network is not checked again here.
        If eDINetAvailable.Text = "PC Is Not Connected To Internet" Then Exit Sub
        ' An empty Tag means the content has not been copied yet. The select-all, copy and paste
        ' steps go through the clipboard, so its earlier contents are replaced.
        If eDKLWhatsNew.Checked = True And eDWhatNew.Tag = "" Then
            eDWeb.Document.ExecCommand("SelectAll", False, vbNull)
            eDWeb.Document.ExecCommand("Copy", False, vbNull)
            eDWhatNew.Paste()
            eDWhatNew.Visible = True
            ' The "DoneOnce" marker sends later checks to the branch that only shows the box
            ' again.
            eDWhatNew.Tag = "DoneOnce"
        ElseIf eDKLWhatsNew.Checked = True And eDWhatNew.Tag = "DoneOnce" Then
            eDWhatNew.Visible = True
        Else
            ' Reached whenever the box is unchecked, and the copied content is kept for the next
            ' time it is shown.
            eDWhatNew.Visible = False
        End If
    End Sub

#End Region

End Class
