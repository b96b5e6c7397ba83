Imports System.Data.OleDb
Imports System.IO
Imports DevComponents.DotnetBar
Imports System.Net
Imports System.IO.Compression
Imports System.Text
Imports System.Security.AccessControl
Imports Newtonsoft.Json.Linq
''' <summary>
''' Holds the application's shared connections, streams and web license results, and supplies
''' helpers that show task dialogs and message boxes, validate inputs, load OleDb tables, write
''' registry entries, open folder permissions and make backups. The database file is kept encrypted
''' and split in two: dradaRioSplitDataBase closes the main connection, encrypts in place and
''' splits, while dradaRioJoinDatabase joins the parts and decrypts, both through
''' dradaRioEncryptFile and dradaRioDecryptFile. dradaRioReadWebSiteData fills the web result fields
''' that dradaRioModuleSelection then reads to check nodes in the tools tree.
''' dradaRioErrorMsgHeaderInitialisation must run before the header texts are used. The split, join
''' and web routines share one reader and one writer, so their calls must not overlap.
''' </summary>
Module cytaVikGlobal
    '------------------------------------------------------------------------------------------------------
    Public dradaRioMainConnection As OleDbConnection
    Public dradaRioTempConnection As OleDbConnection
    Public dradaRioDBCommand As OleDbCommand
    ''' <summary>
    ''' Shared reader and writer reused by dradaRioSplitDataBase, dradaRioJoinDatabase and
    ''' dradaRioReadWebSiteData; each reassigns them, so a call that overlaps another would replace
    ''' a stream still in use.
    ''' </summary>
    Public dradaRioStreamWriter As StreamWriter
    Public dradaRioStreamReader As StreamReader
    Public dradaRioDataTable As DataTable
    Public dradaRioDataTableContent As DataTable
    ''' <summary>
    ''' This field and the module list, result and message fields below are filled by
    ''' dradaRioReadWebSiteData from the first record of the DATA list; on failure only the message
    ''' field changes, to a fixed error text.
    ''' </summary>
    Public dradaRioLicenseeNameFromWeb As String
    ''' <summary>
    ''' Read by dradaRioModuleSelection as one plain string: a top-level tree node is enabled when
    ''' its text occurs anywhere inside it.
    ''' </summary>
    Public dradaRioModulesListFromWeb As String
    Public dradaRioSoftwareIDT As String
    Public dradaRioResultFromWeb As String
    Public dradaRioMessageFromWeb As String
    ''' <summary>
    ''' Recreated on every encrypt or decrypt call, so no state carries over between calls.
    ''' </summary>
    Private eDEnCryptDecrypt As eDCrypt.eDCrypt
    '------------------------------------------------------------------------------------------------------
    Public dradaRioErrorMsgHeader(15) As String
    '------------------------------------------------------------------------------------------------------
    Public dradaRioCommand1 As New Command
    Public dradaRioCommand2 As New Command
    Public dradaRioCommand3 As New Command
    ''' <summary>
    ''' Guards against attaching the Executed handlers more than once; without it each dialog call
    ''' would add another handler to the shared commands, and one click would run the close handler
    ''' once per earlier call.
    ''' </summary>
    Private dradaRioCommandHandlersAdded As Boolean = False
    '=========================================================================================================================================================
    Public Function dradaRioInstallHDDSrNo(eDDestinationPath As String) As String
        Dim eDeSerialNumber
        ' Late-bound COM call to Scripting.FileSystemObject, which needs Windows and Option Strict
        ' Off: GetDriveName reduces the path to its drive, e.g. "C:\Program Files\x" gives "C:",
        ' and GetDrive returns that drive's object.
        Dim eDriveObject = CreateObject("Scripting.FileSystemObject")
        eDeSerialNumber = eDriveObject.GetDrive(eDriveObject.GetDriveName(eDDestinationPath))
        ' A drive that is not ready yields the text "-1" instead of a serial number, so callers
        ' must treat that value as no serial.
        If eDeSerialNumber.IsReady Then
            ' SerialNumber is the volume serial as a number, returned as its decimal text.
            Return eDeSerialNumber.SerialNumber.ToString
        Else
            Return "-1".ToString
        End If
    End Function
    '---------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Function dradaRioDataTableRead(ByVal eDTableName As String, ByVal eDConnection As OleDbConnection) As DataTable
        Dim eDOleDbData As New OleDbDataAdapter
        Dim eDDataTable As New DataSet
        eDDataTable.Reset()
        ' The table name is wrapped in brackets so names with spaces work, e.g. "Cable List" gives
        ' SELECT * FROM [Cable List].
        eDOleDbData = New OleDbDataAdapter("SELECT * FROM [" & eDTableName & "]", eDConnection)
        If Not eDOleDbData Is Nothing Then
            ' Fill opens the connection if it is closed and closes it again afterwards, while an
            ' open connection is left open; query or connection errors are thrown to the caller.
            eDOleDbData.Fill(eDDataTable, eDTableName)
        Else
            Return Nothing
        End If
        ' The DataSet was reset and then filled with exactly one table, so index 0 is the table
        ' just read.
        Return eDDataTable.Tables(0)
    End Function

    '--------------------------------------------------------------------------------------------------------
    Public Sub dradaRioErrorMsgHeaderInitialisation()
        ' Must run before any code indexes dradaRioErrorMsgHeader; the array holds 16 slots, 0 to
        ' 15, and the encrypt and decrypt error paths use slot 0 as their dialog header.
        dradaRioErrorMsgHeader(0) = "Fatal Error"
        dradaRioErrorMsgHeader(1) = "Program Error"
        dradaRioErrorMsgHeader(2) = "Library Error"
        dradaRioErrorMsgHeader(3) = "User Input Error"
        dradaRioErrorMsgHeader(4) = "Input(s) Change"
        dradaRioErrorMsgHeader(5) = "Data Update"
        dradaRioErrorMsgHeader(6) = "Report Generated"
        dradaRioErrorMsgHeader(7) = "Data Saved"
        dradaRioErrorMsgHeader(8) = "Delete Confirmation"
        dradaRioErrorMsgHeader(9) = "Confirm Action"
        dradaRioErrorMsgHeader(10) = "dradaRio - ToolTip"
        dradaRioErrorMsgHeader(11) = "Information"
        dradaRioErrorMsgHeader(12) = "Network Error"
        dradaRioErrorMsgHeader(13) = "Calculation Error"
        dradaRioErrorMsgHeader(14) = "Software Security Error"
        dradaRioErrorMsgHeader(15) = "UnKnown Error"
    End Sub

    '================================================================================================================================================================================
    ''' <summary>
    ''' dradaRioTaskDLG : Dialog Box (Toolkit Microsoft Taskdialog) with self contained function
    ''' </summary>
    ''' <param name="eDMSGHeader">Message Box Header Text</param>
    ''' <param name="eDPMSG">Task Dialog PMask</param>
    ''' <param name="eDIcon">Task Dialog Icon selection</param>
    ''' <param name="eDOkB">Ok Button</param>
    ''' <param name="eDYesB">Yes Button</param>
    ''' <param name="eDNoB">No Button</param>
    ''' <param name="eDCancelB">Cancel Button</param>
    ''' <param name="eDCloseB">Close Button</param>
    ''' <param name="eDRetryB">Retry Button</param>
    ''' <param name="eDRadioB">3 Command Button</param>
    ''' <param name="eDCommandButton">3 Command Button</param>
    ''' <param name="eDChBoxText">Task Dialog ChecBox Text</param>
    ''' <param name="eDChBoxState">Task Dialog ChecBox State</param>
    ''' <param name="eDFooterText">Footer Text</param>
    ''' <param name="eDFooterTextHL">Highlighted Footer Text</param>
    ''' <param name="eDFooterIcon">Footer Icon selection</param>
    ''' <returns>DialogResult</returns>
    Public Function dradaRioTaskDLG(eDMSGHeader As String,
                                   eDPMSG As String,
                                   eDIcon As MessageBoxIcon,
                                   eDOkB As String,
                                   eDYesB As String,
                                   eDNoB As String,
                                   eDCancelB As String,
                                   eDCloseB As String,
                                   eDRetryB As String,
                                   eDRadioB As String,
                                   eDCommandButton As String,
                                   eDChBoxText As String,
                                   eDChBoxState As Boolean,
                                   eDFooterText As String,
                                   eDFooterTextHL As String,
                                   eDFooterIcon As MessageBoxIcon) As System.Windows.Forms.DialogResult
        Dim eDButton As DevComponents.DotNetBar.eTaskDialogButton
        Dim dradaRioStyles As DevComponents.DotNetBar.StyleManager

        Dim dradaRioRes As DevComponents.DotNetBar.eTaskDialogResult
        Dim dradaRioTaskD As New DevComponents.DotNetBar.TaskDialogInfo()
        dradaRioStyles = New DevComponents.DotNetBar.StyleManager()

        ' Registered on the first call only; the shared commands keep these handlers for the rest
        ' of the run.
        If Not dradaRioCommandHandlersAdded Then
            AddHandler dradaRioCommand1.Executed, AddressOf dradaRioComm1_Executed
            AddHandler dradaRioCommand2.Executed, AddressOf dradaRioComm2_Executed
            AddHandler dradaRioCommand3.Executed, AddressOf dradaRioComm3_Executed
            dradaRioCommandHandlersAdded = True
        End If

        dradaRioTaskD.FormCloseEnabled = True
        dradaRioTaskD.TopMost = True
        ' eDButton starts with no flags; each argument adds its flag only when it equals the exact
        ' label, so callers pass text such as "NoYes" to leave a button out. E.g. "Ok", "NoYes",
        ' "NoNo" gives a dialog with only Ok.
        If eDOkB = "Ok" Then eDButton = eDButton Or DevComponents.DotNetBar.eTaskDialogButton.Ok
        If eDYesB = "Yes" Then eDButton = eDButton Or DevComponents.DotNetBar.eTaskDialogButton.Yes
        If eDNoB = "No" Then eDButton = eDButton Or DevComponents.DotNetBar.eTaskDialogButton.No
        If eDCancelB = "Cancel" Then eDButton = eDButton Or DevComponents.DotNetBar.eTaskDialogButton.Cancel
        If eDCloseB = "Close" Then eDButton = eDButton Or DevComponents.DotNetBar.eTaskDialogButton.Close
        If eDRetryB = "Retry" Then eDButton = eDButton Or DevComponents.DotNetBar.eTaskDialogButton.Retry
        If eDChBoxState = False Then eDChBoxText = ""
        dradaRioTaskD.Title = "dradaRio"
        dradaRioTaskD.Header = eDMSGHeader
        dradaRioTaskD.Text = eDPMSG
        ' Each WinForms icon becomes a fixed numeric eTaskDialogIcon value; where two WinForms
        ' names share one enum value, Select Case takes the first matching Case.
        Select Case eDIcon
            Case MessageBoxIcon.Question
                dradaRioTaskD.TaskDialogIcon = CType(10, DevComponents.DotNetBar.eTaskDialogIcon)
            Case MessageBoxIcon.Exclamation
                dradaRioTaskD.TaskDialogIcon = CType(7, DevComponents.DotNetBar.eTaskDialogIcon)
            Case MessageBoxIcon.Hand
                dradaRioTaskD.TaskDialogIcon = CType(9, DevComponents.DotNetBar.eTaskDialogIcon)
            Case MessageBoxIcon.Asterisk
                dradaRioTaskD.TaskDialogIcon = CType(11, DevComponents.DotNetBar.eTaskDialogIcon)
            Case MessageBoxIcon.None
                dradaRioTaskD.TaskDialogIcon = CType(0, DevComponents.DotNetBar.eTaskDialogIcon)
            Case MessageBoxIcon.Error
                dradaRioTaskD.TaskDialogIcon = CType(18, DevComponents.DotNetBar.eTaskDialogIcon)
            Case MessageBoxIcon.Stop
                dradaRioTaskD.TaskDialogIcon = CType(18, DevComponents.DotNetBar.eTaskDialogIcon)
            Case MessageBoxIcon.Warning
                dradaRioTaskD.TaskDialogIcon = CType(3, DevComponents.DotNetBar.eTaskDialogIcon)
            Case MessageBoxIcon.Information
                dradaRioTaskD.TaskDialogIcon = CType(13, DevComponents.DotNetBar.eTaskDialogIcon)
        End Select
        dradaRioTaskD.DialogButtons = eDButton
        '------------------------------------------------------------------------------------------------------------------------------
        If eDFooterText Is Nothing And eDFooterTextHL Is Nothing Then
            dradaRioTaskD.FooterText = Nothing
        Else
            dradaRioTaskD.FooterText = eDFooterText & vbCrLf & eDFooterTextHL
        End If

        ' Footer images are taken by index from the main setup form's eDMsgBoxIcon image list,
        ' which must be loaded before a dialog with a footer icon is shown; None removes the
        ' image.
        Select Case eDFooterIcon
            Case MessageBoxIcon.Information
                dradaRioTaskD.FooterImage = dradaRioMainSetup.eDMsgBoxIcon.Images(1)
            Case MessageBoxIcon.Error
                dradaRioTaskD.FooterImage = dradaRioMainSetup.eDMsgBoxIcon.Images(2)
            Case MessageBoxIcon.Exclamation
                dradaRioTaskD.FooterImage = dradaRioMainSetup.eDMsgBoxIcon.Images(3)
            Case MessageBoxIcon.Stop
                dradaRioTaskD.FooterImage = dradaRioMainSetup.eDMsgBoxIcon.Images(4)
            Case MessageBoxIcon.Information
                dradaRioTaskD.FooterImage = dradaRioMainSetup.eDMsgBoxIcon.Images(0)
            Case MessageBoxIcon.None
                dradaRioTaskD.FooterImage = Nothing
            Case MessageBoxIcon.Question
                dradaRioTaskD.FooterImage = dradaRioMainSetup.eDMsgBoxIcon.Images(5)
            Case MessageBoxIcon.Error
                dradaRioTaskD.FooterImage = dradaRioMainSetup.eDMsgBoxIcon.Images(6)
            Case MessageBoxIcon.Warning
                dradaRioTaskD.FooterImage = dradaRioMainSetup.eDMsgBoxIcon.Images(7)
        End Select
        '------------------------------------------------------------------------------------------------------------------------------
        Select Case eDCommandButton
            Case "NoCommandButton"
                dradaRioTaskD.Buttons = Nothing
            Case "1"
                dradaRioTaskD.Buttons = {dradaRioCommand1}
            Case "2"
                dradaRioTaskD.Buttons = {dradaRioCommand1, dradaRioCommand2}
            Case "3"
                dradaRioTaskD.Buttons = {dradaRioCommand1, dradaRioCommand2, dradaRioCommand3}
        End Select
        ' Radio buttons reuse the same three Command objects, so the same string convention and
        ' the same Custom1 to Custom3 results apply.
        Select Case eDRadioB
            Case "NoRadioButton"
                dradaRioTaskD.RadioButtons = Nothing
            Case "1"
                dradaRioTaskD.RadioButtons = {dradaRioCommand1}
            Case "2"
                dradaRioTaskD.RadioButtons = {dradaRioCommand1, dradaRioCommand2}
            Case "3"
                dradaRioTaskD.RadioButtons = {dradaRioCommand1, dradaRioCommand2, dradaRioCommand3}
        End Select
        '------------------------------------------------------------------------------------------------------------------------------

        dradaRioMainSetup.Focus()
        ' Fixed numeric enum values pick the dialog background and the style manager's style.
        dradaRioTaskD.DialogColor = CType(1, DevComponents.DotNetBar.eTaskDialogBackgroundColor)
        dradaRioStyles.ManagerStyle = CType(4, DevComponents.DotNetBar.eStyle)
        ' Show blocks until the dialog closes, either through a standard button or through a
        ' command handler calling TaskDialog.Close.
        dradaRioRes = DevComponents.DotNetBar.TaskDialog.Show(dradaRioTaskD)
        ' Translates the result for callers expecting a DialogResult: Close counts as Cancel,
        ' commands 1 to 3 come back as Yes, No and Cancel, and any other result is treated as
        ' Cancel.
        Select Case dradaRioRes
            Case DevComponents.DotNetBar.eTaskDialogResult.Cancel
                Return DialogResult.Cancel
            Case DevComponents.DotNetBar.eTaskDialogResult.Close
                Return DialogResult.Cancel
            Case DevComponents.DotNetBar.eTaskDialogResult.No
                Return DialogResult.No
            Case DevComponents.DotNetBar.eTaskDialogResult.None
                Return DialogResult.None
            Case DevComponents.DotNetBar.eTaskDialogResult.Ok
                Return DialogResult.OK
            Case DevComponents.DotNetBar.eTaskDialogResult.Retry
                Return DialogResult.Retry
            Case DevComponents.DotNetBar.eTaskDialogResult.Yes
                Return DialogResult.Yes
            Case DevComponents.DotNetBar.eTaskDialogResult.Custom1
                Return DialogResult.Yes
            Case DevComponents.DotNetBar.eTaskDialogResult.Custom2
                Return DialogResult.No
            Case DevComponents.DotNetBar.eTaskDialogResult.Custom3
                Return DialogResult.Cancel
            Case Else
                Return DialogResult.Cancel
        End Select
    End Function
    '--------------------------------------------------------------------------------------------------------
    Public Sub dradaRioComm1_Executed()
        ' Runs through the Executed event of command 1; ends the open dialog so TaskDialog.Show
        ' returns Custom1, which dradaRioTaskDLG reports as Yes.
        DevComponents.DotNetBar.TaskDialog.Close(DevComponents.DotNetBar.eTaskDialogResult.Custom1)
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Public Sub dradaRioComm2_Executed()
        ' Same for command 2: Custom2, reported as No.
        DevComponents.DotNetBar.TaskDialog.Close(DevComponents.DotNetBar.eTaskDialogResult.Custom2)
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Public Sub dradaRioComm3_Executed()
        ' Same for command 3: Custom3, reported as Cancel.
        DevComponents.DotNetBar.TaskDialog.Close(DevComponents.DotNetBar.eTaskDialogResult.Custom3)
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    Public Function dradaRioMsgBox(eDMessage As String, eDIcon As MessageBoxIcon, eDButton As MessageBoxButtons) As DialogResult
        Dim eDResult As DialogResult
        ' Thin wrapper over the Krypton message box with the fixed caption "dradaRio"; the pressed
        ' button is returned unchanged.
        eDResult = ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show(eDMessage, "dradaRio", eDButton, eDIcon)
        Return eDResult
    End Function
    '===================================================================================================================================
    Public Function dradaRioInputValidityCheck(eDMsgHeader As String, eDMsg As String, ParamArray eDControls() As Control) As Boolean
        ' Checks controls in argument order and stops at the first empty one, showing a single Ok
        ' error dialog with the caller's header and message and returning False. Other control
        ' types are passed over, and an empty list returns True. E.g. (nameBox, typeCombo) with an
        ' empty combo shows one dialog and returns False.
        For Each eDCont As Control In eDControls

            If TypeOf eDCont Is DevComponents.Editors.DoubleInput Then
                Dim eDTextBox As DevComponents.Editors.DoubleInput = CType(eDCont, DevComponents.Editors.DoubleInput)
                ' Only inputs with a positive MinValue are required; for them a value of 0 counts
                ' as not entered, while inputs allowing zero or negatives are never rejected here.
                If eDTextBox.MinValue > 0 Then
                    If eDTextBox.ToString = "" Or eDTextBox.Value = 0 Then
                        dradaRioTaskDLG(eDMsgHeader, eDMsg, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
                        Return False
                    End If
                End If

            ElseIf TypeOf eDCont Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                Dim eDCombo As DevComponents.DotNetBar.Controls.ComboBoxEx = CType(eDCont, DevComponents.DotNetBar.Controls.ComboBoxEx)
                If eDCombo.Text = "" Then
                    dradaRioTaskDLG(eDMsgHeader, eDMsg, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
                    Return False
                End If
            ElseIf TypeOf eDCont Is DevComponents.DotNetBar.Controls.TextBoxX Then
                Dim eDTextBox As DevComponents.DotNetBar.Controls.TextBoxX = CType(eDCont, DevComponents.DotNetBar.Controls.TextBoxX)
                ' Text is not trimmed, so a box holding only spaces passes.
                If eDTextBox.Text = "" Then
                    dradaRioTaskDLG(eDMsgHeader, eDMsg, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
                    Return False
                End If

            End If
        Next
        Return True
    End Function
    '===================================================================================================================================================================================
    ' SplitDataBase would be Double File Split, Copied and Encrypted
    Public Sub dradaRioSplitDataBase(eDDestinationPath As String)
        ' A Long counter lets the byte loops walk files beyond Integer range.
        Dim eCounter As Long
        ' The main connection is closed first so the database file is not held open while it is
        ' encrypted, rewritten and deleted.
        If dradaRioMainConnection.State = ConnectionState.Open Then dradaRioMainConnection.Close()
        ' Encrypts dradaRio.eDB in place, using eDTemp.eD in the same folder as scratch; on
        ' failure the encrypt routine ends the program, so the split never runs on unencrypted
        ' data.
        dradaRioEncryptFile(eDDestinationPath & "\dradaRio.eDB", eDDestinationPath & "\eDTemp.eD")
        'Split the Encrypted file
        dradaRioStreamReader = New StreamReader(eDDestinationPath & "\dradaRio.eDB")
        dradaRioStreamWriter = New StreamWriter(eDDestinationPath & "\\dradaRio.eDB.1")
        ' Part 1 gets half the length rounded by Convert.ToInt64, which rounds halves to even: a
        ' 7-byte file gives 3.5 → 4 bytes in part 1 and 3 in part 2, and a 5-byte file gives 2.5 →
        ' 2 and 3.
        For eCounter = 0 To System.Convert.ToInt64(dradaRioStreamReader.BaseStream.Length / 2) - 1
            dradaRioStreamWriter.BaseStream.WriteByte(dradaRioStreamReader.BaseStream.ReadByte)
        Next
        dradaRioStreamWriter.Close()
        dradaRioStreamWriter = New StreamWriter(eDDestinationPath & "\\dradaRio.eDB.2")
        ' Continues where the first loop stopped: only the base stream was read, so its Position
        ' equals the bytes already copied, and part 2 receives the remaining bytes in order.
        For eCounter = dradaRioStreamReader.BaseStream.Position To dradaRioStreamReader.BaseStream.Length - 1
            dradaRioStreamWriter.BaseStream.WriteByte(dradaRioStreamReader.BaseStream.ReadByte)
        Next
        dradaRioStreamWriter.Close()
        dradaRioStreamReader.Close()
        ' Afterwards only the two encrypted parts remain; dradaRioJoinDatabase reverses this.
        File.Delete(eDDestinationPath & "\dradaRio.eDB")
    End Sub
    '==========================================================================================================================================================================
    ' Joint Database would Merge two Encrypted file and decrypt the file
    Public Sub dradaRioJoinDatabase(eDDestinationPath As String)
        Dim eCounter As Long
        ' Rebuilds dradaRio.eDB by appending all of part 1 and then all of part 2, the reverse of
        ' dradaRioSplitDataBase; both parts must exist in the folder, and their order matters
        ' because the bytes are only concatenated.
        dradaRioStreamWriter = New StreamWriter(eDDestinationPath & "\dradaRio.eDB")
        dradaRioStreamReader = New StreamReader(eDDestinationPath & "\dradaRio.eDB.1")
        For eCounter = 0 To dradaRioStreamReader.BaseStream.Length - 1
            dradaRioStreamWriter.BaseStream.WriteByte(dradaRioStreamReader.BaseStream.ReadByte)
        Next
        dradaRioStreamReader.Close()
        dradaRioStreamReader = New StreamReader(eDDestinationPath & "\dradaRio.eDB.2")
        For eCounter = 0 To dradaRioStreamReader.BaseStream.Length - 1
            dradaRioStreamWriter.BaseStream.WriteByte(dradaRioStreamReader.BaseStream.ReadByte)
        Next
        dradaRioStreamReader.Close()
        dradaRioStreamWriter.Close()
        ' The parts are deleted before decryption, so if decryption fails, ending the program,
        ' only the joined encrypted file is left.
        File.Delete(eDDestinationPath & "\dradaRio.eDB.1")
        File.Delete(eDDestinationPath & "\dradaRio.eDB.2")
        ' Decrypts in place through the eDTemp.eD scratch file, leaving a readable database for
        ' the main connection to open.
        dradaRioDecryptFile(eDDestinationPath & "\dradaRio.eDB", eDDestinationPath & "\eDTemp.eD")
    End Sub
    '================================================================================================================================================
    Public Function dradaRioInstallationRegistryCheck() As Boolean
        ' Returns True only when the dradaRio value is absent, after creating the key and writing
        ' the value, so any later call returns False. Writing under HKEY_LOCAL_MACHINE needs
        ' administrator rights, and errors are not caught here.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\EVTAVIO", "dradaRio", Nothing) Is Nothing Then
            My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\EVTAVIO")
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\EVTAVIO", "dradaRio", "1.0.1.0")
            Return True
        Else
            Return False
        End If
    End Function
    '======================================================================================================================================================================
    ' This function would sets the registry setting that allows everyone access for the dradaRio folder
    Public Function dradaRioFolderGrantAccess(eDFolderLocation As String) As Boolean
        ' Returns True once the rule is stored; any failure other than the platform case below
        ' returns False.
        Try
            Dim ePdinfo As New DirectoryInfo(eDFolderLocation)
            Dim eDsecurity As DirectorySecurity = ePdinfo.GetAccessControl()
            ' Allow rule for the Everyone well-known SID with Modify rights, inherited by
            ' subfolders and files; NoPropagateInherit limits inheritance to the folder's direct
            ' children.
            eDsecurity.AddAccessRule(New FileSystemAccessRule(New System.Security.Principal.SecurityIdentifier(System.Security.Principal.WellKnownSidType.WorldSid, Nothing), _
                        FileSystemRights.Modify, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, _
                        PropagationFlags.NoPropagateInherit, AccessControlType.Allow))
            ePdinfo.SetAccessControl(eDsecurity)
            Return True
        Catch ex As PlatformNotSupportedException
            ' Mono on Unix keeps no Windows access lists: everyone gets access through the
            ' folder's mode bits instead, and its sticky bit lets only a file's owner remove or
            ' replace it.
            Try
                ' Backslashes from Windows-style paths become the platform separator, e.g.
                ' "data\dradaRio" becomes "data/dradaRio".
                Dim eDUnixFolder As New Mono.Unix.UnixDirectoryInfo(eDFolderLocation.Replace("\"c, IO.Path.DirectorySeparatorChar))
                ' ACCESSPERMS is read, write and execute for owner, group and others (mode 777),
                ' here combined with the sticky bit.
                eDUnixFolder.Protection = Mono.Unix.Native.FilePermissions.ACCESSPERMS Or Mono.Unix.Native.FilePermissions.S_ISVTX
                Return True
            Catch eDUnixEx As Exception
                Return False
            End Try
        Catch ex As Exception
            Return False
        End Try
    End Function

    '=====================================================================================================================================================================
    Public Function dradaRioFileExtensionRegistryCheck(eDfileExtension As String) As String
        ' Starts empty and stays empty when the extension is not registered or its key has no
        ' default value.
        Dim eDRegistryKey As String = ""
        Dim eDKeyValue As String
        ' Scans every subkey name under HKEY_CLASSES_ROOT and compares it with the extension
        ' ignoring case, so ".EDTOOL" matches ".eDTool".
        For Each eDKeyValue In Microsoft.Win32.Registry.ClassesRoot.GetSubKeyNames()
            If String.IsNullOrEmpty(eDKeyValue) Then
            ElseIf String.Compare(eDKeyValue, eDfileExtension, True) = 0 Then
                ' Convert.ToString turns a missing default value into an empty string, so an
                ' extension key without one stops the scan with the empty result.
                If System.Convert.ToString(Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(eDKeyValue).GetValue("")).Length = 0 Then
                    Exit For
                ElseIf eDRegistryKey.Length = 0 Then
                    ' The default value of an extension key names its file type; after
                    ' dradaRioFileExtensionRegister, ".eDTool" returns "dradaRio Project Tools".
                    eDRegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(eDKeyValue).GetValue("").ToString
                    eDfileExtension = eDRegistryKey
                    Return eDRegistryKey
                ElseIf Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(eDKeyValue).GetValue("").ToString.Length = 0 Then
                    eDRegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(eDKeyValue).GetValue("").ToString
                End If
                Exit For
            End If
        Next
        Return eDRegistryKey
    End Function
    '=====================================================================================================================================================================
    Public Function dradaRioFileExtensionRegister(eDDestinationLocation As String) As Boolean
        Try


            ' .eDTool files are mapped to the file type "dradaRio Project Tools", which carries
            ' the open command and the icon.
            Dim eDextension As String = ".eDTool"
            Dim eDdescription As String = "dradaRio Project Tools"
            Dim eDapplicationFile As FileInfo
            Dim eDiconFile As FileInfo = Nothing
            ' The program is expected in a dradaRio subfolder of the given location, and the same
            ' executable supplies the icon.
            eDapplicationFile = New FileInfo(eDDestinationLocation & "\dradaRio\dradaRio.exe")
            eDiconFile = New FileInfo(eDDestinationLocation & "\dradaRio\dradaRio.exe")

            ' A missing file throws, which the Catch below turns into False before any registry
            ' key is written.
            If Not eDiconFile.Exists Then
                Throw New ArgumentException("Icon file does not exist", "iconPath")
            End If
            If Not eDapplicationFile.Exists Then
                Throw New ArgumentException(eDDestinationLocation & "\dradaRio\dradaRio.exe", "applicationFile")
            End If

            ' Writes under HKEY_CLASSES_ROOT, which needs administrator rights; a refusal is
            ' caught and returns False, possibly after some keys were already written.
            My.Computer.Registry.ClassesRoot.CreateSubKey(eDextension).SetValue("", "dradaRio Project Tools", Microsoft.Win32.RegistryValueKind.String)
            ' The shell replaces %l with the full path of the opened file, passed quoted as the
            ' program's argument, e.g. dradaRio.exe "D:\Work\plant.eDTool".
            My.Computer.Registry.ClassesRoot.CreateSubKey("dradaRio Project Tools\shell\open\command").SetValue(
                                                            "", eDapplicationFile.FullName & " ""%l"" ", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.CreateSubKey("dradaRio Project Tools").SetValue("", eDdescription)
            If Not eDiconFile Is Nothing Then
                My.Computer.Registry.ClassesRoot.CreateSubKey("dradaRio Project Tools\DefaultIcon").SetValue("", eDiconFile.FullName, Microsoft.Win32.RegistryValueKind.String)
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    '============================================================================================================================
    Public Sub dradaRioEncryptFile(eDFileName As String, eDTempFileName As String)
        Try
            ' A fresh eDCrypt object is given the file and the temp path; the original is then
            ' deleted and replaced by a copy of the temp file, and the temp file removed, so the
            ' result keeps the original name.
            eDEnCryptDecrypt = New eDCrypt.eDCrypt()
            eDEnCryptDecrypt.eDEncryptFile(eDFileName, eDTempFileName, "<ENCRYPTION-PASSWORD>")
            File.Delete(eDFileName)
            File.Copy(eDTempFileName, eDFileName)
            File.Delete(eDTempFileName)
        Catch ex As Exception
            ' Any failure shows a fatal dialog naming the file, and End then stops the whole
            ' program at once, so callers never see this routine return after a failure.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), ex.Message & " >> " & eDFileName, _
                              MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Encryption Error : Contact Software Administrator", "www.vendor-support.example", MessageBoxIcon.Information)
            End
        End Try
    End Sub
    '==================================================================================================================================
    Public Sub dradaRioDecryptFile(eDFileName As String, eDTempFileName As String)
        Try
            eDEnCryptDecrypt = New eDCrypt.eDCrypt()
            ' Mirrors dradaRioEncryptFile: the temp file's content replaces the original, and a
            ' failure ends the program.
            eDEnCryptDecrypt.eDDecryptFile(eDFileName, eDTempFileName, "<ENCRYPTION-PASSWORD>")
            File.Delete(eDFileName)
            File.Copy(eDTempFileName, eDFileName)
            File.Delete(eDTempFileName)
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), ex.Message & " >> " & eDFileName, _
                            MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Decryption Error : Contact Software Administrator", "www.vendor-support.example", MessageBoxIcon.Information)
            End
        End Try
    End Sub
    '==================================================================================================================================

    Public Function dradaRioReadWebSiteData(eDURL As String) As Boolean
        Try
            ' Sends a GET to the license URL; GetResponse throws for error status codes, which the
            ' Catch turns into False with the standard error message.
            Dim eDrequestQuery As HttpWebRequest = CType(WebRequest.Create(eDURL), HttpWebRequest)
            Dim eDresponseQuery As HttpWebResponse = CType(eDrequestQuery.GetResponse(), HttpWebResponse)
            Dim eDCableStatus As String = [String].Empty
            If eDresponseQuery.StatusCode = HttpStatusCode.OK Then
                Dim eDresponseStream As Stream = eDresponseQuery.GetResponseStream()
                ' Decodes the body with the charset the server declares, otherwise with
                ' StreamReader's own detection.
                If eDresponseQuery.CharacterSet Is Nothing Then
                    dradaRioStreamReader = New StreamReader(eDresponseStream)
                Else
                    dradaRioStreamReader = New StreamReader(eDresponseStream, System.Text.Encoding.GetEncoding(eDresponseQuery.CharacterSet))

                End If

                ' Expects a JSON object whose DATA property lists records, each with Result,
                ' Message, Licensee_Name and Module_Name keys; only the first record is read, and
                ' reading it ends the call with True.
                Dim eDjobjc As JObject = JObject.Parse(dradaRioStreamReader.ReadToEnd())
                Dim eDjTokenList As List(Of JToken) = eDjobjc.Children().ToList()
                For Each eDprop As JProperty In eDjTokenList
                    eDprop.CreateReader()
                    Select Case eDprop.Name
                        Case "DATA"
                            For Each eDItem As JObject In eDprop.Values()
                                ' JToken values convert to strings implicitly; a missing key
                                ' leaves Nothing in the matching global.
                                dradaRioResultFromWeb = eDItem("Result")
                                dradaRioMessageFromWeb = eDItem("Message")
                                dradaRioLicenseeNameFromWeb = eDItem("Licensee_Name")
                                dradaRioModulesListFromWeb = eDItem("Module_Name")
                                Return True
                            Next
                    End Select
                Next
                eDresponseQuery.Close()
                dradaRioStreamReader.Close()
            End If
            ' Reached when the status is not OK or no DATA record exists; dradaRioMessageFromWeb
            ' then holds a fixed error text for the caller to show.
            dradaRioMessageFromWeb = "License Information Retrieval Error"
            Return False
        Catch ex As Exception
            dradaRioMessageFromWeb = "License Information Retrieval Error"
            Return False
        End Try
    End Function
    '================================================================================================================================
    Public Function dradaRioModuleSelection() As Boolean
        Try
            ' Needs dradaRioReadWebSiteData to have filled the module list first; while it is
            ' Nothing, Contains throws and the function returns False. Matching is by
            ' case-sensitive substring: with the list "Cable,Lighting", nodes "Cable" and "Light"
            ' are both enabled but "cable" is not.
            For eDi As Integer = 0 To dradaRioMainSetup.eDKToolsTree.Nodes.Count - 1
                If dradaRioModulesListFromWeb.Contains(dradaRioMainSetup.eDKToolsTree.Nodes(eDi).Text) Then
                    dradaRioMainSetup.eDKToolsTree.Nodes(eDi).Checked = True
                    dradaRioMainSetup.eDKToolsTree.Nodes(eDi).ForeColor = Color.Blue
                    ' Children follow their parent's state; only one level below each top node is
                    ' updated.
                    dradaRioCheckUncheckTreeNode(dradaRioMainSetup.eDKToolsTree.Nodes(eDi).Nodes, True)
                Else
                    dradaRioMainSetup.eDKToolsTree.Nodes(eDi).Checked = False
                    dradaRioMainSetup.eDKToolsTree.Nodes(eDi).ForeColor = Color.Gray
                    dradaRioCheckUncheckTreeNode(dradaRioMainSetup.eDKToolsTree.Nodes(eDi).Nodes, False)
                End If
            Next
            dradaRioMainSetup.eDKToolsTree.CollapseAll()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    '============================================================================================================================
    Private Sub dradaRioCheckUncheckTreeNode(eDTreeNodeCollection As System.Windows.Forms.TreeNodeCollection, eDCheckUnCheck As Boolean)

        ' Walks only the given collection, not grandchildren; setting Checked raises the
        ' TreeView's check events for each node.
        For Each eDTreeNode As TreeNode In eDTreeNodeCollection

            If eDCheckUnCheck Then
                eDTreeNode.ForeColor = Color.Blue
                eDTreeNode.Checked = True
            Else
                eDTreeNode.ForeColor = Color.Gray
                eDTreeNode.Checked = False
            End If
        Next

    End Sub

    '========================================================================================================================
    Public Function dradaRioCreateBackUp(eDSourceLocation As String, eDDestinationLocation As String) As Boolean

        ' A Nothing destination returns False without touching any file; a missing source folder
        ' also returns False.
        If (eDDestinationLocation IsNot Nothing) Then
            Try
                If System.IO.Directory.Exists(eDSourceLocation) Then
                    If Not System.IO.Directory.Exists(eDDestinationLocation & "\dradaRio") Then
                        System.IO.Directory.CreateDirectory(eDDestinationLocation & "\dradaRio")
                    End If
                Else
                    Return False
                End If
                ' Copies the two encrypted parts written by dradaRioSplitDataBase, so the backup
                ' expects the database in its split state; True overwrites earlier backups, e.g.
                ' source C:\Data and destination D:\Backup give
                ' D:\Backup\dradaRio\dradaRio.eDB.1.bak.
                File.Copy(eDSourceLocation & "\dradaRio\dradaRio.eDB.1", eDDestinationLocation & "\dradaRio\dradaRio.eDB.1.bak", True)
                File.Copy(eDSourceLocation & "\dradaRio\dradaRio.eDB.2", eDDestinationLocation & "\dradaRio\dradaRio.eDB.2.bak", True)

                ' Any missing file throws and returns False, with the files copied before it left
                ' in the backup folder.
                File.Copy(eDSourceLocation & "\dradaRio\dradaRioDeviceLibrary.eDB", eDDestinationLocation & "\dradaRio\dradaRioDeviceLibrary.bak", True)
                File.Copy(eDSourceLocation & "\dradaRio\dradaRioLibrary.eDB", eDDestinationLocation & "\dradaRio\dradaRioLibrary.bak", True)
                File.Copy(eDSourceLocation & "\dradaRio\dradaRioProject.eDB", eDDestinationLocation & "\dradaRio\dradaRioProject.bak", True)
                ' Appends the backup folder as one line to dradaRio.eDT in the source; append mode
                ' keeps the lines of earlier backups.
                Using eDStreamWriter As New System.IO.StreamWriter(eDSourceLocation & "\dradaRio\dradaRio.eDT", True)
                    eDStreamWriter.WriteLine(eDDestinationLocation & "\dradaRio")
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End If
        Return False

    End Function
    '============================================================================================================
End Module
