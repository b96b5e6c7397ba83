' Declares the controls and state of a Krypton-based form. It holds a grid with project, design,
' revision-number and revision-date columns, and a second grid whose columns cover shape,
' material, designation, length, quantity, weight, density and gross weight. It also has header
' groups, header-group buttons, labels and combo items. Because every control is declared
' WithEvents, handlers in the class can attach to its events with Handles clauses. Three private
' fields, an integer, a DataTable and a popup form reference, carry state between those handlers.
Imports DevComponents.DotNetBar.Validator
Imports System.Data.OleDb
Imports dradaRio.eDConstants
Imports dradaRio.eDRegistry
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports dradaRio.eDOleDB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDCostCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents eDRevisionR10 As DevComponents.Editors.ComboItem
    Friend WithEvents eDKLRevisionDate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents StoredCalculationG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents OpenB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    ''' <summary>
    ''' Friend access lets any code in the assembly reach this grid and its four column fields
    ''' directly by name, not by looking them up through the Columns collection.
    ''' </summary>
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents InputsG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents PECNGroungG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents SGAdd As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents SGDelete As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    ''' <summary>
    ''' The eight column fields below belong to this grid's layout and are reachable by name in the
    ''' same way.
    ''' </summary>
    Friend WithEvents eMemberDataGrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SShapeGT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMaterialGT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SDesignationGT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLengthGT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SQtyGT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SWeightGT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SDensityGT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SGrossWeightGT As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes these fields Private, so they start as 0 and Nothing until code in
    ''' the class assigns them.
    ''' </summary>
    Dim eDCellNo As Integer
    Dim eDDataTable As DataTable
    Dim eDPopUpForm As eDPopUpF

End Class
