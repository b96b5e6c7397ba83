' Drives the short-circuit calculation window. It keeps the result button, the results and saved
' tabs and an unsaved-edit marker in step with user input. On request it computes the source fault
' level on the root tree node, then walks the single-line-diagram tree, adding each element's
' per-unit impedance to its parent's and storing the fault MVA and kA. The element fields
' eDCurrentElement and eDParentElement and the eDClass working fields are shared across methods
' and overwritten on every call. The source pass must run before the distribution pass, because
' children read the root's eDElementMVAsc.
Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Builds one list row per distinct "Highest Voltage for Equipment (kV)" value, with the
    ''' European and North American short-circuit powers as sub-items. The item Name is set to its
    ''' text so that ContainsKey can detect repeats.
    ''' </summary>
    Private Sub eDFillTableListView()
        eDTableDataView.Items.Clear()
        For eDI = 0 To dradaRioLibraryDataSet.Tables("Source Short Circut Level").Rows.Count - 1
            Dim eDFillListViewItem As New ListViewItem
            With eDFillListViewItem
                .Text = dradaRioLibraryDataSet.Tables("Source Short Circut Level").Rows(eDI)("Highest Voltage for Equipment (kV)")
                .Name = .Text
            End With
            ' The first row for a voltage wins. Rows 11, 11, 33 give two items, and the second 11
            ' kV row's power values are ignored.
            If eDTableDataView.Items.ContainsKey(eDFillListViewItem.Name) Then
                Continue For
            Else
                eDTableDataView.Items.Add(eDFillListViewItem)
                ' The item just added is the last one, so its sub-items land in column order:
                ' European, then North American.
                eDTableDataView.Items(eDTableDataView.Items.Count - 1).SubItems.Add(dradaRioLibraryDataSet.Tables("Source Short Circut Level").Rows(eDI)("Short Circuit Apparent Power European Practice (MV)"))
                eDTableDataView.Items(eDTableDataView.Items.Count - 1).SubItems.Add(dradaRioLibraryDataSet.Tables("Source Short Circut Level").Rows(eDI)("Short Circuit Apparent Power North American Practice (MV)"))
            End If
        Next

    End Sub
    Private Sub eDTabControl_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDTabControl.SelectedPageChanged
        ' Only the input page shows ResultB. The source page hands off to SourceTabT_Focus and
        ' leaves the button's visibility as it was. Any other page name changes nothing.
        Select Case eDTabControl.SelectedPage.Name
            Case "RetrieveTabT"
                ResultB.Visible = False
            Case "InputTabT"
                ResultB.Visible = True
            Case "ResultsTabT"
                ResultB.Visible = False
            Case "SavedTabT"
                ResultB.Visible = False
            Case "SourceTabT"
                SourceTabT_Focus(sender, e)
        End Select
    End Sub

    Private Sub eDShortCircuitCalculationF_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' TextExtra "*" marks unsaved edits and is set by eDFormChanged and ResultB_Click.
        ' Cancelling keeps the form open, and Tag records which way the close went.
        If Me.TextExtra = "*" Then
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no pending edits, a "Data Modified" tag is reported as "Modified", and every
            ' other tag value becomes "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Bound to three selection events, so one user pick can recalculate more than once. Each run
    ''' writes into Nodes(0), hence the exit when the tree model has no nodes. The empty-text exit
    ''' keeps CDbl from failing on blank input.
    ''' </summary>
    Private Sub BasekVT_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles BasekVT.SelectionChangeCommitted, BasekVT.SelectedValueChanged, BasekVT.SelectedIndexChanged
        If eDTreeModel.Nodes.Count <= 0 Then Exit Sub
        If BasekVT.Text = "" Or BasekVT.Text.Length = 0 Then Exit Sub
        SourceRatedVoltageT.Value = CDbl(BasekVT.Text)
        eDCalculate_Source_SC_Level()
    End Sub

    Private Sub UnitT_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles UnitT.SelectionChangeCommitted
        ' In MVA mode the source impedance is Base MVA divided by the level alone, so the rated
        ' voltage is not used and its box is disabled. The other unit uses it in the √3·kA·kV
        ' term.
        If UnitT.Text = "MVA" Then
            SourceRatedVoltageT.Enabled = False
        Else
            SourceRatedVoltageT.Enabled = True
        End If
    End Sub

    Private Sub MyBase_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Closing this way still passes through FormClosing, so unsaved edits still prompt.
        If e.KeyChar = Chr(Keys.Escape) Then Me.Close()
    End Sub

    ''' <summary>
    ''' Widens the open drop-down to fit its longest item. When the items outnumber
    ''' MaxDropDownItems, the scroll bar width is added. It starts from the current DropDownWidth,
    ''' so it only grows. Example: width 100, longest item 130 px, 12 items with a maximum of 8
    ''' gives 130 plus the scroll bar width. The dradaRioCombo fields are shared scratch state, and
    ''' the Graphics object is disposed once measuring ends.
    ''' </summary>
    Private Sub AllCombo_DropDown(sender As System.Object, e As System.EventArgs) Handles UnitT.DropDown, BasekVT.DropDown, PCQtyT.DropDown
        dradaRioComboBox = sender
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics
        dradaRioComboFont = dradaRioComboBox.Font
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        For eDIdx = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(eDIdx).ToString, dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        dradaRioComboGraphics.Dispose()
        dradaRioComboBox.DropDownWidth = dradaRioComboWdth
    End Sub

    Private Sub BasekVT_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles BasekVT.KeyPress
        ' Keystroke filter: digits, '.' and control keys such as Backspace pass, and every other
        ' character is swallowed.
        If Not (Char.IsDigit(e.KeyChar) Or CStr(e.KeyChar) = ".") And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub


    Private Sub eDQtyT_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles PCQtyT.SelectedIndexChanged
        ' eDString holds the current element type. CDbl throws if the quantity text is not
        ' numeric.
        If eDString = "Transformer" And CDbl(PCQtyT.Text) > 1 Then _
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Transformer kVA Rating Shall Be Sum Of All Transformer", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "See ToolTip", Nothing, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Hooks eDFormChanged to the change event of each check box, radio button, text box,
    ''' DoubleInput and ComboBoxEx under InputTabT. Text and numeric boxes fire on Validated, after
    ''' focus leaves, and combos only on a user-committed pick. Each call adds handlers again, so
    ''' calling this twice makes one edit raise eDFormChanged twice.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each eDChangeCntrl As Control In dradaRioGlobals.dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDChangeCntrl Is CheckBox Then
                AddHandler CType(eDChangeCntrl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDChangeCntrl Is RadioButton Then
                AddHandler CType(eDChangeCntrl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDChangeCntrl Is TextBox Then
                AddHandler CType(eDChangeCntrl, TextBox).Validated, AddressOf eDFormChanged
            ElseIf TypeOf eDChangeCntrl Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDChangeCntrl, DevComponents.Editors.DoubleInput).Validated, AddressOf eDFormChanged
            ElseIf TypeOf eDChangeCntrl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDChangeCntrl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any input edit marks the form unsaved and locks the results and saved tabs. Results computed
    ''' from older inputs stay hidden until ResultB recalculates.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If Not ResultB.Visible Then ResultB.Visible = True
        Me.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    Private Sub ResultB_Click(sender As System.Object, e As System.EventArgs) Handles ResultB.Click
        ' Tabs are disabled before validation, so a failed check leaves them locked.
        SavedTabT.Enabled = False
        ResultsTabT.Enabled = False
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", New Control() {XByRT, SourceRatedVoltageT, SourceSCLevelT, BaseMVAT}) Then Exit Sub
        ' The tree is expanded before the distribution pass walks eDSLDTree.AllNodes.
        eDSLDTree.ExpandAll()
        Me.TextExtra = "*"
        ' Order matters here. The distribution pass combines each element with its parent's
        ' eDElementMVAsc, and the root's value comes from this call.
        eDCalculate_Source_SC_Level()
        eDCalculate_Distribution_SC_Level()
        SavedTabT.Enabled = True : ResultsTabT.Enabled = True : eDTabControl.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Base impedance is kV²/MVA: 11 kV on 100 MVA gives 1.21 Ω. Source pu in MVA mode is
    ''' Base/level, so 500 MVA gives 0.2 pu. Otherwise it is Base/(√3·kA·kV), so 25 kA at 11 kV
    ''' gives 100/476.3 ≈ 0.21 pu.
    ''' </summary>
    Private Sub eDCalculate_Source_SC_Level()

        BaseImpedancePUTT.Value = CDbl(BasekVT.Text) * CDbl(BasekVT.Text) / BaseMVAT.Value

        If UnitT.Text = "MVA" Then
            SourceImpedancePUTT.Value = BaseMVAT.Value / SourceSCLevelT.Value
        Else
            SourceImpedancePUTT.Value = BaseMVAT.Value / (Math.Sqrt(3) * SourceSCLevelT.Value * CDbl(SourceRatedVoltageT.Text))
        End If

        ' Back to fault values: 100/0.2 = 500 MVA, and 500/(√3·11) ≈ 26.24 kA. The two ×1000
        ' factors cancel.
        SourceSCMVATT.Value = BaseMVAT.Value / SourceImpedancePUTT.Value
        SourceSCkATT.Value = SourceSCMVATT.Value * 1000 / (Math.Sqrt(3) * CDbl(BasekVT.Text) * 1000)
        eDCurrentElement = eDTreeModel.Nodes(0)
        ' Writes the root row. Base MVA goes in as rating text, base kV as both rated and system
        ' voltage, the quantity is 1, the length 0, and the base impedance goes in the ohm slot.
        Call eDTreeListViewROWDataUpdate(0, eDCurrentElement.eDElementID, eDCurrentElement.eDElementType, _
            eDCurrentElement.eDElementName, BaseMVAT.Value & " MVA", CDbl(BasekVT.Text), Convert.ToDouble(BasekVT.Text), 1, 0, _
            BaseImpedancePUTT.Value, SourceImpedancePUTT.Value, SourceSCMVATT.Value, SourceSCkATT.Value, 0.0)

    End Sub

    Private Sub eDCalculate_Distribution_SC_Level()

        ' With only the root node the loop below runs zero times and no message is shown.
        If eDSLDTree.AllNodes.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Source S.C. Calculated. No Data To Calculate In Distribution Network...!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Else
            ' Index 0 is the root, already filled by the source pass. Each element reads its
            ' parent's eDElementMVAsc. For that value to be fresh, a parent must come before its
            ' children in AllNodes.
            For eDI As Integer = 1 To eDSLDTree.AllNodes.Count - 1
                eDCurrentElement = eDSLDTree.AllNodes.ElementAtOrDefault(eDI).Tag
                eDParentElement = eDCurrentElement.Parent
                Select Case eDCurrentElement.eDElementType
                    Case Is = "LV Cable"
                        eDClassQty = eDCurrentElement.eDElementQty
                        eDClassImpOhm = eDCurrentElement.eDElementImpedanceOhm
                        eDClassLength = eDCurrentElement.eDElementLength
                        eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                        ' Impedance times length is divided by 1000 and by the number of parallel
                        ' runs, then divided by base impedance V²/Base MVA. Example: 0.1, 500, qty
                        ' 2, 0.4 kV, 100 MVA gives 0.025 Ω over 0.0016 Ω, which is 15.625 pu.
                        eDClassImpPU = (eDClassImpOhm * eDClassLength / (1000 * eDClassQty)) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                        ' Series combination: the parent's pu is Base/parent MVAsc, the element's
                        ' pu is added, and the sum is inverted. A 500 MVA parent gives 0.2 +
                        ' 15.625 = 15.825 pu, so 100/15.825 ≈ 6.32 MVA. At 0.4 kV that is about
                        ' 9.12 kA.
                        eDClassMVAsc = BaseMVAT.Value / ((BaseMVAT.Value / eDParentElement.eDElementMVAsc) + (eDClassImpPU))
                        eDClasskAsc = eDClassMVAsc * 1000 / (Math.Sqrt(3) * eDClassSystemVoltage * 1000)
                    Case Is = "MV Cable"
                        eDClassImpOhm = eDCurrentElement.eDElementImpedanceOhm
                        eDClassQty = eDCurrentElement.eDElementQty
                        eDClassLength = eDCurrentElement.eDElementLength
                        eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                        eDClassImpPU = (eDClassImpOhm * eDClassLength / (1000 * eDClassQty)) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                        eDClassMVAsc = BaseMVAT.Value / ((BaseMVAT.Value / eDParentElement.eDElementMVAsc) + (eDClassImpPU))
                        eDClasskAsc = eDClassMVAsc * 1000 / (Math.Sqrt(3) * eDClassSystemVoltage * 1000)
                    Case Is = "Transformer"
                        eDClassImpOhm = eDCurrentElement.eDElementImpedanceOhm
                        eDClassQty = eDCurrentElement.eDElementQty
                        ' The rating text is cut at its first space, so "1000 kVA" gives 1000.
                        ' Text with no space makes IndexOf return -1, and Substring then throws.
                        eDClassRating = Convert.ToInt32(eDCurrentElement.eDElementRating.Substring(0, eDCurrentElement.eDElementRating.IndexOf(" ")))
                        eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                        ' The impedance field is treated as a percentage of a kVA rating, rescaled
                        ' to base. 100 MVA, 6 and 1000 kVA give 6 pu. With a 0.2 pu parent that is
                        ' 100/6.2 ≈ 16.13 MVA.
                        eDClassImpPU = (BaseMVAT.Value * eDClassImpOhm * 1000) / (100 * CDbl(eDClassRating))
                        eDClassMVAsc = BaseMVAT.Value / ((BaseMVAT.Value / eDParentElement.eDElementMVAsc) + (eDClassImpPU))
                        eDClasskAsc = eDClassMVAsc * 1000 / (Math.Sqrt(3) * eDClassSystemVoltage * 1000)
                    Case Is = "Busbar"
                        eDClassQty = eDCurrentElement.eDElementQty
                        eDClassImpOhm = eDCurrentElement.eDElementImpedanceOhm
                        eDClassLength = eDCurrentElement.eDElementLength
                        eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                        eDClassImpPU = (eDClassImpOhm * eDClassLength / (1000 * eDClassQty)) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                        eDClassMVAsc = BaseMVAT.Value / ((BaseMVAT.Value / eDParentElement.eDElementMVAsc) + (eDClassImpPU))
                        eDClasskAsc = eDClassMVAsc * 1000 / (Math.Sqrt(3) * eDClassSystemVoltage * 1000)
                    Case Is = "Overhead Conductor"
                        eDClassQty = eDCurrentElement.eDElementQty
                        eDClassImpOhm = eDCurrentElement.eDElementImpedanceOhm
                        eDClassLength = eDCurrentElement.eDElementLength
                        eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                        eDClassImpPU = (eDClassImpOhm * eDClassLength / (1000 * eDClassQty)) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                        eDClassMVAsc = BaseMVAT.Value / ((BaseMVAT.Value / eDParentElement.eDElementMVAsc) + (eDClassImpPU))
                        eDClasskAsc = eDClassMVAsc * 1000 / (Math.Sqrt(3) * eDClassSystemVoltage * 1000)
                    Case Is = "EHV Cable"
                        eDClassQty = eDCurrentElement.eDElementQty
                        eDClassImpOhm = eDCurrentElement.eDElementImpedanceOhm
                        eDClassLength = eDCurrentElement.eDElementLength
                        eDClassSystemVoltage = eDCurrentElement.eDElementNominalSystemVoltage
                        eDClassImpPU = (eDClassImpOhm * eDClassLength / (1000 * eDClassQty)) / (eDClassSystemVoltage * eDClassSystemVoltage / BaseMVAT.Value)
                        eDClassMVAsc = BaseMVAT.Value / ((BaseMVAT.Value / eDParentElement.eDElementMVAsc) + (eDClassImpPU))
                        eDClasskAsc = eDClassMVAsc * 1000 / (Math.Sqrt(3) * eDClassSystemVoltage * 1000)
                        eDOutBus = Nothing
                End Select

                ' Results are stored to 8 decimals, and children downstream read this rounded
                ' MVAsc.
                eDCurrentElement.eDElementImpedancePU = Math.Round(eDClassImpPU, 8)
                eDCurrentElement.eDElementMVAsc = Math.Round(eDClassMVAsc, 8)
                eDCurrentElement.eDElementkASC = Math.Round(eDClasskAsc, 8)

            Next
        End If

    End Sub

    ''' <summary>
    ''' Always writes to Nodes(0), whatever eDRowID is passed. The ohm value keeps six decimals,
    ''' while pu, MVAsc and kA are rounded to two.
    ''' </summary>
    Private Sub eDTreeListViewROWDataUpdate(eDRowID As Int32, eDEID As String, eDEType As String, eDEName As String, _
                      eDERating As String, eDERatedVoltage As Double, eDESystemVoltage As Double, eDEQty As Integer, _
                      eDELength As Integer, eDEImpedanceOhm As Double, eDEImpedancePU As Double, _
                      eDEMVAsc As Double, eDEkAsc As Double, eDEPID As Double)

        eDCurrentElement = eDTreeModel.Nodes(0)

        eDCurrentElement.eDElementID = eDEID
        eDCurrentElement.eDElementType = eDEType
        eDCurrentElement.eDElementName = eDEName
        eDCurrentElement.eDElementRating = eDERating
        eDCurrentElement.eDElementRatedVoltage = eDERatedVoltage
        eDCurrentElement.eDElementNominalSystemVoltage = eDESystemVoltage
        eDCurrentElement.eDElementQty = eDEQty
        eDCurrentElement.eDElementLength = eDELength

        If eDEImpedanceOhm = 0.0 Then eDCurrentElement.eDElementImpedanceOhm = eDEImpedanceOhm _
        Else eDCurrentElement.eDElementImpedanceOhm = Convert.ToDouble(eDEImpedanceOhm.ToString("###.######"))

        If eDEImpedancePU = 0.0 Then eDCurrentElement.eDElementImpedancePU = Math.Round(eDEImpedancePU, 2) _
        Else eDCurrentElement.eDElementImpedancePU = Math.Round(Convert.ToDouble(eDEImpedancePU.ToString("###.######")), 2)

        If eDEMVAsc = 0.0 Then eDCurrentElement.eDElementMVAsc = Math.Round(eDEMVAsc, 2) _
        Else eDCurrentElement.eDElementMVAsc = Math.Round(Convert.ToDouble(eDEMVAsc.ToString("######.###")), 2)

        If eDEkAsc = 0.0 Then eDCurrentElement.eDElementkASC = Math.Round(eDEkAsc, 2) _
        Else eDCurrentElement.eDElementkASC = Math.Round(Convert.ToDouble(eDEkAsc.ToString("###.####")), 2)

        eDCurrentElement.eDElementPID = eDEPID
        ' Redraws the tree so the changed root values appear.
        eDSLDTree.Refresh()

    End Sub

    ''' <summary>
    ''' Copies the project header from the form, plus the element held in eDCurrentElement, into one
    ''' row. The caller must set eDCurrentElement first, and the row must have every column named
    ''' here.
    ''' </summary>
    Private Sub eDSaveProjectParameters(eDRow As DataRow)
        eDRow("VNo") = dradaRioVersionNo
        eDRow("VDate") = dradaRioVersionDate
        eDRow("Project Name") = ProjectNameT.Text
        eDRow("Design ID") = DesignIDT.Text
        eDRow("Revision No") = RevisionNoT.Text
        eDRow("Revision Date") = RevisionDateT.Text
        eDRow("Design By") = DesignByT.Text
        eDRow("Network ID") = NetworkIDT.Text
        eDRow("Base MVA") = BaseMVAT.Value
        eDRow("Base Voltage") = BasekVT.Text
        eDRow("Source Fault Level") = SourceSCLevelT.Value
        eDRow("Source Fault Level Unit") = UnitT.Text
        eDRow("Source Rated Voltage") = SourceRatedVoltageT.Value

        eDRow("Element ID") = eDCurrentElement.eDElementID
        eDRow("Element Type") = eDCurrentElement.eDElementType
        eDRow("Element Rating") = eDCurrentElement.eDElementRating
        eDRow("Element Voltage Rating") = eDCurrentElement.eDElementRatedVoltage
        eDRow("Element Nominal System Voltage") = eDCurrentElement.eDElementNominalSystemVoltage
        eDRow("Element Length") = eDCurrentElement.eDElementLength
        eDRow("Element Quantity") = eDCurrentElement.eDElementQty
        eDRow("Element Impedance (Ohm)") = eDCurrentElement.eDElementImpedanceOhm
        eDRow("Element Impedance (pu)") = eDCurrentElement.eDElementImpedancePU
        eDRow("Element SC Rating (MVAsc)") = eDCurrentElement.eDElementMVAsc
        eDRow("Element SC Rating (kAsc)") = eDCurrentElement.eDElementkASC
        eDRow("Element Name") = eDCurrentElement.eDElementName
        eDRow("Element Database Reference") = eDCurrentElement.eDElementPID
        ' The drawing shape is found by element name. Its Tag is saved as the parent, and its
        ' location as left and top.
        eDRow("Element Parent") = eDSLDDrg.Model.Shapes(eDCurrentElement.eDElementName).Tag
        eDRow("Element Left") = eDSLDDrg.Model.Shapes(eDCurrentElement.eDElementName).Location.X
        eDRow("Element Top") = eDSLDDrg.Model.Shapes(eDCurrentElement.eDElementName).Location.Y

        eDRow("Remarks") = RemarksT.Text

    End Sub


End Class
