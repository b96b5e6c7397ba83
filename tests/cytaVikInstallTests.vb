Imports System.IO
Imports System.Reflection
Imports DevComponents.DotNetBar
Imports Xunit

''' <summary>
''' The setup's licence check, which refuses here (the vendor's web service is not reachable), and
''' behind it the install steps the setup runs after a registered key.
''' </summary>
Public Class cytaVikInstallTests
    <Fact>
    Public Sub AnInstallUnpacksTheProgramAndWritesTheLicenseeThatDradaRioReadsBack()
        eDOnUIThread(Sub()
        Dim eDSetup As New cytaVik.dradaRioMainSetup()
        ' A GUID in "N" form gives a fresh folder for each run; the folder is deleted in Finally.
        Dim eDFolder As String = Path.Combine(Path.GetTempPath(), "cytaVik" & Guid.NewGuid().ToString("N"))
        ' The program folder and the desktop variable are global state this test changes, so both
        ' are kept here and put back in Finally.
        Dim eDProgramDir As String = dradaRio.dradaRioGlobals.dradaRioDefaultProgramDir
        Dim eDDesktop As String = Environment.GetEnvironmentVariable("XDG_DESKTOP_DIR")
        Try
            ' The dialog answer is set before the form shows and before any step runs.
            eDAnswerDialogs(eTaskDialogResult.Yes)
            eDSetup.Show()
            eDWait(300)
            ' eDSetupControl reaches the form's private controls by reflection. The backup folder
            ' is written with a backslash while the checks below look under /BackUp, so the test
            ' relies on both naming the same folder.
            eDSetupControl(eDSetup, "eDInstallLocationT").Text = eDFolder
            eDSetupControl(eDSetup, "eDBackUpLocationT").Text = eDFolder & "\BackUp"
            eDSetupControl(eDSetup, "eDLicenseToT").Text = "Velmenia Test Licensee"
            eDSetupControl(eDSetup, "eDCityT").Text = "Pune"
            ' Only the first module is checked. The permission checks at the end expect its tools
            ' to be permitted and the second module's tools not.
            eDSetup.eDKToolsTree.Nodes(0).Checked = True
            ' Install (its page lies behind the licence) unpacks the program, then the registration
            ' with the web service is refused.
            eDSetupStep(eDSetup, "eDInstallB_Click", eDSetup.eDInstallB, EventArgs.Empty)
            Assert.Contains(eDDialogTexts, Function(t) t.Contains("License Information Retrieval Error"))
            ' The program is unpacked and its .eDZ archive is not left in the folder.
            Assert.True(File.Exists(eDFolder & "/dradaRio/dradaRio.exe"))
            Assert.False(File.Exists(eDFolder & "/dradaRio/cytaVik.eDZ"))
            ' Every user may add files to the program folder, but only their owner may remove or replace them (sticky bit).
            Dim eDMode As Process = Process.Start(New ProcessStartInfo("stat", "-c %a """ & eDFolder & "/dradaRio""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' 1777 is rwx for owner, group and others, plus the sticky bit.
            Assert.Equal("1777", eDMode.StandardOutput.ReadToEnd().Trim())
            ' Behind the registration: the licensee, options and tool permissions.
            Assert.True(CBool(eDSetupStep(eDSetup, "eDLicenseInformation")))
            ' No joined dradaRio.eDB is left in the installed folder after this step.
            Assert.False(File.Exists(eDFolder & "/dradaRio/dradaRio.eDB"))
            ' Then the shortcut on the desktop, the .eDTool registration and the backup.
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", eDFolder)
            ' This box is cleared so that only the desktop shortcut is asked for.
            CType(eDSetupControl(eDSetup, "CBStartMenuPrograms"), CheckBox).Checked = False
            Assert.True(CBool(eDSetupStep(eDSetup, "eDCreateShortCuts")))
            Assert.True(File.Exists(eDFolder & "/dradaRio.lnk"))
            ' The .eDTool registration is given the install folder; the check then reads back the
            ' description it wrote.
            Assert.True(cytaVik.cytaVikGlobal.dradaRioFileExtensionRegister(eDFolder))
            Assert.Equal("dradaRio Project Tools", cytaVik.cytaVikGlobal.dradaRioFileExtensionRegistryCheck(".eDTool"))
            ' The backup copies the database halves: dradaRio.eDB.1 appears as dradaRio.eDB.1.bak
            ' under BackUp/dradaRio.
            Assert.True(cytaVik.cytaVikGlobal.dradaRioCreateBackUp(eDFolder, eDFolder & "\BackUp"))
            Assert.True(File.Exists(eDFolder & "/BackUp/dradaRio/dradaRio.eDB.1.bak"))
            ' The program's globals are pointed at the installed folder so that the join below
            ' opens the databases the setup wrote.
            dradaRio.dradaRioGlobals.dradaRioDefaultProgramDir = eDFolder & "\dradaRio"
            dradaRio.dradaRioGlobals.dradaRioJoinDataBase()
            ' eDConnection takes the program's assembly and the joined database path.
            Dim eDData As Object = eDConnection(GetType(dradaRio.eDMainF).Assembly, eDFolder & "\dradaRio\dradaRio.eDB")
            Dim eDLicensee As DataRow = dradaRio.dradaRioGlobals.dradaRioDataTableRead("Licensee", eDData).Rows(0)
            Assert.Equal("Velmenia Test Licensee", eDLicensee("Licensee"))
            Assert.Equal("Pune", eDLicensee("City"))
            Assert.Equal(Date.Today, eDLicensee("Installation Date"))
            ' The backup directory stored in Options is the chosen BackUp folder plus \dradaRio.
            Assert.Equal(eDFolder & "\BackUp\dradaRio", dradaRio.dradaRioGlobals.dradaRioDataTableRead("Options", eDData).Rows(0)("UserBackupDirectory"))
            Dim eDTools As DataTable = dradaRio.dradaRioGlobals.dradaRioDataTableRead("Project Master Table", eDConnection(GetType(dradaRio.eDMainF).Assembly, eDFolder & "\dradaRio\dradaRioProject.eDB"))
            ' Each tool row of the checked first module must be permitted; the filter is built
            ' from the node's text.
            Assert.All(eDTools.Select("ModuleName='" & eDSetup.eDKToolsTree.Nodes(0).Text & "'"), Sub(r) Assert.True(CBool(r("Tools Permission Status"))))
            ' The tools of the unchecked second module stay refused.
            Assert.All(eDTools.Select("ModuleName='" & eDSetup.eDKToolsTree.Nodes(1).Text & "'"), Sub(r) Assert.False(CBool(r("Tools Permission Status"))))
        Finally
            ' These are restored even when an assert fails, so later tests see the default program
            ' folder and desktop.
            dradaRio.dradaRioGlobals.dradaRioDefaultProgramDir = eDProgramDir
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", eDDesktop)
            eDSetup.Dispose()
            ' A recursive delete removes everything the install wrote.
            If Directory.Exists(eDFolder) Then Directory.Delete(eDFolder, True)
        End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub BehindTheLicenceNextAndPreviousWalkThePagesAndNextChecksTheInstallLocation()
        eDOnUIThread(Sub()
        Dim eDSetup As New cytaVik.dradaRioMainSetup()
        Try
            ' The answer is set before the Next clicks that raise messages.
            eDAnswerDialogs(eTaskDialogResult.Ok)
            eDSetup.Show()
            eDWait(300)
            ' eDPages is a private property held as Object, so SelectedPage below is reached
            ' late-bound.
            Dim eDPages As Object = GetType(cytaVik.dradaRioMainSetup).GetProperty("eDPages", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(eDSetup)
            ' Setting the page directly jumps straight to the licensee page, skipping the pages
            ' before it.
            eDPages.SelectedPage = eDSetup.LicenseeDetailsPT
            ' The licensee's verification with the web service is refused: the page stays.
            eDSetup.NextB.PerformClick()
            Assert.Contains(eDDialogTexts, Function(t) t.Contains("License Information Retrieval Error"))
            Assert.Same(eDSetup.LicenseeDetailsPT, eDPages.SelectedPage)
            ' From module selection, Next goes to the install-location page.
            eDPages.SelectedPage = eDSetup.ModuleSelectPT
            eDSetup.NextB.PerformClick()
            Assert.Same(eDSetup.SelectInstallDirPT, eDPages.SelectedPage)
            ' An empty location is refused with a message and the page does not change.
            eDSetupControl(eDSetup, "eDInstallLocationT").Text = ""
            eDSetup.NextB.PerformClick()
            Assert.Contains(eDDialogTexts, Function(t) t.Contains("Select Installation Location"))
            Assert.Same(eDSetup.SelectInstallDirPT, eDPages.SelectedPage)
            ' An existing folder, here the temp path, lets Next reach the installation page, where
            ' the install button replaces Next.
            eDSetupControl(eDSetup, "eDInstallLocationT").Text = Path.GetTempPath()
            eDSetup.NextB.PerformClick()
            Assert.Same(eDSetup.InstallationPT, eDPages.SelectedPage)
            Assert.True(eDSetup.eDInstallB.Visible AndAlso Not eDSetup.NextB.Visible)
            ' Two Previous steps lead from installation back through the location page to module
            ' selection, and Next shows again.
            eDSetup.PreviousB.PerformClick()
            eDSetup.PreviousB.PerformClick()
            Assert.Same(eDSetup.ModuleSelectPT, eDPages.SelectedPage)
            Assert.True(eDSetup.NextB.Visible)
        Finally
            eDSetup.Dispose()
        End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheModuleTreeFromCytaVikEDBIsCheckedAndExpandedAllAtOnce()
        eDOnUIThread(Sub()
        Dim eDSetup As New cytaVik.dradaRioMainSetup()
        Try
            eDSetup.Show()
            eDWait(300)
            Dim eDTree As TreeView = eDSetup.eDKToolsTree
            ' 12 modules hold 45 tools in all, the same 45 rows the project table holds.
            Assert.Equal(12, eDTree.Nodes.Count)
            Assert.Equal(45, eDTree.Nodes.Cast(Of TreeNode)().Sum(Function(n) n.Nodes.Count))
            ' The box is cleared first, so setting it True is a real change that raises the
            ' check-all handler.
            eDSetup.eDCheckAll.Checked = False
            eDSetup.eDCheckAll.Checked = True
            Assert.True(eDTree.Nodes.Cast(Of TreeNode)().All(Function(n) n.Checked AndAlso n.Nodes.Cast(Of TreeNode)().All(Function(c) c.Checked)))
            eDSetup.eDCheckAll.Checked = False
            ' Clearing the box unchecks both a module and its tools.
            Assert.False(eDTree.Nodes(0).Checked OrElse eDTree.Nodes(0).Nodes(0).Checked)
            ' Node 11 is collapsed first, so expand-all has to open it; the checks look at the
            ' first and the last module.
            eDTree.Nodes(11).Collapse()
            eDSetup.eDExpandCollapse.Checked = True
            Assert.True(eDTree.Nodes(0).IsExpanded AndAlso eDTree.Nodes(11).IsExpanded)
            eDSetup.eDExpandCollapse.Checked = False
            Assert.False(eDTree.Nodes(0).IsExpanded OrElse eDTree.Nodes(11).IsExpanded)
        Finally
            eDSetup.Dispose()
        End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub AToolRowWithNoModuleNameIsLeftOutOfTheModuleTree()
        eDOnUIThread(Sub()
        Dim eDSetup As New cytaVik.dradaRioMainSetup()
        Try
            eDSetup.Show()
            eDWait(300)
            ' A tool row with a null ModuleName is added to the global table the tree is built
            ' from.
            Dim eDRow As DataRow = cytaVik.cytaVikGlobal.dradaRioDataTable.NewRow()
            eDRow("ModuleName") = DBNull.Value : eDRow("Tools") = "Tool Of No Module"
            cytaVik.cytaVikGlobal.dradaRioDataTable.Rows.Add(eDRow)
            ' The tree is rebuilt by its private step. The counts stay at 12 and 45, so the row
            ' adds neither a module nor a tool.
            eDSetupStep(eDSetup, "eDCreateToolsTree")
            Assert.Equal(12, eDSetup.eDKToolsTree.Nodes.Count)
            Assert.Equal(45, eDSetup.eDKToolsTree.Nodes.Cast(Of TreeNode)().Sum(Function(n) n.Nodes.Count))
        Finally
            eDSetup.Dispose()
        End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub AnExtensionKeyWithNoDefaultValueCountsAsNotRegistered()
        ' A unique extension keeps this test away from any real registration.
        Dim eDExtension As String = ".eD" & Guid.NewGuid().ToString("N")
        ' The key is created with no default value and closed at once.
        Microsoft.Win32.Registry.ClassesRoot.CreateSubKey(eDExtension).Close()
        Try
            ' Such a key reads as not registered: the check gives an empty string and no error.
            Assert.Equal("", cytaVik.cytaVikGlobal.dradaRioFileExtensionRegistryCheck(eDExtension))
        Finally
            ' DeleteSubKeyTree removes the key again whatever the assert did.
            Microsoft.Win32.Registry.ClassesRoot.DeleteSubKeyTree(eDExtension)
        End Try
    End Sub

    ''' <summary>Runs a Private step of the setup form.</summary>
    Private Shared Function eDSetupStep(ByVal eDSetup As cytaVik.dradaRioMainSetup, ByVal eDName As String, ParamArray eDArguments() As Object) As Object
        ' The method is looked up as a non-public instance method. An unknown name makes GetMethod
        ' return Nothing, so the call throws NullReferenceException, and errors inside the step
        ' come wrapped in TargetInvocationException. A Sub step returns Nothing.
        Return GetType(cytaVik.dradaRioMainSetup).GetMethod(eDName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(eDSetup, eDArguments)
    End Function

    ''' <summary>A control of the setup form that its designer keeps Private.</summary>
    Private Shared Function eDSetupControl(ByVal eDSetup As cytaVik.dradaRioMainSetup, ByVal eDName As String) As Control
        ' This is the same lookup for a non-public instance property. The value is cast to
        ' Control, so a name that is not a control throws.
        Return CType(GetType(cytaVik.dradaRioMainSetup).GetProperty(eDName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(eDSetup), Control)
    End Function
End Class
