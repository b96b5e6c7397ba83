' Declares the controls and form-level state of a Krypton-styled window built around a filterable
' data grid and a ReoGrid spreadsheet, with header buttons and a set of labels. Being a partial
' class, these declarations merge at compile time with the class's other partial declarations. The
' fields from eDDataTable onward hold data objects, a popup form, a stream, a worksheet and a
' string list for that code to share.
Imports System.Data.OleDb
Imports System.IO
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Crainiate.Diagramming.Layout
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports System.ComponentModel
Imports DevComponents.DotNetBar.Controls
Imports System.Data.SqlClient
Imports dradaRio.eDGridViewFilterControl
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.Common
Imports Newtonsoft

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDDCCableSizingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents label can have handlers attached through Handles clauses. The numbers in
    ''' their names are not sequential and imply no layout order.
    ''' </summary>
    Friend WithEvents KryptonLabel80 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel81 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel82 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label97 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label86 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label122 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label87 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label88 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label90 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label95 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' The grid is typed as the filter control from the imported eDGridViewFilterControl namespace,
    ''' not as a plain DataGridView.
    ''' </summary>
    Friend WithEvents eDDCCableDataGDT As eDGridViewFilterControl.eDDataGridViewFilterControl
    ''' <summary>
    ''' These are ComboItem entries rather than controls, so they appear only after being added to a
    ''' combo box's item collection.
    ''' </summary>
    Friend WithEvents T1C As DevComponents.Editors.ComboItem
    Friend WithEvents T2C As DevComponents.Editors.ComboItem
    Friend WithEvents T3C As DevComponents.Editors.ComboItem
    Friend WithEvents CompareTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonHeaderGroup2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    ''' <summary>
    ''' ButtonSpecHeaderGroup buttons render in a header group's header, not as standalone controls
    ''' on the form.
    ''' </summary>
    Friend WithEvents ExportExcelB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDSpreadSheet As unvell.ReoGrid.ReoGridControl
    Friend WithEvents eDCustomDataB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDCableDataB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup

    ''' <summary>
    ''' Class-level Dim makes these private fields. The reference types start as Nothing until some
    ''' code assigns them.
    ''' </summary>
    Dim eDDataTable As DataTable
    Dim eDDataTableTemp As DataTable
    ''' <summary>
    ''' A DataView filters and sorts the rows of its underlying DataTable without copying them.
    ''' </summary>
    Dim eDDataTableView As DataView
    ''' <summary>
    ''' As a Double, this field reads 0 until a value is assigned.
    ''' </summary>
    Dim eDCableCurrentRating As Double

    ''' <summary>
    ''' The New here creates the popup once, when the form is constructed, so the same instance is
    ''' reused rather than recreated.
    ''' </summary>
    Dim eDDataPopUpF As New eDPopUpF
    Dim eDFileStream As IO.Stream
    Dim eDWorkSheet As unvell.ReoGrid.Worksheet
    ''' <summary>
    ''' The list starts as Nothing, so calling Add before assigning a New list would throw.
    ''' </summary>
    Dim eDList As List(Of String)

End Class
