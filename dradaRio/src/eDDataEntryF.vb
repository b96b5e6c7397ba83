''' <summary>
''' The data-entry dialog: a property grid whose items the caller fills (eDProperties.Item.Add),
''' the user edits, and the caller reads back (Item(i).Name / .Value). An edit sets
''' dradaRioPropertyValueChange, which is cleared each time the dialog is shown.
''' </summary>
Public Class eDDataEntryF

    Private Sub eDDataEntryF_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then dradaRioPropertyValueChange = False
    End Sub

    Private Sub eDProperties_PropertyValueChanged(s As Object, e As PropertyValueChangedEventArgs) Handles eDProperties.PropertyValueChanged
        dradaRioPropertyValueChange = True
    End Sub

End Class
