' Declares the controls and state for a Krypton-styled Windows Forms window, using toolkits from
' Krypton and DotNetBar. The controls include context menu items, an image list, four flyouts,
' print preview support, a tabbed page with a data grid and numeric inputs. The fields below the
' controls hold data-table state, a device panel with a label, and an array of tree nodes. The
' class is Partial, so its other members can sit in other declarations of the same class.
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Imports eDTreeColumnView.Controls.Tree
Imports eDControlTreeView

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDTransformerSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the assembly, and WithEvents lets
    ''' methods bind to their events through Handles clauses, which stay attached when the field is
    ''' reassigned.
    ''' </summary>
    Friend WithEvents eDKCMRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDKCMRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDImageList As System.Windows.Forms.ImageList
    Friend WithEvents eDFlyoutFeeder As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents eDFlyoutPanel As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents eDFlyoutFeeders As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents eDFlyoutOption As DevComponents.DotNetBar.Controls.Flyout
    ''' <summary>
    ''' A PrintPreviewDialog only shows pages once its Document property points at a PrintDocument,
    ''' whose PrintPage event draws each page.
    ''' </summary>
    Friend WithEvents eDPrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents eDPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents ResultsTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ButtonSpecHeaderGroup2 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDPanelDGV As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    ''' <summary>
    ''' Both DoubleInput editors hold a Double value, unlike the grid's text columns, which store
    ''' cell values as objects.
    ''' </summary>
    Friend WithEvents PDF As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDTRDF As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' These eight generic columns and DF are separate column objects from the DGV-prefixed set
    ''' below. Each column appears in a grid only after it is added to that grid's Columns
    ''' collection.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eDRefresh As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DGVID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVPanelName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVFeederName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVLoad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVLoadType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVPowerFactor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVStarterType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVLoadFactor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVQuantity As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "INITIALIZATION"
    'FOR CTV
    Dim eDDataset As DataSet 'MY DATASET IN CODE. SIMILAR TO DATABASE, CONTAINS TABLES, RELATIONS, PRIMARY KEYS, CONSTRAINTS, ETC
    ''' <summary>
    ''' A Double field starts at 0 until it is assigned.
    ''' </summary>
    Dim eDCellNo As Double
    ''' <summary>
    ''' A DataView filters and sorts the rows of its DataTable without copying them, so edits
    ''' through the view change the table.
    ''' </summary>
    Dim eDDataView As DataView 'MY VIEW OF MY DATATABLE 
    ''' <summary>
    ''' A DataRow can belong to only one DataTable, and adding it to another table throws.
    ''' </summary>
    Dim eDDataRow As DataRow 'MY ROW IN MY TABLE
    ''' <summary>
    ''' A String field starts as Nothing until it is assigned.
    ''' </summary>
    Dim eDPanelNameToDelete As String

    Dim eDPanelT As eDDevicePanel
    ''' <summary>
    ''' This Label is not declared WithEvents, so handlers for it must be attached with AddHandler
    ''' rather than Handles.
    ''' </summary>
    Dim eDPanelLabelT As System.Windows.Forms.Label
    'FOR EDTREECOLUMNVIEW
    ''' <summary>
    ''' An array declared without bounds is Nothing, so indexing it throws until it is sized with
    ''' ReDim. VB bounds are inclusive: ReDim eDNode(4) gives five slots, 0 through 4. ReDim without
    ''' Preserve discards every node already stored.
    ''' </summary>
    Dim eDNode() As CTreeNode
#End Region

End Class
