' Declares part of a Krypton-themed form class whose private state is a data table and two pop-up
' form instances.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDMotorStartingF
    Inherits KryptonForm
#Region " Windows Form Designer generated code "

    Private eDDataTable As DataTable
    ''' <summary>
    ''' Field initializers create two separate pop-up objects for each form instance.
    ''' </summary>
    Private eDTransformerPopUpF As New eDPopUpF
    Private eDCablePopUpF As New eDPopUpF
    Private components As System.ComponentModel.IContainer

#End Region

End Class
