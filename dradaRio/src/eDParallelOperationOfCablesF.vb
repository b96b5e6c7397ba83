' Declares, for one part of a Krypton-themed form class, the controls of a screen with two
' matching cable panels along with private working values kept between events. Two parallel sets
' of six numeric editors, prefixed CB1 and CB2, sit alongside the header groups Cable1G and
' Cable2G. The inputs OperatingPFT, PhaseT, UnitT and FullLoadCurrentTT are declared once rather
' than per cable. Every control is a Friend WithEvents field, so Handles clauses in the class can
' bind to its events, and assigning a new instance moves those bindings to it. The private fields
' at the end have no initializers, so they start at their type defaults.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports DevComponents
Imports DevComponents.DotNetBar
Imports ComponentFactory.Krypton.Ribbon
Imports System.Data.OleDb
Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO
Imports unvell.ReoGrid.Actions
Imports unvell.ReoGrid.Data
Imports unvell.ReoGrid.Interaction
Imports ComponentFactory.Krypton.Docking

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDParallelOperationOfCablesF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared once, unlike the per-cable editors below, so it holds a single value for the whole
    ''' form rather than one per cable.
    ''' </summary>
    Friend WithEvents OperatingPFT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' PhaseT and UnitT are DevComponents ComboBoxEx drop-downs. The ComboItem fields that follow
    ''' are list items, but these declarations do not assign any item to a particular list.
    ''' </summary>
    Friend WithEvents PhaseT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents UnitT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents FullLoadCurrentTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Cable1G and Cable2G are twin header groups, each followed in the declarations by six labels.
    ''' </summary>
    Friend WithEvents Cable1G As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Cable2G As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' These button specs are shown in a header group's header bar, and their numbers match the CB1
    ''' and CB2 editor sets.
    ''' </summary>
    Friend WithEvents SelectCable2BS As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents SelectCable1BS As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    ''' <summary>
    ''' The CB2 block of six DoubleInput editors mirrors the CB1 block below field for field:
    ''' CablesizeT, RatedCurrentT, CableImpedanceT, CurrentSharingPTT, CurrentSharingAMPTT and
    ''' CableLoadingTT. A field added for one cable needs its counterpart for the other so that the
    ''' two panels stay aligned.
    ''' </summary>
    Friend WithEvents CB2CableLoadingTT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB2CurrentSharingAMPTT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB2CurrentSharingPTT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB2CableImpedanceT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB2RatedCurrentT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB2CablesizeT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label75 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents CB1CableLoadingTT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB1CurrentSharingAMPTT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB1CurrentSharingPTT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB1CableImpedanceT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB1RatedCurrentT As DevComponents.Editors.DoubleInput
    Friend WithEvents CB1CablesizeT As DevComponents.Editors.DoubleInput
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' These are generic Krypton button specs, hooked up through WithEvents like the other
    ''' controls.
    ''' </summary>
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents Page1TabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents SelectCableG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    ''' <summary>
    ''' This filterable grid control comes from the eDGridViewFilterControl namespace. It is the
    ''' only control declared here that is not from the Krypton or DevComponents libraries.
    ''' </summary>
    Friend WithEvents eDSelectDataGrid As eDGridViewFilterControl.eDDataGridViewFilterControl

    'Variables Declaration Start Here
    Private eDDataTable As System.Data.DataTable
    ''' <summary>
    ''' The Integer and Double fields start at zero, while eDDataTable and the string fields start
    ''' as Nothing. Any read before assignment therefore has to allow for a Nothing reference.
    ''' </summary>
    Private eDCellNo As Integer
    Private OverallIMP As Double
    ''' <summary>
    ''' The five CableSize strings pair up by suffix with the five NoOfCables doubles below: Load,
    ''' SCR, VD, SVD and Selected.
    ''' </summary>
    Private CableSizeLVLoadT As String
    Private CableSizeLVSCRT As String
    Private CableSizeLVVDT As String
    Private CableSizeLVSVDT As String
    Private CableSizeSelectedLVT As String
    Private NoOfCablesLoadLVT As Double
    Private NoOfCablesLVSCRT As Double
    Private NoOfCablesLVVDT As Double
    Private NoOfCablesLVSVDT As Double
    Private NoOfCablesSelectedLVT As Double
    'Variables Declaration End Here
End Class
