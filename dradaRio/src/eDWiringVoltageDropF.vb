' Declares part of a Krypton-styled form class, holding a data table field and a popup form
' instance that is created along with each form instance.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.FileIO
Imports eDCrypt
Imports System.Drawing
Imports eDGridViewFilterControl
Imports System.Math
Imports Telerik.WinControls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDWiringVoltageDropF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region " Global Variable Declaration "

    ''' <summary>
    ''' This field has no initializer, so it stays Nothing until some code assigns it.
    ''' </summary>
    Private eDDataTable As DataTable

    'eDDialogPopUpForm
    Private eDPopUpForm As New eDPopUpF

#End Region

End Class
