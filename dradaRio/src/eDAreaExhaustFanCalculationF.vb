' Declares the controls and form-level state of a Krypton form that works with exhaust fan and air
' change data: revision inputs, filterable data grids, context menus and header-group buttons. The
' controls are Friend WithEvents fields, so other code in the assembly can reach them, and
' handlers in any part of this partial class can bind to their events with Handles clauses.
' Alongside the controls, the class keeps a DataTable, a Double array and a pop-up form as private
' state that all its members share.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Validator
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports eDGridViewFilterControl
Imports eDAnimations


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDAreaExhaustFanCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these as WithEvents lets methods elsewhere in the class subscribe with Handles;
    ''' removing the keyword would break those bindings at compile time.
    ''' </summary>
    Friend WithEvents eDKLRevisionNo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RevisionDateT As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents RevisionNoT As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' Eleven ComboItem fields, numbered 0 through 10, each one separately declared so it can be
    ''' referenced or handled on its own.
    ''' </summary>
    Friend WithEvents eDRevisionR0 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR1 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR2 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR3 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR4 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR5 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR6 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR7 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR8 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR9 As DevComponents.Editors.ComboItem
    Friend WithEvents eDRevisionR10 As DevComponents.Editors.ComboItem
    Friend WithEvents eDKLRevisionDate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    ''' <summary>
    ''' Three fields share the eDDataGridViewFilterControl type; ExhaustFanDataGridTT and
    ''' ExhaustFanDataGridT differ only by a trailing T, so take care not to swap them when editing
    ''' handlers.
    ''' </summary>
    Friend WithEvents ExhaustFanDataGridTT As eDGridViewFilterControl.eDDataGridViewFilterControl
    Friend WithEvents ExhaustFanDataGridT As eDGridViewFilterControl.eDDataGridViewFilterControl
    Friend WithEvents AirChangeDataGridT As eDGridViewFilterControl.eDDataGridViewFilterControl
    ''' <summary>
    ''' ButtonSpecHeaderGroup fields are Krypton buttons shown on a header group; their click logic
    ''' lives in handlers bound through WithEvents.
    ''' </summary>
    Friend WithEvents eDFilterB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDExhaustFanDataCM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents eDExhaustFanDataTTCM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents eDSuperToolTipB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDSupportB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDAirChangeCM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirChangeAreaT As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SaveB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents OpenB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeltaTDegreeHLCTT As DevComponents.Editors.DoubleInput
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    ''' <summary>
    ''' Dim at class level makes this field Private, and it stays Nothing until some member assigns
    ''' it, so any code reading it must run after that assignment.
    ''' </summary>
    Dim eDDataTable As DataTable
    ''' <summary>
    ''' The array starts as Nothing rather than empty, so its Length cannot be read until it is
    ''' sized or assigned.
    ''' </summary>
    Dim eDPowerRating() As Double
    ''' <summary>
    ''' The air change library pop-up, created with the form. It is not created or disposed alongside
    ''' the designer controls in the components container.
    ''' </summary>
    Dim eDDataPopUp As New eDPopUpF
End Class
