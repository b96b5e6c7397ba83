Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports System.Runtime.InteropServices
Imports System.Math
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDTransformerLossCapitalisationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim at class level is Private. eDProjectData is Nothing until it is assigned, so reading it
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Dim eDProjectData As DataTable
    ''' <summary>
    ''' eDPopUpForm is created with the form and holds the offer pop-up. A single field means only one popup
    ''' instance is referenced at a time.
    ''' </summary>
    Dim eDPopUpForm As New eDPopUpF

    ''' <summary>
    ''' eDCellNo starts at 0 when the form is constructed. Because it is a field and not a local, it
    ''' keeps its value from one event to the next.
    ''' </summary>
    Dim eDCellNo As Integer

End Class
