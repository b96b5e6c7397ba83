''' <summary>
''' The program's start: one instance only; the welcome window shows while the globals are read
''' and the licence is checked; then the main window runs with the sign-in over it, shown once the message loop
''' runs the main window (Mono passes Enabled to the window of a form the loop runs only if it was set before: the
''' sign-in's Load would leave the main window ignoring every click and key after sign-in). A project file
''' given on the command line goes into the main window's Tag, which its Load opens; without one the Tag is
''' empty (not the designer's "Data Modified"), so the project name stays "New Project".
''' </summary>
Module dradaRioStart
    <STAThread()>
    Public Sub Main(ByVal eDArguments() As String)
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        dradaRioErrorMsgHeaderInitialisation()
        If dradaRioInstanceCheck() Then End

        eDWelcomeF.Show()
        Application.DoEvents()
        dradaRioGlobalsInitialisation()
        eDWelcomeF.Hide()

        eDMainF.Tag = If(eDArguments.Length > 0, eDArguments(0), "")
        AddHandler eDMainF.Shown, Sub() eDLoginF.Show(eDMainF)
        Application.Run(eDMainF)
    End Sub
End Module
