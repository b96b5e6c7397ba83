' Declares a Krypton form's header button specs and its per-form state: a cell number, a data
' table, Double calculation values, a pop-up form instance and two object arrays.
Imports ComponentFactory.Krypton.Toolkit
Imports System.Data.SqlClient
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the partial class bind to these button specs' events.
    ''' </summary>
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents PoleConfigurationSelected As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup

    Dim eDCellNo As Long
    Dim eDDataTable As DataTable
    ''' <summary>
    ''' These Double fields start at 0 when the form is created.
    ''' </summary>
    Dim BBTotalSectionLoad As Double
    Dim BBTotalSectionLength As Double
    Dim BBSectionLoad As Double
    Dim BBSectionCurrent As Double
    Dim BBSectionVoltDrop As Double
    Dim BBSectionVoltageP As Double
    Dim BBSectionVoltDropP As Double
    ''' <summary>
    ''' Built as the form is constructed, giving one pop-up instance per form.
    ''' </summary>
    Dim eDPopUpForm As New eDPopUpF
    ''' <summary>
    ''' Declared without bounds, so both arrays stay Nothing until sized or assigned.
    ''' </summary>
    Dim eDDatabaseVArray() As Object
    Dim eDFormVArray() As Object
End Class
