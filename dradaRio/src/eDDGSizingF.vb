' Declares the designer-generated part of a Krypton form and its private fields, which other
' partial parts of the class can share.
Imports ComponentFactory.Krypton.Toolkit
Imports Crainiate.ERM4
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.IO
Imports unvell
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Formula
Imports System.Xml.XPath

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDDGSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim eDCellNo As Long
    Dim eDDataTable As DataTable
    Dim eDFileStream As Stream
    Dim eDWorkSheet As Worksheet
    ''' <summary>
    ''' Unlike the other fields, this one starts with a new eDPopUpF when each eDDGSizingF is
    ''' created.
    ''' </summary>
    Dim eDDataPopUpF As New eDPopUpF
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is assigned.
    ''' </summary>
    Dim eDDGkVARatingA() As Double
    Dim eDTotaLRatedInputkW As Double
    Dim eDLoadData As Double
    Dim eDString As String
End Class
