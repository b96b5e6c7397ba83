Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports Newtonsoft.Json.Linq

''' <summary>
''' Holds the application-wide state and helpers for startup, licence checks, database access,
''' dialogs and the electrical and earthing formulas. At startup dradaRioGlobalsInitialisation joins
''' and decrypts the split program database and reads its licensee, user and directory tables into
''' memory. It then encrypts and splits the file again, checks the drive serial and the licence
''' through dradaRioIntegrityCheck, and makes sure the project, library and device library databases
''' exist before loading each into a shared DataSet on its own thread. Those threads raise the
''' matching ...TablesLoaded flags when they finish, and other code reads the flags before touching
''' the data sets. dradaRioTaskDLG shows the module's dialogs, and its three shared Command objects
''' act as custom buttons that come back as Yes, No and Cancel; many failure paths end the process
''' with End after a dialog.
''' </summary>
Module dradaRioGlobals
    'Module Purpose
    '1.Defines Global Constants
    '2.connectivity issues available Globally
    '3.Global Forms

    '<!-- eDGL-Public Variable Declaration - Start-->
    'Global Constants
    Public dradaRioLicenseeName As String = "JP BELNONIX"
    ''' <summary>
    ''' Filled from row 0 of the Licensee table at startup. The licence key comes from its SrNo
    ''' column and, with the licensee name and the stored drive serial, is sent in the online
    ''' validation query and shown in licence dialogs.
    ''' </summary>
    Public dradaRioLicenseKey, dradaRioAddress, dradaRioCity, dradaRioContactNo, dradaRioEmailID As String
    ''' <summary>
    ''' Set from the PW table: the row whose Type is Administrator supplies the admin user and
    ''' password. Every other row overwrites the guest user, password and auto-login values, so with
    ''' several non-admin rows the last one read wins.
    ''' </summary>
    Public dradaRioPWAdmin As String
    Public dradaRioPWGuest As String
    Public dradaRioUserType As String
    Public dradaRioAdmin As String
    Public dradaRioGuest As String
    ''' <summary>
    ''' Taken from the AutoLogIn column of the last non-administrator row in the PW table.
    ''' </summary>
    Public dradaRioAutoLogIn As String
    ''' <summary>
    ''' Read from the ID column of the first Options row at startup.
    ''' </summary>
    Public dradaRioMinimisedState As String
    ''' <summary>
    ''' Read from the VNo column of the first Options row at startup.
    ''' </summary>
    Public dradaRioMinimisedCalculations As String
    ''' <summary>
    ''' Each default directory falls back to the program directory when its Options column is blank.
    ''' dradaRioCreateBackUp and dradaRioIntegrityCheck treat a backup directory equal to the
    ''' program directory as no backup configured.
    ''' </summary>
    Public dradaRioDefaultLibraryDir As String
    ''' <summary>
    ''' Set to the executable's folder. The program database, its split parts, the backup-path file
    ''' dradaRio.eDT and the temporary encryption files all live here.
    ''' </summary>
    Public dradaRioDefaultProgramDir As String
    Public dradaRioDefaultProjectDir As String
    Public dradaRioDefaultReportDir As String
    Public dradaRioDefaultBackUpDir As String
    ''' <summary>
    ''' Overwritten with the assembly's product version during dradaRioGlobalsInitialisation.
    ''' </summary>
    Public dradaRioVersionNo As String = "1.0.1.5"
    Public dradaRioVersionDate As Date = New Date(2024, 3, 25)
    ''' <summary>
    ''' Points at dradaRio.eDB in the program folder. Startup creates that file by joining its parts
    ''' and deletes it again when splitting, so this connection is used while the startup tables are
    ''' read.
    ''' </summary>
    Public dradaRioMDBConnection As OleDbConnection
    Public dradaRioLibraryMDBConnection As OleDbConnection
    Public dradaRioProjectMDBConnection As OleDbConnection
    ''' <summary>
    ''' Used by dradaRioReportExcelCellWrite. It is not created in this module and must already be
    ''' open before cell writes.
    ''' </summary>
    Public dradaRioReportXLSConnection As OleDbConnection
    ''' <summary>
    ''' Resolves through dradaRioDefaultLibraryDir, the same folder as the library database.
    ''' </summary>
    Public dradaRioDeviceLibraryMDBConnection As OleDbConnection
    ''' <summary>
    ''' Replaced on every dradaRioDataTableStore call. dradaRioDataSetStore then reuses it to refill
    ''' the table that was just saved, so the two calls must stay paired for each table.
    ''' </summary>
    Public dradaRioDataAdapter As OleDbDataAdapter
    ''' <summary>
    ''' Holds the last command built by dradaRioAlterTable or dradaRioReportExcelCellWrite.
    ''' </summary>
    Public dradaRioDBCommand As OleDbCommand
    Public dradaRioRecordRow As DataRow()
    ''' <summary>
    ''' Built over dradaRioDataAdapter so that the adapter gets insert, update and delete commands
    ''' generated from its SELECT.
    ''' </summary>
    Public dradaRioCommandbuilder As OleDbCommandBuilder        'Used to Save Program Data
    ''' <summary>
    ''' Read from the program database at startup and kept in memory after that file is encrypted
    ''' and split again. dradaRioIntegrityCheck edits FirstRun and OperationCount in the licensee
    ''' table held here.
    ''' </summary>
    Public dradaRioLisenseeTable, dradaRioPWTable, dradaRioDirectoryTable, dradaRioLogInDetailsTable, dradaRioMainSettingTable As DataTable
    Public dradaRioDataTableView As New DataView 'Used in Library Page
    ''' <summary>
    ''' Set to True by dradaRioLibraryReader once the data set is filled and the database file could
    ''' be opened exclusively. Callers check it before using dradaRioLibraryDataSet.
    ''' </summary>
    Public dradaRioLibraryTablesLoaded As Boolean = False 'Generally used to check the Library data loading time
    ''' <summary>
    ''' Nothing until the reader thread replaces it. It is also left Nothing when
    ''' dradaRioDataSetRead fails.
    ''' </summary>
    Public dradaRioLibraryDataSet As DataSet 'Used to Load all Local Library Tables
    ''' <summary>
    ''' The initial empty instance is replaced by dradaRioProjectToolsReader, so references taken
    ''' before loading still point at the old, empty set.
    ''' </summary>
    Public dradaRioProjectToolsDataSet As New DataSet
    Public dradaRioProjectToolsNativeDataSet As New DataSet
    ''' <summary>
    ''' Set to True by dradaRioProjectToolsReader after its load and exclusive file open.
    ''' </summary>
    Public dradaRioProjectToolsTablesLoaded As Boolean = False 'Used to ensure No Project Data Tables Editing during library read process
    '
    Public dradaRioDeviceLibraryDataSet As DataSet 'Used to store package library details
    ''' <summary>
    ''' Raised by dradaRioDeviceLibraryReader after loading.
    ''' dradaRioGlobalsInitialisationDirectCalculationOpen never starts that reader, so on that path
    ''' the flag stays False.
    ''' </summary>
    Public dradaRioDeviceLibraryTablesLoaded As Boolean = False 'Generally used to check the Device Library data loading time
    '
    Public dradaRioProjectName As String = "New Project"
    Public dradaRioReportData As New OleDbCommand
    ''' <summary>
    ''' Shared stream for dradaRioCreateFileFromEmbeddedResource, disposed by its Using block after
    ''' each copy.
    ''' </summary>
    Public dradaRioFileStream As Stream
    Public dradaRioComboWdth, dradaRioComboVScrollWidth, dradaRioComboNewWidth As Long
    Public dradaRioComboGraphics As Drawing.Graphics
    Public dradaRioComboFont As Drawing.Font
    Public dradaRioComboBox As ComboBoxEx
    'Error messages
    Public dradaRioErrorMsgHeader(20) As String
    Public dradaRioPositionX, dradaRioPositionY As Long
    ''' <summary>
    ''' Shared command objects reused by every dialog. Callers set their Text and Image before
    ''' calling dradaRioTaskDLG with "1" to "3". Clicking one closes the dialog with CustomButton1
    ''' to CustomButton3, which the dialog returns as Yes, No and Cancel.
    ''' </summary>
    Public dradaRioCommand1 As Command = New Command, dradaRioCommand2 As Command = New Command, dradaRioCommand3 As Command = New Command, dradaRioCommandCheckBox As Command = New Command
    Public dradaRioDragStart As Boolean = False
    ''' <summary>
    ''' Guards the one-time AddHandler calls in dradaRioTaskDLG so the shared commands are wired
    ''' once, however many dialogs are shown.
    ''' </summary>
    Private dradaRioCommandHandlersAdded As Boolean = False
    ''' <summary>
    ''' Cleared by dradaRioDataSetStore after a successful save.
    ''' </summary>
    Public dradaRioProjectModified As Boolean = False
    ''' <summary>
    ''' Scratch text for dialog messages that are built before calling dradaRioTaskDLG.
    ''' </summary>
    Public dradaRioString As String = ""
    'Read Write File usage
    Public dradaRioStreamWriter As System.IO.StreamWriter, dradaRioStreamReader As System.IO.StreamReader
    'Print Setting
    Public dradaRioPageSetupSettings As DialogResult 'It is used in MainForm Print Setting to get page setting confirmation from user
    Public dradaRioPropertyValueChange As Boolean 'It is used Properties Grid Changed Event
    'Thread
    Public eDThreadLibraryLoad, eDThreadProjectToolsLoad, eDThreadDeviceLibraryLoad As Threading.Thread
    'Data Transfer from web
    Public dradaRioLogInTime As String
    ''' <summary>
    ''' Set by dradaRioReadWebSiteData from the Licensee_Name field of the first object under DATA.
    ''' </summary>
    Public dradaRioLicenseeNameFromWeb As String 'Used in ReadWebSiteData
    ''' <summary>
    ''' Set from the Module_Name field of the same first DATA object.
    ''' </summary>
    Public dradaRioModulesListFromWeb As String 'Used in ReadWebSiteData
    Public dradaRioSoftwareIDT As String
    ''' <summary>
    ''' Result field of the first DATA object. dradaRioInstallationValidation treats only the exact
    ''' value Fail as a rejection.
    ''' </summary>
    Public dradaRioResultFromWeb As String
    ''' <summary>
    ''' Holds the Message field, or a fixed retrieval-error text when the request, the parse or the
    ''' DATA lookup fails. It is shown in the validation failure dialogs.
    ''' </summary>
    Public dradaRioMessageFromWeb As String
    ''' <summary>
    ''' Read from the Licensee table. Startup compares it with the serial number of the drive
    ''' holding the executable, and the validation query sends it as Machine_ID.
    ''' </summary>
    Public dradaRioInstalledDriveSrNo As String
    Public dradaRioHLDriveSrName, dradaRioHLDriveSrNo As String
    'Dedicated Objects
    Private eDEnCryptDecrypt As eDCrypt.eDCrypt ' Used in Encrypt and Decrypt Function
    '<!-- eDGL-Public Variable Declaration - End-->

    Private Sub dradaRioMDBConvertToUseIt()
        End
        End
    End Sub

    '<!--eDGL-Global Variable Initialisation-Start-->
    Public Sub dradaRioGlobalsInitialisation()
        ' Set the security protocol to TLS 1.2.
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        'Populate Error Message Header
        dradaRioErrorMsgHeaderInitialisation()
        dradaRioVersionNo = Application.ProductVersion
        ' The program directory is the executable's folder. Every later path to the program
        ' database, its parts and the backup-path file is built from it.
        dradaRioDefaultProgramDir = My.Application.Info.DirectoryPath

        ' Creating the connection neither opens nor needs the file, so it can be built before
        ' dradaRio.eDB has been joined from its parts.
        dradaRioMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dradaRioDefaultProgramDir + "\dradaRio.eDB")

        'Step 1-> Check the presence of [dradaRio.eDB.1] and [dradaRio.eDB.2]
        'Step 2-> If dradaRio.eDB.1 and dradaRio.eDB.2 are present then create dradaRio.eDB with help of dradaRioJoinDataBase
        'Step 3-> Otherwise the software can not continue and closes

        If File.Exists(dradaRioDefaultProgramDir + "\dradaRio.eDB.1") And File.Exists(dradaRioDefaultProgramDir + "\dradaRio.eDB.2") Then
            ' Both parts are present, so they are concatenated into dradaRio.eDB and decrypted in
            ' place; this must happen before any table is read.
            dradaRioJoinDataBase()
        Else
            ' With either part missing, the user may restore from the backup folder, but the
            ' process ends either way and has to be restarted.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Essential (Program) Files Are Missing. Retrieve From Back-Up?", MessageBoxIcon.Error, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "If Not Resolved; Contact JP BELNONIX", "(dradaRio.eDB.1 / dradaRio.eDB.2) Retrieve From BackUp And Restart", MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRetrieveBackUpBeforeRun()
                End
            Else
                End
            End If
        End If
        ' Guards against the join producing no database file. The same restore-or-exit choice
        ' applies here.
        If Not File.Exists(dradaRioDefaultProgramDir + "\dradaRio.eDB") Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Essential (Program) Files Are Missing. Retrieve From Back-Up?", MessageBoxIcon.Error, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "If Not Resolved; Contact JP BELNONIX", "(dradaRio.eDB) Retrieve From BackUp And Restart", MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRetrieveBackUpBeforeRun()
                End
            Else
                End
            End If
        End If

        ' All table reads share one Try. A missing table or column, or an empty Licensee or
        ' Options table, lands in the Catch below.
        Try
            dradaRioLisenseeTable = dradaRioDataTableRead("Licensee", dradaRioMDBConnection)
            dradaRioPWTable = dradaRioDataTableRead("PW", dradaRioMDBConnection)
            dradaRioDirectoryTable = dradaRioDataTableRead("Options", dradaRioMDBConnection)
            dradaRioLogInDetailsTable = dradaRioDataTableRead("LogInData", dradaRioMDBConnection)
            dradaRioMainSettingTable = dradaRioDataTableRead("Theme Setting", dradaRioMDBConnection)

            ' Every licensee value comes from the first row, and any further rows are ignored.
            dradaRioLicenseeName = dradaRioLisenseeTable.Rows(0)("Licensee")
            dradaRioLicenseKey = dradaRioLisenseeTable.Rows(0)("SrNo")
            dradaRioContactNo = dradaRioLisenseeTable.Rows(0)("ContactNo")
            dradaRioAddress = dradaRioLisenseeTable.Rows(0)("Address")
            dradaRioCity = dradaRioLisenseeTable.Rows(0)("City")
            dradaRioEmailID = dradaRioLisenseeTable.Rows(0)("EmailID")
            dradaRioInstalledDriveSrNo = dradaRioLisenseeTable.Rows(0)("Installation Drive Sr No")
            'Define Password and their combination
            For I As Integer = 0 To dradaRioPWTable.Rows.Count - 1
                ' Each user in the PW table is offered in the login combo box of eDLoginF,
                ' whatever its type.
                eDLoginF.eDUserID.Items.Add(dradaRioPWTable.Rows(I)("User")) 'Added in User Combo Box
                If dradaRioPWTable.Rows(I)("Type") = "Administrator" Then
                    dradaRioPWAdmin = dradaRioPWTable.Rows(I)("PW")
                    dradaRioAdmin = dradaRioPWTable.Rows(I)("User")
                Else
                    dradaRioPWGuest = dradaRioPWTable.Rows(I)("PW")
                    dradaRioGuest = dradaRioPWTable.Rows(I)("User")
                    dradaRioAutoLogIn = dradaRioPWTable.Rows(I)("AutoLogIn")
                End If
            Next I
            dradaRioMinimisedState = dradaRioDirectoryTable.Rows(0)("ID")
            dradaRioMinimisedCalculations = dradaRioDirectoryTable.Rows(0)("VNo")

            ' The same blank-means-program-folder rule is applied in turn to the library, project,
            ' report and backup columns.
            If dradaRioDirectoryTable.Rows(0)("DefaultLibraryDirectory") = "" Then
                dradaRioDefaultLibraryDir = dradaRioDefaultProgramDir
            Else
                dradaRioDefaultLibraryDir = dradaRioDirectoryTable.Rows(0)("DefaultLibraryDirectory")
            End If
            If dradaRioDirectoryTable.Rows(0)("DefaultProjectDirectory") = "" Then
                dradaRioDefaultProjectDir = dradaRioDefaultProgramDir
            Else
                dradaRioDefaultProjectDir = dradaRioDirectoryTable.Rows(0)("DefaultProjectDirectory")
            End If
            If dradaRioDirectoryTable.Rows(0)("DefaultReportDirectory") = "" Then
                dradaRioDefaultReportDir = dradaRioDefaultProgramDir
            Else
                dradaRioDefaultReportDir = dradaRioDirectoryTable.Rows(0)("DefaultReportDirectory")
            End If
            If dradaRioDirectoryTable.Rows(0)("UserBackupDirectory") = "" Then
                dradaRioDefaultBackUpDir = dradaRioDefaultProgramDir
            Else
                dradaRioDefaultBackUpDir = dradaRioDirectoryTable.Rows(0)("UserBackupDirectory")
            End If
        Catch ex As Exception
            ' A read failure shows the exception text. The joined file is then split and encrypted
            ' again before exiting, so the program database is not left decrypted on disk.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Data Integration Error : Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information)
            dradaRioSplitDataBase()
            End
        End Try

        ' The joined file must still exist here, because dradaRioSplitDataBase reads it to rebuild
        ' the two encrypted parts.
        If Not File.Exists(dradaRioDefaultProgramDir + "\dradaRio.eDB") Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Essential (Program) Files Are Missing. Retrieve From Back-Up?", MessageBoxIcon.Error, "Ok", "Yes", "No", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "If Not Resolved; Contact JP BELNONIX", "(dradaRio.eDB) Retrieve From BackUp And Restart", MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                dradaRioRetrieveBackUpBeforeRun()
                End
            Else
                End
            End If
        Else
            ' From here on, the program database exists on disk only as the encrypted .1 and .2
            ' parts. The tables already read stay in memory.
            dradaRioSplitDataBase()
        End If

        ' Get Installation drive
        Dim eDDriveGetsName As Object
        ' The drive is looked up through the Scripting.FileSystemObject COM object, using the
        ' drive name of the executable's folder. Moving the installation to another drive
        ' therefore changes the serial.
        eDDriveGetsName = CreateObject("Scripting.FileSystemObject").GetDrive(CreateObject("Scripting.FileSystemObject").GetDriveName(My.Application.Info.DirectoryPath))

        ' A serial that differs from the stored one ends the process. The dialog shows one custom
        ' command; clicking it maps to Yes, which first copies the licence key to the clipboard.
        If Not dradaRioInstalledDriveSrNo = eDDriveGetsName.SerialNumber.ToString Then
            dradaRioString = "!!! Software Installation With Key: " + dradaRioLicenseKey + " Is On UnAuthorised PC !!!"
            dradaRioCommand1.Text = "Click Here To Copy - " + dradaRioLicenseKey
            Dim eDResult As DialogResult = dradaRioTaskDLG(dradaRioErrorMsgHeader(0), dradaRioString, MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "1", "NoCheckBox", False, "Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information)
            If eDResult = DialogResult.Yes Then
                Clipboard.Clear()
                Clipboard.SetText(dradaRioLicenseKey)
            End If
            End
        End If

        'Now check The Integrity of program file/s
        dradaRioIntegrityCheck()

        ' The project, library and device library files are each checked with the same
        ' three-choice dialog. Command 1 restores the backup and exits, command 2 writes a fresh
        ' copy from the embedded resource, and command 3 or Cancel exits.
        If Not File.Exists(dradaRioDefaultProjectDir + "\dradaRioProject.eDB") Then
            ' The first two commands get image 0 and the exit command gets image 1 from the main
            ' form's image list.
            dradaRioCommand1.Image = eDMainF.eDCheckImageList.Images(0)
            dradaRioCommand2.Image = eDMainF.eDCheckImageList.Images(0)
            dradaRioCommand3.Image = eDMainF.eDCheckImageList.Images(1)

            dradaRioString = "Essential (dradaRioProject.eDB) Files Are Missing " + vbNewLine + " " + vbNewLine + "Choose Your Option:" + vbCrLf + " "
            dradaRioCommand1.Text = "Retrieve From Back-Up"
            dradaRioCommand2.Text = "Re-Install From Setup"
            dradaRioCommand3.Text = "Exit Software"
            ' Passing "3" shows all three shared commands as custom buttons. Their results come
            ' back as Yes, No and Cancel, which the cases below match.
            Select Case dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioString, MessageBoxIcon.Question, "NoOk", "NoYes", "NoNo", "Cancel", "NoClose", "NoRetry", "NoRadioButton", "3", "NoCheckBox", False, "Upgraded Project Can't Be Reverted Back To Old Version", Nothing, MessageBoxIcon.Information)
                Case DialogResult.Yes
                    dradaRioRetrieveBackUpBeforeRun()
                    End
                Case DialogResult.No
                    ' The resource name is the default namespace plus the file name. A failed
                    ' write ends the process; a successful one lets startup continue with the
                    ' fresh file.
                    If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.dradaRioProject.eDB", dradaRioDefaultProjectDir + "\dradaRioProject.eDB") Then
                        End
                    End If
                Case DialogResult.Cancel
                    End
            End Select
        End If
        'Check If Library data-base is missing then show error dialog box
        If Not File.Exists(dradaRioDefaultLibraryDir + "\dradaRioLibrary.eDB") Then
            dradaRioCommand1.Image = eDMainF.eDCheckImageList.Images(0)
            dradaRioCommand2.Image = eDMainF.eDCheckImageList.Images(0)
            dradaRioCommand3.Image = eDMainF.eDCheckImageList.Images(1)

            dradaRioString = "Essential (dradaRioLibrary.eDB) Files Are Missing " + vbNewLine + " " + vbNewLine + "Choose Your Option:" + vbCrLf + " "
            dradaRioCommand1.Text = "Retrieve From Back-Up"
            dradaRioCommand2.Text = "Re-Install From Setup"
            dradaRioCommand3.Text = "Exit Software"
            Select Case dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioString, MessageBoxIcon.Question, "NoOk", "NoYes", "NoNo", "Cancel", "NoClose", "NoRetry", "NoRadioButton", "3", "NoCheckBox", False, "Upgraded Project Can't Be Reverted Back To Old Version", Nothing, MessageBoxIcon.Information)
                Case DialogResult.Yes
                    dradaRioRetrieveBackUpBeforeRun()
                    End
                Case DialogResult.No
                    ' The library files are written to the library directory, which may differ
                    ' from the program folder.
                    If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.dradaRioLibrary.eDB", dradaRioDefaultLibraryDir + "\dradaRioLibrary.eDB") Then
                        End
                    End If
                Case DialogResult.Cancel
                    End
            End Select
        End If
        'Check If Device Designer Library data-base is missing then show error dialog box
        If Not File.Exists(dradaRioDefaultLibraryDir + "\dradaRioDeviceLibrary.eDB") Then
            dradaRioCommand1.Image = eDMainF.eDCheckImageList.Images(0)
            dradaRioCommand2.Image = eDMainF.eDCheckImageList.Images(0)
            dradaRioCommand3.Image = eDMainF.eDCheckImageList.Images(1)

            dradaRioString = "Essential (dradaRioDeviceLibrary.eDB) Files Are Missing " + vbNewLine + " " + vbNewLine + "Choose Your Option:" + vbCrLf + " "
            dradaRioCommand1.Text = "Retrieve From Back-Up"
            dradaRioCommand2.Text = "Re-Install From Setup"
            dradaRioCommand3.Text = "Exit Software"
            Select Case dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioString, MessageBoxIcon.Question, "NoOk", "NoYes", "NoNo", "Cancel", "NoClose", "NoRetry", "NoRadioButton", "3", "NoCheckBox", False, "Upgraded Project Can't Be Reverted Back To Old Version", Nothing, MessageBoxIcon.Information)
                Case DialogResult.Yes
                    dradaRioRetrieveBackUpBeforeRun()
                    End
                Case DialogResult.No
                    If Not dradaRioCreateFileFromEmbeddedResource("dradaRio.dradaRioDeviceLibrary.eDB", dradaRioDefaultLibraryDir + "\dradaRioDeviceLibrary.eDB") Then
                        End
                    End If
                Case DialogResult.Cancel
                    End
            End Select
        End If
        ' The three data connections are built only after every file has been checked or
        ' recreated. The reader threads use them as soon as they start.
        dradaRioLibraryMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dradaRioDefaultLibraryDir + "\dradaRioLibrary.eDB")

        dradaRioProjectMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dradaRioDefaultProjectDir + "\dradaRioProject.eDB")

        dradaRioDeviceLibraryMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dradaRioDefaultLibraryDir + "\dradaRioDeviceLibrary.eDB")

        'Library & project data are loaded on separate threads
        eDThreadProjectToolsLoad = New Threading.Thread(AddressOf dradaRioProjectToolsReader)
        ' Each reader runs on its own thread, so startup returns before loading finishes. Code
        ' using a data set should check the matching loaded flag first.
        eDThreadProjectToolsLoad.Start()

        eDThreadLibraryLoad = New Threading.Thread(AddressOf dradaRioLibraryReader)
        eDThreadLibraryLoad.Start()

        eDThreadDeviceLibraryLoad = New Threading.Thread(AddressOf dradaRioDeviceLibraryReader)
        eDThreadDeviceLibraryLoad.Start()

    End Sub

    ''' <summary>
    ''' Opens for a direct calculation without the join, licence and file checks. All three
    ''' databases are taken from the program folder, and the project and library data load
    ''' synchronously on the calling thread. The device library connection is not created and that
    ''' library is not loaded.
    ''' </summary>
    Public Sub dradaRioGlobalsInitialisationDirectCalculationOpen()
        'Populate Error Message Header
        dradaRioErrorMsgHeaderInitialisation()
        dradaRioDefaultProgramDir = My.Application.Info.DirectoryPath

        dradaRioMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dradaRioDefaultProgramDir + "\dradaRio.eDB")

        dradaRioLibraryMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dradaRioDefaultProgramDir + "\dradaRioLibrary.eDB")

        dradaRioProjectMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dradaRioDefaultProgramDir + "\dradaRioProject.eDB")

        ' Project data loads first, then library data, so both data sets are filled when this Sub
        ' returns unless a read failed.
        dradaRioProjectToolsReader()

        dradaRioLibraryReader()

    End Sub
    '<!-- eDGL-Public Variable Initialisation End-->

    '<!-- eDGL-Integrity Check Block Start-->
    Public Sub dradaRioIntegrityCheck()
        ' Starts True so that when the backup folder itself is missing, only the folder-missing
        ' dialog appears and not the file-missing one as well.
        Dim eDTemp As Boolean = True

        'Check For First Running
        If dradaRioLisenseeTable.Rows(0)("FirstRun") = True Then
            ' First run path: it needs a network connection and a passing online validation,
            ' otherwise the process ends. Afterwards FirstRun is cleared and the operation count
            ' is reset.
            eDMainF.eDNIconTray.Visible = True
            DesktopAlert.Show("<b>First Time Running</b> <br/> Pl. Wait....Checking", CType(2, eAlertPosition), eDWelcomeF)
            eDMainF.eDSBReady.Text = ""
            ' GetIsNetworkAvailable only reports whether some network interface is up. An
            ' unreachable validation server is caught later, inside dradaRioReadWebSiteData.
            If Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                DesktopAlert.Show("<b>First Time Running</b> <br/> Internet Connection....Ok", CType(2, eAlertPosition), eDWelcomeF)
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Connect PC To Internet For Installation Validation", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "Internet Connection To PC Is Required", MessageBoxIcon.Information)
                End
            End If
            'Code to validate from given web
            If Not dradaRioInstallationValidation() Then
                End
            Else
                DesktopAlert.Show("<b>First Time Running</b> <br/> Installation Validation...Ok", CType(2, eAlertPosition), eDWelcomeF)
            End If
            DesktopAlert.Show("<b>First Time Running</b> <br/> Program File(s) BackUp Checking...", CType(2, eAlertPosition), eDWelcomeF)
            ' Equal directories mean no backup location was configured (the blank-column
            ' fallback). The user is only told a backup is missing, and startup continues.
            If dradaRioDefaultBackUpDir = dradaRioDefaultProgramDir Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Program File(s) BackUp Is Not Created", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Recommended: Create Using 'Setting' Menu", "www.velmenia.com", MessageBoxIcon.Information)
            Else
                'Below code to check the backup file, when already created
                If Directory.Exists(dradaRioDefaultBackUpDir) Then
                    If File.Exists(dradaRioDefaultBackUpDir + "\dradaRio.eDB.1.bak") Then
                        eDTemp = True
                    Else
                        eDTemp = False
                    End If
                    If File.Exists(dradaRioDefaultBackUpDir + "\dradaRio.eDB.2.bak") Then
                        eDTemp = True
                    Else
                        eDTemp = False
                    End If
                    If File.Exists(dradaRioDefaultBackUpDir + "\dradaRioDeviceLibrary.bak") Then
                        eDTemp = True
                    Else
                        eDTemp = False
                    End If
                    If File.Exists(dradaRioDefaultBackUpDir + "\dradaRioLibrary.bak") Then
                        eDTemp = True
                    Else
                        eDTemp = False
                    End If
                    If File.Exists(dradaRioDefaultBackUpDir + "\dradaRioProject.bak") Then
                        eDTemp = True
                    Else
                        eDTemp = False
                    End If
                    DesktopAlert.Show("<b>First Time Running</b> <br/> Program File(s) BackUp Checking...Ok", CType(2, eAlertPosition), eDWelcomeF)
                Else
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(15), "Program File(s) BackUp Folder Is Not Found", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information)
                End If
                If Not eDTemp Then dradaRioTaskDLG(dradaRioErrorMsgHeader(15), "One Or More Program File(s) Are Not Found", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information)

            End If

            'Set First Run As False
            dradaRioLisenseeTable.Rows(0)("FirstRun") = False
            'Reset Operation Count To Initial Value
            dradaRioLisenseeTable.Rows(0)("OperationCount") = 0
            DesktopAlert.Show("<b>First Time Running</b> <br/> Ready", CType(2, eAlertPosition), eDWelcomeF)
            ' After a first run the count is 0, so the tag becomes 25.
            eDMainF.eDSpentTime.Tag = 25 - dradaRioLisenseeTable.Rows(0)("OperationCount")
        Else
            'Operation count is incremented each time the software is started
            eDMainF.eDSpentTime.Tag = 3 - dradaRioLisenseeTable.Rows(0)("OperationCount")
            ' On later runs the tag is set to 3 minus the stored count before the count is raised,
            ' so counts 0, 1 and 2 give tags 3, 2 and 1 and the count grows by one per start. At
            ' count 3 the tag is 0 and online validation is required, which either resets the
            ' count to 0 or ends the process.
            If dradaRioLisenseeTable.Rows(0)("OperationCount") < 3 Then
                dradaRioLisenseeTable.Rows(0)("OperationCount") = dradaRioLisenseeTable.Rows(0)("OperationCount") + 1
            Else
                'Check Network Availability
                If Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
                    If dradaRioInstallationValidation() Then
                        dradaRioLisenseeTable.Rows(0)("OperationCount") = 0 'Software Reset After 3 Operations Up
                    Else
                        'Software Program Is Not Authorised To Run
                        End
                    End If
                Else
                    'Network Not Available
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Connect PC To Internet For Installation Validation", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "Internet Connection To PC Is Required", MessageBoxIcon.Information)
                    End
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the validation query from the licence key, stored drive serial and licensee name,
    ''' then reads the globals filled by dradaRioReadWebSiteData. A failed request, a Fail result or
    ''' any exception shows the server or retrieval message and returns False.
    ''' </summary>
    Public Function dradaRioInstallationValidation() As Boolean
        Try
            Dim eDSoftwareID As String = "12"
            ' Both globals are cleared so values from an earlier check cannot show up in this
            ' check's dialogs.
            dradaRioResultFromWeb = ""
            dradaRioMessageFromWeb = ""
            If dradaRioReadWebSiteData("https://velmenia.com/software/WebServices/WS.php?JPTS=InstallationValidation&License_Key=" + dradaRioLicenseKey + "&Machine_ID=" + dradaRioInstalledDriveSrNo + "&Software_ID=12&Licensee_Name=" + dradaRioLicenseeName) = False Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(0), dradaRioMessageFromWeb, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, dradaRioLicenseeName + ":" + dradaRioLicenseKey + ":" + dradaRioInstalledDriveSrNo, "Check Licensee Key / Contact : JP BELNONIX", MessageBoxIcon.Information)
                Return False
            End If
            ' Any Result other than the exact text Fail, including an empty one, counts as
            ' success.
            If dradaRioResultFromWeb = "Fail" Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(0), dradaRioMessageFromWeb, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, dradaRioLicenseeName + ":" + dradaRioLicenseKey + ":" + dradaRioInstalledDriveSrNo, "Check Licensee Key / Contact : JP BELNONIX", MessageBoxIcon.Information)
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), dradaRioMessageFromWeb, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, dradaRioLicenseeName + ":" + dradaRioLicenseKey + ":" + dradaRioInstalledDriveSrNo, "Check Licensee Key / Contact : JP BELNONIX", MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Performs a GET, parses the JSON body and copies Result, Message, Licensee_Name and
    ''' Module_Name from the first object under the top-level DATA property into the module globals.
    ''' Returns True only when such an object was found.
    ''' </summary>
    Public Function dradaRioReadWebSiteData(ByVal eDURL As String) As Boolean
        Try
            Dim eDWebRequest As Net.HttpWebRequest = Net.HttpWebRequest.Create(eDURL)
            ' A non-success HTTP status or a network failure makes GetResponse throw. The Catch
            ' turns that into the retrieval-error message and False.
            Dim eDHttpWebResponse As Net.HttpWebResponse = CType(eDWebRequest.GetResponse(), Net.HttpWebResponse)
            Dim eDResult As String = String.Empty

            If eDHttpWebResponse.StatusCode = Net.HttpStatusCode.OK Then
                Dim eDResponseStream As IO.Stream = eDHttpWebResponse.GetResponseStream()
                ' Uses the response's declared character set when there is one, otherwise the
                ' reader's default encoding.
                If eDHttpWebResponse.CharacterSet Is Nothing Then
                    dradaRioStreamReader = New IO.StreamReader(eDResponseStream)
                Else
                    dradaRioStreamReader = New IO.StreamReader(eDResponseStream, System.Text.Encoding.GetEncoding(eDHttpWebResponse.CharacterSet))
                End If
                'The response contains one list with Result, Message, Licensee_Name, Module_Name
                Dim eDResponseJSON As JObject = JObject.Parse(dradaRioStreamReader.ReadToEnd())
                Dim eDJSONList As List(Of JToken) = eDResponseJSON.Children().ToList()

                ' Each child of the root object is a property, and only the one named DATA is
                ' read.
                For Each item As JProperty In eDJSONList
                    item.CreateReader()
                    Select Case item.Name
                        Case "DATA"
                            ' The first object found sets all four globals and returns at once, so
                            ' any later entries are ignored.
                            For Each eDITem As JObject In item.Values
                                dradaRioResultFromWeb = CType(eDITem("Result"), String)
                                dradaRioMessageFromWeb = CType(eDITem("Message"), String)
                                dradaRioLicenseeNameFromWeb = CType(eDITem("Licensee_Name"), String)
                                dradaRioModulesListFromWeb = CType(eDITem("Module_Name"), String)
                                'Fetching only one record
                                Return True
                            Next

                    End Select
                Next
                eDHttpWebResponse.Close()
                dradaRioStreamReader.Close()
            End If
            ' Reached when the body had no DATA property or that property held no object.
            dradaRioMessageFromWeb = "License Information Retrieval Error"
            Return False
        Catch ex As Exception
            dradaRioMessageFromWeb = "License Information Retrieval Error"
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Counts the running processes with the same executable name. The current process is one of
    ''' them, so more than one means another copy is running, and True is returned after the dialog.
    ''' </summary>
    Public Function dradaRioInstanceCheck() As Boolean
        Dim processes() As Process
        Dim processName As String = Process.GetCurrentProcess.MainModule.ModuleName
        Dim fileName As String = IO.Path.GetFileNameWithoutExtension(processName)
        processes = Process.GetProcessesByName(fileName)

        If processes.Length > 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Another Instance Of dradaRio Is Already Running", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "Internet Connection To PC Is Required", MessageBoxIcon.Information)
            Return True
        Else
            Return False
        End If
    End Function
    '<!-- eDGL-Integrity Check Block End-->

    '<!-- eDGL-Trial Ware(using DateDiff)  - Start-->
    Public Sub dradaRioTrialWare()
        'Software will stop working after 30 days
        If DateDiff(DateInterval.Day, Convert.ToDateTime(dradaRioLisenseeTable.Rows(0)("Installation Date")), Date.Today) > 30 Then
            ' DateDiff counts calendar days from the stored installation date to today. A
            ' difference of 30 still runs; 31 or more ends the process.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Your 30 day Trial Is Up!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact JP BELNONIX", "www.velmenia.com", MessageBoxIcon.Information)
            End
        Else
            ' The reminder appears only on the day the difference is exactly 15.
            If DateDiff(DateInterval.Day, Convert.ToDateTime(dradaRioLisenseeTable.Rows(0)("Installation Date")), Date.Today) = 15 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Your 15 day Trial Is Up! 15 Days More Left", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact JP BELNONIX for Purchase", "www.velmenia.com", MessageBoxIcon.Information)
            End If
        End If
    End Sub
    '<!-- eDGL-Trial Ware Expired(using DateDiff)  - End-->

    '<!-- eDGL-Error Message Sub Header Initialisation-->
    Public Sub dradaRioErrorMsgHeaderInitialisation()
        ' Callers pick headers by these fixed positions, e.g. 0 for fatal errors and 15 for
        ' unknown ones. The array has 21 slots, so 16 to 20 stay Nothing.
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
    '<!-- eDGL-Error Message Sub Header Initialisation-->

    '<!-- eDGL-dradaRio Task Dialog Box - S T A R T - -->
    Public Function dradaRioTaskDLG(ByVal eDMSGHeader As String, ByVal eDPMSG As String, Optional ByVal eDIcon As MessageBoxIcon = MessageBoxIcon.Information, Optional ByVal eDOkB As String = "Ok", Optional ByVal eDYesB As String = "NoYes", Optional ByVal eDNoB As String = "NoNo", Optional ByVal eDCancelB As String = "NoCancel", Optional ByVal eDCloseB As String = "NoClose", Optional ByVal eDRetryB As String = "NoRetry", Optional ByVal eDRadioB As String = "NoRadioButton", Optional ByVal eDCommandButton As String = "NoCommandButton", Optional ByVal eDChBoxText As String = "NoCheckBox", Optional ByVal eDChBoxState As Boolean = False, Optional ByVal eDFooterText As String = Nothing, Optional ByVal eDFooterTextHL As String = Nothing, Optional ByVal eDFooterIcon As MessageBoxIcon = MessageBoxIcon.None) As DialogResult
        'DevComponent Based Dialog Box
        Dim eDTaskDLG As TaskDialogInfo = New TaskDialogInfo
        ' The button flags start at zero. Each parameter turns its button on only when it holds
        ' the exact word, so "NoOk", "Yes", "No" gives Yes and No buttons, and any other text
        ' leaves a button off.
        Dim eDMSGButton As eTaskDialogButton
        ' A new style manager is created per call, and its style is set just before the dialog is
        ' shown.
        Dim eDDLGStyle As StyleManager = New StyleManager

        ' The shared commands keep their handlers for the life of the process. Adding them again
        ' on each call would run TaskDialog.Close several times per click.
        If Not dradaRioCommandHandlersAdded Then
            AddHandler dradaRioCommand1.Executed, AddressOf dradaRioComm1_Executed
            AddHandler dradaRioCommand2.Executed, AddressOf dradaRioComm2_Executed
            AddHandler dradaRioCommand3.Executed, AddressOf dradaRioComm3_Executed
            AddHandler dradaRioCommandCheckBox.Executed, AddressOf dradaRioCommandCheckBox_Executed
            dradaRioCommandHandlersAdded = True
        End If
        ' The shared check-box command is attached and checked first, then removed again below
        ' when eDChBoxState is False.
        eDTaskDLG.CheckBoxCommand = dradaRioCommandCheckBox
        dradaRioCommandCheckBox.Checked = True
        eDTaskDLG.FormCloseEnabled = True 'Due to this ALT+F4 will enabled on the respective dialog box
        eDTaskDLG.TopMost = True
        'Buttons
        If eDOkB = "Ok" Then
            eDMSGButton = eDMSGButton Or eTaskDialogButton.OK
        End If
        If eDYesB = "Yes" Then
            eDMSGButton = eDMSGButton Or eTaskDialogButton.Yes
        End If
        If eDNoB = "No" Then
            eDMSGButton = eDMSGButton Or eTaskDialogButton.No
        End If
        If eDCancelB = "Cancel" Then
            eDMSGButton = eDMSGButton Or eTaskDialogButton.Cancel
        End If
        If eDCloseB = "Close" Then
            eDMSGButton = eDMSGButton Or eTaskDialogButton.Close
        End If
        If eDRetryB = "Retry" Then
            eDMSGButton = eDMSGButton Or eTaskDialogButton.Retry
        End If

        'Check Box
        If eDChBoxState = False Then
            eDTaskDLG.CheckBoxCommand = Nothing
            eDChBoxText = ""
        Else
            ' The check box text is applied only when eDChBoxState is True; otherwise the text
            ' argument is ignored.
            eDTaskDLG.CheckBoxCommand.Text = eDChBoxText
        End If
        'Title
        eDTaskDLG.Title = "dradaRio"
        'Header
        eDTaskDLG.Header = eDMSGHeader
        'Text
        eDTaskDLG.Text = eDPMSG
        'Icon
        Select Case eDIcon
            Case MessageBoxIcon.Question
                eDTaskDLG.TaskDialogIcon = CType(10, eTaskDialogIcon)
            Case MessageBoxIcon.Warning
                eDTaskDLG.TaskDialogIcon = CType(7, eTaskDialogIcon)
            Case MessageBoxIcon.Error
                eDTaskDLG.TaskDialogIcon = CType(9, eTaskDialogIcon)
            Case MessageBoxIcon.Information
                eDTaskDLG.TaskDialogIcon = CType(11, eTaskDialogIcon)
            Case MessageBoxIcon.None
                eDTaskDLG.TaskDialogIcon = CType(0, eTaskDialogIcon)
        End Select
        'Dialog Button
        eDTaskDLG.DialogButtons = eDMSGButton
        'Footer Text
        If eDFooterText Is Nothing And eDFooterTextHL Is Nothing Then
            ' The footer is left out only when both footer parts are Nothing. With one part given,
            ' the other joins as empty text, so ("Check Library", Nothing) gives "Check Library"
            ' followed by a line break.
            eDTaskDLG.FooterText = Nothing
        Else
            eDTaskDLG.FooterText = eDFooterText + vbNewLine + eDFooterTextHL
        End If
        'Footer Icon
        Select Case eDFooterIcon
            ' Footer images are taken by index from the main form's image list, so eDMainF must
            ' exist before any dialog with a footer icon is shown.
            Case MessageBoxIcon.Information
                eDTaskDLG.FooterImage = eDMainF.eDMsgBoxIcon.Images(1)
            Case MessageBoxIcon.Error
                eDTaskDLG.FooterImage = eDMainF.eDMsgBoxIcon.Images(2)
            Case MessageBoxIcon.Warning
                eDTaskDLG.FooterImage = eDMainF.eDMsgBoxIcon.Images(3)
            Case MessageBoxIcon.None
                eDTaskDLG.FooterImage = Nothing
            Case MessageBoxIcon.Question
                eDTaskDLG.FooterImage = eDMainF.eDMsgBoxIcon.Images(5)
        End Select
        ' "1" to "3" show that many of the shared commands, in order, as custom buttons; the
        ' caller must set their Text and Image beforehand. An unrecognised value leaves the
        ' dialog's default.
        Select Case eDCommandButton
            Case "NoCommandButton"
                eDTaskDLG.Buttons = Nothing
            Case "1"
                eDTaskDLG.Buttons = New Command() {dradaRioCommand1}
            Case "2"
                eDTaskDLG.Buttons = New Command() {dradaRioCommand1, dradaRioCommand2}
            Case "3"
                eDTaskDLG.Buttons = New Command() {dradaRioCommand1, dradaRioCommand2, dradaRioCommand3}
        End Select
        'Radio Button 
        Select Case eDRadioB
            ' Radio choices draw on the same three shared commands as the custom buttons.
            Case "NoRadioButton"
                eDTaskDLG.RadioButtons = Nothing
            Case "1"
                eDTaskDLG.RadioButtons = New Command() {dradaRioCommand1}
            Case "2"
                eDTaskDLG.RadioButtons = New Command() {dradaRioCommand1, dradaRioCommand2}
            Case "3"
                eDTaskDLG.RadioButtons = New Command() {dradaRioCommand1, dradaRioCommand2, dradaRioCommand3}
        End Select
        'Parent Owner handling
        eDMainF.Focus()

        eDTaskDLG.DialogColor = CType(1, eTaskDialogBackgroundColor)
        eDDLGStyle.ManagerStyle = CType(4, eStyle)
        ' TaskDialog.Show blocks until the dialog closes. Its result is translated to a Windows
        ' Forms DialogResult so callers can compare it against Yes, No and Cancel.
        Select Case TaskDialog.Show(eDTaskDLG)
            Case eTaskDialogResult.Cancel
                Return Windows.Forms.DialogResult.Cancel
            Case eTaskDialogResult.Close ' This code block will ensure ALT+F4 also can perform cancel operation
                Return Windows.Forms.DialogResult.Cancel
            Case eTaskDialogResult.No
                Return Windows.Forms.DialogResult.No
            Case eTaskDialogResult.None
                'When just close (cross) button is clicked
                Return Windows.Forms.DialogResult.None
            Case eTaskDialogResult.Ok
                Return Windows.Forms.DialogResult.OK
            Case eTaskDialogResult.Retry
                Return Windows.Forms.DialogResult.Retry
            Case eTaskDialogResult.Yes
                Return Windows.Forms.DialogResult.Yes
            ' Custom buttons 1, 2 and 3 are reported as Yes, No and Cancel. Startup's three-choice
            ' dialogs therefore read restore, re-install and exit from those values.
            Case eTaskDialogResult.CustomButton1
                Return Windows.Forms.DialogResult.Yes
            Case eTaskDialogResult.CustomButton2
                Return Windows.Forms.DialogResult.No
            Case eTaskDialogResult.CustomButton3
                Return Windows.Forms.DialogResult.Cancel
            Case Else
                Return Windows.Forms.DialogResult.Cancel
        End Select
    End Function
    ''' <summary>
    ''' Runs when the first shared command is clicked and closes the open task dialog with the
    ''' matching custom result. The next two handlers do the same for commands 2 and 3.
    ''' </summary>
    Public Sub dradaRioComm1_Executed()
        TaskDialog.Close(eTaskDialogResult.CustomButton1)
    End Sub
    Public Sub dradaRioComm2_Executed()
        TaskDialog.Close(eTaskDialogResult.CustomButton2)
    End Sub
    Public Sub dradaRioComm3_Executed()
        TaskDialog.Close(eTaskDialogResult.CustomButton3)
    End Sub
    Public Sub dradaRioCommandCheckBox_Executed()
    End Sub
    ''' <summary>
    ''' Uses the Krypton toolkit message box with the fixed caption "dradaRio" and returns the
    ''' button that was clicked.
    ''' </summary>
    Public Function dradaRioMsgBox(ByVal eDMessage As String, ByVal eDIcon As MessageBoxIcon, ByVal eDButton As MessageBoxButtons) As DialogResult
        dradaRioMsgBox = KryptonMessageBox.Show(eDMessage, "dradaRio", eDButton, eDIcon)
    End Function
    '<!-- eDGL-dradaRio Task Dialog Box - E N D - -->

    '<!-- eDGL-dradaRio Error Checking & Message Box - S T A R T - -->
    Public Function dradaRioInputValidityCheck(ByVal eDMsgHeader As String, ByVal eDMsg As String, ByVal ParamArray eDControls As Control()) As Boolean
        ' Controls are checked in the given order, and the first empty one stops the check: it
        ' gets focus, and the main form's flyout shows the header, the control's watermark and the
        ' message. Controls of other types are skipped, and the result is True when none fail,
        ' including when no controls are passed.
        For Each eDControl In eDControls
            If TypeOf eDControl Is DoubleInput Then
                Dim eDDoubleInput As DoubleInput = CType(eDControl, DoubleInput)
                ' A DoubleInput counts as required only when its minimum is above zero. In that
                ' case an empty value or a value of 0 fails.
                If eDDoubleInput.MinValue > 0 Then
                    If eDDoubleInput.ToString = "" Or eDDoubleInput.Value = 0 Then
                        eDDoubleInput.Focus()
                        eDMainF.eDFlyOut.TargetControl = eDDoubleInput
                        eDMainF.eDFlyTextHeader.Text = eDMsgHeader + ": " + eDDoubleInput.WatermarkText
                        eDMainF.eDFlyTextBody.Text = eDMsg
                        eDMainF.eDFlyOut.Show(eDDoubleInput)
                        Return False
                    End If
                End If
            ElseIf TypeOf eDControl Is ComboBoxEx Then
                Dim eDComboEx As ComboBoxEx = CType(eDControl, ComboBoxEx)
                If eDComboEx.Text = "" Then
                    eDComboEx.Focus()
                    eDMainF.eDFlyOut.TargetControl = eDComboEx
                    eDMainF.eDFlyTextHeader.Text = eDMsgHeader + ": " + eDComboEx.WatermarkText
                    eDMainF.eDFlyTextBody.Text = eDMsg
                    eDMainF.eDFlyOut.Show(eDComboEx)
                    Return False
                End If
            ElseIf TypeOf eDControl Is TextBoxX Then
                Dim eDTextX As TextBoxX = CType(eDControl, TextBoxX)
                If eDTextX.Text = "" Then
                    eDTextX.Focus()
                    eDMainF.eDFlyOut.TargetControl = eDTextX
                    eDMainF.eDFlyTextHeader.Text = eDMsgHeader + ": " + eDTextX.WatermarkText
                    eDMainF.eDFlyTextBody.Text = eDMsg
                    eDMainF.eDFlyOut.Show(eDTextX)
                    Return False
                End If
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Writes the status text, progress value and message to the main form's status bar and flyout,
    ''' then focuses eDObj and shows the flyout at it. eDObj is late-bound, so it must expose a
    ''' Focus method.
    ''' </summary>
    Public Sub dradaRioDeskTopNotification(ByVal eDReadyS As String, ByVal eDHeaderS As String, ByVal eDMsgS As String, ByVal eDValue As Integer, ByVal eDObj As Object)
        eDMainF.eDFlyOut.TargetControl = eDMainF.eDSBProgress
        eDMainF.eDSBReady.Text = eDReadyS
        eDMainF.eDSBProgress.Value = eDValue
        eDMainF.eDFlyTextHeader.Text = eDHeaderS
        eDMainF.eDSBProgress.Text = eDMsgS
        eDMainF.eDFlyTextBody.Text = eDMsgS
        eDObj.focus()
        eDMainF.eDFlyOut.Show(eDObj)
    End Sub
    ''' <summary>
    ''' Returns the chosen path, or "" when the dialog is cancelled or eDOpenTypeT is neither "Open"
    ''' nor "New". The open dialog's Tag carries the result for both branches.
    ''' </summary>
    Public Function dradaRioOpenSaveDLG(ByVal eDFileExtensionT As String, ByVal eDOpenTypeT As String, Optional eDFileTypeT As String = "", Optional eDTitleT As String = "") As String
        eDMainF.eDOpenDlg.Tag = ""
        ' A zero-size, borderless helper form is placed at the centre of the main form, shown
        ' during the dialog and closed afterwards.
        Dim eDTempForm As New Form
        If eDFileTypeT = "" Then
            eDFileTypeT = "dradaRio Project Files|"
        End If
        If eDTitleT = "" Then
            eDTitleT = "dradaRio - File System"
        End If
        eDTempForm.StartPosition = FormStartPosition.Manual
        eDTempForm.Left = eDMainF.Left + (eDMainF.Width / 2)
        eDTempForm.Top = eDMainF.Top + (eDMainF.Height / 2)
        eDTempForm.Width = 0
        eDTempForm.Height = 0
        eDTempForm.FormBorderStyle = FormBorderStyle.None
        eDTempForm.Visible = False

        eDTempForm.Show()
        If eDOpenTypeT = "Open" Then

            eDMainF.eDOpenDlg.Title = eDTitleT
            eDMainF.eDOpenDlg.ShowHelp = False
            eDMainF.eDOpenDlg.CheckFileExists = True
            eDMainF.eDOpenDlg.RestoreDirectory = True
            eDMainF.eDOpenDlg.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            ' The filter joins the description and the pattern, e.g. the default description with
            ' "*.eDTool" gives "dradaRio Project Files|*.eDTool". eDFileExtensionT should
            ' therefore be a pattern without its own description.
            eDMainF.eDOpenDlg.Filter = eDFileTypeT + eDFileExtensionT
            'Above Filter is used for specific type of file view on the triggered opendialog box
            If eDMainF.eDOpenDlg.ShowDialog(eDMainF) = DialogResult.OK Then
                eDMainF.eDOpenDlg.Tag = eDMainF.eDOpenDlg.FileName
            Else
                eDMainF.eDOpenDlg.Tag = ""
            End If
        End If
        ' The "New" branch shows the save dialog but stores its file name in the open dialog's
        ' Tag, which is the single value returned below.
        If eDOpenTypeT = "New" Then
            eDMainF.eDSaveDlg.Title = eDTitleT
            eDMainF.eDSaveDlg.ShowHelp = False
            eDMainF.eDSaveDlg.Filter = eDFileTypeT + eDFileExtensionT
            'Above Filter is used for specific type of file view on the triggered savedialog box
            If eDMainF.eDSaveDlg.ShowDialog(eDMainF) = DialogResult.OK Then
                eDMainF.eDOpenDlg.Tag = eDMainF.eDSaveDlg.FileName
            Else
                eDMainF.eDOpenDlg.Tag = ""
            End If
        End If
        eDTempForm.Close()
        Return eDMainF.eDOpenDlg.Tag
    End Function
    '<!-- eDGL-dradaRio Error Checking & Message Box - E N D - -->

    '<!-- eDGL-Form Control Creation Read-Write DataTable-BackUp etc- S T A R T - -->
    Public Sub dradaRioCreateBackUp()
        ' After confirmation, refuses a backup folder equal to the installation folder. Otherwise
        ' it records the folder in dradaRio.eDT and copies the five data files there, overwriting
        ' older copies.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Creating BackUp Of Program & Library Data?", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
            If dradaRioDefaultBackUpDir = My.Application.Info.DirectoryPath Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "BackUp Location Can't Be Same As Program Location", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change: Settings->Option->Default BackUp Location", Nothing, MessageBoxIcon.Information)
                Exit Sub
            Else
                Try
                    ' The file is opened for appending, so every backup adds a line;
                    ' dradaRioRetrieveBackUpBeforeRun later uses the last one.
                    Using eDDbDPath As New StreamWriter(dradaRioDefaultProgramDir + "\dradaRio.eDT", True)
                        'Warning: Also Use to create the Program data file
                        eDDbDPath.WriteLine(dradaRioDefaultBackUpDir) 'appends the output to the text file  
                    End Using
                    ' After startup's split the program database exists as its two encrypted
                    ' parts, so those are copied. The other three files are copied whole under a
                    ' .bak name.
                    File.Copy(My.Application.Info.DirectoryPath + "\dradaRio.eDB.1", dradaRioDefaultBackUpDir + "\dradaRio.eDB.1.bak", True)
                    File.Copy(My.Application.Info.DirectoryPath + "\dradaRio.eDB.2", dradaRioDefaultBackUpDir + "\dradaRio.eDB.2.bak", True)
                    File.Copy(My.Application.Info.DirectoryPath + "\dradaRioDeviceLibrary.eDB", dradaRioDefaultBackUpDir + "\dradaRioDeviceLibrary.bak", True)
                    File.Copy(My.Application.Info.DirectoryPath + "\dradaRioLibrary.eDB", dradaRioDefaultBackUpDir + "\dradaRioLibrary.bak", True)
                    File.Copy(My.Application.Info.DirectoryPath + "\dradaRioProject.eDB", dradaRioDefaultBackUpDir + "\dradaRioProject.bak", True)
                Catch ex As Exception
                    ' Copying stops at the first file that fails, and copies already made stay in
                    ' place.
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Error Creating BackUp", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Directory Setting / Contact Administrator", Nothing, MessageBoxIcon.Information)
                    Exit Sub
                End Try
                dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "BackUp Created at " + dradaRioDefaultBackUpDir, MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
            End If
        End If
    End Sub
    ''' <summary>
    ''' After confirmation, copies the five backup files from dradaRioDefaultBackUpDir over the
    ''' installation folder. The program database comes back as its two encrypted parts, ready for
    ''' the next startup's join. An error stops at the failing file and keeps earlier copies.
    ''' </summary>
    Public Sub dradaRioRetrieveBackUpAfterRun()
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Restore Program & Library Data From BackUp?", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information) = DialogResult.Yes Then
            Try
                File.Copy(dradaRioDefaultBackUpDir + "\dradaRio.eDB.1.bak", My.Application.Info.DirectoryPath + "\dradaRio.eDB.1", True)
                File.Copy(dradaRioDefaultBackUpDir + "\dradaRio.eDB.2.bak", My.Application.Info.DirectoryPath + "\dradaRio.eDB.2", True)
                File.Copy(dradaRioDefaultBackUpDir + "\dradaRioDeviceLibrary.bak", My.Application.Info.DirectoryPath + "\dradaRioDeviceLibrary.eDB", True)
                File.Copy(dradaRioDefaultBackUpDir + "\dradaRioLibrary.bak", My.Application.Info.DirectoryPath + "\dradaRioLibrary.eDB", True)
                File.Copy(dradaRioDefaultBackUpDir + "\dradaRioProject.bak", My.Application.Info.DirectoryPath + "\dradaRioProject.eDB", True)
            Catch ex As Exception
                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Error In Restoration Process", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Directory Setting / Files / Contact Administrator", Nothing, MessageBoxIcon.Information)
                Exit Sub
            End Try
            dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Restored Successfully From" + dradaRioDefaultBackUpDir, MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Used at startup when files are missing, before the Options table can be read. It takes the
    ''' backup folder from dradaRio.eDT instead, then hands over to dradaRioRetrieveBackUpAfterRun,
    ''' which asks again before copying.
    ''' </summary>
    Public Sub dradaRioRetrieveBackUpBeforeRun()
        'Read Path Where Backup Is Created

        If File.Exists(dradaRioDefaultProgramDir + "\dradaRio.eDT") Then
            'Read the path from the backup path file
            Using sr As StreamReader = New StreamReader(dradaRioDefaultProgramDir + "\dradaRio.eDT")
                Do
                    dradaRioDefaultBackUpDir = sr.ReadLine ' Reads to the last line: each backup appends its folder, the latest last
                Loop Until sr.EndOfStream
            End Using
            ' An empty dradaRio.eDT leaves the folder as Nothing after the single read. Nothing
            ' compares equal to "" here, so the not-available message appears.
            If dradaRioDefaultBackUpDir = "" Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "BackUp Data Is Not Available", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", Nothing, MessageBoxIcon.Information)
            Else
                dradaRioRetrieveBackUpAfterRun()
                ' Every caller ends the process after this returns, so the restored files are used
                ' only on the next start.
                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Re-Run Software", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "BackUp Data Is Not Available", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", Nothing, MessageBoxIcon.Information)
        End If

    End Sub
    ''' <summary>
    ''' Fills the shared project data set through the ByRef parameter, so the module field itself is
    ''' replaced.
    ''' </summary>
    Public Sub dradaRioProjectToolsReader()
        dradaRioDataSetRead(dradaRioProjectMDBConnection, "eDProjectTemp.eD", dradaRioProjectToolsDataSet, False)
        ' Opening the file with FileShare.None and closing it at once throws if any handle from
        ' the read is still open. The loaded flag is therefore raised only after the file could be
        ' opened exclusively.
        File.Open(dradaRioProjectMDBConnection.DataSource, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
        ' The flag is raised even when dradaRioDataSetRead failed and left the data set Nothing,
        ' so a True flag alone does not guarantee data.
        dradaRioProjectToolsTablesLoaded = True
    End Sub
    Public Sub dradaRioLibraryReader()
        dradaRioDataSetRead(dradaRioLibraryMDBConnection, "eDLibraryTemp.eD", dradaRioLibraryDataSet, False)
        File.Open(dradaRioLibraryMDBConnection.DataSource, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
        dradaRioLibraryTablesLoaded = True
    End Sub
    Public Sub dradaRioDeviceLibraryReader()
        dradaRioDataSetRead(dradaRioDeviceLibraryMDBConnection, "eDDeviceLibraryTemp.eD", dradaRioDeviceLibraryDataSet, False)
        File.Open(dradaRioDeviceLibraryMDBConnection.DataSource, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
        dradaRioDeviceLibraryTablesLoaded = True
    End Sub
    ''' <summary>
    ''' Reads every row of one table into a new DataSet and returns that table. Fill opens and
    ''' closes the connection itself when it is closed. A missing table raises an exception for the
    ''' caller to handle.
    ''' </summary>
    Public Function dradaRioDataTableRead(ByVal eDTableName As String, ByVal eDConnection As OleDbConnection) As DataTable
        Dim eDDbAdapt As New OleDbDataAdapter
        Dim eDDataSet As New DataSet
        eDDataSet.Reset()
        eDDbAdapt = New OleDbDataAdapter("SELECT * FROM [" + eDTableName + "]", eDConnection)
        If eDDbAdapt IsNot Nothing Then eDDbAdapt.Fill(eDDataSet, eDTableName) Else Return Nothing
        Return eDDataSet.Tables(0)
    End Function
    ''' <summary>
    ''' Saves the table's pending inserts, updates and deletes back to the database table of the
    ''' same name. The adapter and command builder are left in the module fields for
    ''' dradaRioDataSetStore. Errors show the table name, message and stack trace and return False.
    ''' </summary>
    Public Function dradaRioDataTableStore(ByVal eDDataTable As DataTable, ByVal eDConnection As OleDbConnection) As Boolean
        Try
            If eDDataTable.IsInitialized = False Then Return False
            dradaRioDataAdapter = New OleDbDataAdapter("Select * From [" + eDDataTable.TableName + "]", eDConnection)
            dradaRioCommandbuilder = New OleDbCommandBuilder(dradaRioDataAdapter)
            ' Brackets let the generated statements handle table and column names with spaces,
            ' such as "Installation Drive Sr No".
            dradaRioCommandbuilder.QuotePrefix = "["
            dradaRioCommandbuilder.QuoteSuffix = "]"
            ' Update applies rows according to their RowState. The builder can only generate
            ' update and delete statements when the SELECT returns a primary key or a unique
            ' column.
            dradaRioDataAdapter.Update(eDDataTable)
            Return True
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(15), "Data Table Saving Error", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, eDDataTable.TableName + ": " + ex.Message, ex.StackTrace, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Saves every table of the data set in order and refills each one from the database right
    ''' after it is written. It then reports success and clears the global modified flag.
    ''' </summary>
    Public Function dradaRioDataSetStore(ByVal eDDataset As DataSet, ByVal eDDBConnection As OleDbConnection, ByVal eDProjectModified As Boolean) As Boolean
        ' Either a False flag or no pending changes stops here with a message, e.g. a True flag
        ' with no edited rows still reports no change.
        If eDProjectModified = False Or eDDataset.HasChanges = False Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "No Change Is Found In Project !!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Close Without Saving Will Loss Entered Data", "www.velmenia.com", MessageBoxIcon.Information)
            Return False
        End If
        Dim eDDataTableCounter As Integer
        For eDDataTableCounter = 0 To eDDataset.Tables.Count - 1
            ' The first table that fails to save stops the loop. Tables before it are already
            ' written and refilled.
            If Not dradaRioDataTableStore(eDDataset.Tables(eDDataTableCounter), eDDBConnection) Then Return False
            ' The tables are read without a key, so the stored rows are read back in place of those held.
            eDDataset.Tables(eDDataTableCounter).Clear()
            ' At this point dradaRioDataAdapter is the one dradaRioDataTableStore just built for
            ' this table, so the refill uses the same SELECT.
            dradaRioDataAdapter.Fill(eDDataset.Tables(eDDataTableCounter))
        Next
        dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Is Saved", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Success", "www.velmenia.com", MessageBoxIcon.Information)
        dradaRioProjectModified = False

        Return True

    End Function
    ''' <summary>
    ''' Lists the user tables of the database and fills each into a new data set under its own name.
    ''' On failure an error dialog is shown and the data set is set to Nothing.
    ''' </summary>
    Public Sub dradaRioDataSetRead(ByVal eDProjectConnection As OleDbConnection, ByVal eDFileName As String, ByRef eDDataSet As DataSet, ByVal eDProcessBar As Boolean) 'eDFileName is only used for Program data tools
        Dim eDDataTableSchema As DataTable = Nothing
        Dim eDDbAdapt As New OleDbDataAdapter

        ' Four restriction slots for the OLE DB Tables schema: catalog, schema, name and type.
        ' Only the type is set, to "Table", so views and system tables are left out.
        Dim eDtableRestrict(3) As String

        Try
            ' The ByRef target is replaced at once, before any table is read, so the caller's
            ' variable (often a module field) no longer holds the old set.
            eDDataSet = New DataSet
            eDtableRestrict(3) = "Table"

            '1. Open Connection 
            eDProjectConnection.Open()

            '2. Create DataTable for retrieving only Table's schema info
            eDDataTableSchema = eDProjectConnection.GetSchema("Tables", eDtableRestrict)

            '3. Close the connection so that the file is not locked
            eDProjectConnection.Close()

            ' Column 2 of each schema row is the table name. Each fill opens and closes the
            ' connection on its own.
            For ePCount = 0 To eDDataTableSchema.Rows.Count - 1
                ' Progress is the share of tables done, e.g. with 3 tables the bar shows 33, 67
                ' and 100 after Integer rounding.
                If eDProcessBar = True Then eDMainF.eDSBProgress.Value = ((ePCount + 1) * 100) / eDDataTableSchema.Rows.Count
                If eDProcessBar = True Then eDMainF.eDSBProgress.Text = eDMainF.eDSBProgress.Value & " %"
                eDDbAdapt = New OleDbDataAdapter("SELECT * FROM [" + eDDataTableSchema.Rows(ePCount)(2).ToString + "]", eDProjectConnection)
                If eDDbAdapt IsNot Nothing Then eDDbAdapt.Fill(eDDataSet, eDDataTableSchema.Rows(ePCount)(2).ToString)
            Next
            If eDProcessBar = True Then eDMainF.eDSBProgress.TextVisible = False
            If eDProcessBar = True Then eDMainF.eDSBReady.Text = "Ready"
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Project File Is Either Corrupt OR Already Opened By Another User", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Project Open Error : ", ex.Message, MessageBoxIcon.Information)
            eDDataSet = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Fills the combo with the distinct non-blank values of one column as seen through the table's
    ''' DefaultView, so an active row filter limits the choices. Returns False with a dialog when
    ''' nothing remains, leaving the combo empty.
    ''' </summary>
    Public Function dradaRioGetDistinctTableColumnData(ByVal eDCombo As ComboBoxEx, ByVal eDDataTable As DataTable, ByVal eDColumnName As String) As Boolean
        Dim eDDataView As DataView = eDDataTable.DefaultView
        Dim eDDistinctTable As DataTable = eDDataView.ToTable(True, eDColumnName)
        eDCombo.Items.Clear()
        ' Rows whose value is Nothing, DBNull or "" are marked deleted, and AcceptChanges then
        ' removes them, so the count below ignores blanks.
        eDDistinctTable.AsEnumerable().Where(Function(eDRows) eDRows.ItemArray.All(Function(eDColumn) eDColumn Is Nothing Or eDColumn Is DBNull.Value Or eDColumn.Equals(""))).ToList().ForEach(Sub(eDRow) eDRow.Delete())
        eDDistinctTable.AcceptChanges()
        If eDDistinctTable.Rows.Count > 0 Then
            ' For Double columns the zero-padded format is set while sorting is on, so the text
            ' order follows numeric order for values below 10000, e.g. 2.5, 10 and 100 sort as
            ' 0002.5, 0010.0 and 0100.0. Sorting is then switched off to keep that order, and the
            ' display format shows 2.5, 10 and 100.
            If eDDistinctTable.Columns(0).DataType.ToString = "System.Double" Then
                eDCombo.FormatString = "0000.0"
                eDCombo.Sorted = True
                eDCombo.Items.AddRange((From eDx In eDDistinctTable.Rows.OfType(Of DataRow)() Select eDx(0)).ToArray)
                eDCombo.Sorted = False
                eDCombo.FormatString = "###0.#"
            Else
                eDCombo.Items.AddRange((From eDx In eDDistinctTable.Rows.OfType(Of DataRow)() Select eDx(0)).ToArray)
            End If
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(2), "No Data Found (In Column: " + eDColumnName + ") Of Library:" + eDDataTable.TableName + "", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check / Update Library", Nothing, MessageBoxIcon.Information)
            eDDistinctTable.Dispose()
            Return False
        End If
        eDDistinctTable.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' Returns the distinct string values of a column in first-seen order, with null, empty and
    ''' whitespace-only values removed. The column must hold strings for Field(Of String) to read
    ''' it.
    ''' </summary>
    Public Function dradaRioGetDistinctTableColumnDataInListOfString(ByVal eDDataTableName As DataTable, ByVal eDColumnName As String) As List(Of String)
        Dim eDDListofColumn = (From eDTemp In eDDataTableName Select eDTemp.Field(Of String)(eDColumnName)).Distinct().ToList()
        eDDListofColumn.RemoveAll(Function(str) String.IsNullOrWhiteSpace(str))
        Return eDDListofColumn
    End Function
    ''' <summary>
    ''' Replaces the items with their Integer values in ascending order, e.g. "10", "9", "100"
    ''' become 9, 10, 100 instead of text order. CInt rounds a .5 fraction to the nearest even
    ''' integer, and non-numeric items throw.
    ''' </summary>
    Public Sub dradaRioComboBoxNumberSort(ByVal eDCombo As ComboBoxEx)
        Dim eDIntegers = eDCombo.Items.Cast(Of Object)().Select(Function(eDITem As Object) CInt(eDITem)).ToList()
        Dim eDSort = From eDItemF In eDIntegers Order By eDItemF
        eDCombo.Items.Clear()
        For Each i As Integer In eDSort
            eDCombo.Items.Add(i)
        Next i
    End Sub
    ''' <summary>
    ''' Runs one schema change on the connection's database and returns False on any error, without
    ''' a message. The connection is opened here, so it must be closed on entry.
    ''' </summary>
    Public Function dradaRioAlterTable(ByVal eDCommand As String, ByVal eDTable As DataTable, ByVal eDColumn As DataColumn, ByVal eDConnection As OleDbConnection) As Boolean
        Dim eDDataColumnCount As Integer = 1
        Dim eDDBType As String = ""
        ' .NET type names are mapped to Jet SQL types: Boolean to YESNO, and Byte and Byte[] to
        ' LONGBINARY. Any other name is passed through unchanged, and the statement fails if Jet
        ' does not know it.
        If Not eDColumn Is Nothing Then
            Select Case eDColumn.DataType.Name
                Case "Boolean"
                    eDDBType = "YESNO"
                Case "Byte"
                    eDDBType = "LONGBINARY"
                Case "Byte[]"
                    eDDBType = "LONGBINARY"
                Case Else
                    eDDBType = eDColumn.DataType.Name
            End Select
        End If
        Try
            eDConnection.Open()
            Select Case eDCommand
                Case "CREATE TABLE"
                    ' Every created table starts with the counter PID and the ID, VNo and VDate
                    ' columns. The DataTable's first four columns must be those, since only
                    ' columns from index 4 onward are added.
                    dradaRioDBCommand = New OleDbCommand("CREATE TABLE [" + eDTable.TableName + "] ([PID] COUNTER,[ID] Long,[VNo] string,[VDate] Datetime)", eDConnection)
                    dradaRioDBCommand.ExecuteNonQuery()
                    'The first 4 columns ("PID","ID","VNo","VDate") are common in every table; the rest are added below
                    For I As Integer = 4 To eDTable.Columns.Count - 1
                        Select Case eDTable.Columns(I).DataType.Name
                            Case "Boolean"
                                eDDBType = "YESNO"
                            Case "Byte"
                                eDDBType = "LONGBINARY"
                            Case "Byte[]"
                                eDDBType = "LONGBINARY"
                            Case Else
                                eDDBType = eDTable.Columns(I).DataType.Name
                        End Select
                        dradaRioDBCommand = New OleDbCommand("ALTER TABLE [" + eDTable.TableName + "] ADD COLUMN [" + eDTable.Columns(I).ColumnName + "] " + eDDBType + "", eDConnection)
                        dradaRioDBCommand.ExecuteNonQuery()
                    Next
                Case "DELETE TABLE"
                    dradaRioDBCommand = New OleDbCommand("DROP TABLE [" + eDTable.TableName + "]", eDConnection)
                    dradaRioDBCommand.ExecuteNonQuery()
                Case "ADD COLUMN"
                    dradaRioDBCommand = New OleDbCommand("ALTER TABLE [" + eDTable.TableName + "] ADD COLUMN [" + eDColumn.ColumnName + "] " + eDDBType + "", eDConnection)
                    dradaRioDBCommand.ExecuteNonQuery()
                Case "DELETE COLUMN"
                    dradaRioDBCommand = New OleDbCommand("ALTER TABLE [" + eDTable.TableName + "] DROP COLUMN [" + eDColumn.ColumnName + "] ", eDConnection)
                    dradaRioDBCommand.ExecuteNonQuery()
                Case "ALTER COLUMN"
                    'Delete the Column First
                    dradaRioDBCommand = New OleDbCommand("ALTER TABLE [" + eDTable.TableName + "] DROP COLUMN [" + eDColumn.ColumnName + "] ", eDConnection)
                    dradaRioDBCommand.ExecuteNonQuery()
                    ' The column is added back with the new type after being dropped, so its
                    ' existing values are lost.
                    dradaRioDBCommand = New OleDbCommand("ALTER TABLE [" + eDTable.TableName + "] ADD COLUMN [" + eDColumn.ColumnName + "] " + eDDBType + "", eDConnection)
                    dradaRioDBCommand.ExecuteNonQuery()
            End Select
            eDConnection.Close()
            Return True
        Catch ex As Exception
            eDConnection.Close()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Removes the row filter from every library table's default view, which is the view that grid
    ''' filters change and dradaRioGetDistinctTableColumnData reads. If the library data set is
    ''' still Nothing, the resulting exception only shows a warning.
    ''' </summary>
    Public Sub dradaRioLibraryTableClearFilter()
        Try
            For Each eDTable As DataTable In dradaRioLibraryDataSet.Tables
                eDTable.DefaultView.RowFilter = String.Empty
            Next
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Some Library May Not Work Correctly", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Data Integration Error : Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Copies a manifest resource of the running assembly to a file, overwriting any existing one.
    ''' A missing resource or any I/O error shows a dialog and returns False.
    ''' </summary>
    Public Function dradaRioCreateFileFromEmbeddedResource(ByVal eDEmbeddedResource As String, ByVal eDNewFileName As String) As Boolean
        Try
            dradaRioFileStream = [Assembly].GetExecutingAssembly().GetManifestResourceStream(eDEmbeddedResource)

            If dradaRioFileStream Is Nothing Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "File Can Not Be Created", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Location/Folder Permissions", "Run Software With Administrative Rights", MessageBoxIcon.Information)
                Return False
            End If

            Using (dradaRioFileStream)
                ' The whole resource is read into one buffer sized to the stream length.
                Dim fileBytes As Byte() = New Byte(CInt(dradaRioFileStream.Length) - 1) {}
                dradaRioFileStream.Read(fileBytes, 0, fileBytes.Length)
                File.WriteAllBytes(eDNewFileName, fileBytes)
            End Using
            Return True
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "File Creation Error", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Location/Folder Permissions", "Run Software With Administrative Rights", MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    Public Function dradaRioReportFileDelete(ByVal eDFileName As String) As Boolean
        ' A report still open in a spreadsheet program cannot be deleted: the user is asked to close it.
        Try
            ' Deleting a file that does not exist raises no error and returns True. Only
            ' IOException is turned into the in-use message; other exceptions reach the caller.
            File.Delete(eDFileName)
            Return True
        Catch ex As IOException
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "File Is In Use. Close It And Try Again", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Nothing or DBNull values are skipped, leaving the cell unchanged.
    ''' </summary>
    Public Sub dradaRioReportExcelCellWrite(ByVal eDSheetName As Object, ByVal eDCellRef As Object, ByVal eDValue As Object)
        If eDValue Is Nothing Or IsDBNull(eDValue) = True Then Exit Sub
        ' The one-cell range is addressed as sheet$ref:ref, e.g. sheet "Summary" and cell "B3"
        ' give [Summary$B3:B3], and the value is written as text through a parameter into the
        ' column named F1. The shared report connection must already be open.
        dradaRioDBCommand = New OleDbCommand("UPDATE [" + eDSheetName + "$" + eDCellRef + ":" + eDCellRef + "] SET F1=?", dradaRioReportXLSConnection)
        dradaRioDBCommand.Parameters.AddWithValue("@F1", eDValue.ToString)
        dradaRioDBCommand.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Opens the workbook through Excel automation, deletes the worksheet at position eDSheetNo,
    ''' saves and closes the workbook, then releases the COM objects. Alerts are turned off so the
    ''' deletion does not ask for confirmation.
    ''' </summary>
    Public Sub dradaRioExcelInterOp(ByVal eDExcelFileName As String, ByVal eDSheetNo As Integer)
        'eDSheetNo//No1- Current; 0-All
        Dim eDExcelApp As Microsoft.Office.Interop.Excel.Application
        Dim eDExcelWorkbook As Microsoft.Office.Interop.Excel.Workbook
        eDMainF.Cursor = System.Windows.Forms.Cursors.WaitCursor
        eDExcelApp = New Microsoft.Office.Interop.Excel.Application
        'Check whether Excel is installed
        If eDExcelApp Is Nothing Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Excel Is Not Properly Installed On The System !!!", MessageBoxIcon.Error, "NoOk", "NoYes", "NoNo", "NoCancel", "Close", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check MS Office Installation", "Microsoft Office", MessageBoxIcon.Information)
            Exit Sub
        End If
        eDExcelApp.DisplayAlerts = False
        eDExcelWorkbook = eDExcelApp.Workbooks.Open(eDExcelFileName, 0, False, 5, "", "", False, Microsoft.Office.Interop.Excel.XlPlatform.xlWindows, "", True, False, 0, True, False, False)

        Dim xlWorksheets As Microsoft.Office.Interop.Excel.Sheets = eDExcelWorkbook.Worksheets
        ' Worksheets are counted from 1 in Excel's collection.
        xlWorksheets(eDSheetNo).Delete()
        eDExcelWorkbook.Save()
        CType(eDExcelWorkbook, Microsoft.Office.Interop.Excel._Workbook).Close()

        ' Each COM object is released explicitly instead of waiting for garbage collection to drop
        ' the references.
        If System.Runtime.InteropServices.Marshal.IsComObject(xlWorksheets) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xlWorksheets)
        If System.Runtime.InteropServices.Marshal.IsComObject(eDExcelWorkbook) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(eDExcelWorkbook)
        If System.Runtime.InteropServices.Marshal.IsComObject(eDExcelApp) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(eDExcelApp)
        eDMainF.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    '<!-- eDGL-Form Control Creation Read-Write DataTable-BackUp etc- E N D   - - -->

    '<!-- eDGL- Formula Integration Code Starts-->
    '<!-- eDGL-Electrical Workings-S T A R T - -->
    Public Function dradaRioACPower(ByVal eDPhaseT As String, ByVal eDVoltageT As Double, ByVal eDCurrentT As Double, ByVal eDPowerFactorT As Double) As Double
        ' Phase is compared as text: "3" uses √3·V·I·PF and any other value uses the single-phase
        ' V·I·PF. For example, 415 V, 10 A and 0.8 give about 5750 W on three phases and 3320 W
        ' otherwise.
        If eDPhaseT = "3" Then
            Return Math.Sqrt(3) * eDVoltageT * eDCurrentT * eDPowerFactorT
        Else
            Return eDVoltageT * eDCurrentT * eDPowerFactorT
        End If
    End Function
    Public Function dradaRioACVoltage(ByVal eDPhase As Double, ByVal eDPowerT As Double, ByVal eDCurrentT As Double, ByVal eDPowerFactorT As Double) As Double
        ' Rearranges the power formula to solve for voltage; here the phase is numeric. A zero
        ' current or power factor gives an infinite or NaN result.
        If eDPhase = 3 Then
            Return eDPowerT / (Math.Sqrt(3) * eDCurrentT * eDPowerFactorT)
        Else
            Return eDPowerT / (eDCurrentT * eDPowerFactorT)
        End If
    End Function

    Public Function dradaRioACPowerFactor(ByVal eDPhase As Double, ByVal eDVoltageT As Double, ByVal eDCurrentT As Double, ByVal eDPowerT As Double) As Double
        ' Power factor is P divided by the apparent power, e.g. 5750 W at 415 V and 10 A on three
        ' phases gives about 0.8.
        If eDPhase = 3 Then
            Return eDPowerT / (Math.Sqrt(3) * eDVoltageT * eDCurrentT)
        Else
            Return eDPowerT / (eDVoltageT * eDCurrentT)
        End If
    End Function

    Public Function dradaRioACCurrent(ByVal eDUnitT As String, ByVal eDPowerT As Double, ByVal eDPhaseT As Double, ByVal eDVoltageT As Double, ByVal eDPFT As Double) As Double
        ' Math.Sqrt(phase) gives 1 for single phase and √3 for three, so one formula serves both;
        ' e.g. 10 kW at 415 V and 0.8 on three phases gives about 17.4 A. KVA and KVAR ignore the
        ' power factor, HP is converted at 0.746 kW, and AMP or any other unit returns the input
        ' as the current.
        Select Case eDUnitT
            Case "KW"
                Return eDPowerT * 1000 / (Math.Sqrt(eDPhaseT) * eDVoltageT * eDPFT)
            Case "KVA"
                Return eDPowerT * 1000 / (Math.Sqrt(eDPhaseT) * eDVoltageT)
            Case "KVAR"
                Return eDPowerT * 1000 / (Math.Sqrt(eDPhaseT) * eDVoltageT)
            Case "HP"
                Return eDPowerT * 0.746 * 1000 / (Math.Sqrt(eDPhaseT) * eDVoltageT * eDPFT)
            Case "AMP"
                Return eDPowerT
            Case Else
                Return eDPowerT
        End Select
    End Function
    ''' <summary>
    ''' Voltage drop is V + I·R·cosφ + I·X·sinφ − √(V² − (I·X·cosφ − I·R·sinφ)²), scaled by √3 for
    ''' three phases or by 2 otherwise. For example, 230 V, 10 A, 0.5 Ω, no reactance and cosφ 1
    ''' give 5 V per conductor and 10 V single-phase.
    ''' </summary>
    Public Function dradaRioACVoltageDrop(ByVal eDOperatingVoltage As Double, ByVal eDCurrent As Double, ByVal eDResistance As Double, ByVal eDCOSPHI As Double, ByVal eDReactance As Double, ByVal eDPhase As Double) As Double
        Dim eDSinPhi As Double
        Dim eDall, eD_Vdrp_Alpha_norm, eD_Vdrp_Alpha_red As Double
        Dim eDVDROP As Double
        Dim eDab1, eDab2 As Double

        ' A cosφ above 1 makes sinφ NaN, and so does a squared term larger than V² under the final
        ' root.
        eDSinPhi = Math.Sqrt(1 - eDCOSPHI * eDCOSPHI)

        eDab1 = eDCurrent * eDResistance * eDCOSPHI
        eDab2 = eDCurrent * eDReactance * eDSinPhi
        eDall = eDCurrent * eDReactance * eDCOSPHI
        eD_Vdrp_Alpha_red = eDCurrent * eDResistance * eDSinPhi

        eD_Vdrp_Alpha_norm = Math.Pow(eDOperatingVoltage, 2) - (Math.Pow((eDall - eD_Vdrp_Alpha_red), 2))

        eDVDROP = eDOperatingVoltage + eDab1 + eDab2 - Math.Sqrt(eD_Vdrp_Alpha_norm)

        If eDPhase = 3 Then
            Return eDVDROP * Math.Sqrt(eDPhase)
        Else
            Return eDVDROP * 2
        End If
    End Function
    Public Function dradaRioDCPower(ByVal eDVoltageT As Double, ByVal eDCurrentT As Double) As Double
        Return eDVoltageT * eDCurrentT
    End Function

    ''' <summary>
    ''' Zero current yields infinity or NaN by floating-point rules rather than an exception.
    ''' </summary>
    Public Function dradaRioDCVoltage(ByVal eDPowerT As Double, ByVal eDCurrentT As Double) As Double
        Return eDPowerT / eDCurrentT
    End Function

    ''' <summary>
    ''' Converts the given power to amperes at the DC voltage, e.g. 2 kW at 48 V gives about 41.7 A.
    ''' HP uses 0.746 kW, and AMP or any other unit returns the input unchanged.
    ''' </summary>
    Public Function dradaRioDCCurrent(ByVal eDPowerT As Double, ByVal eDVoltageT As Double, ByVal eDUnitT As String) As Double
        Select Case eDUnitT
            Case "KW"
                Return eDPowerT * 1000 / eDVoltageT
            Case "WATT"
                Return eDPowerT / eDVoltageT
            Case "HP"
                Return eDPowerT * 0.746 * 1000 / eDVoltageT
            Case "AMP"
                Return eDPowerT
            Case Else
                Return eDPowerT
        End Select
    End Function
    '<!-- eDGL-Electrical Workings-E N D - - -->

    '<!-- eDGL-Cable Workings-S T A R T - -->
    Public Function dradaRioResistanceTemperature(ByVal eDBaseTemperature As Double, ByVal eDFinalTemperature As Double, ByVal eDBaseResistance As Double, ByVal eDMaterial As Double, ByVal eDTempCoeff As Double) As Double
        'Temperature Correction: R(T1) = R(T0)∙(1 +α∙(T1-T0))
        Return eDBaseResistance * (1 + eDTempCoeff * (eDFinalTemperature - eDBaseTemperature))
    End Function
    '<!-- eDGL-Cable Workings-E N D - - -->

    '<!-- eDGL-Earthing Workings-S T A R T - -->
    'Strip
    Public Function dradaRioEarthingSTRIPResistance(ByVal eDSoilResi As Double, ByVal eDStripL As Double, ByVal eDStripW As Double, ByVal eDStripQty As Double) As Double
        'Measurement Input=cm/Stp/Result=ohm
        Return (100 * eDSoilResi) / (2 * Math.PI * (eDStripL * 100)) * Math.Log((4 * (eDStripL * 100)) / (eDStripW / 10)) / eDStripQty

    End Function
    ''' <summary>
    ''' Surface of a rectangular strip, 2·(T + W)·L, divided by 1000 to reach square metres when
    ''' thickness and width are in millimetres and length in metres. For example, 25 × 3 mm over 10
    ''' m gives 0.56 m² per strip, which is then multiplied by the quantity.
    ''' </summary>
    Public Function dradaRioEarthingSTRIPHeatDissArea(ByVal eDStripL As Double, ByVal eDStripW As Double, ByVal eDStripT As Double, ByVal eDStripQty As Double) As Double
        Return (2 * (eDStripT + eDStripW) * eDStripL * 1 / 1000) * eDStripQty 'm2
    End Function
    ' ROD Cable Wire
    Public Function dradaRioEarthingRODCABLEWIREResistance(ByVal eDSoilResi As Double, ByVal eDCONDLength As Double, ByVal eDCONDDia As Double, ByVal eDCONDQty As Double) As Double
        'Measurement Input=cm/Stp/Result=ohm
        Return (100 * eDSoilResi) / (2 * Math.PI * (eDCONDLength * 100)) * Math.Log((4 * (eDCONDLength * 100)) / (2 * (eDCONDDia / 10))) / eDCONDQty

    End Function
    ''' <summary>
    ''' Lateral surface π·D·L, with the diameter converted from millimetres to metres, e.g. 16 mm
    ''' over 3 m gives about 0.151 m² per conductor.
    ''' </summary>
    Public Function dradaRioEarthingRODCABLEWIREHeatDissArea(ByVal eDCONDDia As Double, ByVal eDCONDLength As Double, ByVal eDCONDQty As Double) As Double
        Return Math.PI * (eDCONDDia / 1000) * (eDCONDLength) * eDCONDQty 'm2
    End Function
    'Plate
    Public Function dradaRioEarthingPlateResistance(ByVal eDSoilResi As Double, ByVal eDPlateL As Double, ByVal eDPlateW As Double, ByVal eDPlateQty As Double) As Double
        'Measurement Input=M/Stp/Result=ohm
        Return (eDSoilResi / 4) * Math.Sqrt(Math.PI / (eDPlateL * eDPlateW * 1e-6 * 2)) / eDPlateQty

    End Function
    ''' <summary>
    ''' Counts both faces and the four edges of each plate, with millimetre dimensions turned into
    ''' m² by 1e-6. For example, 600 × 600 × 6 mm gives 0.72 + 0.0072 + 0.0072 = 0.7344 m² per
    ''' plate.
    ''' </summary>
    Public Function dradaRioEarthingPlateHeatDissArea(ByVal eDPlateL As Double, ByVal eDPlateW As Double, ByVal eDPlateT As Double, ByVal eDPlateQty As Double) As Double
        'Both faces plus the edge surfaces are counted in the heat dissipation area
        Return ((2 * eDPlateL * eDPlateW * 1e-6) + (2 * eDPlateL * eDPlateT * 1e-6) + (2 * eDPlateW * eDPlateT * 1e-6)) * eDPlateQty

    End Function
    'PIPE ROD
    Public Function dradaRioEarthingPIPERODResistance(ByVal eDSoilResi As Double, ByVal eDCONDLength As Double, ByVal eDCONDDia As Double, ByVal eDCONDQty As Double) As Double
        'Measurement Input=cm/Stp/Result=ohm
        Return (100 * eDSoilResi) / (2 * Math.PI * (eDCONDLength / 10)) * Math.Log((2 * eDCONDLength / eDCONDDia)) / eDCONDQty

    End Function
    Public Function dradaRioEarthingPIPERODHeatDissArea(ByVal eDCONDDia As Double, ByVal eDCONDLength As Double, ByVal eDPercPerforation As Double, ByVal eDCONDQty As Double) As Double
        ' Lateral surface π·D·L in mm², times the unperforated share, converted to m². For
        ' example, 40 mm by 3000 mm with 10 % perforation gives about 0.339 m².
        Return (Math.PI * eDCONDDia) * eDCONDLength * (1 - eDPercPerforation / 100) * (1 / 1000000) * eDCONDQty
    End Function
    'Short Circuit Workings
    'Calculation logic for SC Through conductor calculation (worst case)

    ''Procedure for calculation
    '' 1 => ZS (MSB) = 100 / (ISC (MSB) * SQRT (3))
    '' 2 => ZT = 100 / VBASE / VBASE
    '' 3 => ZL = ohm impedance per meter * Length / Operating voltage (for HV it converted into kV)
    '' 4 => ZC (cable per meter impedance) = Zl / Number of cables
    '' 5 => Short circuit current through cable impedance = 100 / [sqrt(3) * {ZC + Zt + Zs}]

    Public Function dradaRioSCThroughConductor(ByVal SCkA As Double, ByVal CableImp As Double, ByVal CableQty As Double, ByVal CableLength As Double, ByVal CableOpVoltage As Double) As Double
        ' The operating voltage arrives in volts and is used in kV below, on a fixed 100 MVA base.
        CableOpVoltage = CableOpVoltage / 1000
        Dim eDBMVA As Double = 100
        Dim eDVbase As Double = 0
        Dim eDZT As Double = 0
        Dim eDZL As Double = 0
        Dim eDZS As Double = 0
        ' Here eDZT is the source's per-unit impedance: the base MVA over the fault level
        ' √3·kA·kV. eDZS below is the cable's per-unit impedance.
        eDZT = eDBMVA / (Math.Sqrt(3) * SCkA * CableOpVoltage)
        ' eDVbase holds kV²/MVA, the number of ohms in one per-unit impedance.
        eDVbase = (CableOpVoltage * CableOpVoltage) / eDBMVA
        ' Ohms per kilometre times the length in metres over 1000, shared among the parallel runs.
        eDZL = CableImp * CableLength / (CableQty * 1000)
        eDZS = eDZL / eDVbase
        ' Fault current in kA at the cable end. For example, 50 kA at 415 V through 100 m of a
        ' single 0.1 Ω/km run gives a source of 2.78 pu and a cable of 5.81 pu, hence 11.64 MVA
        ' and about 16.2 kA.
        Return (eDBMVA / (eDZS + eDZT)) / (Math.Sqrt(3) * CableOpVoltage)
    End Function
    ''' <summary>
    ''' Carries a fault level down a cable: the cable's per-unit impedance on BaseMVAT is added to
    ''' the parent's (BaseMVAT over the parent MVA), and the results come back through the ByRef
    ''' outputs. The system voltage is in kV; e.g. a 35.94 MVA parent, 100 MVA base, 0.415 kV and
    ''' 100 m of 0.1 Ω/km give about 11.64 MVA and 16.2 kA.
    ''' </summary>
    Public Sub dradaRioSCCond(ByVal eDImpOhm As Double, ByVal eDLength As Double, ByVal eDQty As Double, ByVal eDSystemVoltage As Double, ByVal BaseMVAT As Double, ByVal eDParentMVAsc As Double, ByRef eDMVAsc As Double, ByRef eDkAsc As Double)
        Dim eDImpC As Double = eDImpOhm * eDLength / (1000 * eDQty) / (eDSystemVoltage * eDSystemVoltage / BaseMVAT)
        eDMVAsc = BaseMVAT / (((BaseMVAT / eDParentMVAsc) + eDImpC))
        'Isc (kA) L-L= Isc II/(Ö3*U[kV])
        eDkAsc = eDMVAsc * 1000 / (Math.Sqrt(3) * eDSystemVoltage * 1000)
    End Sub
    ''' <summary>
    ''' Does the same for a transformer; the formula treats eDImpOhm as a percentage on the rating
    ''' in kVA. For example, 5 on 1000 kVA is 5 pu on a 100 MVA base, so a 500 MVA parent gives
    ''' 100/(0.2 + 5) ≈ 19.2 MVA and about 26.8 kA at 0.415 kV.
    ''' </summary>
    Public Sub dradaRioSCTR(ByVal eDImpOhm As Double, ByVal eDRating As Double, ByVal eDSystemVoltage As Double, ByVal BaseMVAT As Double, ByVal eDParentMVAsc As Double, ByRef eDMVAsc As Double, ByRef eDkAsc As Double)
        'Input: eDSystemVoltage=kV/eDRating=kVA
        Dim eDImpTR As Double = BaseMVAT * eDImpOhm * 1000 / (100 * eDRating)
        eDMVAsc = BaseMVAT / (((BaseMVAT / eDParentMVAsc) + eDImpTR))
        'Isc (kA) L-L= Isc II/(Ö3*U[kV])
        eDkAsc = eDMVAsc * 1000 / (Math.Sqrt(3) * eDSystemVoltage * 1000)
    End Sub
    '<!-- eDGL-Earthing Workings-E N D - - -->
    '<!-- eDGL-Formula Integration Code Over-->

    '<!-- eDGL- Database Split&Join for Security Purpose Start-->
    Public Sub dradaRioSplitDataBase()
        'Close Main Data Base Connection
        If dradaRioMDBConnection.State = ConnectionState.Open Then
            ' The Jet connection is closed first so the file is not held while it is encrypted and
            ' deleted.
            dradaRioMDBConnection.Close()
        End If
        ' The whole file is encrypted in place before it is cut, so neither part holds plain data.
        dradaRioEncryptFile(dradaRioDefaultProgramDir + "\dradaRio.eDB", "eDTemp.eD")

        'Separation of dradaRio.eDB file into 2 underlying files Start
        dradaRioStreamReader = New StreamReader(dradaRioDefaultProgramDir + "\dradaRio.eDB")
        dradaRioStreamWriter = New StreamWriter(dradaRioDefaultProgramDir + "\\dradaRio.eDB.1")
        Dim eDFileWriteCount As Long
        ' The first part gets the rounded half of the length, with Convert.ToInt64 rounding a .5
        ' to even. So 1001 bytes split as 500 and 501, and 1003 bytes as 502 and 501.
        For eDFileWriteCount = 0 To Convert.ToInt64(dradaRioStreamReader.BaseStream.Length / 2) - 1
            ' Bytes go straight through the base streams, so the reader's and writer's text
            ' buffering and encoding play no part.
            dradaRioStreamWriter.BaseStream.WriteByte(dradaRioStreamReader.BaseStream.ReadByte)
        Next
        dradaRioStreamWriter.Close()
        dradaRioStreamWriter = New StreamWriter(dradaRioDefaultProgramDir + "\\dradaRio.eDB.2")
        ' The second part continues from where the first stopped and runs to the end of the file.
        For eDFileWriteCount = dradaRioStreamReader.BaseStream.Position To dradaRioStreamReader.BaseStream.Length - 1
            dradaRioStreamWriter.BaseStream.WriteByte(dradaRioStreamReader.BaseStream.ReadByte)
        Next
        dradaRioStreamWriter.Close()
        dradaRioStreamReader.Close()
        ' Only the two encrypted parts remain afterwards; dradaRioJoinDataBase reverses this.
        File.Delete(dradaRioDefaultProgramDir + "\dradaRio.eDB")
        'Separation of dradaRio.eDB file into 2 underlying files Ends

    End Sub
    ''' <summary>
    ''' Reverses dradaRioSplitDataBase. Part 1 and then part 2 are written into dradaRio.eDB, which
    ''' a new StreamWriter truncates first; the parts are then deleted and the file is decrypted in
    ''' place. The order of the parts matters.
    ''' </summary>
    Public Sub dradaRioJoinDataBase()
        'Joining of dradaRio.eDB.1 & dradaRio.eDB.2 to form dradaRio.eDB Starts
        dradaRioStreamWriter = New StreamWriter(dradaRioDefaultProgramDir + "\dradaRio.eDB")
        dradaRioStreamReader = New StreamReader(dradaRioDefaultProgramDir + "\dradaRio.eDB.1")
        Dim eDFileWriteCount As Long
        For eDFileWriteCount = 0 To dradaRioStreamReader.BaseStream.Length - 1
            dradaRioStreamWriter.BaseStream.WriteByte(dradaRioStreamReader.BaseStream.ReadByte)
        Next

        dradaRioStreamReader.Close()
        dradaRioStreamReader = New StreamReader(dradaRioDefaultProgramDir + "\dradaRio.eDB.2")
        For eDFileWriteCount = 0 To dradaRioStreamReader.BaseStream.Length - 1
            dradaRioStreamWriter.BaseStream.WriteByte(dradaRioStreamReader.BaseStream.ReadByte)
        Next

        dradaRioStreamReader.Close()
        dradaRioStreamWriter.Close()

        File.Delete(dradaRioDefaultProgramDir + "\dradaRio.eDB.1")
        File.Delete(dradaRioDefaultProgramDir + "\dradaRio.eDB.2")
        ' Decryption happens after the parts are deleted, so a failure here ends the process with
        ' only the encrypted joined file on disk.
        dradaRioDecryptFile(dradaRioDefaultProgramDir + "\dradaRio.eDB", "eDTemp.eD")
        'Joining of dradaRio.eDB.1 & dradaRio.eDB.2 to form dradaRio.eDB Ends

    End Sub
    '<!-- eDGL- Database Split&Join for Security Purpose End-->

    '<!-- eDGL-PopulateChildControlList Used To Develop Dynamic Controls Of Tab Page Start-->
    Public Function dradaRioPopulateChildControlList(eDFormControl As Control) As List(Of Control)
        ' Depth-first walk: each control is followed by all of its descendants before its next
        ' sibling, e.g. a panel holding a button yields the panel, then the button.
        Dim controlList As New List(Of Control)
        For Each o As Control In eDFormControl.Controls
            'Add Control Comes From Controls
            controlList.Add(o)

            'Add Control Comes From A Parent Control
            Dim xtraGridControls As List(Of Control) = dradaRioPopulateChildControlList(DirectCast(o, Control))
            controlList.AddRange(xtraGridControls)
        Next
        Return controlList
    End Function
    '<!-- eDGL-PopulateChildControlList Used To Develop Dynamic Controls Of Tab Page End-->

    '<!-- eDGL- DGV Properties Setup Start-->
    Public Sub dradaRioDataGridViewSetup(ByVal eDDGV As eDGridViewFilterControl.eDDataGridViewFilterControl, ByVal eDDGVDataTable As DataTable)
        ' The grid binds through a BindingSource over the table, whose list is the table's
        ' DefaultView, so filters set through it change that view.
        Dim eDBindingSource As New BindingSource(eDDGVDataTable, Nothing)
        eDDGV.AutoGenerateColumns = True
        eDDGV.DataSource = eDBindingSource
        ' The table must contain PID, ID, VNo, VDate and Database Owner. For a missing one,
        ' Columns returns Nothing and the assignment throws.
        eDDGV.Columns("PID").Visible = False
        eDDGV.Columns("ID").Visible = False
        eDDGV.Columns("VNo").Visible = False
        eDDGV.Columns("VDate").Visible = False
        eDDGV.Columns("Database Owner").Visible = False

        ' Each call adds the handlers again, so a grid set up twice runs them twice per event.
        AddHandler eDDGV.FilterStringChanged, AddressOf dradaRioDGVRowFilterString
        AddHandler eDDGV.RowPostPaint, AddressOf dradaRioDGVRowHeaderNo
    End Sub

    ''' <summary>
    ''' Rebuilds the column menu from the Library Master Table rows whose Database is eDTableName.
    ''' The n-th master row controls the n-th grid column, so their orders must match.
    ''' </summary>
    Public Sub dradaRioAddColumnName(ByVal eDDGV As eDGridViewFilterControl.eDDataGridViewFilterControl, ByVal eDPopUpContextMenuStrip As ContextMenuStrip, ByVal eDTableName As String)
        eDPopUpContextMenuStrip.Items.Clear()

        Dim eDDataRow() As DataRow = dradaRioLibraryDataSet.Tables("Library Master Table").Select("[Database]='" + eDTableName + "'")
        If eDDataRow.Count <= 0 Then Exit Sub
        For eDCount = 0 To eDDataRow.Count - 1
            ' VIMP columns are hidden and get no menu entry. IMP columns are shown and checked.
            ' NIMP or any other text hides the column and leaves its entry unchecked.
            If eDDataRow(eDCount)("Columns Weightage") = "VIMP" Then
                eDDGV.Columns(eDCount).Visible = False
            Else
                eDPopUpContextMenuStrip.Items.Add(eDDataRow(eDCount)("Database Columns"))
                ' The item just added is the last one in the menu; its position differs from
                ' eDCount once a VIMP row has been skipped.
                Dim value1 As ToolStripMenuItem = CType(eDPopUpContextMenuStrip.Items(eDPopUpContextMenuStrip.Items.Count - 1), ToolStripMenuItem)
                value1.CheckOnClick = True
                If eDDataRow(eDCount)("Columns Weightage") = "IMP" Then
                    eDDGV.Columns(eDCount).Visible = True
                    value1.Checked = True
                ElseIf eDDataRow(eDCount)("Columns Weightage") = "NIMP" Or Not IsDBNull(eDDataRow(eDCount)("Columns Weightage")) Then
                    eDDGV.Columns(eDCount).Visible = False
                    value1.Checked = False
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies the filter control's FilterString to its BindingSource. sender and its properties are
    ''' late-bound.
    ''' </summary>
    Public Sub dradaRioDGVRowFilterString(ByVal sender As Object, ByVal e As EventArgs)
        'When sender.DataSource As Collection
        Dim bs As BindingSource = CType(sender.DataSource, BindingSource)
        bs.Filter = sender.FilterString
    End Sub
    Public Sub dradaRioDGVRowHeaderNo(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs)
        Dim dgv As DataGridView = CType(sender, DataGridView)
        ' Rows are numbered from 1 in their header cells after each row paints.
        Dim eDIndex = (e.RowIndex + 1).ToString()
        Dim headerBounds As Rectangle = New Rectangle(e.RowBounds.Left, e.RowBounds.Top, dgv.RowHeadersWidth, e.RowBounds.Height)
        Using rowHeaderFont As New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point, 0), centerFormat As New StringFormat()
            centerFormat.Alignment = StringAlignment.Center
            centerFormat.LineAlignment = StringAlignment.Center
            e.Graphics.DrawString(eDIndex, rowHeaderFont, SystemBrushes.ControlText, headerBounds, centerFormat)
        End Using
    End Sub
    ''' <summary>
    ''' Paint handler that writes a centred no-data message on an empty grid. sender is late-bound
    ''' and needs Rows, Font, ClientRectangle, ForeColor and BackgroundColor.
    ''' </summary>
    Public Sub dradaRioDGVNoData(sender As Object, e As PaintEventArgs)
        If sender.Rows.Count = 0 Then
            TextRenderer.DrawText(e.Graphics, "!!! No Data Found !!!", sender.Font, sender.ClientRectangle, sender.ForeColor, sender.BackgroundColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End If
    End Sub
    '<!-- eDGL- DGV Properties Setup End-->

    '<!-- eDGL- Data&Program Security-Set of Encryption/Decryption Code Start-->
    Public Sub dradaRioEncryptFile(ByVal eDFileName As String, ByVal eDTempFileName As String)
        'It is important to control the eDTempFileName temp.eDT Or Temp.eD
        If Not eDTempFileName.Contains("\") Then eDTempFileName = dradaRioDefaultProgramDir + "\" + eDTempFileName
        ' The file is encrypted into a temporary file, the original is deleted, and the temporary
        ' file is copied back under the original name and then deleted, so the path stays the
        ' same. A temporary name without a backslash is placed in the program folder. Any failure
        ' shows a dialog and ends the process.
        Try
            eDEnCryptDecrypt = New eDCrypt.eDCrypt
            eDEnCryptDecrypt.eDEncryptFile(eDFileName, eDTempFileName, "<ENCRYPTION-PASSWORD>")
            File.Delete(eDFileName)
            File.Copy(eDTempFileName, eDFileName)
            File.Delete(eDTempFileName)
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), ex.Message + " >> " + eDFileName, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Encryption Error : Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information)
            End
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors dradaRioEncryptFile, with the same temporary-file steps and the same fatal handling.
    ''' </summary>
    Public Sub dradaRioDecryptFile(ByVal eDFileName As String, ByVal eDTempFileName As String)
        'It is important to control the eDTempFileName temp.eDT Or Temp.eD
        If Not eDTempFileName.Contains("\") Then eDTempFileName = dradaRioDefaultProgramDir + "\" + eDTempFileName
        Try
            eDEnCryptDecrypt = New eDCrypt.eDCrypt
            eDEnCryptDecrypt.eDDecryptFile(eDFileName, eDTempFileName, "<ENCRYPTION-PASSWORD>")
            File.Delete(eDFileName)
            File.Copy(eDTempFileName, eDFileName)
            File.Delete(eDTempFileName)
        Catch ex As Exception
            dradaRioTaskDLG(dradaRioErrorMsgHeader(0), ex.Message + " >> " + eDFileName, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Decryption Error : Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information)
            End
        End Try
    End Sub
    '<!-- eDGL- Data&Program Security-Set of Encryption/Decryption Code End-->

    '<!-- eDGL- Registry Programming Start-->
    Public Function dradaRioFileExtensionRegistryCheck(ByVal eDfileExtension As String) As String
        ' Looks for the extension's key under HKEY_CLASSES_ROOT, with a leading dot added and
        ' compared without case. It returns the key's default value, the registered type name, or
        ' "" when the key is missing or has an empty default; e.g. "eDTool" returns "dradaRio
        ' Project Tools" after dradaRioFileExtensionRegister has run.
        Dim eDRegCheck As String = ""
        For Each KeyClass In Registry.ClassesRoot.GetSubKeyNames
            If String.IsNullOrEmpty(KeyClass) Then
                Continue For
            ElseIf String.Compare(KeyClass, "." + eDfileExtension, True) = 0 Then
                If (Convert.ToString(Registry.ClassesRoot.OpenSubKey(KeyClass).GetValue("")).Length) = 0 Then
                    Exit For
                End If
                If eDRegCheck.Length = 0 Then
                    eDRegCheck = Registry.ClassesRoot.OpenSubKey(KeyClass).GetValue("").ToString
                    eDfileExtension = eDRegCheck
                    Return eDRegCheck
                ElseIf (Registry.ClassesRoot.OpenSubKey(KeyClass).GetValue("").ToString.Length) = 0 Then
                    eDRegCheck = Registry.ClassesRoot.OpenSubKey(KeyClass).GetValue("").ToString
                End If
                Exit For
            End If
        Next
        Return eDRegCheck
    End Function
    ''' <summary>
    ''' Associates .eDTool with the dradaRio Project Tools type. The extension points to the type,
    ''' whose open command runs the executable with the file as a quoted argument and whose icon is
    ''' the executable. Any exception, such as no write access to HKEY_CLASSES_ROOT or a missing
    ''' executable, returns False.
    ''' </summary>
    Public Function dradaRioFileExtensionRegister() As Boolean
        Try
            Dim eDfileExtension As String = ".eDTool"
            Dim eDfileDescription As String = "dradaRio Project Tools"

            Dim iconFile As FileInfo = Nothing
            Dim applicationFile As FileInfo = New FileInfo(dradaRioDefaultProgramDir + "\" + "dradaRio.exe")

            iconFile = New FileInfo(dradaRioDefaultProgramDir + "\" + "dradaRio.exe")
            If Not iconFile.Exists Then
                Throw New ArgumentException("Icon file does not exist", "iconPath")
            End If
            If Not applicationFile.Exists Then
                Throw New ArgumentException(dradaRioDefaultProgramDir + "\" + "dradaRio.exe", "applicationFile")
            End If
            ' Register file extension
            My.Computer.Registry.ClassesRoot.CreateSubKey(eDfileExtension).SetValue("", "dradaRio Project Tools", RegistryValueKind.String)
            ' Register full application
            My.Computer.Registry.ClassesRoot.CreateSubKey("dradaRio Project Tools\shell\open\command").SetValue("", applicationFile.FullName + " ""%l"" ", RegistryValueKind.String)
            ' Register description
            My.Computer.Registry.ClassesRoot.CreateSubKey("dradaRio Project Tools").SetValue("", eDfileDescription)
            ' Register icon
            If iconFile IsNot Nothing Then
                My.Computer.Registry.ClassesRoot.CreateSubKey("dradaRio Project Tools\DefaultIcon").SetValue("", iconFile.FullName, RegistryValueKind.String)
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    '<!-- eDGL- Registry Programming End-->
    '<!-- eDGL- Form Code Encapsulation Start-->
    Public Function dradaRioMergeString(ByVal ParamArray eDParameter As String()) As String
        ' Every part, the last one included, is followed by a line break, so ("a", "b") gives "a",
        ' break, "b", break.
        Dim eDStr As New Text.StringBuilder
        For Each s As String In eDParameter
            eDStr.Append(s)
            eDStr.AppendLine()
        Next
        Return eDStr.ToString
    End Function
    ''' <summary>
    ''' eDStringNo counts lines from 0. When eDStringNos is 1, only that line is returned; otherwise
    ''' lines eDStringNo through eDStringNos are joined with line breaks, so the four lines a, b, c,
    ''' d with 1 and 3 give b, c and d. An index beyond the text returns Nothing.
    ''' </summary>
    Public Function dradaRioShowParticularString(ByVal eDString As String, ByVal eDStringNo As Integer, ByVal eDStringNos As Integer) As Object
        'Variable Declaration
        Dim eDStringNoT, eDStringMode, j As Integer
        Dim eDStringRead As String = ""
        ' Lines are counted by carriage returns, and the loop runs one step past that count. Lines
        ' requested beyond the end read as empty text.
        eDStringNoT = eDString.Split(New Char() {Chr(13)}).Length
        Dim eDStringCount As New IO.StringReader(eDString)
        If eDStringNos = 1 Then
            For j = 0 To eDStringNoT
                If j = eDStringNo Then
                    eDStringRead = eDStringRead + eDStringCount.ReadLine()
                    Return eDStringRead
                Else
                    eDStringCount.ReadLine()
                End If
            Next
            Return Nothing
        Else
            For j = 0 To eDStringNoT
                If j = eDStringNo Then
                    ' When eDStringNo is greater than eDStringNos this loop does not run, and ""
                    ' is returned.
                    For i = eDStringNo To eDStringNos
                        If eDStringRead = "" Then
                            eDStringRead = eDStringCount.ReadLine()
                        Else
                            eDStringRead = eDStringRead + vbNewLine + eDStringCount.ReadLine()
                        End If
                    Next
                    Return eDStringRead
                Else
                    eDStringCount.ReadLine()
                End If
            Next
            Return Nothing
        End If
    End Function
    '<!-- eDGL- Form Code Encapsulation End-->

End Module
