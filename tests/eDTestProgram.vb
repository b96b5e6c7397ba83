Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports DevComponents.DotNetBar
Imports Xunit

''' <summary>
''' What the tests share: the program folder set back to the shipped data, this machine's licence
''' written into the test's own copy of that data, and a user who answers the programs' task
''' dialogs (through the dialog's own Close) while noting what each one said.
''' </summary>
Public Module eDTestProgram
    Public ReadOnly eDDialogTexts As New List(Of String)
    Private eDAnswerTimer As Windows.Forms.Timer
    Private ReadOnly eDWork As New BlockingCollection(Of Action)
    Private eDUIThread As Thread
    Private eDUIControl As Control
    Private eDStarted As Boolean

    ''' <summary>
    ''' Runs a test's steps on the one thread that owns every window of the program, as its message
    ''' loop would; an assertion that fails there fails the test.
    ''' </summary>
    Public Sub eDOnUIThread(ByVal eDSteps As Action)
        SyncLock eDWork
            If eDUIThread Is Nothing Then
                eDUIThread = New Thread(Sub()
                                            eDUIControl = New Control()
                                            eDUIControl.CreateControl()
                                            For Each eDStep In eDWork.GetConsumingEnumerable()
                                                eDStep()
                                            Next
                                        End Sub) With {.IsBackground = True}
                eDUIThread.SetApartmentState(ApartmentState.STA)
                eDUIThread.Start()
            End If
        End SyncLock
        Dim eDDone As New ManualResetEventSlim(False)
        Dim eDFault As Exception = Nothing
        eDWork.Add(Sub()
                       Try
                           eDSteps()
                       Catch ex As Exception
                           eDFault = ex
                       Finally
                           eDDone.Set()
                       End Try
                   End Sub)
        If Not eDDone.Wait(TimeSpan.FromSeconds(120)) Then
            ' A window nobody answers would hold every later test: close the modal ones, as a user
            ' giving up would, and fail this test.
            eDUIControl.BeginInvoke(New Action(Sub()
                                                   For Each eDForm In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                                       eDForm.Close()
                                                   Next
                                               End Sub))
            eDDone.Wait(TimeSpan.FromSeconds(30))
            Throw New TimeoutException("The test's steps did not finish: a window waited for an answer.")
        End If
        If eDFault IsNot Nothing Then ExceptionDispatchInfo.Capture(eDFault).Throw()
    End Sub

    ''' <summary>
    ''' Opens a tool as the tools list does (eDKProjectToolsF.eDProjectToolsOpen), with the tool
    ''' permitted in the test's own copy of the project data, in a window or (given) a tab; gives the tool's form.
    ''' </summary>
    Public Function eDOpenTool(ByVal eDTool As String, Optional ByVal eDAddForm As String = "Open Tools In New Window") As Form
        eDStartBehindLicence()
        ' The tools workspace sits in the main window as an open project puts it, so the tool's Load runs.
        Dim eDTools = dradaRio.My.MyProject.Forms.eDKProjectToolsF
        If eDTools.eDKDWTools.Parent IsNot dradaRio.My.MyProject.Forms.eDMainF.eDMainPanel Then dradaRio.My.MyProject.Forms.eDMainF.eDMainPanel.Controls.Add(eDTools.eDKDWTools)
        eDTools.eDKDWTools.Visible = True
        eDTools.eDKDWTools.BringToFront()
        Dim eDRow As DataRow = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables("Project Master Table").Select("[Tools]='" & eDTool & "'")(0)
        eDRow("Tools Permission Status") = True
        ' The user's choice of the Add Form setting: each tool in a window of its own, or in a tab.
        dradaRio.My.MyProject.Forms.eDMainF.eDTabSelectionT.Text = eDAddForm
        dradaRio.My.MyProject.Forms.eDKProjectToolsF.eDProjectToolsOpen(eDTool)
        eDWait(100)
        Return dradaRio.My.MyProject.Forms.eDKProjectToolsF.eDCreateFormObjectInstance(eDRow("Form Name"))
    End Function

    Public Function eDProgramDir() As String
        Return Path.GetDirectoryName(GetType(dradaRio.eDMainF).Assembly.Location)
    End Function

    ''' <summary>A connection of the program's own OleDb classes (each program compiles its own).</summary>
    Public Function eDConnection(ByVal eDProgram As Assembly, ByVal eDFile As String) As Object
        Return Activator.CreateInstance(eDProgram.GetType("System.Data.OleDb.OleDbConnection"), "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eDFile)
    End Function

    ''' <summary>Puts the shipped data files back into the program folder: a fresh, unlicensed install.</summary>
    Public Sub eDFreshInstall()
        Dim eDDir As String = eDProgramDir()
        For Each eDFile In {"dradaRio.eDB", "dradaRio.eDB.1", "dradaRio.eDB.2", "dradaRioProject.eDB", "dradaRioLibrary.eDB", "dradaRioDeviceLibrary.eDB"}
            File.Delete(Path.Combine(eDDir, eDFile))
        Next
        For Each eDFile In Directory.GetFiles(Path.Combine(eDDir, "shipped"))
            File.Copy(eDFile, Path.Combine(eDDir, Path.GetFileName(eDFile)), True)
        Next
    End Sub

    ''' <summary>Writes this machine's drive serial (and a run after the first) into the test's copy of the Licensee row.</summary>
    Public Sub eDLicenseThisMachine()
        Dim eDDir As String = eDProgramDir()
        dradaRio.dradaRioGlobals.dradaRioDefaultProgramDir = eDDir
        dradaRio.dradaRioGlobals.dradaRioJoinDataBase()
        dradaRio.dradaRioGlobals.dradaRioMDBConnection = eDConnection(GetType(dradaRio.eDMainF).Assembly, eDDir & "\dradaRio.eDB")
        Dim eDLicensee As DataTable = dradaRio.dradaRioGlobals.dradaRioDataTableRead("Licensee", dradaRio.dradaRioGlobals.dradaRioMDBConnection)
        Dim eDDrives As Object = CreateObject("Scripting.FileSystemObject")
        eDLicensee.Rows(0)("Installation Drive Sr No") = eDDrives.GetDrive(eDDrives.GetDriveName(eDDir)).SerialNumber.ToString
        eDLicensee.Rows(0)("FirstRun") = False
        dradaRio.dradaRioGlobals.dradaRioDataTableStore(eDLicensee, dradaRio.dradaRioGlobals.dradaRioMDBConnection)
        dradaRio.dradaRioGlobals.dradaRioSplitDataBase()
    End Sub

    ''' <summary>
    ''' Starts the program as its Sub Main does, on this machine's licensed copy of the data: the
    ''' initialisation reads its data and passes the licence checks, then the main window shows with
    ''' the sign-in over it. Dialogs are answered with the given button.
    ''' </summary>
    Public Sub eDStartBehindLicence()
        If eDStarted Then Return
        eDStarted = True
        eDFreshInstall()
        eDLicenseThisMachine()
        eDAnswerDialogs(eTaskDialogResult.Ok)
        dradaRio.dradaRioGlobals.dradaRioGlobalsInitialisation()
        Do Until dradaRio.dradaRioGlobals.dradaRioProjectToolsTablesLoaded AndAlso dradaRio.dradaRioGlobals.dradaRioLibraryTablesLoaded AndAlso dradaRio.dradaRioGlobals.dradaRioDeviceLibraryTablesLoaded
            eDWait(20)
        Loop
        ' No project file on the command line: Sub Main gives the main window an empty Tag.
        dradaRio.My.MyProject.Forms.eDMainF.Tag = ""
        dradaRio.My.MyProject.Forms.eDMainF.Show()
        dradaRio.My.MyProject.Forms.eDLoginF.Show(dradaRio.My.MyProject.Forms.eDMainF)
        eDWait(200)
        eDSignIn(0, "eDAdmin2024")
    End Sub

    ''' <summary>Signs in on the sign-in window as a user does: picks the user, types the password, clicks OK.</summary>
    Public Sub eDSignIn(ByVal eDUserIndex As Integer, ByVal eDPassword As String)
        Dim eDLogin As dradaRio.eDLoginF = dradaRio.My.MyProject.Forms.eDLoginF
        If Not eDLogin.Visible Then eDLogin.Show(dradaRio.My.MyProject.Forms.eDMainF)
        eDLogin.eDUserID.SelectedIndex = eDUserIndex
        eDLogin.eDPW.Text = eDPassword
        eDLogin.eDKBOk.PerformClick()
        eDWait(100)
    End Sub

    ''' <summary>Answers every task dialog that opens with the given button, noting its header and text.</summary>
    Public Sub eDAnswerDialogs(ByVal eDAnswer As eTaskDialogResult)
        eDDialogTexts.Clear()
        If eDAnswerTimer Is Nothing Then
            eDAnswerTimer = New Windows.Forms.Timer With {.Interval = 50}
            AddHandler eDAnswerTimer.Tick, AddressOf eDAnswerOpenDialog
        End If
        eDAnswerTimer.Tag = eDAnswer
        eDAnswerTimer.Start()
    End Sub

    Private Sub eDAnswerOpenDialog(sender As Object, e As EventArgs)
        For Each eDForm As Form In Application.OpenForms
            If eDForm.GetType().Name = "TaskDialogForm" AndAlso eDForm.Visible Then
                Dim eDText As String = ""
                For Each eDName In {"Header", "Text"}
                    For Each eDLabel In eDForm.Controls.Find(eDName, True)
                        eDText &= eDLabel.Text & vbLf
                    Next
                Next
                eDDialogTexts.Add(eDText)
                TaskDialog.Close(CType(eDAnswerTimer.Tag, eTaskDialogResult))
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Answers the program's next save-file (or open-file) dialog as a user would: types the name, clicks Save (Open).</summary>
    Public Sub eDAnswerFileDialog(ByVal eDFile As String, Optional ByVal eDTitle As String = "dradaRio - Save", Optional ByVal eDButton As String = "Save")
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     For Each eDForm As Form In Application.OpenForms
                                         If eDForm.Visible AndAlso eDForm.Text.StartsWith(eDTitle) Then
                                             eDTimer.Stop()
                                             Dim eDAll As New List(Of Control)(dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(eDForm))
                                             eDAll.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = eDFile
                                             eDAll.OfType(Of Button)().First(Function(b) b.Text.Contains(eDButton)).PerformClick()
                                             Exit For
                                         End If
                                     Next
                                 End Sub
        eDTimer.Start()
    End Sub

    ''' <summary>Saves a tool's calculation to a new scratch-work file as the user does (its eDSaveProject clicked, a fresh temp path typed), checks that the named project table kept its rows, and gives the file read back (and its path).</summary>
    Public Function eDSaveScratchWork(ByVal eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny, Optional ByVal eDProjectTable As String = Nothing, Optional ByRef eDFile As String = Nothing) As DataSet
        Dim eDTables As DataTableCollection = dradaRio.dradaRioGlobals.dradaRioProjectToolsDataSet.Tables
        Dim eDRows As Integer = If(eDProjectTable Is Nothing, 0, eDTables(eDProjectTable).Rows.Count)
        eDFile = Path.Combine(Path.GetTempPath(), "eDScratch" & Guid.NewGuid().ToString("N") & ".eDx")
        eDAnswerFileDialog(eDFile)
        eDSaveProject.PerformClick()
        If eDProjectTable IsNot Nothing Then Assert.Equal(eDRows, eDTables(eDProjectTable).Rows.Count)
        Dim eDSaved As New DataSet : eDSaved.ReadXml(eDFile)
        Return eDSaved
    End Function

    ''' <summary>Runs a step under a culture that writes decimals with a comma (de-DE), then puts the culture back.</summary>
    Public Sub eDUnderCommaDecimalCulture(ByVal eDStep As Action)
        Dim eDCulture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            eDStep()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = eDCulture
        End Try
    End Sub

    ''' <summary>Opens a scratch-work file into a tool as the user does: its eDOpenProject clicked, the open dialog answered with the file.</summary>
    Public Sub eDOpenScratchWork(ByVal eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny, ByVal eDFile As String)
        eDAnswerFileDialog(eDFile, "dradaRio - Open", "Open")
        eDOpenProject.PerformClick()
    End Sub

    ''' <summary>The button a user sees inside a window part that shows the given image (a button spec's face, a tab's icon).</summary>
    Public Function eDShownButton(ByVal eDIn As Control, ByVal eDImage As Image) As ButtonBase
        Return dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(eDIn).OfType(Of ButtonBase)().Single(Function(b) b.Visible AndAlso b.Image Is eDImage)
    End Function

    ''' <summary>Clicks a menu, toolbar or ribbon item on screen, as a user does.</summary>
    Public Sub eDClickOnScreen(ByVal eDItem As ToolStripItem)
        eDClickOnScreen(eDItem.Owner.PointToScreen(New Point(eDItem.Bounds.X + eDItem.Bounds.Width \ 2, eDItem.Bounds.Y + eDItem.Bounds.Height \ 2)))
    End Sub

    ''' <summary>Clicks the middle of a control on screen, as a user does.</summary>
    Public Sub eDClickOnScreen(ByVal eDControl As Control)
        eDClickOnScreen(eDControl.PointToScreen(New Point(eDControl.Width \ 2, eDControl.Height \ 2)))
    End Sub

    Private Sub eDClickOnScreen(ByVal eDAt As Point)
        Process.Start("xdotool", "mousemove " & eDAt.X & " " & eDAt.Y & " sleep 0.2 click 1").WaitForExit()
        eDWait(500)
    End Sub

    ''' <summary>Lets the window messages run for a while, as the user waits.</summary>
    Public Sub eDWait(ByVal eDMilliseconds As Integer)
        Dim eDUntil As Date = Date.Now.AddMilliseconds(eDMilliseconds)
        Do While Date.Now < eDUntil
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module
