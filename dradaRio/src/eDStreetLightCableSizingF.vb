' Declares the form-level state of a designer-generated Krypton form: a Long counter, a DataTable,
' a pop-up form instance, and Double and String fields kept for the life of the form.
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Workspace
Imports DevComponents.DotNetBar
Imports System.Data
Imports System.Data.OleDb
Imports eDCrypt.Cryptor
Imports System.Windows.Forms.DataVisualization.Charting
Imports DevComponents.Editors
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDStreetLightCableSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim eDCellNo As Long
    Dim eDDataTable As DataTable
    ''' <summary>
    ''' Created by the field initializer when the form is constructed, so each form has its own
    ''' pop-up instance.
    ''' </summary>
    Dim eDSelectCablePopUp As New eDPopUpF
    '
    Dim TOTALPOLES As Long
    ''' <summary>
    ''' These Doubles start at zero until assigned, and they keep their values between method calls.
    ''' </summary>
    Dim GKW As Double
    Dim GVOLTAGE As Double
    Dim GCURRENT As Double
    Dim GVOLTDROP As Double
    Dim GSPAN As Double
    Dim GVOLTAGEP As Double
    Dim GVOLTDROPP As Double
    ''' <summary>
    ''' These Strings stay Nothing until a value is assigned.
    ''' </summary>
    Dim CableSizeT As String
    Dim CableTypeT As String
    Dim CableMaterialT As String
    Dim CableCoreT As String
    Dim CableArmouredT As String
    Dim CableVoltageT As String
    '
End Class
