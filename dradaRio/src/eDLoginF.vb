''' <summary>
''' Login form that either signs in automatically as guest while staying hidden, or shows itself and
''' disables eDMainF until the user picks a user ID and enters a password. The OK handler checks the
''' password against dradaRioPWAdmin or dradaRioPWGuest, depending on the user type. It then checks
''' the database files on disk and joins them, appends and stores a login record, and fills
''' eDMainF's status bar. Finally it starts the activity timer, splits the database again and
''' re-enables eDMainF. Every failed file check ends the whole process.
''' </summary>
Public Class eDLoginF
    Private Sub eDLoginF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Auto-login fills in the guest credentials and calls the OK handler directly. Because the
        ' type is "Guest" rather than "Administrator", the handler compares the password with
        ' dradaRioPWGuest.
        If dradaRioAutoLogIn = "1" Then
            Me.Visible = False
            eDUserID.Text = dradaRioGuest
            eDUserType.Text = "Guest"
            eDPW.Text = dradaRioPWGuest
            eDKBOk_Click(sender, e)
        Else
            Me.Visible = True
            eDMainF.Enabled = False
            ' Setting index 1 raises SelectedIndexChanged, which sets the user type to "Designer".
            eDUserID.SelectedIndex = 1
            eDPW.SelectAll()
            eDPW.Focus()
            ' Clearing an already empty box raises no TextChanged, so the next lines set the back
            ' colour and the password tick image directly.
            eDPW.Text = ""
            Me.BackColor = Me.StateCommon.Back.GetBackColor1(CType(8194, ComponentFactory.Krypton.Toolkit.PaletteState))
            Me.eDKL3.Values.Image = eDImageList.Images("eDTick-Wrong.ico")
        End If
    End Sub

    Private Sub eDLoginF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every close request is cancelled, including the Close call after a successful login. The
        ' form is left only through End in the Cancel handler or through Dispose after login.
        e.Cancel = True
    End Sub

    Private Sub eDUserID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles eDUserID.KeyPress
        ' Typed keys are swallowed, so the user ID can only be chosen from the list.
        e.Handled = True
    End Sub

    Private Sub eDUserID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eDUserID.SelectedIndexChanged
        ' Only index 0 gives "Administrator"; any other selection gives "Designer", which is
        ' checked against the guest password.
        If eDUserID.SelectedIndex = 0 Then eDUserType.Text = "Administrator" Else eDUserType.Text = "Designer"
    End Sub

    Private Sub eDPW_KeyPress(sender As Object, e As KeyPressEventArgs) Handles eDPW.KeyPress
        ' Spaces are rejected. Enter and Escape are routed to the OK and Cancel buttons.
        If e.KeyChar = Space(1) Then e.Handled = True
        If e.KeyChar = ChrW(Keys.Enter) Then eDKBOk.PerformClick()
        If e.KeyChar = ChrW(Keys.Escape) Then eDKBCancel.PerformClick()
    End Sub

    Private Sub eDKBCancel_Click(sender As Object, e As EventArgs) Handles eDKBCancel.Click
        ' The three loader threads are joined first, so the process ends only after they finish.
        eDThreadLibraryLoad.Join()
        eDThreadProjectToolsLoad.Join()
        eDThreadDeviceLibraryLoad.Join()
        End
    End Sub

    Private Sub eDKBOk_Click(sender As Object, e As EventArgs) Handles eDKBOk.Click
        ' An empty user ID or password shows a dialog and clears the password, leaving the form
        ' open for another try.
        If eDUserID.Text = "" Then
            dradaRioTaskDLG("Critical " & dradaRioErrorMsgHeader(3), "Enter UserID", MessageBoxIcon.Error, _
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           "Contact Software Administrator", "www.softwarevendor.example", MessageBoxIcon.Information)
            eDPW.Clear()
        ElseIf eDPW.Text = "" Then
            dradaRioTaskDLG("Critical " & dradaRioErrorMsgHeader(3), "Enter Password", MessageBoxIcon.Error, _
                           "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                           "Contact Software Administrator", "www.softwarevendor.example", MessageBoxIcon.Information)
            eDPW.Clear()
        Else
            ' On a wrong password the box is cleared and Exit Sub skips all file and database
            ' work. A "Designer" who enters the guest password gets dradaRioUserType "Guest".
            If eDUserType.Text = "Administrator" Then
                If eDPW.Text = dradaRioPWAdmin Then
                    dradaRioUserType = "Administrator"
                Else
                    eDPW.Clear()
                    dradaRioTaskDLG("Critical " & dradaRioErrorMsgHeader(3), "Incorrect Password", MessageBoxIcon.Error, _
                                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                                   "Contact Software Administrator", "www.softwarevendor.example", MessageBoxIcon.Information)
                    Exit Sub
                End If
            Else
                If eDPW.Text = dradaRioPWGuest Then
                    dradaRioUserType = "Guest"
                Else
                    eDPW.Clear()
                    dradaRioTaskDLG("Critical " & dradaRioErrorMsgHeader(3), "Incorrect Password", MessageBoxIcon.Error, _
                                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                                   "Contact Software Administrator", "www.softwarevendor.example", MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If

            ' Both part files must exist before dradaRioJoinDataBase runs; otherwise End
            ' terminates the program.
            If My.Computer.FileSystem.FileExists(dradaRioDefaultProgramDir & "\dradaRio.eDB.1") And _
                My.Computer.FileSystem.FileExists(dradaRioDefaultProgramDir & "\dradaRio.eDB.2") Then
                dradaRioJoinDataBase()
            Else
                dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Essential Files Are Missing Contact Software Administrater OR Reinstall Software", MessageBoxIcon.Error, _
                                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                                   "Contact Software Administrator", "www.softwarevendor.example", MessageBoxIcon.Information)
                End
            End If

            ' After the join, the combined file must exist before any login data is written.
            If Not (My.Computer.FileSystem.FileExists(dradaRioDefaultProgramDir & "\dradaRio.eDB")) Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Essential Files Are Missing Contact Software Administrater OR Reinstall Software", MessageBoxIcon.Error, _
                                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                                   "Contact Software Administrator", "www.softwarevendor.example", MessageBoxIcon.Information)
                End
            End If

            ' The new row is always the last one, and its ID is the row count. For example, with 4
            ' stored rows loaded, the new row gets ID 5.
            dradaRioLogInDetailsTable.Rows.Add()
            dradaRioLogInDetailsTable.Rows(dradaRioLogInDetailsTable.Rows.Count - 1)("ID") = dradaRioLogInDetailsTable.Rows.Count
            dradaRioLogInDetailsTable.Rows(dradaRioLogInDetailsTable.Rows.Count - 1)("VNo") = "1.0.0.0"
            dradaRioLogInDetailsTable.Rows(dradaRioLogInDetailsTable.Rows.Count - 1)("VDate") = "01-May-20"
            dradaRioLogInDetailsTable.Rows(dradaRioLogInDetailsTable.Rows.Count - 1)("UserID") = eDUserID.Text
            dradaRioLogInDetailsTable.Rows(dradaRioLogInDetailsTable.Rows.Count - 1)("LogIndate") = Date.Today
            dradaRioLogInDetailsTable.Rows(dradaRioLogInDetailsTable.Rows.Count - 1)("LogInTime") = TimeOfDay.ToShortTimeString
            dradaRioLogInTime = TimeOfDay
            ' After storing, the table is cleared and reread from "LogInData", so it holds what
            ' was actually saved.
            dradaRioDataTableStore(dradaRioLogInDetailsTable, dradaRioMDBConnection)
            dradaRioLogInDetailsTable.Clear()
            dradaRioLogInDetailsTable = dradaRioDataTableRead("LogInData", dradaRioMDBConnection)
            eDMainF.eDSBUser.Text = eDUserID.Text
            eDMainF.eDSBLogInDate.Text = Date.Today
            eDMainF.eDSBLogInTime.Text = TimeOfDay.ToShortTimeString
            eDMainF.eDSBUserType.Text = eDUserType.Text

            ' The activity timer is started only after the login is recorded.
            eDMainF.eDActivityTimer.Start()

            ' The combined file is checked again before dradaRioSplitDataBase, because splitting
            ' needs it.
            If Not (My.Computer.FileSystem.FileExists(dradaRioDefaultProgramDir & "\dradaRio.eDB")) Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(0), "Essential Files Are Missing Contact Software Administrater OR Reinstall Software", MessageBoxIcon.Error, _
                                   "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False,
                                   "Contact Software Administrator", "www.softwarevendor.example", MessageBoxIcon.Information)
                End
            Else
                dradaRioSplitDataBase()
            End If

            eDMainF.eDNIconTray.Visible = True

            ' eDMainF is re-enabled here because the visible-login path disabled it in the Load
            ' handler.
            eDMainF.Enabled = True
            ' In minimised mode the main and welcome forms are hidden, and a desktop alert points
            ' the user to the tray icon made visible above.
            If dradaRioMinimisedState = "1" Then
                eDMainF.Hide()
                eDWelcomeF.Hide()
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("<b>Access Calculations From Tray Icon</b> <br/> Select Calculation", _
                                                                    CType(2, DevComponents.DotNetBar.Controls.eAlertPosition), eDMainF)
            End If
            eDMainF.Focus()
            Me.Close()
            ' Close is cancelled by the FormClosing handler, so Dispose is what removes the form.
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both boxes and refreshes both tick images on each change.
    ''' </summary>
    Private Sub eDPW_TextChanged(sender As Object, e As EventArgs) Handles eDPW.TextChanged, _
        eDUserID.TextChanged
        If eDUserID.Text = "" Then
            Me.eDKL1.Values.Image = eDImageList.Images("eDTick-Wrong.ico")
        Else
            Me.eDKL1.Values.Image = eDImageList.Images("eDTick-Right.ico")
        End If
        If eDPW.Text = "" Then
            Me.eDKL3.Values.Image = eDImageList.Images("eDTick-Wrong.ico")
        Else
            Me.eDKL3.Values.Image = eDImageList.Images("eDTick-Right.ico")
        End If
    End Sub
End Class
