Imports System.IO
Imports Xunit
Imports DevComponents.DotNetBar

''' <summary>
''' The main window's jobs, through its own handlers behind the licence: tools,
''' libraries, settings, options, users, About, Exit, backup and the .eDTool registration.
''' </summary>
Public Class dradaRioMainWindowTests

    ''' <summary>Picks an item of a ribbon button's menu as the user does: the menu shows, the item is selected and clicked.</summary>
    Private Shared Sub eDPickRibbon(ByVal eDTab As ComponentFactory.Krypton.Ribbon.KryptonRibbonTab, ByVal eDText As String)
        ' The menu is shown over the main form's default instance, which all these tests drive.
        Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
        ' The tab is selected first, as a user must do before its buttons show.
        eDMain.eDKRibbon.SelectedTab = eDTab
        For Each eDGroup In eDTab.Groups
            ' Each group item is cast to a triple and each triple item to a button in the For
            ' Each, so any other kind of item throws InvalidCastException.
            For Each eDTriple As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple In eDGroup.Items
                For Each eDButton As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton In eDTriple.Items
                    ' Every menu item is taken as a ToolStripMenuItem, and the first whose Text
                    ' matches exactly is used.
                    For Each eDItem As ToolStripMenuItem In eDButton.ContextMenuStrip.Items
                        If eDItem.Text <> eDText Then Continue For
                        ' The menu is shown 10 px in from the main window's corner and given 100
                        ' ms to lay out, so the item has a place on screen to click.
                        eDButton.ContextMenuStrip.Show(eDMain, 10, 10)
                        eDWait(100)
                        eDClickOnScreen(eDItem)
                        ' The Sub returns after the first match, so at most one item is clicked.
                        Return
                    Next
                Next
            Next
        Next
        ' Reached only when no menu on the tab holds the text.
        Throw New Exception(eDText & " is not on the ribbon")
    End Sub

    ''' <summary>A ribbon button the main window keeps Private.</summary>
    Private Shared Function eDRibbonButton(ByVal eDName As String) As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
        ' The button is looked up as a non-public instance property of the main form's default
        ' instance; an unknown name throws NullReferenceException.
        Return GetType(dradaRio.eDMainF).GetProperty(eDName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dradaRio.My.MyProject.Forms.eDMainF)
    End Function

    ''' <summary>Does the user's part in the next dialog of type T that shows (a modal form).</summary>
    Private Shared Sub eDWhenShown(Of T As Form)(ByVal eDUser As Action(Of T))
        ' A Forms timer ticks inside the modal loop that ShowDialog runs, so the user's part can
        ' act on the dialog while the click that opened it has not returned. It must therefore be
        ' set up before that click.
        Dim eDTimer As New Timer With {.Interval = 50}
        AddHandler eDTimer.Tick, Sub()
                                     ' Forms of type T that exist but are hidden are skipped.
                                     For Each eDForm In Application.OpenForms.OfType(Of T)()
                                         If Not eDForm.Visible Then Continue For
                                         ' The timer is stopped before eDUser runs, so the action
                                         ' happens once even if the dialog stays open over further
                                         ' ticks.
                                         eDTimer.Stop()
                                         eDUser(eDForm)
                                         Exit For
                                     Next
                                 End Sub
        eDTimer.Start()
    End Sub

    <Fact>
    Public Sub eDToolsOpenInATabOrRefuse()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         Dim eDTools = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Project Master Table")
                         ' Permissions are set in the shared project-tools data set: Reactor
                         ' Sizing is allowed and Capacitor Sizing refused.
                         eDTools.Select("[Tools]='Reactor Sizing'")(0)("Tools Permission Status") = True
                         eDTools.Select("[Tools]='Capacitor Sizing'")(0)("Tools Permission Status") = False
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' The open mode is read from this control's Text.
                         eDMain.eDTabSelectionT.Text = "Open Tools In New Tab"
                         ' The Tools ribbon opens a permitted tool in a tab, logged in Project Tools Manager.
                         eDPickRibbon(eDMain.eDKRTTools, "Reactor Sizing")
                         eDWait(100)
                         ' The newest page is the last one.
                         Dim eDPage = dradaRio.My.MyProject.Forms.eDKProjectToolsF.eDKNavigatorMain.Pages.Last()
                         Assert.Equal("Reactor Sizing", eDPage.Text)
                         ' The page's first control is the tool's default form instance itself.
                         Assert.Same(dradaRio.My.MyProject.Forms.eDReactorSizingF, eDPage.Controls(0))
                         ' The page's Tag holds the ID of its row in Project Tools Manager, and
                         ' that row must read Reactor Sizing, Open.
                         Dim eDLog = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Project Tools Manager").Select("ID=" & eDPage.Tag)(0)
                         Assert.Equal("Reactor Sizing Open", eDLog("Tools") & " " & eDLog("Tools Status"))
                         ' Set to open tools in a new window, the tool shows over the main window.
                         eDMain.eDTabSelectionT.Text = "Open Tools In New Window"
                         ' Picked again in window mode, the same default instance is reparented to
                         ' the main window and shown.
                         eDPickRibbon(eDMain.eDKRTTools, "Reactor Sizing")
                         Assert.Same(eDMain, dradaRio.My.MyProject.Forms.eDReactorSizingF.Parent)
                         Assert.True(dradaRio.My.MyProject.Forms.eDReactorSizingF.Visible)
                         ' The tools list refuses a tool the licence does not permit.
                         Dim eDRow = eDMain.eDToolsList.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("Tools").Value = "Capacitor Sizing")
                         eDMain.eDToolsList.ClearSelection()
                         eDRow.Selected = True
                         ' Open on a refused tool gives a message instead of a page.
                         eDMain.eDOpenToolsB.PerformClick()
                         ' A form name no case knows.
                         Assert.Null(dradaRio.My.MyProject.Forms.eDKProjectToolsF.eDCreateFormObjectInstance("eDNoSuchToolF"))
                         ' The 300 ms wait lets the messages from both steps be recorded.
                         eDWait(300)
                         ' Indices 0 and 1 tie each message to its step: the licence refusal
                         ' first, then the failure to open.
                         Assert.Contains("!!! Feature Is Not Part Of License Copy !!!", eDDialogTexts(0))
                         Assert.Contains("!!! Unable To Open Calculation !!!", eDDialogTexts(1))
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDLibraryPickShowsItsTableOnce()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' Two libraries picked from two ribbon tabs each open a viewer whose Tag
                         ' holds the table it shows.
                         eDPickRibbon(eDMain.eDKRTLibrary, "Air Changes")
                         eDPickRibbon(eDMain.eDKRTDeviceLibrary, "MCB")
                         Dim eDViewers = Application.OpenForms.OfType(Of dradaRio.eDeExcel)().ToList()
                         ' The test expects the viewers in the order they were opened, Air Changes
                         ' then MCB.
                         Assert.Equal({"Air Changes", "MCB"}, eDViewers.Select(Function(f) CType(f.Tag, DataTable).TableName).ToArray())
                         Assert.True(CType(eDViewers(0).Tag, DataTable).Rows.Count > 0)
                         ' Picking an open library again gives a message and no second viewer.
                         eDPickRibbon(eDMain.eDKRTLibrary, "Air Changes")
                         eDWait(300)
                         Assert.Contains("Library Is Open", eDDialogTexts.Last())
                         ' Closed, it opens again.
                         eDViewers.ForEach(Sub(f) f.Dispose())
                         eDPickRibbon(eDMain.eDKRTLibrary, "Air Changes")
                         Assert.Single(Application.OpenForms.OfType(Of dradaRio.eDeExcel)())
                         Application.OpenForms.OfType(Of dradaRio.eDeExcel)().First().Dispose()
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDLibraryGridFilters()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         ' The filter grid is hosted on a throwaway form, which Using disposes.
                         Dim eDGrid As New eDGridViewFilterControl.eDDataGridViewFilterControl
                         Using eDForm As New Form
                             eDForm.Controls.Add(eDGrid)
                             eDForm.Show()
                             ' The shared library table is bound through the program's grid setup,
                             ' and the filter then works on it through the BindingSource.
                             dradaRio.dradaRioGlobals.dradaRioDataGridViewSetup(eDGrid, dradaRio.dradaRioGlobals.dradaRioLibraryDataSet.Tables("Air Changes"))
                             ' A filter on PID 1 leaves exactly one row visible, and the empty
                             ' filter afterwards shows all rows again.
                             eDGrid.LoadFilter("[PID] = 1", "")
                             Assert.Equal(1, CType(eDGrid.DataSource, BindingSource).Count)
                             eDGrid.LoadFilter("", "")
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDSettingsAreSavedToThemeSetting()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         ' The light back colour is kept to prove that the dark style changes it.
                         Dim eDLight As Color = eDMain.BackColor
                         eDMain.eDKRGBStyleWin10Dark.PerformClick()
                         ' The black palette shows: the main window takes its back colour, as the status bar does.
                         Assert.NotEqual(eDLight, eDMain.BackColor)
                         ' The main window and the status bar take the same back colour.
                         Assert.Equal(eDMain.eDBarStatus.BackColor, eDMain.BackColor)
                         ' The calculator is hidden and the tab mode set, so the save stores
                         ' values that differ from those put back at the end.
                         eDMain.eDKRGBCalculatorShow.Checked = False
                         eDMain.eDTabSelectionT.Text = "Open Tools In New Tab"
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         eDMain.eDKRGBSaveSetting.PerformClick()
                         ' Theme Setting is read from the joined database, which is then split
                         ' again so the files are left as the program keeps them.
                         dradaRio.dradaRioGlobals.dradaRioJoinDataBase()
                         Dim eDSaved = dradaRio.dradaRioGlobals.dradaRioDataTableRead("Theme Setting", dradaRio.dradaRioGlobals.dradaRioMDBConnection).Rows(0)
                         dradaRio.dradaRioGlobals.dradaRioSplitDataBase()
                         ' The fields are joined into one line: Windows 2007 True, Windows 2010
                         ' False, Calculator False, then the open mode.
                         Assert.Equal("True False False Open Tools In New Tab", String.Join(" ", eDSaved("Windows 2007"), eDSaved("Windows 2010"), eDSaved("Calculator"), eDSaved("Add Form")))
                         ' The dark Windows 10 style maps to Krypton's Office2010Black palette.
                         Assert.Equal(ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Black, eDMain.eDKryptonManager.GlobalPaletteMode)
                         ' Back to the settings the other tests find.
                         eDMain.eDKRGBStyleWin10Light.PerformClick()
                         eDMain.eDKRGBCalculatorShow.Checked = True
                         eDMain.eDTabSelectionT.Text = "Open Tools In New Window"
                         eDMain.eDKRGBSaveSetting.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDOptionsUsersAboutAndExit()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         ' Named by process ID, this is the same folder the backup test uses in
                         ' this run.
                         Dim eDBackUp As String = Path.Combine(Path.GetTempPath(), "eDBackUp" & Process.GetCurrentProcess().Id)
                         ' The Options dialog is modal, so its part is set up before the ribbon
                         ' click that opens it.
                         eDWhenShown(Of dradaRio.eDOptions)(Sub(f)
                                                               f.eDBackUpDirT.Text = eDBackUp
                                                               f.eDSaveB.PerformClick()
                                                           End Sub)
                         ' The Options button is private on the main form, so it is fetched by
                         ' reflection.
                         eDRibbonButton("eDKRGBOptionB").PerformClick()
                         ' Saving Options sets the global backup directory at once.
                         Assert.Equal(eDBackUp, dradaRio.dradaRioGlobals.dradaRioDefaultBackUpDir)
                         eDWhenShown(Of dradaRio.eDLogInManagerF)(Sub(f)
                                                                     ' The second user's password is changed in the
                                                                     ' global PW table before Save writes it.
                                                                     dradaRio.dradaRioGlobals.dradaRioPWTable.Rows(1)("PW") = "eDDesign2025"
                                                                     f.eDSaveB.PerformClick()
                                                                 End Sub)
                         eDRibbonButton("eDKRGBLogInManagerB").PerformClick()
                         ' PW and Options are read from the joined database, which is then split
                         ' again.
                         dradaRio.dradaRioGlobals.dradaRioJoinDataBase()
                         Dim eDUsers = dradaRio.dradaRioGlobals.dradaRioDataTableRead("PW", dradaRio.dradaRioGlobals.dradaRioMDBConnection)
                         Dim eDOptions = dradaRio.dradaRioGlobals.dradaRioDataTableRead("Options", dradaRio.dradaRioGlobals.dradaRioMDBConnection)
                         dradaRio.dradaRioGlobals.dradaRioSplitDataBase()
                         Assert.Equal("eDDesign2025", eDUsers.Rows(1)("PW"))
                         Assert.Equal(eDBackUp, eDOptions.Rows(0)("UserBackupDirectory"))
                         ' About only needs closing.
                         eDWhenShown(Of dradaRio.eDAboutF)(Sub(f) f.Close())
                         eDRibbonButton("eDKRGBAbout").PerformClick()
                         ' Exit asks first; No keeps the program open.
                         eDWhenShown(Of dradaRio.eDExitF)(Sub(f) f.eDNoB.PerformClick())
                         eDMain.Close()
                         ' After Close the window is still shown and not disposed.
                         Assert.True(eDMain.Visible AndAlso Not eDMain.IsDisposed)
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDBackUpRegistrationAndReportsZip()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         Dim eDBackUp As String = Path.Combine(Path.GetTempPath(), "eDBackUp" & Process.GetCurrentProcess().Id)
                         ' The backup folder must exist before it is used.
                         Directory.CreateDirectory(eDBackUp)
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The program folder is refused as the backup place.
                         dradaRio.dradaRioGlobals.dradaRioDefaultBackUpDir = eDProgramDir()
                         eDMain.eDKRGBCreateBackup.PerformClick()
                         dradaRio.dradaRioGlobals.dradaRioDefaultBackUpDir = eDBackUp
                         eDMain.eDKRGBCreateBackup.PerformClick()
                         ' A backup writes each database under a .bak name in the folder.
                         Assert.True(File.Exists(Path.Combine(eDBackUp, "dradaRioLibrary.bak")))
                         ' A restore brings the backup's files back into the program folder.
                         File.WriteAllText(Path.Combine(eDBackUp, "dradaRioDeviceLibrary.bak"), "restored")
                         eDMain.eDKRGBRestoreBackup.PerformClick()
                         Assert.Equal("restored", File.ReadAllText(Path.Combine(eDProgramDir(), "dradaRioDeviceLibrary.eDB")))
                         ' The shipped copy is put back, overwriting the marker, so later tests
                         ' see the real library.
                         File.Copy(Path.Combine(eDProgramDir(), "shipped", "dradaRioDeviceLibrary.eDB"), Path.Combine(eDProgramDir(), "dradaRioDeviceLibrary.eDB"), True)
                         ' Registered once (Mono keeps its registry in files); the second click finds it.
                         Microsoft.Win32.Registry.ClassesRoot.DeleteSubKeyTree(".eDTool", False)
                         eDMain.eDKRGBFileRegistryB.PerformClick()
                         eDMain.eDKRGBFileRegistryB.PerformClick()
                         ' The wait gives the messages time to be recorded.
                         eDWait(600)
                         Assert.Contains("BackUp Location Can't Be Same As Program Location", String.Join("", eDDialogTexts))
                         Assert.Contains("Restored Successfully From", String.Join("", eDDialogTexts))
                         Assert.Equal("dradaRio Project Tools", Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(".eDTool").GetValue(""))
                         ' The last two messages are each reduced to their second line: the first
                         ' click registered the extension and the second found it.
                         Assert.Equal({"File Extension Registered Successfully", "Already Registered"}, eDDialogTexts.Skip(eDDialogTexts.Count - 2).Select(Function(t) t.Split(ControlChars.Lf)(1)).ToArray())
                         ' The sample reports zip holds the report templates.
                         Dim eDZip As String = Path.Combine(eDBackUp, "eD-Reports.zip")
                         Assert.True(dradaRio.dradaRioGlobals.dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Reports.zip", eDZip))
                         Using eDArchive = IO.Compression.ZipFile.OpenRead(eDZip)
                             Assert.Contains(eDArchive.Entries, Function(z) z.Name = "eD-Reactor Sizing.xls")
                         End Using
                         ' A backup made after the backup folder is changed is the one a restore at start takes.
                         Dim eDNewBackUp As String = eDBackUp & "New"
                         Directory.CreateDirectory(eDNewBackUp)
                         dradaRio.dradaRioGlobals.dradaRioDefaultBackUpDir = eDNewBackUp
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         eDMain.eDKRGBCreateBackup.PerformClick()
                         ' After the backup, its device library copy is overwritten with a marker.
                         File.WriteAllText(Path.Combine(eDNewBackUp, "dradaRioDeviceLibrary.bak"), "latest")
                         ' The start-up restore must take the newest folder and copy the marked
                         ' file into the program folder.
                         dradaRio.dradaRioGlobals.dradaRioRetrieveBackUpBeforeRun()
                         Assert.Equal(eDNewBackUp, dradaRio.dradaRioGlobals.dradaRioDefaultBackUpDir)
                         Assert.Equal("latest", File.ReadAllText(Path.Combine(eDProgramDir(), "dradaRioDeviceLibrary.eDB")))
                         ' The shipped library is put back and the new folder removed, so the
                         ' Missing path below never exists.
                         File.Copy(Path.Combine(eDProgramDir(), "shipped", "dradaRioDeviceLibrary.eDB"), Path.Combine(eDProgramDir(), "dradaRioDeviceLibrary.eDB"), True)
                         Directory.Delete(eDNewBackUp, True)
                         ' A backup or restore whose folder is missing says it failed, and not that it succeeded.
                         dradaRio.dradaRioGlobals.dradaRioDefaultBackUpDir = eDNewBackUp & "Missing"
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         eDMain.eDKRGBCreateBackup.PerformClick()
                         eDMain.eDKRGBRestoreBackup.PerformClick()
                         ' The earlier success texts must be absent here, so eDDialogTexts is read
                         ' as holding only what came after the last eDAnswerDialogs call.
                         Assert.Contains("Error Creating BackUp", String.Join("", eDDialogTexts))
                         Assert.Contains("Error In Restoration Process", String.Join("", eDDialogTexts))
                         Assert.DoesNotContain("BackUp Created at", String.Join("", eDDialogTexts))
                         Assert.DoesNotContain("Restored Successfully From", String.Join("", eDDialogTexts))
                         ' The first backup folder is removed.
                         Directory.Delete(eDBackUp, True)
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDToolTabClosesByItsCloseButton()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' The tool is opened in tab mode, with Ok set for any message.
                         eDOpenTool("Reactor Sizing", "Open Tools In New Tab")
                         Dim eDNavigator = dradaRio.My.MyProject.Forms.eDKProjectToolsF.eDKNavigatorMain
                         Dim eDPage = eDNavigator.Pages.Last()
                         Dim eDLog = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Project Tools Manager")
                         ' Writes to the Tools Status column are counted, so a close logged twice
                         ' would show.
                         Dim eDWrites = 0
                         AddHandler eDLog.ColumnChanged, Sub(s, a) eDWrites += If(a.Column.ColumnName = "Tools Status", 1, 0)
                         ' The page's own close button, clicked on screen.
                         Dim eDClose = eDShownButton(eDNavigator, eDPage.ButtonSpecs(1).Image)
                         eDClickOnScreen(eDClose)
                         Assert.False(eDNavigator.Pages.Contains(eDPage))
                         ' The status is Close, written exactly once, and no message appears.
                         Assert.Equal("Close 1", eDLog.Select("ID=" & eDPage.Tag)(0)("Tools Status") & " " & eDWrites)
                         Assert.Empty(eDDialogTexts)
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDToolTabsAndStoredCalculationButtonsAreNamedByTheirTooltips()
        eDOnUIThread(Sub()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         Dim eDForm = CType(eDOpenTool("Transformer Sizing"), dradaRio.eDTransformerSizingF)
                         ' The one tooltip the Krypton stand-in gives its spec buttons and navigator tabs.
                         Dim eDTip = CType(GetType(ComponentFactory.Krypton.Toolkit.ButtonSpec).Assembly.GetType("ComponentFactory.Krypton.Toolkit.KryptonText").GetField("KryptonToolTip", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), ToolTip)
                         ' Each control's name is the last line of its tooltip text.
                         Dim eDNames = Function(eDControls As IEnumerable(Of Control)) eDControls.Select(Function(c) eDTip.GetToolTip(c).Split(ControlChars.Lf).Last()).ToArray()
                         ' In Icon mode the tabs show placeholder images only: their tooltips tell them apart.
                         Dim eDTabs = dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(eDForm.eDTabControl).OfType(Of CheckBox)().ToList()
                         Assert.Equal({"Enter Input Parameters", "View Output Parameters", "Project Data Save", "Project Data Retrieve"}, eDNames(eDTabs))
                         ' The last tab is clicked so its page is visible, since the hit test
                         ' below skips invisible controls.
                         eDClickOnScreen(eDTabs.Last())
                         ' So do the Stored Calculation buttons, each a face of at least 12 x 12 that no other button covers.
                         Dim eDStored = dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(eDForm.StoredCalculationG).OfType(Of Button)().ToList()
                         Assert.Equal({"Open Project/Calculation", "Create Report", "Delete Project/Calculation", "Create Duplicate Project/Calculation"}, eDNames(eDStored))
                         For Each eDButton In eDStored
                             ' If a face is too small, the failure message gives its size.
                             Assert.True(eDButton.Width >= 12 AndAlso eDButton.Height >= 12, eDButton.Size.ToString())
                             Dim eDAt As Control = eDForm
                             ' The centre comes from integer division: a 24 x 24 button gives (12,
                             ' 12).
                             Dim eDMiddle = eDButton.PointToScreen(New Point(eDButton.Width \ 2, eDButton.Height \ 2))
                             ' From the form down, the loop steps into whichever visible child
                             ' lies under the centre until none does. The deepest control reached
                             ' must be the button, so nothing covers it.
                             Do While eDAt.GetChildAtPoint(eDAt.PointToClient(eDMiddle), GetChildAtPointSkip.Invisible) IsNot Nothing
                                 eDAt = eDAt.GetChildAtPoint(eDAt.PointToClient(eDMiddle), GetChildAtPointSkip.Invisible)
                             Loop
                             Assert.Same(eDButton, eDAt)
                         Next
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDShortCircuitOpenedTwiceInATab()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         Dim eDForm = eDOpenTool("Distribution Network Short Circuit Calculations", "Open Tools In New Tab")
                         ' The second open gives the same form instance back, with no message.
                         Assert.Same(eDForm, eDOpenTool("Distribution Network Short Circuit Calculations", "Open Tools In New Tab"))
                         Assert.Empty(eDDialogTexts)
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDCalculatorsShowOnTheCalculatorsPage()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         ' The loop polls every 50 ms until the status bar says Ready, with no
                         ' time limit.
                         Do Until eDMain.eDSBReady.Text = "Ready"
                             eDWait(50)
                         Loop
                         ' The user clicks the Calculators tab beside Tools.
                         Dim eDTab = dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(eDMain.eDKToolsShortCut).OfType(Of CheckBox)().First(Function(c) c.Text = "Calculators")
                         eDClickOnScreen(eDTab)
                         ' Both calculators lie in the part of the page that the window and the screen show.
                         Dim eDShown = Rectangle.Intersect(eDMain.eDKCalculator.RectangleToScreen(eDMain.eDKCalculator.ClientRectangle), eDMain.RectangleToScreen(eDMain.ClientRectangle))
                         eDShown.Intersect(Screen.PrimaryScreen.Bounds)
                         For Each eDCalculator As Control In {eDMain.eDKNPowerCalculator, eDMain.eDCalculator}
                             ' Each calculator's client rectangle must lie wholly inside that
                             ' area.
                             Assert.True(eDShown.Contains(eDCalculator.RectangleToScreen(eDCalculator.ClientRectangle)), eDCalculator.Name & " lies outside " & eDShown.ToString())
                         Next
                         ' The Tools page is selected again for later tests.
                         eDMain.eDKToolsShortCut.SelectedPage = eDMain.eDKTools
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDRibbonAboutSpecShowsTheAboutBox()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         ' The flag is set by the dialog's handler, so it shows that About
                         ' actually appeared.
                         Dim eDShown = False
                         eDWhenShown(Of dradaRio.eDAboutF)(Sub(f)
                                                              eDShown = True
                                                              f.Close()
                                                          End Sub)
                         ' The About button beside the ribbon's tabs, clicked on screen.
                         eDClickOnScreen(eDShownButton(eDMain.eDKRibbon, eDMain.eDKBAbout.Image))
                         Assert.True(eDShown)
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDToolsSearchTakesItsTextAsWritten()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         ' No tool's name holds a bracket or an asterisk: the list empties, and nothing throws.
                         eDMain.eDToolsTextT.Text = "["
                         Assert.Equal(0, eDMain.eDToolsList.Rows.Count)
                         eDMain.eDToolsTextT.Text = "*"
                         Assert.Equal(0, eDMain.eDToolsList.Rows.Count)
                         ' Part of a name matches: exactly one row, Transformer Tapping.
                         eDMain.eDToolsTextT.Text = "Transformer Tap"
                         Assert.Equal("Transformer Tapping", eDMain.eDToolsList.Rows.Cast(Of DataGridViewRow).Single().Cells("Tools").Value)
                         ' The search is cleared so the full list returns.
                         eDMain.eDToolsTextT.Text = ""
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDToolsTreeLeavesOutAToolRowWithNoModuleName()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDTools As DataTable = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Project Master Table")
                         ' The row is added with only Tools set, so ModuleName stays null.
                         Dim eDRow As DataRow = eDTools.Rows.Add()
                         eDRow("Tools") = "Tool Of No Module"
                         Try
                             Dim eDToolsForm = dradaRio.My.MyProject.Forms.eDKProjectToolsF
                             ' Nodes are cleared first so the count comes only from the rebuild.
                             eDToolsForm.eDKToolsTree.Nodes.Clear()
                             ' The private tree builder is run by reflection.
                             GetType(dradaRio.eDKProjectToolsF).GetMethod("eDCreateToolsTree", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(eDToolsForm, Nothing)
                             ' Still 45 tools: the row without a module adds none.
                             Assert.Equal(45, eDToolsForm.eDKToolsTree.Nodes.Cast(Of TreeNode)().Sum(Function(n) n.Nodes.Count))
                         Finally
                             ' The row is removed in Finally so the shared table is back as it was
                             ' found.
                             eDTools.Rows.Remove(eDRow)
                         End Try
                     End Sub)
    End Sub
End Class
