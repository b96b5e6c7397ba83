' Declares the controls and working state of a Krypton-styled Windows form as one part of a
' designer-generated partial class. The controls are held in Friend WithEvents fields, so event
' handlers in the class can attach to them with Handles clauses, and other code in the same
' assembly can reach them. Alongside the controls sit class-level Double fields for conductor
' dimensions, iteration bounds and mesh lengths, a record number, and a DataTable with a DataView.
' These fields are private and are shared by every member of the class.
Imports ComponentFactory.Krypton
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.Editors
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlClient.SqlCommand
Imports System.Data.SqlClient.SqlDataAdapter
Imports System.Data.SqlClient.SqlException


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class eDGridEarthingIEEE802013F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ComboItem entries are list items for DevComponents combo boxes, and they become selectable
    ''' only once they are added to a combo box's Items collection.
    ''' </summary>
    Friend WithEvents ComboItem23 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem24 As DevComponents.Editors.ComboItem
    Friend WithEvents Label45 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label57 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label61 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents MTypeT As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' DoubleInput editors expose the entered number as a Double Value, so reading them needs no
    ''' string parsing.
    ''' </summary>
    Friend WithEvents MTempCoEfOfResiT As DevComponents.Editors.DoubleInput
    Friend WithEvents MReferenceTemperatureT As DevComponents.Editors.DoubleInput
    Friend WithEvents MReciprocalOfTempCoEffT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label43 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label108 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label42 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents MSpecificWeightT As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' Despite the Panel in its name, this field is typed as a KryptonSplitContainer, which divides
    ''' its area into two panels.
    ''' </summary>
    Friend WithEvents eDOptionsFlyPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents eDOptionsFlyClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ConductorSpacingG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label75 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label54 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label74 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OIterationDistanceStartT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem14 As DevComponents.Editors.ComboItem
    Friend WithEvents OIterationStepT As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' These RadioButtons act as one exclusive choice only if they share a parent container,
    ''' because WinForms unchecks the sibling buttons within the same container automatically.
    ''' </summary>
    Friend WithEvents AutoCondSpacingB As System.Windows.Forms.RadioButton
    Friend WithEvents ManualCondSpacingB As System.Windows.Forms.RadioButton
    Friend WithEvents Label55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OConductorSpacingT As DevComponents.Editors.DoubleInput
    Friend WithEvents ConductorSizeG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ManualCondSizeB As System.Windows.Forms.RadioButton
    Friend WithEvents AutoCondSizeB As System.Windows.Forms.RadioButton
    Friend WithEvents Label53 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SelectedConductorSizeT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GridRerenceDepthT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents MCorrosionAllowanceT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel44 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    'Getting Id from Saved Grid
    Private eDRecordNo As Long

    'Variables for Conductor Size

    Dim ConductorType As String
    ''' <summary>
    ''' Class-level Dim fields are private to the form and start at zero, so a read before any
    ''' assignment yields 0.0 rather than an error.
    ''' </summary>
    Dim ConductorArea As Double
    Dim ConductorWidth As Double
    Dim ConductorThickness As Double
    Dim ConductorDia As Double
    Dim ConductorEquDia As Double

    'Variables for Conductor Spacing
    Dim IterationStart As Double
    ''' <summary>
    ''' The iteration bounds and step are Doubles, so fractional steps are kept without rounding.
    ''' </summary>
    Dim IterationStop As Double
    Dim IterationStep As Double
    Dim N As Double
    Dim NA As Double
    Dim NB As Double
    Dim NC As Double
    Dim ND As Double
    Dim kii As Double

    ''' <summary>
    ''' eDLenghtMesh1 is a separate field rather than an array element, and each of the two must be
    ''' assigned on its own.
    ''' </summary>
    Dim eDLenghtMesh As Double
    Dim eDLenghtMesh1 As Double

    ''' <summary>
    ''' Both fields are declared without New, so they hold Nothing until assigned, and reading rows
    ''' or setting a filter before then throws a NullReferenceException. A DataView presents a
    ''' sortable, filterable view over a DataTable's rows without copying them.
    ''' </summary>
    Dim eDDataTable As DataTable
    Dim eDDataTableView As DataView


End Class
