' Opens a modal popup for adding a new element below the element selected in the
' single-line-diagram tree. The clicked menu text picks one library table, which is filtered by
' the selected element's nominal system voltage, copied and bound to the popup grid. The first
' matching row is preselected and its values are copied into the input fields. The clicked text,
' the selected node's element and the filtered table are left in form-level fields that outlive
' this call.
Imports Crainiate.Diagramming
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.AdvTree
Imports eDTreeColumnView
Imports eDControlTreeView
Imports Crainiate.Diagramming.Forms
Imports eDCrypt

Partial Public Class eDShortCircuitCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Handles both the toolbar drop-down and the context menu, so both menus must use identical
    ''' item texts, since every branch below is chosen by ClickedItem.Text.
    ''' </summary>
    Private Sub eDKAddElement_DropDownItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles eDKAddElement.DropDownItemClicked, eDKCMAddElement.ItemClicked

        ' At least one tree node must be selected. This guard returns before layout is suspended,
        ' so no ResumeLayout is needed on this path.
        If Not (eDSLDTree.SelectedNodes.Count > 0) Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Source Element...!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Exit Sub
        End If

        eDKCMAddSelectElement.Refresh()
        ' Layout stays suspended while the panel and grid are rebuilt. Every later early exit
        ' calls ResumeLayout before Exit Sub, and any new exit path must do the same.
        eDPopUpForm.SuspendLayout()
        ' Clears any grid filter left over from a previous opening of the popup, so the new table
        ' is shown unfiltered.
        eDDataGridT.ClearFilter(True, Nothing)
        eDPopUpForm.Text = ""
        eDKPAddChange.Dock = DockStyle.Fill
        ' The same add/change panel is re-hosted in the popup each time and docked to fill it.
        eDPopUpForm.Controls.Add(eDKPAddChange)
        ' Only "Transformer" shows the PTR field group. Every other text, including texts matched
        ' by no case below, shows the PC group.
        Select Case e.ClickedItem.Text
            Case "Transformer"
                PC.Visible = False
                PTR.Visible = True
            Case Else
                PC.Visible = True
                PTR.Visible = False
        End Select
        ' The quantity is reset to 1 on every opening rather than keeping the previous entry.
        PCQtyT.Text = 1
        eDString = e.ClickedItem.Text
        ' The new element is added relative to SelectedNode, whose Tag must hold the element
        ' object that supplies the nominal system voltage.
        eDCurrentElement = eDSLDTree.SelectedNode.Tag

        ' Also used as the rated voltage for overhead conductors, which have no voltage column to
        ' filter on.
        PCSystemVoltageT.Value = eDCurrentElement.eDElementNominalSystemVoltage
        Select Case e.ClickedItem.Text
            Case "LV Cable"
                eDPopUpForm.Text += "Add LV Cable"
                dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data LV"))
                ' The voltage is formatted with the invariant culture so the filter always uses a
                ' period decimal separator. For example, 0.415 gives "[Voltage Rating (kV)]
                ' >=0.415" on any locale and keeps only cables rated at or above the system
                ' voltage.
                dradaRioDataTableView.RowFilter = "[Voltage Rating (kV)] >=" & Convert.ToString(eDCurrentElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture)
                ' For LV and MV cables an empty result is final: the dialog offers only Ok and the
                ' popup is never shown.
                If Not dradaRioDataTableView.Count > 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Cable Voltage Rating Suitable To System Is Not Available In Library.", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                    eDPopUpForm.ResumeLayout()
                    Exit Sub
                End If
                ' ToTable produces a separate table holding only the filtered rows, and that copy
                ' is what the grid and the column-name menu use.
                eDDataTable = dradaRioDataTableView.ToTable

                dradaRioDataGridViewSetup(eDDataGridT, eDDataTable)
                PCLengthT.Value = 10
                eDImpedanceUnitT.Text = "Ohm / kM"
                ' Preselecting row 0 makes the fields start with the first library entry's PID,
                ' size, voltage and impedance, so the user can accept a default without clicking
                ' the grid.
                If eDDataGridT.Rows.Count > 0 Then
                    eDDataGridT.Rows(0).Selected = True
                    PCPIDT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("PID").Value)
                    PCRatingT.Text = eDDataGridT.SelectedRows(0).Cells("Phase Conductor Size (sq mm)").Value & " sqmm"
                    PCRatedVoltageT.Text = eDDataGridT.SelectedRows(0).Cells("Voltage Rating (kV)").Value
                    PCImpedanceOhmT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("Impedance (Ohm/km at PVC-70°C XLPE-90°C)").Value)
                End If

            Case "MV Cable"
                eDPopUpForm.Text += "Add MV Cable"
                dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data MV"))
                dradaRioDataTableView.RowFilter = "[Voltage Rating-Earthed (kV)] >=" & Convert.ToString(eDCurrentElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture)
                If Not dradaRioDataTableView.Count > 0 Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Cable Voltage Rating Suitable To System Is Not Available In Library.", MessageBoxIcon.Question, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
                    eDPopUpForm.ResumeLayout()
                    Exit Sub
                End If
                eDDataTable = dradaRioDataTableView.ToTable

                dradaRioDataGridViewSetup(eDDataGridT, eDDataTable)
                PCLengthT.Value = 10
                eDImpedanceUnitT.Text = "Ohm / kM"
                ' The unit-only text stays visible if the grid turns out to have no rows.
                PCRatingT.Text = " sqmm"
                If eDDataGridT.Rows.Count > 0 Then
                    eDDataGridT.Rows(0).Selected = True
                    PCPIDT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("PID").Value)
                    PCRatingT.Text = eDDataGridT.SelectedRows(0).Cells("Phase Conductor Size (sq mm)").Value & " sqmm"
                    PCRatedVoltageT.Text = eDDataGridT.SelectedRows(0).Cells("Voltage Rating-Earthed (kV)").Value
                    PCImpedanceOhmT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("Impedance (Ohm/km at XLPE-90°C)").Value)
                End If

            Case "Transformer"
                eDPopUpForm.Text += "Add Transformer"
                dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Transformer Data Distribution"))
                dradaRioDataTableView.RowFilter = "[Voltage Class] >=" & Convert.ToString(eDCurrentElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture)
                If Not dradaRioDataTableView.Count > 0 Then
                    ' Unlike cables, transformers let the user continue with an empty table by
                    ' answering Yes to add data manually. The grid then has no rows, the preset
                    ' block is skipped and the library button is hidden further down.
                    If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Transformer Voltage Rating Is Not Available In Library. Add Manually...???", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.No Then
                        eDPopUpForm.ResumeLayout()
                        Exit Sub
                    End If
                End If
                eDDataTable = dradaRioDataTableView.ToTable

                dradaRioDataGridViewSetup(eDDataGridT, eDDataTable)
                ' Transformer impedance is entered as a percentage, and the values go into the PTR
                ' fields. The PC length field is left as it was.
                eDImpedanceUnitT.Text = "%"
                If eDDataGridT.Rows.Count > 0 Then
                    eDDataGridT.Rows(0).Selected = True
                    PTRPIDT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("PID").Value)
                    ' The primary voltage is converted to a number, while the rating and secondary
                    ' voltage are assigned to text fields as they stand.
                    PTRRatingT.Text = eDDataGridT.SelectedRows(0).Cells("Rated Output (kVA)").Value
                    PTRPrimaryVoltageT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("Primary Voltage Rating (kV)").Value)
                    PTRSecondaryVoltageT.Text = eDDataGridT.SelectedRows(0).Cells("Secondary Voltage Rating (kV)").Value
                    PTRImpedanceOhmT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("Impedance (%)").Value)
                End If

            Case "Busbar"
                eDPopUpForm.Text += "Add Busbar"
                dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Busbar Data"))
                dradaRioDataTableView.RowFilter = "[Voltage Rating (kV)] >=" & Convert.ToString(eDCurrentElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture)
                If Not dradaRioDataTableView.Count > 0 Then
                    If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Busbar Voltage Rating Suitable To System Is Not Available In Library. Add Manually...???", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.No Then
                        eDPopUpForm.ResumeLayout()
                        Exit Sub
                    End If
                End If
                eDDataTable = dradaRioDataTableView.ToTable

                dradaRioDataGridViewSetup(eDDataGridT, eDDataTable)
                PCLengthT.Value = 10
                ' Busbar impedance is per metre in micro-ohms, not per kilometre, and the rating
                ' shown is a current in amps, not a conductor size.
                eDImpedanceUnitT.Text = "MicroOhm/Mtr"
                PCRatingT.Text = " A"
                If eDDataGridT.Rows.Count > 0 Then
                    eDDataGridT.Rows(0).Selected = True
                    PCPIDT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("PID").Value)
                    PCRatingT.Text = eDDataGridT.SelectedRows(0).Cells("Current Rating (Amp)").Value & " A"
                    PCRatedVoltageT.Text = eDDataGridT.SelectedRows(0).Cells("Voltage Rating (kV)").Value
                    PCImpedanceOhmT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("Impedance (microOhm/Mtr)").Value)
                End If

            ' No RowFilter is applied here, so every overhead conductor in the library is listed
            ' regardless of system voltage, and an empty table gives no prompt.
            Case "Overhead Conductor"
                eDPopUpForm.Text += "Add Overhead Line Conductor"
                dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Overhead Line Conductor Data"))
                eDDataTable = dradaRioDataTableView.ToTable

                dradaRioDataGridViewSetup(eDDataGridT, eDDataTable)
                PCLengthT.Value = 10
                eDImpedanceUnitT.Text = "Ohm / kM"
                If eDDataGridT.Rows.Count > 0 Then
                    eDDataGridT.Rows(0).Selected = True
                    PCPIDT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("PID").Value)
                    PCRatingT.Text = eDDataGridT.SelectedRows(0).Cells("Code Name (Identifier)").Value
                    PCRatedVoltageT.Text = PCSystemVoltageT.Value
                    ' The nominal DC resistance at 20 °C from the library is used as the impedance
                    ' value for overhead conductors.
                    PCImpedanceOhmT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("Nominal DC Resistance at 20° C (Ohm/km)").Value)
                End If

            Case "EHV Cable"
                eDPopUpForm.Text += "Add EHV Cable"
                dradaRioDataTableView = New DataView(dradaRioLibraryDataSet.Tables("Cable Data EHV"))
                ' Rows must satisfy both conditions: a rated earthed voltage at or above the
                ' system voltage and an impedance of at least 0.0.
                dradaRioDataTableView.RowFilter = "[Voltage Rating-Earthed (kV)] >=" & Convert.ToString(eDCurrentElement.eDElementNominalSystemVoltage, System.Globalization.CultureInfo.InvariantCulture) & " And [Impedance (Ohm/km at XLPE-90°C)] >=0.0"
                If Not dradaRioDataTableView.Count > 0 Then
                    If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Suitable Data Is Not Available In Library. Add Manually...???", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = Windows.Forms.DialogResult.No Then
                        eDPopUpForm.ResumeLayout()
                        Exit Sub
                    End If
                End If
                eDDataTable = dradaRioDataTableView.ToTable

                dradaRioDataGridViewSetup(eDDataGridT, eDDataTable)
                PCLengthT.Value = 10
                eDImpedanceUnitT.Text = "Ohm / kM"
                PCRatingT.Text = " sqmm"
                If eDDataGridT.Rows.Count > 0 Then
                    eDDataGridT.Rows(0).Selected = True
                    PCPIDT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("PID").Value)
                    ' The EHV table spells its size column "sqmm" rather than "sq mm", and this
                    ' value is shown without a unit suffix.
                    PCRatingT.Text = eDDataGridT.SelectedRows(0).Cells("Phase Conductor Size (sqmm)").Value
                    PCRatedVoltageT.Text = eDDataGridT.SelectedRows(0).Cells("Voltage Rating-Earthed (kV)").Value
                    PCImpedanceOhmT.Value = CDbl(eDDataGridT.SelectedRows(0).Cells("Impedance (Ohm/km at XLPE-90°C)").Value)
                End If

        End Select
        ' The button for picking library data is shown only when the filtered table produced at
        ' least one row.
        If eDDataGridT.Rows.Count > 0 Then
            eDSelectCalculateLibraryDataB.Visible = True
        Else
            eDSelectCalculateLibraryDataB.Visible = False
        End If
        ' The column-name menu is cleared before it is rebuilt from the grid and table name, so
        ' columns from a previous element type do not pile up.
        eDPopUpForm.eDColumnNameCM.Items.Clear()
        dradaRioAddColumnName(eDDataGridT, eDPopUpForm.eDColumnNameCM, eDDataTable.TableName)
        ' The shared add/change button is given the add icon for this path.
        eDAddChangeDataB.Icon = eDAddDataBIcon.Icon

        ' A popup left maximized from an earlier use is restored to normal size before it is
        ' shown.
        If eDPopUpForm.WindowState = FormWindowState.Maximized Then
            eDPopUpForm.WindowState = FormWindowState.Normal
        End If
        eDPopUpForm.ResumeLayout()
        ' ShowDialog is called only after ResumeLayout and is modal with this form as owner, so
        ' the handler waits here until the popup closes.
        eDPopUpForm.ShowDialog(Me)

    End Sub

End Class
