Imports System.IO
Imports Xunit
Imports DevComponents.DotNetBar

''' <summary>
''' The start: the licence refuses the shipped install; behind it, the sign-in and the
''' main window built from the project data.
''' </summary>
Public Class dradaRioStartTests

    ''' <summary>Runs a command of this machine (the tests run inside xvfb-run) and gives its output.</summary>
    Private Shared Function eDRun(ByVal eDFile As String, ByVal eDArguments As String) As String
        Using eDProcess = Process.Start(New ProcessStartInfo(eDFile, eDArguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim eDOut As String = eDProcess.StandardOutput.ReadToEnd()
            eDProcess.WaitForExit()
            Return eDOut
        End Using
    End Function

    <Fact>
    Public Sub eDStartEndsOnLicenceRefusal()
        ' The program as installed: its files and the shipped (unlicensed) data in a folder of its own.
        Dim eDDir As String = Path.Combine(Path.GetTempPath(), "eDStart" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(eDDir)
        For Each eDFile In Directory.GetFiles(eDProgramDir()).Where(Function(f) f.EndsWith(".dll") OrElse f.EndsWith("dradaRio.exe")).Concat(Directory.GetFiles(Path.Combine(eDProgramDir(), "shipped")))
            File.Copy(eDFile, Path.Combine(eDDir, Path.GetFileName(eDFile)), True)
        Next
        Dim eDStart As New ProcessStartInfo("mono", "dradaRio.exe") With {.WorkingDirectory = eDDir, .UseShellExecute = False}
        eDStart.EnvironmentVariables("MONO_IOMAP") = "all"
        Using eDProgram = Process.Start(eDStart)
            Dim eDWindow As String = ""
            For eDTry = 1 To 240
                eDWindow = eDRun("xdotool", "search --name ""^Fatal Error$""").Trim()
                If eDWindow <> "" OrElse eDProgram.HasExited Then Exit For
                Threading.Thread.Sleep(500)
            Next
            Assert.NotEqual("", eDWindow)
            Assert.NotEqual("", eDRun("xdotool", "search --name ""Is On UnAuthorised PC""").Trim())
            ' The user closes the refusal; the program ends.
            eDWindow = eDWindow.Split(ControlChars.Lf)(0)
            eDRun("xdotool", "windowfocus --sync " & eDWindow)
            eDRun("xdotool", "key --window " & eDWindow & " Escape")
            Dim eDEnded As Boolean = eDProgram.WaitForExit(30000)
            If Not eDEnded Then eDProgram.Kill()
            Assert.True(eDEnded)
        End Using
        Directory.Delete(eDDir, True)
    End Sub

    <Fact>
    Public Sub eDMainWindowTakesClicksAfterSignIn()
        ' The program as a user starts it (its own message loop runs the main window) on a display of its own, from a
        ' folder beside the program's (the same drive) holding this machine's licensed data that the tests' start wrote.
        eDOnUIThread(AddressOf eDStartBehindLicence)
        Dim eDDir As String = eDProgramDir() & Process.GetCurrentProcess().Id, eDDisplay As String = ":" & (300 + Process.GetCurrentProcess().Id Mod 300)
        Dim eDX As String = "DISPLAY=" & eDDisplay & " xdotool "
        Directory.CreateDirectory(eDDir)
        For Each eDFile In Directory.GetFiles(eDProgramDir()).Where(Function(f) f.EndsWith(".dll") OrElse Path.GetFileName(f).StartsWith("dradaRio"))
            File.Copy(eDFile, Path.Combine(eDDir, Path.GetFileName(eDFile)), True)
        Next
        Dim eDStart As New ProcessStartInfo("mono", "dradaRio.exe") With {.WorkingDirectory = eDDir, .UseShellExecute = False}
        eDStart.EnvironmentVariables("MONO_IOMAP") = "all"
        eDStart.EnvironmentVariables("DISPLAY") = eDDisplay
        Using eDScreen = Process.Start("Xvfb", eDDisplay & " -screen 0 1600x1000x24")
            Threading.Thread.Sleep(1000)
            Dim eDProgram = Process.Start(eDStart)
            Dim eDLogin As String = ""
            For eDTry = 1 To 240
                eDLogin = eDRun("env", eDX & "search --onlyvisible --name ""^dradaRio - Log In$""").Trim()
                If eDLogin <> "" OrElse eDProgram.HasExited Then Exit For
                Threading.Thread.Sleep(500)
            Next
            ' The user types the Designer's password and clicks OK (157, 154: its middle); then the main window's Calculators tab.
            eDRun("env", eDX & "sleep 2 windowfocus --sync " & eDLogin & " type eDDesign2024")
            eDRun("env", eDX & "mousemove --window " & eDLogin & " 157 154 click 1 sleep 5")
            Dim eDCalculator As String = eDRun("env", eDX & "search --onlyvisible --name ^Calculate$").Trim()
            eDRun("env", eDX & "search --onlyvisible --name ^Calculators$ mousemove --window %1 45 10 click 1 sleep 2")
            eDCalculator &= "|" & eDRun("env", eDX & "search --onlyvisible --name ^Calculate$").Trim()
            If Not eDProgram.HasExited Then eDProgram.Kill()
            eDScreen.Kill()
            ' The calculator's Calculate button shows only once the click has turned to its page.
            Assert.Matches("^\|\d", eDCalculator)
        End Using
        Directory.Delete(eDDir, True)
    End Sub

    <Fact>
    Public Sub eDSignInRefusesThenSignsInEachUserType()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDLogIns As Integer = dradaRio.dradaRioGlobals.dradaRioLogInDetailsTable.Rows.Count
                         For Each eDUser In {"Designer", "Administrator"}
                             Dim eDLogin = dradaRio.My.MyProject.Forms.eDLoginF
                             If eDLogin.eDUserID.Items.Count = 0 Then
                                 ' A new sign-in dialog: its users as the initialisation lists them.
                                 For Each eDRow As DataRow In dradaRio.dradaRioGlobals.dradaRioPWTable.Rows
                                     eDLogin.eDUserID.Items.Add(eDRow("User"))
                                 Next
                                 eDLogin.Show(dradaRio.My.MyProject.Forms.eDMainF)
                             End If
                             eDAnswerDialogs(eTaskDialogResult.Ok)
                             eDLogin.eDUserID.SelectedIndex = -1
                             eDLogin.eDUserID.Text = ""
                             eDLogin.eDPW.Text = "x"
                             eDLogin.eDKBOk.PerformClick()
                             eDLogin.eDUserID.SelectedIndex = eDLogin.eDUserID.Items.IndexOf(eDUser)
                             eDLogin.eDKBOk.PerformClick()
                             eDLogin.eDPW.Text = "wrong"
                             eDLogin.eDKBOk.PerformClick()
                             eDWait(300)
                             Assert.Equal({"Enter UserID", "Enter Password", "Incorrect Password"}, eDDialogTexts.Select(Function(t) t.Split(ControlChars.Lf)(1)).ToArray())
                             Assert.Equal(eDUser, eDLogin.eDUserType.Text)
                             eDLogin.eDPW.Text = If(eDUser = "Designer", "eDDesign2024", "eDAdmin2024")
                             eDLogin.eDKBOk.PerformClick()
                             Assert.True(dradaRio.My.MyProject.Forms.eDMainF.Enabled)
                             ' The status bar's user header shows the user signed in.
                             Assert.Equal(eDUser, dradaRio.My.MyProject.Forms.eDMainF.eDSBUser.Values.Heading)
                             Assert.Equal(If(eDUser = "Designer", "Guest", "Administrator"), dradaRio.dradaRioGlobals.dradaRioUserType)
                         Next
                         ' Each sign-in is stored in the program database.
                         Assert.Equal(eDLogIns + 2, dradaRio.dradaRioGlobals.dradaRioLogInDetailsTable.Rows.Count)
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDMainWindowIsBuiltFromTheData()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         Do Until eDMain.eDSBReady.Text = "Ready"
                             eDWait(50)
                         Loop
                         Dim eDTools = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Project Master Table")
                         Assert.Equal(eDTools.DefaultView.ToTable(True, "Tools").Rows.Count, eDMain.eDToolsList.Rows.Count)
                         Assert.Equal(eDTools.DefaultView.ToTable(True, "ModuleName").Rows.Count, eDMain.eDKRTTools.Groups.Count)
                         Dim eDLibrary = dradaRio.dradaRioGlobals.dradaRioLibraryDataSet.Tables("Library Master Table")
                         Assert.Equal(eDLibrary.DefaultView.ToTable(True, "Group Name").Rows.Count, eDMain.eDKRTLibrary.Groups.Count)
                         Dim eDDevices = dradaRio.dradaRioGlobals.dradaRioDeviceLibraryDataSet.Tables("Device Library Master Table")
                         Assert.Equal(eDDevices.DefaultView.ToTable(True, "Device Category").Rows.Count, eDMain.eDKRTDeviceLibrary.Groups.Count)
                         ' Theme Setting of the shipped data: light theme, both calculators.
                         eDMain.eDKToolsShortCut.SelectedPage = eDMain.eDKCalculator
                         Assert.Equal("True False True True", String.Join(" ", eDMain.eDKRGBStyleWin10Light.Checked, eDMain.eDKRGBStyleWin10Dark.Checked, eDMain.eDCalculator.Visible, eDMain.eDKNPowerCalculator.Visible))
                         eDMain.eDKToolsShortCut.SelectedPage = eDMain.eDKTools
                         Assert.Equal(ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver, eDMain.eDKryptonManager.GlobalPaletteMode)
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDToolFitsItsWindowOnTheShippedSettings()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         ' Theme Setting of the shipped data: tools in windows of their own, their page bars as icons.
                         Dim eDMain = dradaRio.My.MyProject.Forms.eDMainF
                         Assert.Equal("Open Tools In New Window Icon", eDMain.eDTabSelectionT.Text & " " & eDMain.eDTabControlTextT.Text)
                         Dim eDTool As dradaRio.eDCapacitorSizingF = eDOpenTool("Capacitor Sizing")
                         ' Its rightmost input, the scheme choice, lies inside the window's client area.
                         Assert.True(eDTool.RectangleToScreen(eDTool.ClientRectangle).Contains(eDTool.SchemeT.RectangleToScreen(eDTool.SchemeT.ClientRectangle)))
                         eDTool.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub eDStartedWithoutAProjectToolsReadNewProject()
        eDOnUIThread(Sub()
                         eDStartBehindLicence()
                         Dim eDTool As dradaRio.eDReactorSizingF = eDOpenTool("Reactor Sizing")
                         Assert.Equal("New Project", eDTool.ProjectNameT.Text)
                         Assert.Equal("dradaRio - Reactor Sizing (New Project)", eDTool.Text)
                         eDTool.Close()
                     End Sub)
    End Sub
End Class
