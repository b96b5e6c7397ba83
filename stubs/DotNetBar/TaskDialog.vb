' Stand-in for DotNetBar's DevComponents.DotNetBar TaskDialog (TaskDialog, TaskDialogInfo, Command), written from this
' project's calls: TaskDialog.Show shows a modal window built from its TaskDialogInfo and returns the user's choice;
' TaskDialog.Close(result) closes the open one with that result.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    ''' <summary>A command shown as a button, radio button or check box; Executed runs when it is clicked.</summary>
    Public Class Command
        Inherits Component

        Public Event Executed As EventHandler

        Public Property Text As String = ""
        Public Property Image As Image
        Public Property Checked As Boolean

        ''' <summary>Runs the command's Executed handlers.</summary>
        Friend Sub Execute()
            RaiseEvent Executed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>What a task dialog shows.</summary>
    Public Class TaskDialogInfo
        Public Property Title As String = ""
        Public Property Header As String = ""
        Public Property Text As String = ""
        Public Property TaskDialogIcon As eTaskDialogIcon
        Public Property DialogButtons As eTaskDialogButton
        Public Property Buttons As Command()
        Public Property RadioButtons As Command()
        Public Property CheckBoxCommand As Command
        Public Property FooterText As String
        Public Property FooterImage As Image
        Public Property DialogColor As eTaskDialogBackgroundColor
        Public Property FormCloseEnabled As Boolean
        Public Property TopMost As Boolean
    End Class

    ''' <summary>Modal message dialog with header, text, icon, buttons, command buttons, radio buttons, check box and footer.</summary>
    Public NotInheritable Class TaskDialog
        Private Shared ReadOnly OpenDialogs As New Stack(Of TaskDialogForm)

        Private Sub New()
        End Sub

        ''' <summary>Shows the dialog modally and returns what the user chose.</summary>
        Public Shared Function Show(info As TaskDialogInfo) As eTaskDialogResult
            Using form As New TaskDialogForm(info)
                OpenDialogs.Push(form)
                Try
                    Dim owner As Form = Form.ActiveForm
                    If owner IsNot Nothing AndAlso owner.Visible AndAlso Not owner.IsDisposed Then
                        form.ShowDialog(owner)
                    Else
                        form.ShowDialog()
                    End If
                Finally
                    OpenDialogs.Pop()
                End Try
                Return form.Result
            End Using
        End Function

        ''' <summary>Closes the open task dialog; its Show returns the given result.</summary>
        Public Shared Sub Close(result As eTaskDialogResult)
            If OpenDialogs.Count = 0 Then Return
            OpenDialogs.Peek().CloseWith(result)
        End Sub
    End Class

    ''' <summary>The window a TaskDialog shows.</summary>
    Friend Class TaskDialogForm
        Inherits Form
        Private ReadOnly _info As TaskDialogInfo
        Private _closingWithResult As Boolean
        Friend Result As eTaskDialogResult = eTaskDialogResult.None

        Public Sub New(info As TaskDialogInfo)
            _info = info
            Text = If(info.Title, "")
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            ControlBox = info.FormCloseEnabled
            KeyPreview = True
            TopMost = info.TopMost
            StartPosition = FormStartPosition.CenterScreen
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            Font = New Font("Tahoma", 9.0!)
            ' Only the White value changes the background in this stub. Every other DialogColor
            ' value leaves the default form colour, whereas DotNetBar paints the dialog in the
            ' chosen colour scheme.
            If info.DialogColor = eTaskDialogBackgroundColor.White Then BackColor = Color.White

            Const contentWidth As Integer = 420
            Dim layout As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Padding = New Padding(10), .Dock = DockStyle.Fill}

            ' Header with icon
            Dim headerRow As New FlowLayoutPanel With {.FlowDirection = FlowDirection.LeftToRight, .WrapContents = False, .AutoSize = True, .Margin = New Padding(0, 0, 0, 6)}
            Dim icon As Icon = IconFor(info.TaskDialogIcon)
            If icon IsNot Nothing Then
                headerRow.Controls.Add(New PictureBox With {.Name = "Icon", .Image = icon.ToBitmap(), .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(0, 0, 8, 0)})
            End If
            If Not String.IsNullOrEmpty(info.Header) Then
                headerRow.Controls.Add(New Label With {.Name = "Header", .Text = info.Header, .AutoSize = True, .MaximumSize = New Size(contentWidth - 48, 0), .Font = New Font("Tahoma", 11.0!, FontStyle.Bold), .ForeColor = Color.Navy, .Anchor = AnchorStyles.Left})
            End If
            If headerRow.Controls.Count > 0 Then layout.Controls.Add(headerRow)

            ' Text
            If Not String.IsNullOrEmpty(info.Text) Then
                layout.Controls.Add(New Label With {.Name = "Text", .Text = info.Text, .AutoSize = True, .MaximumSize = New Size(contentWidth, 0), .MinimumSize = New Size(contentWidth, 0), .Margin = New Padding(0, 0, 0, 10)})
            End If

            ' Radio buttons
            If info.RadioButtons IsNot Nothing Then
                For Each cmd As Command In info.RadioButtons
                    If cmd Is Nothing Then Continue For
                    Dim command As Command = cmd
                    Dim radio As New RadioButton With {.Text = command.Text, .AutoSize = True, .MaximumSize = New Size(contentWidth, 0), .Checked = command.Checked}
                    AddHandler radio.Click, Sub()
                                                For Each other As Command In info.RadioButtons
                                                    If other IsNot Nothing Then other.Checked = other Is command
                                                Next
                                                command.Execute()
                                            End Sub
                    layout.Controls.Add(radio)
                Next
            End If

            ' Command buttons
            If info.Buttons IsNot Nothing Then
                For i As Integer = 0 To info.Buttons.Length - 1
                    Dim command As Command = info.Buttons(i)
                    If command Is Nothing Then Continue For
                    Dim customResult As eTaskDialogResult = CType(eTaskDialogResult.CustomButton1 + Math.Min(i, 2), eTaskDialogResult)
                    Dim button As New Button With {.Text = command.Text, .Image = command.Image, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText, .TextAlign = ContentAlignment.MiddleLeft, .AutoSize = True, .MinimumSize = New Size(contentWidth, 36), .MaximumSize = New Size(contentWidth, 0), .FlatStyle = FlatStyle.Flat}
                    AddHandler button.Click, Sub()
                                                 command.Execute()
                                                 If Not _closingWithResult AndAlso Not IsDisposed Then CloseWith(customResult)
                                             End Sub
                    layout.Controls.Add(button)
                Next
            End If

            ' Check box and standard buttons
            Dim bottomRow As New FlowLayoutPanel With {.FlowDirection = FlowDirection.LeftToRight, .WrapContents = False, .AutoSize = True, .MinimumSize = New Size(contentWidth, 0), .Margin = New Padding(0, 6, 0, 0)}
            If info.CheckBoxCommand IsNot Nothing Then
                Dim command As Command = info.CheckBoxCommand
                Dim check As New CheckBox With {.Text = command.Text, .Checked = command.Checked, .AutoSize = True, .Anchor = AnchorStyles.Left}
                AddHandler check.CheckedChanged, Sub()
                                                     command.Checked = check.Checked
                                                     command.Execute()
                                                 End Sub
                bottomRow.Controls.Add(check)
            End If
            Dim buttonRow As New FlowLayoutPanel With {.FlowDirection = FlowDirection.RightToLeft, .WrapContents = False, .AutoSize = True, .Anchor = AnchorStyles.Right}
            ' Right to left: the last added stands leftmost.
            AddStandardButton(buttonRow, eTaskDialogButton.Close, "Close", eTaskDialogResult.Close)
            AddStandardButton(buttonRow, eTaskDialogButton.Cancel, "Cancel", eTaskDialogResult.Cancel)
            AddStandardButton(buttonRow, eTaskDialogButton.Retry, "Retry", eTaskDialogResult.Retry)
            AddStandardButton(buttonRow, eTaskDialogButton.No, "No", eTaskDialogResult.No)
            AddStandardButton(buttonRow, eTaskDialogButton.Yes, "Yes", eTaskDialogResult.Yes)
            AddStandardButton(buttonRow, eTaskDialogButton.Ok, "OK", eTaskDialogResult.Ok)
            If buttonRow.Controls.Count > 0 Then bottomRow.Controls.Add(buttonRow)
            If bottomRow.Controls.Count > 0 Then layout.Controls.Add(bottomRow)

            ' Footer
            If Not String.IsNullOrEmpty(info.FooterText) OrElse info.FooterImage IsNot Nothing Then
                layout.Controls.Add(New Label With {.BorderStyle = BorderStyle.Fixed3D, .Height = 2, .Width = contentWidth, .AutoSize = False, .Margin = New Padding(0, 8, 0, 4)})
                Dim footerRow As New FlowLayoutPanel With {.FlowDirection = FlowDirection.LeftToRight, .WrapContents = False, .AutoSize = True}
                If info.FooterImage IsNot Nothing Then
                    footerRow.Controls.Add(New PictureBox With {.Image = info.FooterImage, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(0, 0, 6, 0)})
                End If
                If Not String.IsNullOrEmpty(info.FooterText) Then
                    footerRow.Controls.Add(New Label With {.Name = "Footer", .Text = info.FooterText.Trim(), .AutoSize = True, .MaximumSize = New Size(contentWidth - 30, 0)})
                End If
                layout.Controls.Add(footerRow)
            End If

            Controls.Add(layout)
        End Sub

        Private Sub AddStandardButton(row As FlowLayoutPanel, flag As eTaskDialogButton, caption As String, result As eTaskDialogResult)
            If (_info.DialogButtons And flag) <> flag Then Return
            Dim button As New Button With {.Text = caption, .Name = caption, .MinimumSize = New Size(80, 26), .AutoSize = True}
            AddHandler button.Click, Sub() CloseWith(result)
            row.Controls.Add(button)
            If AcceptButton Is Nothing OrElse flag = eTaskDialogButton.Ok OrElse flag = eTaskDialogButton.Yes Then AcceptButton = button
            If flag = eTaskDialogButton.Cancel OrElse (CancelButton Is Nothing AndAlso flag = eTaskDialogButton.Close) Then CancelButton = button
        End Sub

        Private Shared Function IconFor(icon As eTaskDialogIcon) As Icon
            Select Case icon
                Case eTaskDialogIcon.QuestionMark : Return SystemIcons.Question
                Case eTaskDialogIcon.Warning, eTaskDialogIcon.Exclamation : Return SystemIcons.Warning
                Case eTaskDialogIcon.[Stop], eTaskDialogIcon.Error : Return SystemIcons.Error
                Case eTaskDialogIcon.Information, eTaskDialogIcon.Info : Return SystemIcons.Information
                Case Else : Return Nothing
            End Select
        End Function

        ''' <summary>Closes the window; Show returns the given result.</summary>
        Friend Sub CloseWith(result As eTaskDialogResult)
            If _closingWithResult OrElse IsDisposed Then Return
            _closingWithResult = True
            Me.Result = result
            Close()
        End Sub

        ''' <summary>Closing by the window's close box or Alt+F4 answers Close, when FormCloseEnabled allows it.</summary>
        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            If Not _closingWithResult Then
                If _info.FormCloseEnabled OrElse e.CloseReason <> CloseReason.UserClosing Then
                    Result = eTaskDialogResult.Close
                Else
                    e.Cancel = True
                End If
            End If
            MyBase.OnFormClosing(e)
        End Sub
    End Class
End Namespace
