' Runs the setup wizard and its page navigation. The form loads a local Jet database, checks that
' the two payload files exist and that a network is up, then leads the user through the pages
' Login, LicenseeDetails, ModuleSelect, SelectInstallDir and Installation. Next and Previous
' switch on the current page's name. The Next handler asks a licensing web service to validate the
' key, and the outcome is read from the shared dradaRioResultFromWeb and dradaRioMessageFromWeb
' fields. Any failure on the way out uses End, which stops the process at once without raising
' FormClosing.
Partial Public Class dradaRioMainSetup
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Error headers are initialised first because every dialog below reads dradaRioErrorMsgHeader.
    ''' </summary>
    Private Sub eDSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dradaRioErrorMsgHeaderInitialisation()
        eDPages.SelectedPage = LoginPT
        ' The .eDB file is opened through the Jet 4.0 OLE DB provider, so it must be an
        ' Access-format database. Without it setup cannot build its tools tree, so it ends.
        If IO.File.Exists(My.Application.Info.DirectoryPath & "\cytaVik.eDB") = True Then
            dradaRioTempConnection = New Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\cytaVik.eDB")
            ' Reads "Project Master Table" into the shared dradaRioDataTable before
            ' eDCreateToolsTree runs, which keeps the table filled when that method is called.
            dradaRioDataTable = dradaRioDataTableRead("Project Master Table", dradaRioTempConnection) : eDCreateToolsTree()
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "cytaVik.eDB File Is Missing !!! Exit Installations !!!", MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Import File For Installation. Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : End
        End If
        ' The default paths are set before the .eDZ check and before any folder dialog. The folder
        ' buttons later reset to these same base folders.
        eDInstallLocationT.Text = Environment.GetEnvironmentVariable("ProgramFiles(x86)") & "\JP BELNONIX" : eDBackUpLocationT.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\JP BELNONIX"
        ' The .eDZ payload is checked only after the defaults are in place. Like the database, its
        ' absence ends setup at once.
        If IO.File.Exists(My.Application.Info.DirectoryPath & "\cytaVik.eDZ") = False Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "cytaVik.eDZ File Is Missing !!! Exit Installations !!!", MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Import File For Installation. Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : End
        End If
        ' Setting index 0 raises SelectedIndexChanged, which fills dradaRioSoftwareIDT before any
        ' web request uses it. The list must hold at least one item.
        eDSoftwareIDT.SelectedIndex = 0
        ' GetIsNetworkAvailable reports only that some network interface is up. Web calls can
        ' still fail later, so each one checks its own result separately.
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = False Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Please Connect Your PC To InterNet For Installation Process", MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Firewall Setting / Run Software With Administration Permission", "www.velmenia.com", MessageBoxIcon.Information) : End
        End If
    End Sub

    ''' <summary>
    ''' A Yes answer ends the process with End, which does not raise FormClosing again, so the
    ''' prompt cannot repeat. Any other answer cancels the close.
    ''' </summary>
    Private Sub eDSetupMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Exit SetUp?", MessageBoxIcon.Hand, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "", "www.velmenia.com", MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then End Else e.Cancel = True
    End Sub

    Private Sub eDInstallationPTExitB_Click(sender As Object, e As EventArgs) Handles eDInstallationPTExitB.Click
        End
    End Sub

    Private Sub eDLogInPTExitB_Click(sender As Object, e As EventArgs) Handles eDLogInPTExitB.Click
        End
    End Sub

    Private Sub Me_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Escape gives the same confirm-then-End prompt as closing the window.
        If e.KeyChar = Chr(Keys.Escape) Then If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Exit SetUp?", MessageBoxIcon.Hand, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "", "www.velmenia.com", MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then End
    End Sub

    Private Sub eDInstallProcessMsg_TextChanged(sender As Object, e As EventArgs) Handles eDInstallProcessMsg.TextChanged
        ' Installation runs synchronously on the UI thread inside the button handlers. Forcing a
        ' repaint here makes each appended progress line show at once instead of after the handler
        ' returns.
        eDInstallProcessMsg.Refresh()
    End Sub

    ''' <summary>
    ''' Every item in eDSoftwareIDT must be a DevComponents ComboItem, because SelectedItem is
    ''' assigned to that type before its Value is read.
    ''' </summary>
    Private Sub eDSoftwareIDT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eDSoftwareIDT.SelectedIndexChanged
        ' Value of the selected item is kept in the shared dradaRioSoftwareIDT and sent as
        ' Software_ID.
        Dim ComboItem As DevComponents.Editors.ComboItem : ComboItem = eDSoftwareIDT.SelectedItem : dradaRioSoftwareIDT = ComboItem.Value
    End Sub

    ''' <summary>
    ''' Steps back one page in the wizard order. On the Login page nothing happens, because it is
    ''' the first page.
    ''' </summary>
    Private Sub PreviousB_Click(sender As Object, e As EventArgs) Handles PreviousB.Click
        Select Case eDPages.SelectedPage.Name
            Case LoginPT.Name
            Case LicenseeDetailsPT.Name
                ' Previous is hidden on the first page. Next is shown again, since the return-key
                ' path on the licensee page hides it.
                PreviousB.Visible = False : eDPages.SelectedPage = LoginPT : NextB.Visible = True
            Case ModuleSelectPT.Name
                eDPages.SelectedPage = LicenseeDetailsPT
            Case SelectInstallDirPT.Name
                eDPages.SelectedPage = ModuleSelectPT
            Case InstallationPT.Name
                ' Next was hidden on entering the Installation page, so it is restored here.
                eDPages.SelectedPage = SelectInstallDirPT : NextB.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Moves forward one page, but only after the checks for the current page pass. Each failed
    ''' check shows a dialog and leaves the user on the same page.
    ''' </summary>
    Private Sub NextB_Click(sender As Object, e As EventArgs) Handles NextB.Click
        Select Case eDPages.SelectedPage.Name
            Case LoginPT.Name
                ' These resets undo the licensee-name layout that the return-key path sets below,
                ' so every new attempt starts from the "Licensee To" layout.
                eDLicenseNameT.Visible = False : LicenseeL.Text = "Licensee To" : eDLicenseToT.Visible = True
                ' The masked key box shows only its literal dashes and spaces when no characters
                ' were typed, so that exact text means no key was entered.
                If LicenseKeyT.Text = "    -    -    -    -" Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Enter License Key", MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Along with Software CD/Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : LicenseKeyT.Clear() : Exit Sub
                If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Select Software", eDSoftwareIDT) = False Then Exit Sub
                ' The shared reply fields are cleared so that a reply from an earlier request
                ' cannot be read as this one's.
                dradaRioResultFromWeb = "" : dradaRioMessageFromWeb = ""
                ' Only the key is URL-escaped. The software ID goes in as the raw value taken from
                ' the selected combo item.
                If dradaRioReadWebSiteData("https://velmenia.com/software/WebServices/WS.php?JPTS=Fresh_Installation_Validation&License_Key=" & Uri.EscapeDataString(LicenseKeyT.Text) & "&Software_ID=" & dradaRioSoftwareIDT) = False Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioMessageFromWeb, MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Internet Connection / Check Licensee Key / Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : Exit Sub
                Else
                    ' The key is accepted only on the exact reply "Success".
                    ' dradaRioReadWebSiteData returning True means only that a reply arrived; the
                    ' verdict is in dradaRioResultFromWeb.
                    If dradaRioResultFromWeb = "Success" Then
                        ' Module selection runs only after the key is accepted. If it fails, the
                        ' user stays on the Login page.
                        If dradaRioModuleSelection() = False Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "!!! Error In Module Selection !!!", MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Internet Connection / Check Licensee Key / Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : Exit Sub
                    Else
                        dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "!!! License Key Is Wrong !!!", MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Internet Connection / Check Licensee Key / Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : Exit Sub
                    End If
                End If
                ' The licensee name from dradaRioLicenseeNameFromWeb fills both name boxes, so
                ' whichever box is shown holds the same value.
                eDLicenseToT.Text = dradaRioLicenseeNameFromWeb : eDLicenseNameT.Text = dradaRioLicenseeNameFromWeb : eDSrNoT.Text = LicenseKeyT.Text
                ' Three radio options choose the path. Return-key shows the licensee page with
                ' Next hidden, fresh goes to the licensee page, and re-install skips straight to
                ' the directory page.
                If eDInstallReturnKey.Checked = True Then
                    eDLicenseNameT.Visible = True : LicenseeL.Text = "Licensee Name" : eDSrNoT.Text = LicenseKeyT.Text : eDLicenseToT.Visible = False : NextB.Visible = False
                    eDLine.Visible = True
                    PreviousB.Visible = True : eDReturnKey.Visible = True : eDLogInPTExitB.Visible = True : eDPages.SelectedPage = LicenseeDetailsPT : Exit Sub
                Else
                    eDReturnKey.Visible = False : eDLogInPTExitB.Visible = False
                    ' For a fresh install, Next stays visible so that the verification step below
                    ' can run.
                    If eDInstallFresh.Checked = True Then eDPages.SelectedPage = LicenseeDetailsPT : PreviousB.Visible = True : Exit Sub
                End If
                ' Re-install skips licensee verification and module selection. If no option is
                ' checked, the page does not change.
                If eDInstallRe.Checked = True Then eDPages.SelectedPage = SelectInstallDirPT : NextB.Visible = True : Exit Sub
            Case LicenseeDetailsPT.Name
                dradaRioResultFromWeb = "" : dradaRioMessageFromWeb = ""
                ' Sends the key, the value from dradaRioInstallHDDSrNo for the chosen install
                ' path, the software ID and the licensee name from eDLicenseToT. The path
                ' therefore affects the machine ID sent.
                If dradaRioReadWebSiteData("https://velmenia.com/software/WebServices/WS.php?JPTS=Fresh_Installation_Verification&License_Key=" & Uri.EscapeDataString(LicenseKeyT.Text) & "&Machine_ID=" & dradaRioInstallHDDSrNo(eDInstallLocationT.Text) & "&Software_ID=" & dradaRioSoftwareIDT & "&Licensee_Name=" & Uri.EscapeDataString(eDLicenseToT.Text)) = False Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioMessageFromWeb, MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Internet Connection / Check Licensee Key / Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : Exit Sub
                Else
                    ' Only the exact reply "Fail" stops here, so any other result text lets the
                    ' wizard go on. Login instead demands exactly "Success": a reply of "Pending"
                    ' would pass this page but be rejected there.
                    If dradaRioResultFromWeb = "Fail" Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioMessageFromWeb, MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Internet Connection / Check Licensee Key / Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : Exit Sub
                End If
                eDPages.SelectedPage = ModuleSelectPT
            Case ModuleSelectPT.Name
                eDPages.SelectedPage = SelectInstallDirPT
            Case SelectInstallDirPT.Name
                ' An install location is required before the Installation page opens.
                If dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Select Installation Location", eDInstallLocationT) = False Then Exit Sub
                eDPages.SelectedPage = InstallationPT
                ' The radio choice decides whether the fresh-install or re-install button is
                ' shown. Next is hidden because that button now drives the last step.
                If eDInstallRe.Checked = True Then eDInstallB.Visible = False : eDReInstallB.Visible = True
                If eDInstallFresh.Checked = True Then eDInstallB.Visible = True : eDReInstallB.Visible = False
                NextB.Visible = False
            Case InstallationPT.Name
        End Select
    End Sub

    Private Sub eDInstallLocationT_ButtonCustomClick(sender As Object, e As EventArgs) Handles eDInstallLocationT.ButtonCustomClick
        ' The path is reset to Program Files (x86) before the dialog opens, so Cancel leaves that
        ' default rather than the earlier choice.
        eDOpenFolder.SelectedPath = Environment.GetEnvironmentVariable("ProgramFiles(x86)") : eDInstallLocationT.Text = eDOpenFolder.SelectedPath
        If eDOpenFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then eDInstallLocationT.Text = eDOpenFolder.SelectedPath
    End Sub

    Private Sub eDBackUpLocationT_ButtonCustomClick(sender As Object, e As EventArgs) Handles eDBackUpLocationT.ButtonCustomClick
        ' The backup path is reset to Documents before the dialog opens. A rejected choice below
        ' therefore leaves that default in place.
        eDOpenFolder.SelectedPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments : eDBackUpLocationT.Text = eDOpenFolder.SelectedPath
        ' The backup folder is compared with the install path as an exact string. If they match,
        ' the user is warned and the new choice is thrown away.
        If eDOpenFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then If eDOpenFolder.SelectedPath = eDInstallLocationT.Text Then dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "BackUp Location Can't Be Same As Program Installation Location", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Change BackUp Directory Location", Nothing, MessageBoxIcon.Information) : Exit Sub Else eDBackUpLocationT.Text = eDOpenFolder.SelectedPath
    End Sub

    Private Sub eDInstallB_Click(sender As Object, e As EventArgs) Handles eDInstallB.Click
        ' A False result from dradaRioInstallationRegistryCheck is treated as an existing
        ' installation. The user must then confirm before setup goes on.
        If dradaRioInstallationRegistryCheck() = False Then If dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "Existing Installation Found On Your PC. ReInstall?", MessageBoxIcon.Hand, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Warning : Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = False Then dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Please Connect Your PC To InterNet For Installation Process", MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Firewall Setting / Run Software With Administration Permission", "www.velmenia.com", MessageBoxIcon.Information) : Exit Sub
        ' Exit, Next, Previous and Install are disabled so that the wizard cannot be left or
        ' restarted while InstallReInstall runs. Exit is enabled again when it finishes.
        eDInstallationPTExitB.Enabled = False : NextB.Visible = False : PreviousB.Visible = False : eDInstallB.Enabled = False : eDInstallProcessMsg.Text = "Installation Starts..."
        InstallReInstall()
        ' Setting SelectionStart to TextLength puts the caret after the last progress line.
        eDInstallProcessMsg.Text = eDInstallProcessMsg.Text & vbNewLine & vbNewLine & "dradaRio Is Successfully Installed At: " & eDInstallLocationT.Text : eDInstallProcessMsg.Text = eDInstallProcessMsg.Text & vbNewLine & vbNewLine & "Click Exit" : eDInstallProcessMsg.SelectionStart = eDInstallProcessMsg.TextLength : eDInstallationPTExitB.Enabled = True
    End Sub

    Private Sub eDReInstallB_Click(sender As Object, e As EventArgs) Handles eDReInstallB.Click
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = False Then dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Please Connect Your PC To InterNet For Installation Process", MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Firewall Setting / Run Software With Administration Permission", "www.velmenia.com", MessageBoxIcon.Information) : Exit Sub
        ' Both install buttons and navigation are locked before the web call starts. On failure
        ' only Exit is enabled again, so the user must exit.
        eDReInstallB.Enabled = False : eDInstallationPTExitB.Enabled = False : NextB.Visible = False : PreviousB.Visible = False : eDInstallB.Enabled = False : eDInstallProcessMsg.Text = "Re-Installation Starts..." : eDInstallProcessMsg.Text = eDInstallProcessMsg.Text & vbNewLine & "Retreiving Licensee Information From www.velmenia.com..." : Dim ValidityNo As String = "12"
        dradaRioResultFromWeb = "" : dradaRioMessageFromWeb = ""
        ' Re-install asks the service to validate this installation with the same parameters as
        ' the licensee verification step, before any files are touched.
        If dradaRioReadWebSiteData("https://velmenia.com/software/WebServices/WS.php?JPTS=InstallationValidation&License_Key=" & Uri.EscapeDataString(LicenseKeyT.Text) & "&Machine_ID=" & dradaRioInstallHDDSrNo(eDInstallLocationT.Text) & "&Software_ID=" & dradaRioSoftwareIDT & "&Licensee_Name=" & Uri.EscapeDataString(eDLicenseToT.Text)) = False Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioMessageFromWeb, MessageBoxIcon.Hand, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Warning : Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : eDInstallationPTExitB.Enabled = True : Exit Sub
        Else
            ' As on the licensee page, only the exact reply "Fail" blocks. Any other result goes
            ' on to InstallReInstall.
            If dradaRioResultFromWeb = "Fail" Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), dradaRioMessageFromWeb, MessageBoxIcon.Hand, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Installation Warning : Contact Software Administrator", "www.velmenia.com", MessageBoxIcon.Information) : eDInstallationPTExitB.Enabled = True : Exit Sub
            Else
                InstallReInstall() : eDInstallProcessMsg.Text = eDInstallProcessMsg.Text & vbNewLine & vbNewLine & "dradaRio Is Successfully Re-Installed At: " & eDInstallLocationT.Text : eDInstallProcessMsg.Text = eDInstallProcessMsg.Text & vbNewLine & vbNewLine & "Click Exit" : eDInstallProcessMsg.SelectionStart = eDInstallProcessMsg.TextLength : eDInstallationPTExitB.Enabled = True
            End If
        End If

    End Sub


End Class
