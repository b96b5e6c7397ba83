' Manages the load list of a battery sizing form and the form's close and dirty-state handling. A
' grid holds the loads, with the base load at row 0 and each later row holding an additional load.
' Two flyouts edit these loads: the header and context-menu handlers choose which Add, Insert or
' Update button is visible before a flyout opens, and that button's handler writes the flyout
' inputs into the grid. Every write first passes dradaRioInputValidityCheck, and Add and Insert
' also pass eDLoadIDCheck. eDFormChangedEvents hooks input controls to eDFormChanged, which sets
' the "*" marker that FormClosing reads before it records the outcome in Tag.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Reflection
Imports unvell.ReoGrid
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub eDSupportB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDSupportB.Click
        ' The help topic is the form's Name plus ".htm", so this form opens the page of the same
        ' name inside the support CHM under the project directory.
        Help.ShowHelp(sender.owner, dradaRioDefaultProjectDir + "\dradaRio Support.chm", HelpNavigator.Topic, Me.Name + ".htm")
    End Sub

    Private Sub MyBase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Keys.Escape is 27, so Chr gives the Escape character that KeyPress reports.
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub eDTabControl_SelectedTabChanged(sender As Object, e As EventArgs) Handles eDTabControl.SelectedPageChanged
        ' ResultB is shown only on the input tab; a page with any other name leaves its visibility
        ' unchanged.
        If (eDTabControl.SelectedPage.Name = "RetrieveTabT") Then
            ResultB.Visible = False
        ElseIf (eDTabControl.SelectedPage.Name = "InputTabT") Then
            ResultB.Visible = True
        ElseIf (eDTabControl.SelectedPage.Name = "ResultsTabT") Then
            ResultB.Visible = False
        ElseIf (eDTabControl.SelectedPage.Name = "SavedTabT") Then
            ResultB.Visible = False
        End If
    End Sub

    Private Sub eDBatterySizingSubstationF_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The "*" is set by eDFormChanged whenever an input changes, so it marks unsaved edits.
        If Me.TextExtra = "*" Then
            ' Yes lets the close go ahead and records it in Tag; any other answer cancels the
            ' close and leaves Tag as "Wait for Saving".
            If dradaRioTaskDLG(dradaRioErrorMsgHeader(4), "Close Calculation Window Without Saving?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                Me.Tag = "Close Without Saving"
            Else
                e.Cancel = True
                Me.Tag = "Wait for Saving"
            End If
        Else
            ' With no unsaved marker, a Tag of "Data Modified" is reported as "Modified" and any
            ' other Tag value as "Not Modified".
            If Me.Tag = "Data Modified" Then
                Me.Tag = "Modified"
            Else
                Me.Tag = "Not Modified"
            End If
        End If

    End Sub

    Private Sub eDBaseLoadHG_Click(sender As System.Object, e As System.EventArgs) Handles eDBaseLoadHG.Click
        ' Add is offered when the grid is empty or nothing is selected, otherwise Update. With
        ' rows but no selection, Add is shown but its handler refuses because a base load already
        ' exists.
        If BatteryDataGrid.SelectedRows.Count <= 0 Or BatteryDataGrid.Rows.Count <= 0 Then
            eDBaseLoadAddB.Visible = True
            eDBaseLoadUpdateB.Visible = False
        Else
            eDBaseLoadAddB.Visible = False
            eDBaseLoadUpdateB.Visible = True
        End If
    End Sub

    Private Sub eDNewLoadHG_Click(sender As System.Object, e As System.EventArgs) Handles eDNewLoadHG.Click
        ' When the grid is empty the buttons keep their current visibility; Add refuses anyway
        ' until a base load exists.
        If BatteryDataGrid.Rows.Count > 0 Then
            eDNewLoadAddB.Visible = True
            eDNewLoadInsertB.Visible = False
            eDNewLoadUpdateB.Visible = False
        End If

    End Sub

    Private Sub eDBaseLoadAddB_Click(sender As System.Object, e As System.EventArgs) Handles eDBaseLoadAddB.Click
        ' Only one base load is allowed, and it must be the first row.
        If BatteryDataGrid.Rows.Count > 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Base Load Already Added", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "You May Change It", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", BLCapacityT, BLToT) Then Exit Sub
        ' The grid is empty here, so the new row lands at index 0, which is where every other
        ' handler looks for the base load.
        BatteryDataGrid.Rows.Add()
        BatteryDataGrid.Rows(0).Cells("LoadID").Value = "Base Load"
        BatteryDataGrid.Rows(0).Cells("CurrentAmp").Value = BLCapacityT.Value
        BatteryDataGrid.Rows(0).Cells("FromMinute").Value = BLFromT.Value
        BatteryDataGrid.Rows(0).Cells("ToMinute").Value = BLToT.Value

        eDBaseLoadFlyout.Close()
    End Sub

    Private Sub eDBaseLoadUpdateB_Click(sender As System.Object, e As System.EventArgs) Handles eDBaseLoadUpdateB.Click
        ' Any selected row is enough; the values always go to row 0, the base load row.
        If BatteryDataGrid.SelectedRows.Count > 0 Then
            If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", BLCapacityT, BLToT) Then Exit Sub
            BatteryDataGrid.Rows(0).Cells("LoadID").Value = "Base Load"
            BatteryDataGrid.Rows(0).Cells("CurrentAmp").Value = BLCapacityT.Value
            BatteryDataGrid.Rows(0).Cells("FromMinute").Value = BLFromT.Value
            BatteryDataGrid.Rows(0).Cells("ToMinute").Value = BLToT.Value
            eDBaseLoadFlyout.Close()
        End If
    End Sub

    Private Sub eDNewLoadAddB_Click(sender As System.Object, e As System.EventArgs) Handles eDNewLoadAddB.Click
        ' A new load needs the base load in row 0 first.
        If BatteryDataGrid.Rows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Add Base Load First", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Base Load Is Most Important To Add", Nothing, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The ID check runs before the value check, so a duplicate or empty ID is reported first.
        If Not eDLoadIDCheck() Then Exit Sub
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", NLLoadIDT, NLCurrentT, NLFromT, NLToT) Then Exit Sub
        BatteryDataGrid.Rows.Add()
        ' Rows.Count - 1 is the row just appended; for example, with 3 rows after the add it
        ' writes to index 2.
        BatteryDataGrid.Rows(BatteryDataGrid.Rows.Count - 1).Cells("LoadID").Value = NLLoadIDT.Text
        BatteryDataGrid.Rows(BatteryDataGrid.Rows.Count - 1).Cells("CurrentAmp").Value = NLCurrentT.Value
        BatteryDataGrid.Rows(BatteryDataGrid.Rows.Count - 1).Cells("FromMinute").Value = NLFromT.Value
        BatteryDataGrid.Rows(BatteryDataGrid.Rows.Count - 1).Cells("ToMinute").Value = NLToT.Value
        eDNewLoadFlyout.Close()
    End Sub

    Private Sub eDNewLoadUpdateB_Click(sender As System.Object, e As System.EventArgs) Handles eDNewLoadUpdateB.Click
        ' Update skips eDLoadIDCheck, because the selected row's own ID would count as a duplicate
        ' and block saving an unchanged ID.
        If BatteryDataGrid.SelectedRows.Count > 0 Then
            If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", NLLoadIDT, NLCurrentT, NLFromT, NLToT) Then Exit Sub
            BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index).Cells("LoadID").Value = NLLoadIDT.Text
            BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index).Cells("CurrentAmp").Value = NLCurrentT.Value
            BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index).Cells("FromMinute").Value = NLFromT.Value
            BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index).Cells("ToMinute").Value = NLToT.Value
            eDNewLoadFlyout.Close()
        End If
    End Sub

    Private Sub eDNewLoadInsertB_Click(sender As System.Object, e As System.EventArgs) Handles eDNewLoadInsertB.Click
        ' Inserting at index 0 would push the base load out of row 0, so insertion above it is
        ' refused.
        If BatteryDataGrid.SelectedRows(0).Index = 0 Then Exit Sub
        If Not eDLoadIDCheck() Then Exit Sub
        If Not dradaRioInputValidityCheck(dradaRioErrorMsgHeader(3), "Null Paramter Is Not Allowed", NLLoadIDT, NLCurrentT, NLFromT, NLToT) Then Exit Sub
        Dim BaseLoadRow As New DataGridViewRow
        ' The insert pushes the selected row down one place, and the selection moves with that
        ' row. For example, with row 2 selected the old row moves to 3 and SelectedRows(0).Index -
        ' 1 = 2 is the new blank row.
        BatteryDataGrid.Rows.Insert(BatteryDataGrid.SelectedRows(0).Index, 1)
        BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index - 1).Cells("LoadID").Value = NLLoadIDT.Text
        BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index - 1).Cells("CurrentAmp").Value = NLCurrentT.Value
        BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index - 1).Cells("FromMinute").Value = NLFromT.Value
        BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index - 1).Cells("ToMinute").Value = NLToT.Value
        eDNewLoadFlyout.Close()
        ' Brings back Add as the flyout's default button after an insert.
        eDNewLoadAddB.Visible = True
    End Sub

    Private Sub InsertToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InsertLoadTM.Click
        ' OrElse stops SelectedRows(0) from being read when nothing is selected.
        If BatteryDataGrid.SelectedRows.Count <= 0 OrElse BatteryDataGrid.SelectedRows(0).Index = 0 Then Exit Sub
        eDNewLoadAddB.Visible = False
        eDNewLoadInsertB.Visible = True
        eDNewLoadUpdateB.Visible = False
        eDNewLoadFlyout.Show()
    End Sub

    ''' <summary>
    ''' Returns False after showing a message when the new-load ID is already in any row, including
    ''' the "Base Load" row, or when it is empty; the duplicate scan runs first.
    ''' </summary>
    Private Function eDLoadIDCheck() As Boolean
        For i = 0 To BatteryDataGrid.Rows.Count - 1
            ' The cell Value is an Object, so the comparison with the text is late-bound.
            If BatteryDataGrid.Rows(i).Cells("LoadID").Value = NLLoadIDT.Text Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Duplicate Load ID", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Load ID Shall Be Unique", Nothing, MessageBoxIcon.Information)
                Return False
            End If
        Next
        If NLLoadIDT.Text = "" Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Load ID Is Missing..!!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
            Return False
        End If
        Return True
    End Function

    Private Sub LoadTM_Click(sender As System.Object, e As System.EventArgs) Handles DeleteLoadTM.Click
        ' Nothing is deleted without a selected row.
        If BatteryDataGrid.SelectedRows.Count <= 0 Or BatteryDataGrid.Rows.Count <= 0 Then
            dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Select Load ID To Delete", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None)
        Else
            ' Row 0 holds the base load, which can only be changed, never removed.
            If BatteryDataGrid.SelectedRows(0).Index = 0 Then
                dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Base Load Can't Be Deleted", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "You May Change Parameters", Nothing, MessageBoxIcon.None)
            Else
                ' Only an explicit Yes removes the row.
                If dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Do You Really Want To Delete Load ID..??", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.None) = DialogResult.Yes Then
                    BatteryDataGrid.Rows.Remove(BatteryDataGrid.SelectedRows(0))
                End If
            End If
        End If
    End Sub

    Private Sub ChangeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ChangeLoadTM.Click
        If BatteryDataGrid.SelectedRows.Count <= 0 Then Exit Sub
        ' Row 0 opens the base-load flyout with Update showing; any other row opens the new-load
        ' flyout. The other flyout is closed first so only one is open at a time.
        If BatteryDataGrid.SelectedRows(0).Index = 0 Then
            eDBaseLoadAddB.Visible = False
            eDNewLoadInsertB.Visible = False
            eDBaseLoadUpdateB.Visible = True
            eDNewLoadFlyout.Close()
            ' Copies the stored row values back into the flyout inputs so Update starts from the
            ' current values.
            BLCapacityT.Value = BatteryDataGrid.Rows(0).Cells("CurrentAmp").Value
            BLFromT.Value = BatteryDataGrid.Rows(0).Cells("FromMinute").Value
            BLToT.Value = BatteryDataGrid.Rows(0).Cells("ToMinute").Value
            eDBaseLoadFlyout.Show(eDBaseLoadHG)
        Else
            eDBaseLoadFlyout.Close()
            eDNewLoadAddB.Visible = False
            eDNewLoadInsertB.Visible = False
            eDNewLoadUpdateB.Visible = True
            ' Fills the new-load inputs from the selected row, ID included, for the Update handler
            ' to write back to the same row.
            NLLoadIDT.Text = BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index).Cells("LoadID").Value
            NLCurrentT.Value = BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index).Cells("CurrentAmp").Value
            NLFromT.Value = BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index).Cells("FromMinute").Value
            NLToT.Value = BatteryDataGrid.Rows(BatteryDataGrid.SelectedRows(0).Index).Cells("ToMinute").Value
            eDNewLoadFlyout.Show(eDNewLoadHG)
        End If
    End Sub

    Private Sub RandomLoadCB_Click(sender As System.Object, e As System.EventArgs) Handles RandomLoadCB.Click
        ' The check image and the two random-load inputs follow the checkbox state, so the random
        ' inputs are editable only while it is checked.
        If RandomLoadCB.Checked = ButtonCheckState.Checked Then
            RandomLoadCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Right.ico")
            RandomCapacityT.Enabled = True
            RandomDurationT.Enabled = True
        Else
            RandomLoadCB.Image = eDMainF.eDCheckImageList.Images("eDTick-Wrong.ico")
            RandomCapacityT.Enabled = False
            RandomDurationT.Enabled = False
        End If
    End Sub

    Private Sub BatteryDataGrid_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BatteryDataGrid.CellDoubleClick
        ' Only a double-click on the base load row reacts, filling and opening the base-load
        ' flyout. The flyout buttons keep whatever visibility they had before.
        If BatteryDataGrid.SelectedRows(0).Index = 0 Then
            BLCapacityT.Value = BatteryDataGrid.Rows(0).Cells("CurrentAmp").Value
            BLFromT.Value = BatteryDataGrid.Rows(0).Cells("FromMinute").Value
            BLToT.Value = BatteryDataGrid.Rows(0).Cells("ToMinute").Value
            eDBaseLoadFlyout.Show(eDBaseLoadHG)
        End If
    End Sub

    ''' <summary>
    ''' Hooks the change events of the input tab's child controls to eDFormChanged. Only the five
    ''' control types listed are hooked, and each call adds another handler to each control.
    ''' </summary>
    Private Sub eDFormChangedEvents()

        For Each EachControl In dradaRioPopulateChildControlList(Me.InputTabT)
            If TypeOf EachControl Is CheckBox Then
                AddHandler CType(EachControl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (EachControl) Is RadioButton Then
                AddHandler CType(EachControl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf (EachControl) Is TextBox Then
                AddHandler CType(EachControl, TextBox).TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf (EachControl) Is DevComponents.Editors.DoubleInput Then
                AddHandler CType(EachControl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf (EachControl) Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                AddHandler CType(EachControl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next

    End Sub

    ''' <summary>
    ''' Any hooked input change shows ResultB, marks the form dirty with "*" for the closing check,
    ''' and disables the results and saved tabs.
    ''' </summary>
    Private Sub eDFormChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not (ResultB.Visible) Then
            ResultB.Visible = True
        End If
        Me.TextExtra = "*"
        ResultsTabT.Enabled = False
        SavedTabT.Enabled = False
    End Sub
End Class
