' Computes a transformer harmonic rating from a grid of harmonic orders and magnitudes, either as
' a K-Factor or as a Factor K with a derating percentage, and fills an output grid with the
' intermediate values. Edits on the input page go through eDFormChanged. It marks the form unsaved
' with "*", shows the result button and locks the results and saved pages. ResultB_Click validates
' the grid, runs the chosen method, unlocks those pages and moves to the page at index 1.
' eDSaveProjectParameters then copies the form fields and one output row into a DataRow.
' FormClosing reads the "*" marker to decide whether to ask before closing.
Partial Public Class eDHarmonicsKFactorF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDSupportB_Click(sender As Object, e As EventArgs) Handles eDSupportB.Click
        ' Opens the help file in the project directory at the topic named after this form;
        ' sender.owner is resolved late-bound at run time.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir & "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name & ".htm")
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then Me.Close()
    End Sub

    ''' <summary>
    ''' Eddy-loss inputs apply only to the Factor K method, so they are enabled only while FactorKRB
    ''' is checked.
    ''' </summary>
    Private Sub KFactorRB_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FactorKRB.CheckedChanged, KFactorRB.CheckedChanged

        If KFactorRB.Checked = True Then
            EddyE.Enabled = False
            EddyQ.Enabled = False
        End If

        If FactorKRB.Checked = True Then
            EddyE.Enabled = True
            EddyQ.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The result button is shown only on the input page; every other named page hides it.
    ''' </summary>
    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged

        If eDTabControl.SelectedPage.Name = "RetrieveTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "InputTabT" Then
            ResultB.Visible = True
        ElseIf eDTabControl.SelectedPage.Name = "ResultsTabT" Then
            ResultB.Visible = False
        ElseIf eDTabControl.SelectedPage.Name = "SavedTabT" Then
            ResultB.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' A TextExtra of "*" means inputs changed since the last save. Declining the prompt cancels
    ''' the close, and Tag records the outcome as a string in both branches.
    ''' </summary>
    Private Sub eDHarmonicsKFactorF_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.TextExtra = "*" Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else

            ' A clean close keeps a prior "Data Modified" mark as "Modified" in Tag.
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Row 0 is protected from deletion because both calculations treat the first row as the
    ''' fundamental.
    ''' </summary>
    Private Sub IThDDataGridInput_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles IThDDataGridInput.UserDeletingRow

        If e.Row.Index = 0 Then
            e.Cancel = True
        Else
            For i = 0 To IThDDataGridInput.Rows.Count - 1
                IThDDataGridInput.Rows(i).HeaderCell.Value = 1
            Next
        End If

    End Sub

    ''' <summary>
    ''' Loads odd harmonics 1 to 11 with magnitudes relative to a fundamental of 1.0. With these
    ''' values the K-Factor method gives about 11.61 and selects index 3.
    ''' </summary>
    Private Sub SampleDataB_Click(sender As Object, e As EventArgs) Handles SampleDataB.Click

        IThDDataGridInput.Rows.Clear()

        IThDDataGridInput.Rows.Add()
        IThDDataGridInput.Rows(0).Cells("HOrderGD").Value = 1
        IThDDataGridInput.Rows(0).Cells("HMagnitudeGD").Value = 1.0

        IThDDataGridInput.Rows.Add()
        IThDDataGridInput.Rows(1).Cells("HOrderGD").Value = 3
        IThDDataGridInput.Rows(1).Cells("HMagnitudeGD").Value = 0.82
        IThDDataGridInput.Rows(1).HeaderCell.Value = 1

        IThDDataGridInput.Rows.Add()
        IThDDataGridInput.Rows(2).Cells("HOrderGD").Value = 5
        IThDDataGridInput.Rows(2).Cells("HMagnitudeGD").Value = 0.58
        IThDDataGridInput.Rows(2).HeaderCell.Value = 1

        IThDDataGridInput.Rows.Add()
        IThDDataGridInput.Rows(3).Cells("HOrderGD").Value = 7
        IThDDataGridInput.Rows(3).Cells("HMagnitudeGD").Value = 0.38
        IThDDataGridInput.Rows(3).HeaderCell.Value = 1

        IThDDataGridInput.Rows.Add()
        IThDDataGridInput.Rows(4).Cells("HOrderGD").Value = 9
        IThDDataGridInput.Rows(4).Cells("HMagnitudeGD").Value = 0.18
        IThDDataGridInput.Rows(4).HeaderCell.Value = 1

        IThDDataGridInput.Rows.Add()
        IThDDataGridInput.Rows(5).Cells("HOrderGD").Value = 11
        IThDDataGridInput.Rows(5).Cells("HMagnitudeGD").Value = 0.045
        IThDDataGridInput.Rows(5).HeaderCell.Value = 1

        ' The button stays disabled until a calculation finishes and re-enables it.
        SampleDataB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False

    End Sub

    ''' <summary>
    ''' Rejects a harmonic order that is already in another row by comparing the edited row's order
    ''' with every other row. On a duplicate, it blocks new rows and disables ResultB until a later
    ''' edit passes the check.
    ''' </summary>
    Private Sub IThDDataGridInput_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        ResultB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True

        IThDDataGridInput.AllowUserToAddRows = True

        For i = 0 To IThDDataGridInput.Rows.Count - 1
            ' Skips the edited row itself so that it does not match its own order.
            If IThDDataGridInput.Rows(i).Index <> IThDDataGridInput.Rows(e.RowIndex).Index Then
                If IThDDataGridInput.Rows(i).Cells("HOrderGD").Value = IThDDataGridInput.Rows(e.RowIndex).Cells("HOrderGD").Value Then
                    IThDDataGridInput.AllowUserToAddRows = False
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Harmonics Order Already Entered. ", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
                    ResultB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
                    Exit For
                Else
                    IThDDataGridInput.AllowUserToAddRows = True
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Serves both grids and paints a 1-based row number centred in the row header. For example,
    ''' RowIndex 0 is drawn as "1".
    ''' </summary>
    Private Sub IThDDataGridInput_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles IThDDataGridInput.RowPostPaint, IThDDataGridOutput.RowPostPaint
        Dim Mygrid = TryCast(sender, DevComponents.DotNetBar.Controls.DataGridViewX)
        Dim rownum As String = (e.RowIndex + 1).ToString()
        Dim headerBounds As Rectangle = New Rectangle(e.RowBounds.Left, e.RowBounds.Top, Mygrid.RowHeadersWidth, e.RowBounds.Height)
        Using font As New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte)), centerFormat As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            e.Graphics.DrawString(rownum, font, SystemBrushes.ControlText, headerBounds, centerFormat)
        End Using
    End Sub

    ''' <summary>
    ''' Attaches eDFormChanged to the change event of each supported control type found under the
    ''' input page. Combo boxes use SelectionChangeCommitted, so changes made in code do not mark
    ''' the form.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each Ctrl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf (Ctrl) Is CheckBox Then
                AddHandler CType(Ctrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (Ctrl) Is RadioButton Then
                AddHandler CType(Ctrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (Ctrl) Is TextBox Then
                AddHandler CType(Ctrl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf (Ctrl) Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(Ctrl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf (Ctrl) Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(Ctrl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any input change invalidates the shown results. ResultB_Click re-enables the locked pages,
    ''' and FormClosing checks the "*" marker.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If ResultB.Visible = False Then
            ResultB.Visible = True
        End If

        Me.TextExtra = "*"

        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    ''' <summary>
    ''' The final grid row is the new-row placeholder, so a RowCount of 1 or less means no data. The
    ''' loops stop at Count - 2 to skip that row.
    ''' </summary>
    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click
        Dim IAveAvg As Double = 0
        Dim HOmm, IHom, IAve, ARMS As Double
        Dim InSum As Double
        ' Omm stays 1, so In/I1 equals the entered magnitude. Magnitudes are therefore expected
        ' relative to a fundamental of 1.0.
        Dim Omm As Integer = 1
        Dim SumL1 As Double

        If IThDDataGridInput.RowCount <= 1 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "No Data To Calculate", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Else
            IThDDataGridOutput.Rows.Clear()
            ' One output row is created for each input row except the placeholder.
            IThDDataGridOutput.Rows.Add(IThDDataGridInput.Rows.Count - 1)

            If FactorKRB.Checked = True Then
                RMSCurrentT.Value = 0

                DeratedToT.Visible = True
                SelectedKRatingT.Visible = False

                ' Columns 6 and 7 hold different quantities in each method, so their headers are
                ' relabelled for each calculation.
                IThDDataGridOutput.Columns(6).HeaderText = "n^q"
                IThDDataGridOutput.Columns(7).HeaderText = "n^q*(In/I1)^2"

                For i = 0 To IThDDataGridInput.Rows.Count - 2
                    HOmm = CType(IThDDataGridInput.Rows(i).Cells("HOrderGD").Value, Double)
                    IAve = CType(IThDDataGridInput.Rows(i).Cells("HMagnitudeGD").Value, Double)

                    IThDDataGridOutput.Rows(i).Cells("HOrderGDOutput").Value = IThDDataGridInput.Rows(i).Cells("HOrderGD").Value
                    IThDDataGridOutput.Rows(i).Cells("HMagnitudeGDOutput").Value = IThDDataGridInput.Rows(i).Cells("HMagnitudeGD").Value

                    IThDDataGridOutput.Rows(i).Cells("InSquare").Value = IAve * IAve
                    IThDDataGridOutput.Rows(i).Cells("InByI1").Value = IAve / Omm
                    IThDDataGridOutput.Rows(i).Cells("InByI1Square").Value = (IAve / Omm) ^ 2

                    ' RMSCurrentT serves as the accumulator for the sum of (In/I1)^2 before the
                    ' square root is taken. With the sample data the sum is 2.188125 and the RMS
                    ' is about 1.4792.
                    RMSCurrentT.Value += IThDDataGridOutput.Rows(i).Cells("InByI1Square").Value
                Next
                RMSCurrentT.Value = Math.Sqrt(RMSCurrentT.Value)

                SumL1 = 0
                For i = 0 To IThDDataGridInput.Rows.Count - 2
                    ' This pass needs the finished RMS value from the loop above, which is why it
                    ' is a separate second loop.
                    IThDDataGridOutput.Rows(i).Cells("InByISquare").Value = (IThDDataGridOutput.Rows(i).Cells("InByI1").Value / RMSCurrentT.Value) ^ 2
                    ' C1 is n raised to the exponent q, and the text of EddyQ is converted
                    ' implicitly.
                    IThDDataGridOutput.Rows(i).Cells("C1").Value = IThDDataGridInput.Rows(i).Cells("HOrderGD").Value ^ EddyQ.Text
                    ' The fundamental row contributes 0 to the eddy-loss sum, so only harmonics
                    ' above row 0 add to SumL1.
                    If i <> 0 Then
                        IThDDataGridOutput.Rows(i).Cells("C2").Value = IThDDataGridOutput.Rows(i).Cells("C1").Value * IThDDataGridOutput.Rows(i).Cells("InByI1Square").Value
                    Else
                        IThDDataGridOutput.Rows(i).Cells("C2").Value = 0.0
                    End If

                    SumL1 += IThDDataGridOutput.Rows(i).Cells("C2").Value
                Next

                L1.Text = ("RMS Current")
                L2.Text = ("Factor K")
                L3.Text = ("Derated To (%)")
                ' K = sqrt(1 + (1/I)^2 * e/(1+e) * SumL1). With e = 0 the middle factor is 0, so K
                ' = 1 and DeratedToT shows 100.
                KT.Value = (1 + ((1 / RMSCurrentT.Value) ^ 2) * (EddyE.Value / (1 + EddyE.Value)) * SumL1) ^ 0.5
                DeratedToT.Value = 1 / KT.Value * 100

            End If

            ' K-Factor method: K = sum(In^2 * n^2) / sum(In^2), built from normalised magnitudes
            ' in C1 and weighted terms in C2.
            If KFactorRB.Checked = True Then
                ARMS = 0
                RMSCurrentT.Value = 0

                DeratedToT.Visible = False
                SelectedKRatingT.Visible = True

                IThDDataGridOutput.Columns(6).HeaderText = "In/I"
                IThDDataGridOutput.Columns(7).HeaderText = "(In/I)^2*n^2"

                For i = 0 To IThDDataGridInput.Rows.Count - 2
                    HOmm = CType(IThDDataGridInput.Rows(i).Cells("HOrderGD").Value, Double)
                    IAve = CType(IThDDataGridInput.Rows(i).Cells("HMagnitudeGD").Value, Double)

                    IThDDataGridOutput.Rows(i).Cells("HOrderGDOutput").Value = IThDDataGridInput.Rows(i).Cells("HOrderGD").Value
                    IThDDataGridOutput.Rows(i).Cells("HMagnitudeGDOutput").Value = IThDDataGridInput.Rows(i).Cells("HMagnitudeGD").Value

                    IThDDataGridOutput.Rows(i).Cells("InSquare").Value = IAve * IAve
                    IThDDataGridOutput.Rows(i).Cells("InByI1").Value = IAve / Omm
                    IThDDataGridOutput.Rows(i).Cells("InByI1Square").Value = (IAve / Omm) ^ 2

                    ' ARMS accumulates the raw sum of In^2 that normalises C1 in the next loop.
                    ' With the sample data it is 2.188125.
                    ARMS += IThDDataGridOutput.Rows(i).Cells("InSquare").Value
                    RMSCurrentT.Value += IThDDataGridOutput.Rows(i).Cells("InByI1Square").Value
                Next

                'K Rating Calculations
                KT.Value = 0
                For i = 0 To IThDDataGridInput.Rows.Count - 2
                    ' C1 is In divided by the RMS of all entered magnitudes. For the sample order
                    ' 3, 0.82 / 1.4792 is about 0.554.
                    IThDDataGridOutput.Rows(i).Cells("C1").Value = IThDDataGridInput.Rows(i).Cells("HMagnitudeGD").Value / Math.Sqrt(ARMS)
                    IThDDataGridOutput.Rows(i).Cells("C2").Value = IThDDataGridOutput.Rows(i).Cells("C1").Value ^ 2 * IThDDataGridInput.Rows(i).Cells("HOrderGD").Value ^ 2

                    ' KT accumulates C1^2 * n^2 over all rows, including the fundamental. With the
                    ' sample data the total is about 25.4066 / 2.188125 = 11.61.
                    KT.Value += IThDDataGridOutput.Rows(i).Cells("C2").Value
                Next
                L1.Text = ("RMS Current")
                L2.Text = ("K Rated")
                L3.Text = ("Selected K Rated")
                ' The RMS display is finalised only after the K loop, so RMSCurrentT holds the
                ' unrooted sum while that loop runs.
                RMSCurrentT.Value = Math.Sqrt(RMSCurrentT.Value)

                Dim Kr As Double = KT.Value

                ' Select Case True takes the first case that is true, so a value on a shared
                ' boundary such as exactly 4 goes to the lower band (index 1). Any value above 30,
                ' including values above 40, selects index 6.
                Select Case True
                    Case Kr <= 1
                        SelectedKRatingT.SelectedIndex = 0
                    Case Kr >= 1 AndAlso Kr <= 4
                        SelectedKRatingT.SelectedIndex = 1
                    Case Kr >= 4 AndAlso Kr <= 9
                        SelectedKRatingT.SelectedIndex = 2
                    Case Kr >= 9 AndAlso Kr <= 13
                        SelectedKRatingT.SelectedIndex = 3
                    Case Kr >= 13 AndAlso Kr <= 20
                        SelectedKRatingT.SelectedIndex = 4
                    Case Kr >= 20 AndAlso Kr <= 30
                        SelectedKRatingT.SelectedIndex = 5
                    Case Kr >= 30 AndAlso Kr <= 40
                        SelectedKRatingT.SelectedIndex = 6
                    Case Else
                        SelectedKRatingT.SelectedIndex = 6
                End Select

            End If

            ' Results are now current, so sample data may be reloaded and the pages locked by
            ' eDFormChanged are unlocked.
            SampleDataB.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            ResultsTabT.Enabled = True
            SavedTabT.Enabled = True
            eDTabControl.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Fills one DataRow from the header fields, the method-specific settings and the output grid
    ''' row at index eDi. It relies on ResultB_Click having populated that row.
    ''' </summary>
    Private Sub eDSaveProjectParameters(ByVal eDRow As DataRow, ByVal eDi As Integer)

        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate

        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Equipment ID") = EquipmentIDT.Text

        ' In K-Factor mode the eddy-loss parameters are stored as 0 and the chosen rating text is
        ' kept. In Factor K mode the "Selected K Rated" column stores the derated percentage
        ' instead.
        If KFactorRB.Checked = True Then
            eDRow("K-Factor (US-UL)") = True
            eDRow("Factor - K (Europe)") = False

            eDRow("Eddy Current Loss Exponent (q)") = 0
            eDRow("Eddy Current Loss - Fundamental (e)") = 0
            eDRow("Selected K Rated") = SelectedKRatingT.Text
        Else
            eDRow("K-Factor (US-UL)") = False
            eDRow("Factor - K (Europe)") = True

            ' EddyQ is a text field, so it is converted explicitly before storage; non-numeric
            ' text throws here.
            eDRow("Eddy Current Loss Exponent (q)") = Convert.ToDouble(EddyQ.Text)
            eDRow("Eddy Current Loss - Fundamental (e)") = EddyE.Value
            eDRow("Selected K Rated") = DeratedToT.Value.ToString
        End If

        'Harmonics Order
        eDRow("HOrderGDOutput") = IThDDataGridOutput.Rows(eDi).Cells("HOrderGDOutput").Value
        eDRow("HMagnitudeGDOutput") = IThDDataGridOutput.Rows(eDi).Cells("HMagnitudeGDOutput").Value

        eDRow("InSquare") = IThDDataGridOutput.Rows(eDi).Cells("InSquare").Value
        eDRow("InByI1") = IThDDataGridOutput.Rows(eDi).Cells("InByI1").Value
        eDRow("InByI1Square") = IThDDataGridOutput.Rows(eDi).Cells("InByI1Square").Value

        ' Only the Factor K method fills InByISquare, so an empty cell from a K-Factor run is
        ' stored as 0.
        If IThDDataGridOutput.Rows(eDi).Cells("InByISquare").Value Is Nothing Then
            eDRow("InByISquare") = 0
        Else
            eDRow("InByISquare") = IThDDataGridOutput.Rows(eDi).Cells("InByISquare").Value
        End If

        ' C1 and C2 hold n^q terms or normalised K terms depending on the method flag saved above.
        eDRow("C1") = IThDDataGridOutput.Rows(eDi).Cells("C1").Value
        eDRow("C2") = IThDDataGridOutput.Rows(eDi).Cells("C2").Value

        ' The RMS and K values are form-wide totals, so the same values repeat in every saved row.
        eDRow("RMS Current") = RMSCurrentT.Value

        eDRow("K Rated") = KT.Value

        eDRow("Remarks") = RemarksT.Text
    End Sub

End Class
