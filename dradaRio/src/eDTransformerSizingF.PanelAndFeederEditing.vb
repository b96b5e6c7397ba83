' Edits a tree of panels under a transformer, the feeder loads on each panel, and the demand
' results computed from them. Each panel exists in three places that must stay in step: a
' CTreeNode in eDCTV holding an eDDevicePanel, a Label in eDCTV.Controls, and a row in
' eDPanelDataTable. All three are matched by the panel name, as are the feeder rows in
' eDFeederDataTable. Any input edit marks the form unsaved and locks the result tabs.
' ResultB_Click then rebuilds every panel's totals through eDCalculatePanelParameters and sums
' them into the first node's row. Flyouts host the panel-name, feeder-entry, feeder-list and
' options dialogs.
Imports Newtonsoft.Json
Imports System.Data
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Runtime.Serialization.Formatters.Binary
Imports eDControlTreeView

Partial Public Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The power factor input is usable only for the KW and HP units; any other unit leaves PFT
    ''' disabled, though its current value is still stored with the feeder.
    ''' </summary>
    Private Sub UnitT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles UnitT.SelectionChangeCommitted

        If UnitT.Text = "KW" Or UnitT.Text = "HP" Then
            PFT.Enabled = True
        Else
            PFT.Enabled = False
        End If

    End Sub

    Private Sub eDOptions_Click(sender As Object, e As EventArgs) Handles eDOptions.Click
        eDFlyoutOption.Show()
    End Sub

    ''' <summary>
    ''' The context-menu refresh reuses the toolbar refresh so both paths realign labels the same
    ''' way.
    ''' </summary>
    Private Sub eDKRefresh_Click(sender As Object, e As EventArgs) Handles eDKCMRefresh.Click
        eDRefresh_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The padding handler is called directly so labels are realigned even when the padding has not
    ''' changed, and only then is the tree repainted.
    ''' </summary>
    Private Sub eDRefresh_Click(sender As Object, e As EventArgs) Handles eDRefresh.Click
        eDCTV_PaddingChanged(sender, e)
        eDCTV.Refresh()
    End Sub

    ''' <summary>
    ''' Widens the open list to fit its longest item, shared by three combos through the form-level
    ''' dradaRioCombo fields, which are overwritten on every drop-down. The width only grows: with a
    ''' current width of 100 and a widest item measuring 120 px, it becomes 120, or 137 when a 17 px
    ''' scrollbar is added.
    ''' </summary>
    Private Sub AllCombo_DropDown(sender As Object, e As EventArgs) Handles UnitT.DropDown, LoadTypeT.DropDown, StarterTypeT.DropDown

        Dim x As Integer

        dradaRioComboBox = sender
        dradaRioComboWdth = dradaRioComboBox.DropDownWidth
        ' The Graphics object from CreateGraphics must be disposed, which happens once all items
        ' are measured.
        dradaRioComboGraphics = dradaRioComboBox.CreateGraphics()
        dradaRioComboFont = dradaRioComboBox.Font

        ' The scrollbar width is added only when there are more items than the list shows at once,
        ' because only then does a vertical scrollbar appear.
        dradaRioComboVScrollWidth = If(dradaRioComboBox.Items.Count > dradaRioComboBox.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)

        For x = 0 To dradaRioComboBox.Items.Count - 1
            dradaRioComboNewWidth = CInt(dradaRioComboGraphics.MeasureString(dradaRioComboBox.Items(x).ToString(), dradaRioComboFont).Width) + dradaRioComboVScrollWidth
            If dradaRioComboWdth < dradaRioComboNewWidth Then dradaRioComboWdth = dradaRioComboNewWidth
        Next
        dradaRioComboGraphics.Dispose()

        dradaRioComboBox.DropDownWidth = dradaRioComboWdth

    End Sub

    ''' <summary>
    ''' Hooks every input under InputTabT to eDFormChanged. Text and numeric inputs use Validated,
    ''' so they fire when focus leaves, not on each keystroke. Combos use SelectionChangeCommitted,
    ''' so values set from code do not mark the form changed.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        ' Control types not listed below are never hooked. Running this more than once attaches
        ' each handler again, so eDFormChanged would fire repeatedly per event.
        For Each eDFFC As Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf eDFFC Is CheckBox Then
                AddHandler CType(eDFFC, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFFC Is RadioButton Then
                AddHandler CType(eDFFC, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf eDFFC Is TextBox Then
                AddHandler CType(eDFFC, TextBox).Validated, AddressOf eDFormChanged
            ElseIf TypeOf eDFFC Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(eDFFC, DevComponents.Editors.DoubleInput).Validated, AddressOf eDFormChanged
            ElseIf TypeOf eDFFC Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(eDFFC, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next

    End Sub

    ''' <summary>
    ''' Disabling the Results and Saved tabs keeps stale figures out of view until ResultB_Click
    ''' recalculates and re-enables them; the "*" in TextExtra marks unsaved changes.
    ''' </summary>
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        If Not ResultB.Visible Then ResultB.Visible = True
        TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub

    ''' <summary>
    ''' With more than one node selected nothing happens. The counter advances each time the flyout
    ''' opens, even if the add is then abandoned, so the suggested name moves on.
    ''' </summary>
    Private Sub eDKAddPanel_Click(sender As Object, e As EventArgs) Handles eDKCMAddPanel.Click

        If eDCTV.SelectedNodes.Count = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Panel / Transformer To Add Panel", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
        ElseIf eDCTV.SelectedNodes.Count = 1 Then

            eDPanelCount = eDPanelCount + 1
            eDPanelName.Text = eDPanelNames(eDPanelCount)
            ' Which of the two buttons is visible sets the flyout's mode, and eDPanelName_KeyPress
            ' relies on it.
            eDRenamePanel.Visible = False
            eDAddPanel.Visible = True
            eDFlyoutPanel.Show()
            eDPanelName.Focus()

        End If

    End Sub

    Private Sub eDAddPanel_Click(sender As Object, e As EventArgs) Handles eDAddPanel.Click

        ' Nothing compares equal to an empty string here, so blank and whitespace-only names both
        ' fail.
        If eDPanelName.Text <> Nothing And Len(Trim(eDPanelName.Text)) <> 0 Then

            ' Names must be unique across the panel table, since nodes, labels, panel rows and
            ' feeder rows are all joined by name.
            For Each eDDR As DataRow In eDPanelDataTable.Rows
                If eDDR.Item("Panel Name") = eDPanelName.Text Then
                    dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "!!! Panel Name Already Exists !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
                    Exit Sub
                End If
            Next

            eDPanelT = New eDDevicePanel(eDPanelName.Text)
            ' The new panel becomes a child of the selected node, which may itself be a panel
            ' rather than the transformer.
            eDCTV.SelectedNodes(0).Nodes.Add(New CTreeNode(eDPanelName.Text, eDPanelT))
            eDLabelCreate(eDPanelName.Text, eDPanelT.Left, eDPanelT.Top)
            eDGetChildren(eDCTV)
            ' Left padding shrinks by 100 px for every two units of eDMaxNodes (eDMaxNodes 4 gives
            ' 200 px less). Changing Padding raises PaddingChanged, which repositions the labels.
            eDCTV.Padding = New System.Windows.Forms.Padding(CInt(eDCTV.Padding.Left - eDMaxNodes / 2 * 100), 0, 50, 50)

            eDDataRow = eDPanelDataTable.Rows.Add
            eDDataRow("Panel Name") = eDPanelName.Text
            eDDataRow("Panel Parent Name") = eDCTV.SelectedNodes(0).Name
            ' A new panel's diversity factor starts at 1.0, meaning no reduction.
            eDDataRow("DF") = 1.0

            eDFlyoutPanel.Dispose()
            eDRefresh_Click(sender, e)

        End If

    End Sub

    ''' <summary>
    ''' Enter (character 13) presses whichever action button is showing; only one of them is visible
    ''' at a time.
    ''' </summary>
    Private Sub eDPanelName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles eDPanelName.KeyPress
        If e.KeyChar = Chr(13) Then
            If eDRenamePanel.Visible Then eDRenamePanel.PerformClick()
            If eDAddPanel.Visible Then eDAddPanel.PerformClick()
        End If
    End Sub

    Private Sub eDKCMDeletePanel_Click(sender As Object, e As EventArgs) Handles eDKCMDeletePanel.Click

        If eDCTV.SelectedNodes.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Panel To Delete", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        If eDCTV.SelectedNodes(0).Name = "Transformer" Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "!!! Transformer Can't Be Deleted !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' Only a No answer cancels the delete.
        If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), _
           "Delete Panel: " & eDCTV.SelectedNodes(0).Name & " ?", MessageBoxIcon.Question, _
           "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None _
           ) = DialogResult.No Then Exit Sub

        ' Removing the node also removes its whole subtree. The cleanup below drops rows and
        ' labels for every name no longer in the tree, so descendants are purged too.
        If eDCTV.SelectedNodes(0).Parent IsNot Nothing Then
            eDCTV.SelectedNodes(0).Parent.Nodes.Remove(eDCTV.SelectedNodes(0))
        Else
            eDCTV.Nodes.Remove(eDCTV.SelectedNodes(0))
        End If

        Dim eDNL As List(Of CTreeNode) = eDGetChildren(eDCTV)
        ' If no nodes remain, the method returns before any data rows or labels are cleaned up.
        If eDNL.Count <= 0 Then Exit Sub

        Dim eDNLS As New List(Of String)
        Dim x, y As Integer
        For x = 0 To eDNL.Count - 1
            eDNLS.Add(eDNL(x).Name)
        Next

        If eDPanelDataTable.Rows.Count > 0 Then
            ' Rows are visited from the end so that deleting one does not shift the indexes still
            ' to be visited.
            For y = eDPanelDataTable.Rows.Count - 1 To 0 Step -1
                If Not eDNLS.Contains(eDPanelDataTable.Rows(y).Item("Panel Name")) Then eDPanelDataTable.Rows(y).Delete()
            Next
        End If

        If eDFeederDataTable.Rows.Count > 0 Then
            For y = eDFeederDataTable.Rows.Count - 1 To 0 Step -1
                If Not eDNLS.Contains(eDFeederDataTable.Rows(y).Item("Panel Name")) Then eDFeederDataTable.Rows(y).Delete()
            Next
        End If

        ' Disposing a label removes it from eDCTV.Controls, so this loop also counts down.
        For x = eDCTV.Controls.Count - 1 To 0 Step -1
            If TypeOf eDCTV.Controls(x) Is Label Then
                If Not eDNLS.Contains(eDCTV.Controls(x).Name) Then eDCTV.Controls(x).Dispose()
            End If
        Next

        eDRefresh.PerformClick()

    End Sub

    Private Sub eDKRename_Click(sender As Object, e As EventArgs) Handles eDKCMRename.Click

        ' The count is tested first so SelectedNodes(0) is read only when a node is selected.
        If eDCTV.SelectedNodes.Count = 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Panel To Rename", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
        ElseIf eDCTV.SelectedNodes(0).Name = "Transformer" Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "!!! Transformer Can't Be Renamed !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
        ElseIf eDCTV.SelectedNodes.Count = 1 Then
            ' The current name is prefilled and the flyout is switched to rename mode.
            eDPanelName.Text = eDCTV.SelectedNodes(0).Name
            eDRenamePanel.Visible = True
            eDAddPanel.Visible = False
            eDFlyoutPanel.Show()
            eDPanelName.Focus()
        End If

    End Sub

    Private Sub eDRenamePanel_Click(sender As Object, e As EventArgs) Handles eDRenamePanel.Click

        Dim eDDR As DataRow

        ' Every existing name is rejected, including the panel's own current name.
        For Each eDDR In eDPanelDataTable.Rows
            If eDDR.Item("Panel Name") = eDPanelName.Text Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "!!! Panel Name Already Exists !!!", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
                Exit Sub
            End If
        Next

        ' Panel rows, feeder rows and the label are all matched against the node's old name, so
        ' the node itself must be renamed last.
        For Each eDDR In eDPanelDataTable.Rows
            If eDDR.Item("Panel Name") = eDCTV.SelectedNodes(0).Name Then eDDR.Item("Panel Name") = eDPanelName.Text
        Next

        For Each eDDR In eDFeederDataTable.Rows
            If eDDR.Item("Panel Name") = eDCTV.SelectedNodes(0).Name Then eDDR.Item("Panel Name") = eDPanelName.Text
        Next

        For x = eDCTV.Controls.Count - 1 To 0 Step -1
            If TypeOf eDCTV.Controls(x) Is Label Then
                If eDCTV.Controls(x).Name = eDCTV.SelectedNodes(0).Name Then
                    eDCTV.Controls(x).Name = eDPanelName.Text
                    eDCTV.Controls(x).Text = eDPanelName.Text
                    Exit For
                End If
            End If
        Next

        eDCTV.SelectedNodes(0).Name = eDPanelName.Text

        ' The node's Control is the eDDevicePanel created when the panel was added, and its eDKL
        ' caption is updated to the new name.
        eDPanelT = eDCTV.SelectedNodes(0).Control
        eDPanelT.eDKL.Text = eDPanelName.Text

        eDFlyoutPanel.Close()

    End Sub

    ''' <summary>
    ''' Places each label 55 px to the right of its panel's top-left corner: a panel at Left 300,
    ''' Top 40 puts its label at 355, 40. Labels with no matching node keep their position.
    ''' </summary>
    Private Sub eDCTV_PaddingChanged(sender As Object, e As EventArgs) Handles eDCTV.PaddingChanged

        Dim eDNL As List(Of CTreeNode) = eDGetChildren(eDCTV)

        For Each c As Control In eDCTV.Controls
            If TypeOf c Is Label Then
                For y = 0 To eDNL.Count - 1
                    If eDNL(y).Name = c.Name Then
                        eDPanelT = eDNL(y).Control
                        c.Left = eDPanelT.Left + 55
                        c.Top = eDPanelT.Top
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub AddFeeder_Click(sender As Object, e As EventArgs) Handles AddFeeder.Click

        ' AndAlso stops SelectedNodes(0) from being read on an empty selection. The transformer
        ' node cannot hold feeders.
        If eDCTV.SelectedNodes.Count > 0 AndAlso eDCTV.SelectedNodes(0).Name <> "Transformer" Then
            PanelNameT.Text = eDCTV.SelectedNodes(0).Name
            ' The feeder list flyout is closed while the entry flyout is open, and
            ' eDAddFeeder_Click reopens it after a successful add.
            eDFlyoutFeeders.Close()
            eDFlyoutFeeder.Show()
            PanelNameT.Focus()
        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Panel To Add Feeder Details", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
        End If

    End Sub

    Private Sub eDKCMAddFeeder_Click(sender As Object, e As EventArgs) Handles eDKCMAddFeeder.Click
        AddFeeder_Click(sender, e)
    End Sub

    Private Sub eDAddFeeder_Click(sender As Object, e As EventArgs) Handles eDAddFeeder.Click

        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Enter Valid Input", _
                                         PanelNameT, LoadNameT, LoadT, UnitT, LoadFactorT, LoadTypeT, PFT, _
                                         StarterTypeT, LoadFactorT, QuantityT _
                                         ) Then Exit Sub

        eDDataRow = eDFeederDataTable.Rows.Add

        eDDataRow("Panel Name") = PanelNameT.Text
        eDDataRow("Feeder Name") = LoadNameT.Text
        eDDataRow("Load") = LoadT.Value
        eDDataRow("Unit") = UnitT.Text
        eDDataRow("Load Type") = LoadTypeT.Text
        eDDataRow("Power Factor") = PFT.Value

        ' A starter type is kept only for MOTORISED loads; every other load type stores "N.A.".
        If LoadTypeT.Text = "MOTORISED" Then
            eDDataRow("Starter Type") = StarterTypeT.Text
        Else
            eDDataRow("Starter Type") = "N.A."
        End If

        eDDataRow("Load Factor") = LoadFactorT.Value
        eDDataRow("Quantity") = QuantityT.Value

        ' Loads the owning panel's diversity factor into PDF. When the value changes,
        ' PDF_ValueChanged writes it to the row named by PanelFeedersDetailsG.Tag.
        For Each eDDR As DataRow In eDPanelDataTable.Rows
            If eDDR.Item("Panel Name") = PanelNameT.Text Then
                PDF.Value = eDDR.Item("DF")
                Exit For
            End If
        Next

        eDFlyoutFeeder.Dispose()
        eDFlyoutFeeders.Show()

    End Sub

    Private Sub DeleteFeeder_Click(sender As Object, e As EventArgs) Handles DeleteFeeder.Click

        If eDFeederDGV.SelectedRows.Count > 0 Then

            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), _
               "Delete: " & eDFeederDGV.SelectedRows(0).Cells("DGVFeederName").Value & " ?", _
               MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None _
               ) = DialogResult.Yes Then

                ' The DataView selects rows by the PID of the selected grid row, quoted as a
                ' string, so every feeder row sharing that PID is deleted.
                eDDataView = New DataView(eDFeederDataTable)
                eDDataView.RowFilter = "[PID] ='" & eDFeederDGV.SelectedRows(0).Cells("PID").Value & "'"

                For Each eDDRV As DataRowView In eDDataView
                    eDDRV.Delete()
                Next

            End If

        Else
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Feeder To Delete", MessageBoxIcon.Asterisk, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Asterisk)
        End If

    End Sub

    Private Sub eDKCMDeleteFeeder_Click(sender As Object, e As EventArgs) Handles eDKCMDeleteFeeder.Click
        DeleteFeeder_Click(sender, e)
    End Sub

    Private Sub eDFlyClosePanel_Click(sender As Object, e As EventArgs) Handles eDFlyClosePanel.Click
        eDFlyoutPanel.Close()
    End Sub

    Private Sub eDFlyCloseFeeder_Click(sender As Object, e As EventArgs) Handles eDFlyCloseFeeder.Click
        eDFlyoutFeeder.Close()
    End Sub

    Private Sub eDFlyCloseFeeders_Click(sender As Object, e As EventArgs) Handles eDFlyCloseFeeders.Click
        eDFlyoutFeeders.Close()
    End Sub

    Private Sub eDFlyCloseOptions_Click(sender As Object, e As EventArgs) Handles eDFlyCloseOptions.Click
        eDFlyoutOption.Close()
    End Sub

    Private Sub ResultB_Click(sender As Object, e As EventArgs) Handles ResultB.Click

        ' The tabs stay locked while the totals are rebuilt. If there are no nodes, the method
        ' returns with the totals reset and the tabs still disabled.
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False

        TRConnectedLoadkW.Value = 0.0
        TRDemandLoadkW.Value = 0.0
        TRDemandLoadkVA.Value = 0.0
        TRDemandLoadAmp.Value = 0.0
        ' 0.01 is the power-factor starting value at the transformer level and for each panel.
        TRDemandLoadPF.Value = 0.01

        Dim eDNL As List(Of CTreeNode) = eDGetChildren(eDCTV)
        If eDNL.Count <= 0 Then Exit Sub

        ' Index 0 is skipped because that node's row receives the summed totals rather than
        ' contributing to them.
        For x = 1 To eDNL.Count - 1
            For Each eDDR As DataRow In eDPanelDataTable.Rows
                If eDDR.Item("Panel Name") = eDNL(x).Name Then
                    ' The row found by this search receives the panel's figures below; if no name
                    ' matches, eDDataRow keeps its previous value.
                    eDDataRow = eDDR
                    Exit For
                End If
            Next

            PConnectedLoadkW.Value = 0.0
            PDemandLoadkW.Value = 0.0
            PDemandLoadkVA.Value = 0.0
            PDemandLoadAmp.Value = 0.0
            PDemandLoadPF.Value = 0.01

            ' eDCalculatePanelParameters is expected to fill the P controls for the named panel;
            ' they are zeroed first so results from the previous panel do not carry over.
            eDCalculatePanelParameters(eDNL(x).Name)

            eDDataRow("Connected Load (kW)") = PConnectedLoadkW.Value
            eDDataRow("Demand Load (kW)") = PDemandLoadkW.Value
            eDDataRow("Demand Load (kVA)") = PDemandLoadkVA.Value
            eDDataRow("Demand Load (Amp)") = PDemandLoadAmp.Value
            eDDataRow("PF") = PDemandLoadPF.Value


            ' Power factor is not summed. It is derived from the summed kW and kVA below.
            TRConnectedLoadkW.Value = TRConnectedLoadkW.Value + PConnectedLoadkW.Value
            TRDemandLoadkW.Value = TRDemandLoadkW.Value + PDemandLoadkW.Value
            TRDemandLoadkVA.Value = TRDemandLoadkVA.Value + PDemandLoadkVA.Value
            TRDemandLoadAmp.Value = TRDemandLoadAmp.Value + PDemandLoadAmp.Value

        Next

        ' The overall power factor is kW over kVA: 80 kW over 100 kVA gives 0.8. Zero demand kW
        ' sets it to 0.
        If TRDemandLoadkW.Value = 0.0 Then
            TRDemandLoadPF.Value = 0.0
        Else
            TRDemandLoadPF.Value = TRDemandLoadkW.Value / TRDemandLoadkVA.Value
        End If

        For Each eDDR As DataRow In eDPanelDataTable.Rows
            If eDDR.Item("Panel Name") = eDNL(0).Name Then
                eDDataRow = eDDR
                Exit For
            End If
        Next

        eDDataRow("Connected Load (kW)") = TRConnectedLoadkW.Value
        ' Only the demand figures are scaled by the transformer diversity factor (200 kW with DF
        ' 0.8 stores 160); connected load and PF are written unscaled.
        eDDataRow("Demand Load (kW)") = TRDemandLoadkW.Value * eDTRDF.Value
        eDDataRow("Demand Load (kVA)") = TRDemandLoadkVA.Value * eDTRDF.Value
        eDDataRow("Demand Load (Amp)") = TRDemandLoadAmp.Value * eDTRDF.Value
        eDDataRow("PF") = TRDemandLoadPF.Value
        eDDataRow("DF") = eDTRDF.Value

        eDFlyoutFeeders.Close()
        TextExtra = "*"
        ResultsTabT.Enabled = True
        SavedTabT.Enabled = True
        ' Switches to the second tab, which shows the results.
        eDTabControl.SelectedIndex = 1

    End Sub

    Private Sub eDTRDF_ValueChanged(sender As Object, e As EventArgs) Handles eDTRDF.ValueChanged
        ' Writes to the table's first row by position, whereas ResultB_Click finds the first
        ' node's row by name. The table must hold at least one row.
        eDPanelDataTable.Rows(0).Item("DF") = eDTRDF.Value
    End Sub

    Private Sub PDF_ValueChanged(sender As Object, e As EventArgs) Handles PDF.ValueChanged
        ' Stores the factor on the panel named by PanelFeedersDetailsG.Tag; if no row matches,
        ' nothing changes.
        For Each eDDR As DataRow In eDPanelDataTable.Rows
            If eDDR.Item("Panel Name") = PanelFeedersDetailsG.Tag Then
                eDDR.Item("DF") = PDF.Value
                Exit For
            End If
        Next

    End Sub

End Class
