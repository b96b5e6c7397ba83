' Declares the fields of a Krypton form: designer-added controls, among them a page, a split
' container, a text box, a label, a double-input box, a filterable data grid and a two-item
' context menu, along with two DataTables, a DataView, a Long and one popup form instance.
Imports System.DateTime
Imports Newtonsoft.Json.Linq
Imports ComponentFactory.Krypton.Toolkit
Imports eDCrypt
Imports ComponentFactory.Krypton.Navigator

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class eDPanelHeatLoadCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' These controls are declared WithEvents so that methods in any part of this partial class can
    ''' handle their events through Handles clauses.
    ''' </summary>
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents T1TabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDDevicePowerLossFlyPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents QuantityUnitT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents QuantityT As DevComponents.Editors.DoubleInput
    Friend WithEvents DeviceHeatLoadGD As eDGridViewFilterControl.eDDataGridViewFilterControl
    Friend WithEvents eDCMAddData As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents eDAddB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDDeleteB As System.Windows.Forms.ToolStripMenuItem
    Private eDDeviceDataTable As DataTable
    Private eDDataTable As DataTable
    Private eDDataView As DataView
    Private eDCellNo As Long
    ''' <summary>
    ''' The initializer runs whenever this form is constructed, so each form instance holds exactly
    ''' one popup object from the start.
    ''' </summary>
    Private eDPowerLossPopUp As New eDPopUpF
End Class
