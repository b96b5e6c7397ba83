' Declares part of a Krypton form class: designer grid columns, a supplier combo box and labels,
' plus private state for a data table, a view, a row index, a popup, and paired cable sizes and
' counts.
Imports System.Windows.Forms.DataVisualization
Imports System.Drawing.Drawing2D
Imports ComponentFactory.Krypton.Toolkit
Imports System.ComponentModel
Imports DevComponents.Editors
Imports DevComponents.DotNetBar
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports ComponentFactory.Krypton.Ribbon
Imports Telerik.WinControls
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports Newtonsoft.Json
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDCableSelectionMVF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls.
    ''' </summary>
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents KryptonLabel61 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel97 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    ''' <summary>
    ''' The table and view stay Nothing until assigned, and the row index starts at 0.
    ''' </summary>
    Private eDDataTable As System.Data.DataTable
    Private eDDataTableView As System.Data.DataView
    Private eDRowNo As Integer
    ''' <summary>
    ''' As New creates one popup for each form instance when the form is constructed.
    ''' </summary>
    Private eDSelectDFMVPopUP As New eDPopUpF
    ''' <summary>
    ''' Sizes are kept as text, one each for the suffixes Load, SCR, VD, SVD and Selected.
    ''' </summary>
    Private CableSizeLoadT As String
    Private CableSizeSCRT As String
    Private CableSizeVDT As String
    Private CableSizeSVDT As String
    Private CableSizeSelectedT As String
    ''' <summary>
    ''' Counts pair with the size fields by suffix and start at 0.
    ''' </summary>
    Private NoOfCablesLoadT As Double
    Private NoOfCablesSCRT As Double
    Private NoOfCablesVDT As Double
    Private NoOfCablesSVDT As Double
    Private NoOfCablesSelectedMVT As Double

End Class
