' Sets a fixed multiplier in NxFLAmpExpT when the user commits a starter type, and tracks unsaved
' edits on the input tab. eDFormChangedEvents hooks the change events of InputTabT's child
' controls to eDFormChanged, which shows ResultB, marks the title with "*" and disables SavedTabT.
Imports dradaRio.dradaRioGlobals

Partial Public Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Bound to SelectionChangeCommitted, so only user picks run this; setting SelectedItem in code
    ''' does not.
    ''' </summary>
    Private Sub StarterExpT_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StarterExpT.SelectionChangeCommitted
        ' Any other item leaves the current value as it is; STAR-DELTA and VFD both give 2.5.
        If StarterExpT.SelectedItem.ToString = "DOL" Then
            NxFLAmpExpT.Value = 6
        ElseIf StarterExpT.SelectedItem.ToString = "STAR-DELTA" Then
            NxFLAmpExpT.Value = 2.5
        ElseIf StarterExpT.SelectedItem.ToString = "RESISTANCE" Then
            NxFLAmpExpT.Value = 1
        ElseIf StarterExpT.SelectedItem.ToString = "SOFT STARTER" Then
            NxFLAmpExpT.Value = 2
        ElseIf StarterExpT.SelectedItem.ToString = "VFD" Then
            NxFLAmpExpT.Value = 2.5
        End If
    End Sub
    ''' <summary>
    ''' Each call adds handlers again, so calling it twice fires eDFormChanged twice per edit.
    ''' Control types not listed here never mark the form changed.
    ''' </summary>
    Private Sub eDFormChangedEvents()
        For Each ctl As Control In dradaRioPopulateChildControlList(InputTabT)
            If TypeOf ctl Is CheckBox Then
                AddHandler DirectCast(ctl, CheckBox).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is RadioButton Then
                AddHandler DirectCast(ctl, RadioButton).CheckedChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is TextBox Then
                ' TextChanged is declared on Control, so no cast is needed here.
                AddHandler ctl.TextChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is DevComponents.Editors.DoubleInput Then
                AddHandler DirectCast(ctl, DevComponents.Editors.DoubleInput).ValueChanged, AddressOf eDFormChanged
            ElseIf TypeOf ctl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                ' Only user-committed combo selections mark the form changed.
                AddHandler DirectCast(ctl, DevComponents.DotNetBar.Controls.ComboBoxEx).SelectionChangeCommitted, AddressOf eDFormChanged
            End If
        Next
    End Sub
    Private Sub eDFormChanged(sender As Object, e As EventArgs)
        ' Each step just sets state, so repeated edits leave the same result.
        If ResultB.Visible = False Then ResultB.Visible = True
        Me.TextExtra = "*"
        SavedTabT.Enabled = False
    End Sub
End Class
