' Builds the form's controls through the designer's InitializeComponent and, on disposal, releases
' the designer's component container before handing off to the base form.
Imports eDCore
Imports eDComponents.eDCrypt
Imports DeTTng


Partial Public Class eDParallelOperationOfCablesF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ' #Region " Variables"
    Private eDPopUpForm As eDPopUpF = New eDPopUpF
    ' #End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' Sits in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
