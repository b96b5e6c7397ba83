' Runs the setup form's install and license-return work. InstallReInstall drives a chain of steps:
' prepare the dradaRio folder under the chosen location, copy the cytaVik.eDZ archive from beside
' the setup program into it, unpack it, register the install with the web service, and write
' licensee, option and tool-permission rows into the unpacked databases. It then adds shortcuts,
' file extensions and a backup. The steps up to the database write each run only after the
' previous one succeeded, while the last three run whatever each other's outcome. Web replies
' arrive through the shared dradaRioMessageFromWeb, and database work uses the shared
' dradaRioMainConnection, dradaRioTempConnection and dradaRioDBCommand; missing files and copy
' errors end the whole program rather than returning.
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports System.Threading
Imports cytaVik.cytaVikGlobal
Imports cytaVik.cytaVikEncryptDecrypt
Imports System.Data.OleDb

Partial Public Class dradaRioMainSetup
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Steps are nested so that a failure in the folder, permission, unpack, web or database stage
    ''' skips everything after it, and each of those failures re-enables eDInstallationPTExitB. For
    ''' example, with eDInstallLocationT.Text set to "D:\Tools", all files go into
    ''' "D:\Tools\dradaRio".
    ''' </summary>
    Private Sub InstallReInstall()
        'Copy File and UnPack Them
        If Directory.Exists(eDInstallLocationT.Text + "\dradaRio") = False Then
            ' Create a new directory.

            Try
                ' The folder is created only when it is absent; if creation throws, for example
                ' for lack of write permission, the install stops before anything is copied.
                Directory.CreateDirectory(eDInstallLocationT.Text + "\dradaRio")

            Catch ex As Exception

                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Can't Create Folder At Selected Location", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "ReInstall With Administrative Permission / Change Installation Folder / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                Me.eDInstallationPTExitB.Enabled = True


                Exit Sub


            End Try

        Else


            ' An existing folder is reused only after the user confirms; a No answer leaves the
            ' sub before any file is touched, and any other result continues into the overwrite
            ' path.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Existing Directory Structure Found On Your PC. OverRight All?", MessageBoxIcon.Error, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Warning : Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub



        End If

        'Grant File Access Permissions
        If dradaRioFolderGrantAccess(eDInstallLocationT.Text + "\dradaRio") = False Then

            ' A permission failure skips the copy and unpack entirely.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "!!! Installation Folder Permission Error !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "ReInstall With Administrative Permission / Change Installation Folder / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

            Me.eDInstallationPTExitB.Enabled = True

        Else
            ' Both directories are passed with a trailing backslash because eDCopyFile joins them
            ' to the file name by plain concatenation: "C:\Setup" + "\" + "cytaVik.eDZ" gives
            ' "C:\Setup\cytaVik.eDZ". eDCopyFile returns nothing; it either copies or ends the
            ' program.
            eDCopyFile("cytaVik.eDZ", My.Application.Info.DirectoryPath + "\", eDInstallLocationT.Text + "\dradaRio\")

            eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "UnPacking File(s) Started!!!" + vbNewLine

            ' Unpacking reads the archive from the dradaRio folder, not the setup folder, so it
            ' relies on the copy above.
            If eDUnZipFiles("cytaVik.eDZ") = False Then

                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "!!! UnPacking File(s) Error !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "ReInstall With Administrative Permission / Change Installation Folder / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                Me.eDInstallationPTExitB.Enabled = True

            Else

                'Update License Information
                eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "Updating Licensee Information @ www.vendor-site.example..."

                Dim eDVersionTalley As String = "12"

                ' Both shared web-result fields are cleared first, so no text left from an earlier
                ' request is shown if this one sets none.
                dradaRioResultFromWeb = ""

                dradaRioMessageFromWeb = ""

                ' The request carries the key, a drive serial for the install location, the
                ' software id, the licensee name and today's date as yyyy-M-dd, where the month
                ' has no leading zero and the day always has two digits, so the ninth day of the
                ' third month ends in "-3-09". A False result stops before any database write.
                If dradaRioReadWebSiteData("https://vendor-site.example/software/WebServices/WS.php?EVTAVIO=Fresh_Installation_Register&License_Key=" + LicenseKeyT.Text + "&Machine_ID=" + dradaRioInstallHDDSrNo(eDInstallLocationT.Text) + "&Software_ID=" + dradaRioSoftwareIDT + "&Licensee_Name=" + eDLicenseToT.Text + "&Installation_Date=" + Date.Today.ToString("yyyy-M-dd")) = False Then

                    ' The service's reply is shown as the dialog text; the dialog's result is not
                    ' checked.
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioMessageFromWeb, MessageBoxIcon.Error, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Warning : Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                    Me.eDInstallationPTExitB.Enabled = True

                Else
                    ' On success the service's reply text is appended straight to the progress
                    ' log.
                    eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + dradaRioMessageFromWeb

                    Thread.Sleep(1000)

                    'Write Installation Data To DB

                    eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "Updating Licensee Information @ Installation Location..."

                    ' This needs dradaRio.eDB.1 and dradaRio.eDB.2, which only exist after a
                    ' successful unpack.
                    If eDLicenseInformation() = False Then

                        ' A False result here covers any exception inside eDLicenseInformation;
                        ' missing database files never reach this branch, because that function
                        ' ends the program instead.
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "!!! Error Updating Licensee Information !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "ReInstall With Administrative Permission / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                        eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Not Completed"

                        Me.eDInstallationPTExitB.Enabled = True
                    Else

                        eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Done"


                        'Create Shortcuts
                        If CBDeskTopShortCut.Checked = True Or CBStartMenuPrograms.Checked = True Then

                            ' Shortcut creation runs when at least one of the two check boxes is
                            ' ticked; its failure is reported but does not stop extension
                            ' registration or the backup.
                            eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "Preparing Program Shortcuts..."

                            If eDCreateShortCuts() = False Then

                                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "!!! Error Creating ShortCut(s) !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "ReInstall With Administrative Permission / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                                eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Not Completed"
                            Else


                                eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Done"

                            End If

                        End If


                        eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "Registering File Extensions (.eDTool)..."

                        ' An empty string from the registry check is taken as not yet registered;
                        ' any other value skips registration and logs Already Registered. A failed
                        ' registration is only logged, with no dialog.
                        If dradaRioFileExtensionRegistryCheck(".eDTool") = "" Then


                            If dradaRioFileExtensionRegister(eDInstallLocationT.Text) = True Then

                                eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Done"
                            Else

                                eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Error !!! ReInstall With Administrative Permission / Contact Software Administrator "


                            End If

                        Else
                            eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Already Registered"
                        End If

                        eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "Registering File Extensions (.eDb)..."

                        ' The same check-then-register sequence as for .eDTool, applied to .eDb.
                        If dradaRioFileExtensionRegistryCheck(".eDb") = "" Then


                            If dradaRioFileExtensionRegister(eDInstallLocationT.Text) = True Then

                                eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Done"
                            Else

                                eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Error !!! ReInstall With Administrative Permission / Contact Software Administrator "


                            End If
                        Else
                            eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Already Registered"
                        End If

                        eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "Creating Program File BackUp..."

                        ' The backup reads from the install location and writes under
                        ' eDBackUpLocationT.Text; among the final three steps, only this one's
                        ' failure re-enables the exit button.
                        If dradaRioCreateBackUp(eDInstallLocationT.Text, eDBackUpLocationT.Text) = False Then


                            dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "!!! Error Creating BackUp !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "ReInstall With Administrative Permission / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                            eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Not Completed"

                            Me.eDInstallationPTExitB.Enabled = True
                        Else
                            eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "Done"
                        End If
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns the license key to the web service for this machine. The key box counts as empty
    ''' only when its text is exactly the blank pattern of spaces and hyphens compared here; any
    ''' other text, including a partly typed key, goes on to the return request.
    ''' </summary>
    Private Sub eDReturnKey_Click(sender As Object, e As EventArgs) Handles eDReturnKey.Click
        If LicenseKeyT.Text = "    -    -    -    -" Then

            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Enter License Key", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Along with Software CD/Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

            LicenseKeyT.Clear()

        Else

            ' Only an explicit No cancels; otherwise the return request below is sent.
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Are You Sure Want To Return License Key?", MessageBoxIcon.Error, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "", "", MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub

            ' Forces an immediate repaint of the form before the web call below is made.
            Me.Refresh()

            eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "Updating Licensee Information @ www.vendor-site.example..."

            Dim eDVersionTalley As String = "12"

            dradaRioResultFromWeb = ""

            dradaRioMessageFromWeb = ""

            ' The licensee name comes from eDLicenseNameT here, while the install request uses
            ' eDLicenseToT. Both outcomes end the same way: the reply is shown, the login exit
            ' button is enabled and the return button is hidden.
            If dradaRioReadWebSiteData("https://vendor-site.example/software/WebServices/WS.php?EVTAVIO=KeyReturn&License_Key=" + LicenseKeyT.Text + "&Machine_ID=" + dradaRioInstallHDDSrNo(eDInstallLocationT.Text) + "&Software_ID=" + dradaRioSoftwareIDT + "&Licensee_Name=" + eDLicenseNameT.Text) = False Then

                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioMessageFromWeb, MessageBoxIcon.Error, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Warning : Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                Me.eDLogInPTExitB.Enabled = True
                Me.eDReturnKey.Visible = False
            Else


                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioMessageFromWeb, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Warning : Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                Me.eDLogInPTExitB.Enabled = True
                Me.eDReturnKey.Visible = False


            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies one file between two folders whose paths must already end with a separator. It never
    ''' reports failure to the caller: a missing source, a declined overwrite or any exception shows
    ''' a dialog and ends the program with End.
    ''' </summary>
    Private Sub eDCopyFile(ByVal eDFileName As String, ByVal eDSourceDir As String, ByVal eDDestinationDir As String)

        Try
            eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "Copying File..." + eDFileName

            If File.Exists(eDSourceDir + eDFileName) = False Then

                ' The program ends right after this dialog, so none of the caller's later steps
                ' run.
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), eDFileName + ": File Is Missing !!! Exit Installations !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Error : Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                End

            End If

            ' File.Copy without an overwrite flag throws when the target exists, so an existing
            ' file is deleted first once the user answers Yes.
            If File.Exists(eDDestinationDir + eDFileName) = True Then

                If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Destination Folder Contains Same File; OverWrite?", MessageBoxIcon.Error, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Error : Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then


                    File.Delete(eDDestinationDir + eDFileName)

                    File.Copy(eDSourceDir + eDFileName, eDDestinationDir + eDFileName)

                    eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "...Done"

                Else

                    ' Any answer other than Yes ends the program.
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Installation Can't Proceed", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "www.vendor-site.example", MessageBoxIcon.Information)

                    End

                End If


            Else

                File.Copy(eDSourceDir + eDFileName, eDDestinationDir + eDFileName)

                eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "...Done"
            End If


        Catch ex As Exception

            ' Every exception, including a failed delete or copy, ends the program after its
            ' message is shown.
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), ex.Message, MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Decryption Error : Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)
            End

        End Try
    End Sub

    ''' <summary>
    ''' Extracts every entry of the archive into the dradaRio folder, replacing files of the same
    ''' name, then deletes the archive. Returns True only if every entry was extracted and the
    ''' delete succeeded; any exception returns False, and entries extracted before it stay on disk.
    ''' </summary>
    Private Function eDUnZipFiles(ByVal eDFileName As String) As Boolean
        Try

            ' Entry paths are appended to the folder as given, and ExtractToFile does not create
            ' directories, so an entry inside a subfolder that does not exist throws and makes the
            ' function return False.
            Using eDZipArchive As IO.Compression.ZipArchive = IO.Compression.ZipFile.OpenRead(eDInstallLocationT.Text + "\dradaRio\" + eDFileName)

                For Each eDZipEntry As IO.Compression.ZipArchiveEntry In eDZipArchive.Entries

                    eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + vbNewLine + "UnPacking File..." + eDZipEntry.FullName

                    If File.Exists(eDInstallLocationT.Text + "\dradaRio\" + eDZipEntry.FullName) = True Then


                        ' ExtractToFile without an overwrite flag throws if the target exists, so
                        ' the old file is deleted first.
                        File.Delete(eDInstallLocationT.Text + "\dradaRio\" + eDZipEntry.FullName)
                        eDZipEntry.ExtractToFile(eDInstallLocationT.Text + "\dradaRio\" + eDZipEntry.FullName)
                    Else

                        eDZipEntry.ExtractToFile(eDInstallLocationT.Text + "\dradaRio\" + eDZipEntry.FullName)

                    End If

                    eDInstallProcessMsg.Text = eDInstallProcessMsg.Text + "...Done"


                Next

            End Using

            'Delete eDZ File

            File.Delete(eDInstallLocationT.Text + "\dradaRio\" + "cytaVik.eDZ")

            ' Reaching this line means every extraction and the archive delete succeeded; the
            ' delete comes after End Using because the open archive holds the file.
            eDUnZipFiles = True

        Catch ex As Exception

            eDUnZipFiles = False

        End Try


    End Function

    ''' <summary>
    ''' The order is fixed: check both parts, join them into dradaRio.eDB, write licensee and option
    ''' rows, split, then write tool permissions. A missing file ends the program; other exceptions
    ''' return False.
    ''' </summary>
    Private Function eDLicenseInformation() As Boolean

        Try
            'Write License Information @ dradaRio.eDB
            'First Check dradaRio.eDB.1 else dradaRio.eDB.2

            If File.Exists(eDInstallLocationT.Text + "\dradaRio\" + "dradaRio.eDB.1") = False Then

                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "dradaRio.eDB.1 : File Is Missing !!! Exit Installations !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Error: ReInstall Software / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                End

            End If

            If File.Exists(eDInstallLocationT.Text + "\dradaRio\" + "dradaRio.eDB.2") = False Then

                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "dradaRio.eDB.2 : File Is Missing !!! Exit Installations !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Error: ReInstall Software / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                End

            End If

            'Merge Database

            dradaRioJoinDatabase(eDInstallLocationT.Text + "\dradaRio")

            ' Opens the joined database through the Jet 4.0 OLE DB provider, which is available
            ' only to 32-bit processes; if the join did not produce dradaRio.eDB, Open throws and
            ' the function returns False.
            dradaRioMainConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + eDInstallLocationT.Text + "\dradaRio\dradaRio.eDB")

            dradaRioMainConnection.Open()

            ' OleDb binds parameters by position, not by name, so the AddWithValue calls below
            ' must stay in the same order as the placeholders in this statement. Only the row with
            ' PID = 1 changes; if that row is absent the update affects nothing and raises no
            ' error.
            dradaRioDBCommand = New OleDbCommand("Update [Licensee] set Licensee = @Licensee,SrNo=@SrNo,Address=@Address,City=@City,ContactNo=@ContactNo,EmailID=@EmailID,[Installation Drive Name]=@InstallationDriveName,[Installation Drive Sr No]=@InstallationDriveSrNo,[Installation Date]=@InstallationDate where PID = 1", dradaRioMainConnection)

            dradaRioDBCommand.Parameters.AddWithValue("@Licensee", eDLicenseToT.Text)
            dradaRioDBCommand.Parameters.AddWithValue("@SrNo", eDSrNoT.Text)
            dradaRioDBCommand.Parameters.AddWithValue("@Address", eDLicenseAddressT.Text)
            dradaRioDBCommand.Parameters.AddWithValue("@City", eDCityT.Text)
            dradaRioDBCommand.Parameters.AddWithValue("@ContactNo", eDContactNoT.Text)
            dradaRioDBCommand.Parameters.AddWithValue("@EmailID", eDEmailIDT.Text)
            ' This stores the parent of the dradaRio folder. For example, "D:\Tools" + "\dradaRio"
            ' gives "D:\Tools".
            dradaRioDBCommand.Parameters.AddWithValue("@InstallationDriveName", IO.Path.GetDirectoryName(eDInstallLocationT.Text + "\dradaRio"))
            dradaRioDBCommand.Parameters.AddWithValue("@InstallationDriveSrNo", dradaRioInstallHDDSrNo(eDInstallLocationT.Text + "\dradaRio"))
            ' Date.Today gives the current date with its time set to midnight.
            dradaRioDBCommand.Parameters.AddWithValue("@InstallationDate", Date.Today)

            dradaRioDBCommand.ExecuteNonQuery()

            'Update Options Table 

            dradaRioDBCommand = New OleDbCommand("Update [Options] set DefaultLibraryDirectory = @DefaultLibraryDirectory,DefaultProjectDirectory=@DefaultProjectDirectory,DefaultProgramDirectory=@DefaultProgramDirectory,DefaultReportDirectory=@DefaultReportDirectory,UserBackupDirectory=@UserBackupDirectory where PID = 1", dradaRioMainConnection)

            ' The same positional binding applies. All four default folders point at the dradaRio
            ' folder, and the backup folder is eDBackUpLocationT.Text plus "\dradaRio"; for
            ' example, "E:\Bak" becomes "E:\Bak\dradaRio".
            dradaRioDBCommand.Parameters.AddWithValue("@DefaultLibraryDirectory", eDInstallLocationT.Text + "\dradaRio")
            dradaRioDBCommand.Parameters.AddWithValue("@DefaultProjectDirectory", eDInstallLocationT.Text + "\dradaRio")
            dradaRioDBCommand.Parameters.AddWithValue("@DefaultProgramDirectory", eDInstallLocationT.Text + "\dradaRio")
            dradaRioDBCommand.Parameters.AddWithValue("@DefaultReportDirectory", eDInstallLocationT.Text + "\dradaRio")
            dradaRioDBCommand.Parameters.AddWithValue("@UserBackupDirectory", eDBackUpLocationT.Text + "\dradaRio")

            dradaRioDBCommand.ExecuteNonQuery()


            ' Closed before the split so this process no longer holds dradaRio.eDB open.
            dradaRioMainConnection.Close()

            'Split Database
            If File.Exists(eDInstallLocationT.Text + "\dradaRio\" + "dradaRio.eDB") = False Then

                ' dradaRio.eDB must still be in place before splitting; if it is missing, the
                ' program ends.
                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "dradaRio.eDB : File Is Missing !!! Exit Installations !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Error: ReInstall Software / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                End

            End If

            'Split DB
            dradaRioSplitDataBase(eDInstallLocationT.Text + "\dradaRio")

            'Check dradaRioProject.eDB

            If File.Exists(eDInstallLocationT.Text + "\dradaRio\" + "dradaRioProject.eDB") = False Then

                ' The split step must leave dradaRioProject.eDB in the folder; if it is absent,
                ' the program ends.
                dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "dradaRioProject.eDB : File Is Missing !!! Exit Installations !!!", MessageBoxIcon.Error, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Error: ReInstall Software / Contact Software Administrator", "www.vendor-site.example", MessageBoxIcon.Information)

                End

            End If

            'Writing Project Tools Activation Status

            dradaRioTempConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + eDInstallLocationT.Text + "\dradaRio\" + "dradaRioProject.eDB")

            dradaRioTempConnection.Open()

            ' One update runs per top-level node of eDKToolsTree, and child nodes are not visited.
            ' A node's check state becomes the Tools Permission Status of the rows whose
            ' ModuleName equals the node text, so a node whose text matches no row changes
            ' nothing.
            For eDCtr As Integer = 0 To eDKToolsTree.Nodes.Count - 1

                ' A fresh command per node keeps the parameter list to exactly two entries, in
                ' placeholder order: status first, then module name.
                dradaRioDBCommand = New OleDbCommand("Update [Project Master Table] set [Tools Permission Status] = @ToolsStatus where ModuleName = @ModuleName", dradaRioTempConnection)

                If eDKToolsTree.Nodes(eDCtr).Checked = True Then


                    dradaRioDBCommand.Parameters.AddWithValue("@ToolsStatus", True)

                Else
                    dradaRioDBCommand.Parameters.AddWithValue("@ToolsStatus", False)

                End If

                dradaRioDBCommand.Parameters.AddWithValue("@ModuleName", eDKToolsTree.Nodes(eDCtr).Text)

                dradaRioDBCommand.ExecuteNonQuery()

            Next

            ' Reached only when every tool update succeeded.
            dradaRioTempConnection.Close()

            eDLicenseInformation = True


        Catch ex As Exception

            eDLicenseInformation = False

        End Try

    End Function

End Class
