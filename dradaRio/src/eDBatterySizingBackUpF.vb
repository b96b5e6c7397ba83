Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.DotNetBar.Validator
Imports DevComponents.DotNetBar
Imports System.ComponentModel
Imports DevComponents.Editors.DateTimeAdv


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class eDBatterySizingBackUpF
    Inherits KryptonForm

    ''' <summary>
    ''' Typed as IContainer, so anything added to it must implement IComponent.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These three fields are Private and not WithEvents, so no Handles clause can bind to their
    ''' events and code elsewhere in the assembly cannot reach them, unlike the Friend controls that
    ''' follow.
    ''' </summary>
    Private eDDataTable As DataTable
    ''' <summary>
    ''' A DataView is a sorted or filtered view over a DataTable's rows rather than a second table,
    ''' so if this one is built on eDDataTable, edits made through it change that table's rows.
    ''' </summary>
    Private eDDataView As DataView
    ''' <summary>
    ''' Like every array field, this stays Nothing until an array is assigned, so indexing it or
    ''' reading Length before then throws NullReferenceException.
    ''' </summary>
    Private eDWords As String()
    ''' <summary>
    ''' Each Friend WithEvents field can be read and replaced from anywhere in the assembly.
    ''' Assigning a new instance detaches every Handles-bound handler from the old object and
    ''' attaches it to the new one.
    ''' </summary>
    Friend WithEvents Label5 As KryptonLabel
    Friend WithEvents BatteryConfigurationHG As KryptonHeaderGroup
    Friend WithEvents Label8 As KryptonLabel
    Friend WithEvents Label10 As KryptonLabel
    Friend WithEvents Label9 As KryptonLabel
    ''' <summary>
    ''' DoubleInput is a DevComponents numeric editor whose Value is a Double, so every field of
    ''' this type below holds a floating-point number rather than text.
    ''' </summary>
    Friend WithEvents MinInverterCapacityVATT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label7 As KryptonLabel
    Friend WithEvents MinInverterCapacityWTT As DevComponents.Editors.DoubleInput
    Friend WithEvents BatteryAHReqHG As KryptonHeaderGroup
    Friend WithEvents Label16 As KryptonLabel
    Friend WithEvents BatteryParallelTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label19 As KryptonLabel
    Friend WithEvents BatterySeriesTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label13 As KryptonLabel
    Friend WithEvents TempCorrectionFactorTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label12 As KryptonLabel
    Friend WithEvents BackUpVAHTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label11 As KryptonLabel
    Friend WithEvents CurrentDrainTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label14 As KryptonLabel
    Friend WithEvents BatteryAHTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label15 As KryptonLabel
    Friend WithEvents MaximumDemandTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label20 As KryptonLabel
    Friend WithEvents Label22 As KryptonLabel
    Friend WithEvents Label26 As KryptonLabel
    Friend WithEvents AHRatingT As DevComponents.Editors.DoubleInput
    Friend WithEvents VoltageRatingT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label30 As KryptonLabel
    Friend WithEvents Label29 As KryptonLabel
    Friend WithEvents Label28 As KryptonLabel
    Friend WithEvents Label27 As KryptonLabel
    Friend WithEvents Label31 As KryptonLabel
    Friend WithEvents Label32 As KryptonLabel
    Friend WithEvents Label33 As KryptonLabel
    Friend WithEvents Label35 As KryptonLabel
    Friend WithEvents TotalBatteriesTT As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' ButtonSpecHeaderGroup buttons sit in a KryptonHeaderGroup header and raise Click, so
    ''' WithEvents lets handlers bind to each one by name with Handles.
    ''' </summary>
    Friend WithEvents AddDataBS As ButtonSpecHeaderGroup
    Friend WithEvents InsertDataBS As ButtonSpecHeaderGroup
    Friend WithEvents ChangeDataBS As ButtonSpecHeaderGroup
    Friend WithEvents DeleteDataBS As ButtonSpecHeaderGroup
    ''' <summary>
    ''' These four ToolStripMenuItem entries are standard WinForms menu items. Their Click events
    ''' are separate from those of the header buttons above, so a handler that should serve both
    ''' must list both sources.
    ''' </summary>
    Friend WithEvents AddLoadTSB As ToolStripMenuItem
    Friend WithEvents InsertTSB As ToolStripMenuItem
    Friend WithEvents ChangeTSB As ToolStripMenuItem
    Friend WithEvents DeleteTSB As ToolStripMenuItem
    ''' <summary>
    ''' ButtonSpecAny is Krypton's general-purpose button spec, unlike the header-group-specific
    ''' ButtonSpecHeaderGroup fields, so it can be hosted by owners other than a header group.
    ''' </summary>
    Friend WithEvents eDSuperToolTipB As ButtonSpecAny
    Friend WithEvents eDSupportB As ButtonSpecAny
    ''' <summary>
    ''' SuperTooltip is a non-visual DevComponents component; it shows tips only for controls it has
    ''' been given tip settings for.
    ''' </summary>
    Friend WithEvents eDSuperTooltip As SuperTooltip
    Friend WithEvents ProjectDetailsG As KryptonHeaderGroup
    Friend WithEvents SaveB As ButtonSpecHeaderGroup
    Friend WithEvents StoredCalculationG As KryptonHeaderGroup
    Friend WithEvents OpenB As ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ButtonSpecHeaderGroup
    ''' <summary>
    ''' KryptonPage is unqualified here, while the pages above spell out the full namespace. This
    ''' line therefore depends on the ComponentFactory.Krypton.Navigator import.
    ''' </summary>
    Friend WithEvents KryptonPage1 As KryptonPage
    ''' <summary>
    ''' The field is typed as a KryptonSplitContainer, so its content lives in the container's
    ''' Panel1 and Panel2 rather than directly in its Controls.
    ''' </summary>
    Friend WithEvents eDFlyPanel As KryptonSplitContainer
    Friend WithEvents eDNewLoadFlyOutCloseB As KryptonButton
    Friend WithEvents KryptonLabel1 As KryptonLabel
    Friend WithEvents PECNGroungG As KryptonHeaderGroup
    Friend WithEvents AddLoadB As ButtonSpecHeaderGroup
    Friend WithEvents InsertLoadB As ButtonSpecHeaderGroup
    Friend WithEvents ChangeLoadB As ButtonSpecHeaderGroup
    Friend WithEvents Label2 As KryptonLabel
    Friend WithEvents Label51 As KryptonLabel
    ''' <summary>
    ''' ComboBoxEx lists ComboItem objects, and eDWatt, eDVA and eDAmp are declared as separate
    ''' fields. Each appears in a list only once it is added to that combo's Items.
    ''' </summary>
    Friend WithEvents DeviceUnitT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents eDWatt As DevComponents.Editors.ComboItem
    Friend WithEvents Label52 As KryptonLabel
    Friend WithEvents DeviceLoadT As DevComponents.Editors.DoubleInput
    Friend WithEvents DeviceQtyT As DevComponents.Editors.DoubleInput
    Friend WithEvents DeviceNameT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents eDVA As DevComponents.Editors.ComboItem
    Friend WithEvents eDAmp As DevComponents.Editors.ComboItem
    Friend WithEvents KryptonLabel4 As KryptonLabel
    Friend WithEvents KryptonLabel3 As KryptonLabel
    Friend WithEvents DevicePFT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel2 As KryptonLabel
    Friend WithEvents DeviceVoltageT As DevComponents.Editors.DoubleInput
    Friend WithEvents eDSaveProject As ButtonSpecAny
    Friend WithEvents eDOpenProject As ButtonSpecAny
    Friend WithEvents KryptonLabel6 As KryptonLabel
    Friend WithEvents KryptonLabel5 As KryptonLabel
    Friend WithEvents DeviceLoadWattT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel7 As KryptonLabel
    ''' <summary>
    ''' This combo is a second ComboBoxEx. The eDPhase3 and eDPhase1 ComboItem fields that follow
    ''' are, like the unit items, separate fields that must be added to a combo's Items to be
    ''' listed.
    ''' </summary>
    Friend WithEvents DevicePhaseT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents eDPhase3 As DevComponents.Editors.ComboItem
    Friend WithEvents eDPhase1 As DevComponents.Editors.ComboItem
    Friend WithEvents CalculateLoadB As ButtonSpecHeaderGroup
    ''' <summary>
    ''' These eight DataGridViewTextBoxColumn fields let code reach each column directly instead of
    ''' looking it up by name. Their declaration order does not set the order in which they are
    ''' shown.
    ''' </summary>
    Friend WithEvents DeviceNameGT As DataGridViewTextBoxColumn
    Friend WithEvents DeviceLoadGT As DataGridViewTextBoxColumn
    Friend WithEvents DeviceUnitGT As DataGridViewTextBoxColumn
    Friend WithEvents DeviceVoltageGT As DataGridViewTextBoxColumn
    Friend WithEvents DevicePhaseGT As DataGridViewTextBoxColumn
    Friend WithEvents DevicePFGT As DataGridViewTextBoxColumn
    Friend WithEvents DeviceQtyGT As DataGridViewTextBoxColumn
    Friend WithEvents DeviceTotalWattGT As DataGridViewTextBoxColumn
    Friend WithEvents eDP As KryptonHeaderGroup
    Friend WithEvents eDShowInViewer As ButtonSpecHeaderGroup
    ''' <summary>
    ''' The only field whose type derives from the plain WinForms Control class. The Krypton and
    ''' DevComponents types and the menu items and grid columns above do not.
    ''' </summary>
    Friend WithEvents eDPB As PictureBox
    Friend WithEvents KryptonLabel8 As KryptonLabel
    Friend WithEvents KryptonLabel9 As KryptonLabel
    ''' <summary>
    ''' As with every control field here, reading Value before an instance is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents DeviceTotalLoadWattT As DevComponents.Editors.DoubleInput
End Class
