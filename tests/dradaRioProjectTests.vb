Imports System.IO
Imports DevComponents.DotNetBar
Imports Xunit
Imports dradaRio.dradaRioGlobals

''' <summary>Projects in the main window: new, open, save, save as, close, recent, upgrade and the command line.</summary>
Public Class dradaRioProjectTests
    ''' <summary>
    ''' The program's assembly; the upgrade test hands it to the connection helper and looks up the
    ''' OleDb command type through it to edit a project file directly.
    ''' </summary>
    Private Shared ReadOnly eDProgram As Reflection.Assembly = GetType(dradaRio.eDMainF).Assembly

    ''' <summary>Makes a project with the New button, answering its file dialog with a new file name.</summary>
    Private Shared Function eDNewProject() As String
        eDStartBehindLicence()
        ' The tick count gives each call its own file name, so every test writes to a fresh
        ' project file. The title check in the first test upper-cases this name without its
        ' extension: a file eDProject123.eDTool gives the title "dradaRio - EDPROJECT123".
        Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDProject" & Date.Now.Ticks & ".eDTool")
        eDAnswerFileDialog(eDFile, "dradaRio - Create New Project")
        ' The file dialog answer is given before the click, because the dialog opens while the
        ' click runs.
        dradaRio.My.MyProject.Forms.eDMainF.eDKQANew.PerformClick()
        Return eDFile
    End Function

    ''' <summary>Opens a project with the Open button, answering its file dialog.</summary>
    Private Shared Sub eDOpenProject(ByVal eDFile As String)
        eDAnswerFileDialog(eDFile, "dradaRio - Open Project", "Open")
        dradaRio.My.MyProject.Forms.eDMainF.eDKQAOpen.PerformClick()
    End Sub

    ''' <summary>Calculates an NGR in the open project and saves it as design PRJ1.</summary>
    Private Shared Function eDSaveCalculation() As dradaRio.eDNGRSizingCalculationF
        ' The NGR tool is opened inside the project that is already open, so any design saved here
        ' goes into that project.
        Dim f = CType(eDOpenTool("NGR Sizing"), dradaRio.eDNGRSizingCalculationF)
        f.RatingT.Value = 2000 : f.VoltageHVT.Value = 11 : f.VoltageLVT.Value = 0.433
        f.AllowedFaultCurrentHVT.Value = 100 : f.AllowedFaultCurrentLVT.Value = 50
        f.ResultB.PerformClick()
        ' Yes is given before the Save click and answers the dialog that the save raises.
        eDAnswerDialogs(eTaskDialogResult.Yes)
        ' The design ID is typed in lower case, but the saved-design count looks for 'PRJ1'. The
        ' tests therefore expect the save to store the ID upper-cased.
        f.DesignIDT.Text = "prj1" : f.EquipmentIDT.Text = "TR-1"
        f.SaveB.PerformClick()
        Return f
    End Function

    Private Shared Function eDSavedDesigns() As Integer
        ' Counts PRJ1 rows in the NGR Sizing table of the current project data. It is 1 after a
        ' saved calculation, and 0 for a project that never had one.
        Return dradaRioProjectToolsDataSet.Tables("NGR Sizing").Select("[Design ID]='PRJ1'").Length
    End Function

    <Fact>
    Public Sub ACalculationSavedInANewProjectIsThereWhenTheProjectIsOpenedAgain()
        ' Every step runs through the UI-thread helper, since the forms and their buttons are
        ' driven directly.
        eDOnUIThread(Sub()
                         Dim m = dradaRio.My.MyProject.Forms.eDMainF
                         Dim eDFile As String = eDNewProject()
                         Assert.Equal("dradaRio - " & Path.GetFileNameWithoutExtension(eDFile).ToUpper, m.Text)
                         Dim f = eDSaveCalculation()
                         f.TextExtra = "" : f.Close()
                         ' This Ok answers the message shown by the project save that follows.
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         m.eDKQASave.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Is Saved"))
                         Assert.Equal(1, eDSavedDesigns())
                         ' Nothing changed since the save.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         ' The second save finds nothing new, so its message differs from the
                         ' first.
                         m.eDKQASave.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("No Change Is Found In Project"))
                         m.eDKQAClose.PerformClick()
                         Assert.Equal("dradaRio - No Project", m.Text)
                         ' Reopening reads the project back from its file, so a count of 1 shows
                         ' the design was written to disk.
                         eDOpenProject(eDFile)
                         Assert.Equal(1, eDSavedDesigns())
                         m.eDKQAClose.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub CloseAsksToSaveTheModifiedProjectClosesItsToolsAndTheRecentListReopensIt()
        eDOnUIThread(Sub()
                         Dim m = dradaRio.My.MyProject.Forms.eDMainF
                         Dim eDFile As String = eDNewProject()
                         Dim f = eDSaveCalculation()
                         ' The calculation was saved into the project but the project itself was
                         ' not saved, so Close asks first. Yes here saves it.
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         m.eDKQAClose.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Is Modified : Save Project?"))
                         ' Closing the project disposes its open tool forms and leaves only the
                         ' first navigator page.
                         Assert.True(f.IsDisposed)
                         Assert.Equal(1, dradaRio.My.MyProject.Forms.eDKProjectToolsF.eDKNavigatorMain.Pages.Count)
                         ' The list is kept in the program folder for the next run; its newest entry is first in the menu.
                         Assert.Equal(eDFile, File.ReadAllLines(Path.Combine(eDProgramDir(), "dradaRio.eDMRU")).Last())
                         ' Entry 0 is the newest recent file. Finding the design after reopening
                         ' it shows that the Yes answer at Close saved the project.
                         m.eDKRibbon.RibbonAppButton.AppButtonRecentDocs(0).PerformClick()
                         Assert.Equal(1, eDSavedDesigns())
                         m.eDKQAClose.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub OpeningAFileThatIsNoProjectShowsTheErrorAndKeepsTheProgramsProjectData()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDNoProject" & Date.Now.Ticks & ".eDTool")
                         ' Plain text with the project extension, so the open has to fail while
                         ' reading the file.
                         File.WriteAllText(eDFile, "no project")
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         eDOpenProject(eDFile)
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project File Is Either Corrupt OR Already Opened By Another User"))
                         Assert.Equal("dradaRio - No Project", dradaRio.My.MyProject.Forms.eDMainF.Text)
                         ' After the failed open, the project data still points at the program's
                         ' own dataset rather than at a half-loaded one.
                         Assert.Same(dradaRioProjectToolsNativeDataSet, dradaRioProjectToolsDataSet)
                     End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsCopiesTheProjectAndUpgradeGivesAnOldProjectTheProgramsTables()
        eDOnUIThread(Sub()
                         Dim m = dradaRio.My.MyProject.Forms.eDMainF
                         Dim eDFile As String = eDNewProject()
                         Dim eDCopy As String = eDFile.Replace(".eDTool", "-copy.eDTool")
                         ' The Save As button is not public, so it is reached by reflection.
                         Dim eDSaveAs As Object = GetType(dradaRio.eDMainF).GetProperty("eDKRGBSaveAs", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m)
                         eDAnswerDialogs(eTaskDialogResult.Ok)
                         ' Save As reuses the new-project file dialog, answered with the copy's
                         ' path.
                         eDAnswerFileDialog(eDCopy, "dradaRio - Create New Project")
                         eDSaveAs.PerformClick()
                         Assert.True(File.Exists(eDCopy))
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         m.eDKQAClose.PerformClick()
                         ' The copy made old: a table missing and an earlier version.
                         Dim eDConnection As Object = eDTestProgram.eDConnection(eDProgram, eDCopy)
                         eDConnection.Open()
                         ' Dropping a table and writing an older VNo makes the copy look like a
                         ' project from version 1.0.0.3.
                         For Each eDSql In {"DROP TABLE [NGR Sizing]", "UPDATE [Project Master Table] SET [VNo] = '1.0.0.3'"}
                             Activator.CreateInstance(eDProgram.GetType("System.Data.OleDb.OleDbCommand"), eDSql, eDConnection).ExecuteNonQuery()
                         Next
                         eDConnection.Close()
                         eDAnswerFileDialog(eDCopy, "dradaRio - Open Project", "Open")
                         m.eDKRGBUpgradeProject.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Upgrade Project..From: 1.0.0.3 To: " & dradaRioProjectToolsNativeDataSet.Tables("Project Master Table").Rows(0)("VNo")))
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Project Is Upgraded"))
                         ' The upgraded project opens as one of this version, with no upgrade asked.
                         eDDialogTexts.Clear()
                         eDOpenProject(eDCopy)
                         Assert.DoesNotContain(eDDialogTexts, Function(t) t.Contains("Old Version"))
                         ' The copy came from a project with no saved calculation, so no PRJ1
                         ' design exists after the upgrade.
                         Assert.Equal(0, eDSavedDesigns())
                         m.eDKQAClose.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub UpgradeAnsweredNoLeavesTheProjectNameAlone()
        eDOnUIThread(Sub()
                         Dim m = dradaRio.My.MyProject.Forms.eDMainF
                         Dim eDFile As String = eDNewProject()
                         eDAnswerDialogs(eTaskDialogResult.Yes)
                         m.eDKQAClose.PerformClick()
                         Dim eDName As String = dradaRioProjectName
                         ' The user picks a project to upgrade, then answers No.
                         eDAnswerDialogs(eTaskDialogResult.No)
                         eDAnswerFileDialog(eDFile, "dradaRio - Open Project", "Open")
                         m.eDKRGBUpgradeProject.PerformClick()
                         Assert.Contains(eDDialogTexts, Function(t) t.Contains("Upgrade Project : " & eDFile))
                         ' Declining the upgrade must leave the project name and the "No Project"
                         ' title untouched.
                         Assert.Equal(eDName, dradaRioProjectName)
                         Assert.Equal("dradaRio - No Project", m.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub AProjectGivenOnTheCommandLineOpensAtStart()
        ' The program installed in a folder of its own on this (licensed) machine, started with a project file.
        eDOnUIThread(Sub()
                         ' Licensing runs on the UI thread before the copy, so the copied folder
                         ' starts on a licensed machine.
                         eDStartBehindLicence()
                         eDLicenseThisMachine()
                     End Sub)
        ' The folder sits beside the program folder and carries the process ID, so parallel runs
        ' do not share it.
        Dim eDDir As String = Path.Combine(Path.GetDirectoryName(eDProgramDir()), "eDCommandLine" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(eDDir)
        ' The copy takes only what a start needs: the libraries, the executable, the database
        ' files and the recent-file list.
        For Each eDFile In Directory.GetFiles(eDProgramDir()).Where(Function(f) f.EndsWith(".dll") OrElse f.EndsWith("dradaRio.exe") OrElse f.Contains("dradaRio.eDB.") OrElse f.EndsWith("Library.eDB") OrElse f.EndsWith("Project.eDB") OrElse f.EndsWith(".eDMRU"))
            File.Copy(eDFile, Path.Combine(eDDir, Path.GetFileName(eDFile)), True)
        Next
        Dim eDProject As String = Path.Combine(Path.GetTempPath(), "eDCommandLine" & Date.Now.Ticks & ".eDTool")
        ' The project file is a copy of the program's own project database, saved under the
        ' project extension.
        File.Copy(Path.Combine(eDDir, "dradaRioProject.eDB"), eDProject)
        Dim eDStart As New ProcessStartInfo("mono", "dradaRio.exe " & eDProject) With {.WorkingDirectory = eDDir, .UseShellExecute = False}
        ' MONO_IOMAP=all lets Mono match paths without regard to case.
        eDStart.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim eDTitle As String = "dradaRio - " & Path.GetFileNameWithoutExtension(eDProject).ToUpper
        ' Inside this block, eDProgram is the started process and no longer the shared assembly.
        Using eDProgram = Process.Start(eDStart)
            Dim eDWindow As String = ""
            ' This polls up to 120 times, 500 ms apart, so about a minute, for a window whose
            ' title names the given project. It stops early if the program exits.
            For eDTry = 1 To 120
                Using eDSearch = Process.Start(New ProcessStartInfo("xdotool", "search --name """ & eDTitle & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    eDWindow = eDSearch.StandardOutput.ReadToEnd().Trim()
                End Using
                If eDWindow <> "" OrElse eDProgram.HasExited Then Exit For
                Threading.Thread.Sleep(500)
            Next
            ' Cleanup comes before the assertion, so a missing window still ends the program and
            ' removes the folder.
            If Not eDProgram.HasExited Then eDProgram.Kill()
            eDProgram.WaitForExit()
            Directory.Delete(eDDir, True)
            Assert.NotEqual("", eDWindow)
        End Using
    End Sub
End Class
