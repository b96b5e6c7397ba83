Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports ComponentFactory.Krypton.Toolkit
Imports System.Drawing
Imports eDCrypt
Imports Newtonsoft.Json
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDPumpMotorSizingF
    Inherits KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are kept by the Windows Forms designer, which rewrites this list whenever the
    ''' form is edited in the designer. Hand edits here can be overwritten, and renaming a field by
    ''' hand also means updating the designer setup code and every Handles clause that names it, or
    ''' the class no longer compiles.
    ''' </summary>
    Friend WithEvents eDHighlighter As DevComponents.DotNetBar.Validator.Highlighter
    ''' <summary>
    ''' TextBoxItem and the ItemContainer fields below are DotNetBar items, not Windows Forms
    ''' controls. They appear on screen only once they are added to the item collection of a
    ''' DotNetBar host, and a walk over the form's Controls collection does not find them.
    ''' </summary>
    Friend WithEvents TextBoxItem1 As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer5 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    ''' <summary>
    ''' GalleryContainer is also a DotNetBar item type. Like the item containers above, it holds
    ''' other items rather than controls.
    ''' </summary>
    Friend WithEvents GalleryContainer1 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents GalleryContainer2 As DevComponents.DotNetBar.GalleryContainer
    ''' <summary>
    ''' Every control here is declared WithEvents, so any method in the class can bind to its events
    ''' with a Handles clause. If a new instance is assigned to one of these fields, Visual Basic
    ''' moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents SuctionHeadT As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' KryptonLabel captions such as this one take their fonts and colours from the active Krypton
    ''' palette, so they change appearance along with the KryptonForm that hosts them.
    ''' </summary>
    Friend WithEvents Label77 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' DischargeHeadT, like SuctionHeadT above, is a DoubleInput, whose Value property is a Double.
    ''' Code that reads these editors gets numbers directly and does not have to parse text.
    ''' </summary>
    Friend WithEvents DischargeHeadT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SafetyFactorT As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' Fields ending in TT use the same DoubleInput type as those ending in T. The declarations
    ''' alone give the two groups no different behaviour.
    ''' </summary>
    Friend WithEvents FlowRateTT As DevComponents.Editors.DoubleInput
    Friend WithEvents VelocityDifferenceTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TotalHeadTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LabelX27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents VelocityHeadOutletTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents VelocityHeadInletTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OutletVelocityTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents InletVelocityTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents MotorEfficiencyT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PumpEfficiencyT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FrictionLossT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FluidFlowTimeReqdT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FluidFlowReqdT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FluidDensityT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PumpOutletDiaT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PumpInletDiaT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' FluidRequiredTimeUnitT and FluidRequiredUnitT are ComboBoxEx drop-downs. ComboItem1 to
    ''' ComboItem4 are declared as fields of their own, so each of those entries can be reached by
    ''' name as well as through an Items collection.
    ''' </summary>
    Friend WithEvents FluidRequiredTimeUnitT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents FluidRequiredUnitT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' No ComboItem fields are declared for FluidTypeT, so any entries it shows can be reached only
    ''' through its Items collection, not by field name.
    ''' </summary>
    Friend WithEvents FluidTypeT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ShaftPowerTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PumpPowerTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ActualTotalHeadTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' eDSaveProject and eDOpenProject are ButtonSpecAny definitions, not controls. A Krypton
    ''' control draws each one as a button in its own chrome, and a press reaches code through the
    ''' spec's Click event.
    ''' </summary>
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    ''' <summary>
    ''' eDP is a KryptonHeaderGroup, whose content controls sit in its Panel between the header bars
    ''' rather than directly on the group.
    ''' </summary>
    Friend WithEvents eDP As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    ''' <summary>
    ''' eDShowInViewer is a ButtonSpecHeaderGroup, the header-button kind of ButtonSpec. It is drawn
    ''' on a header of a KryptonHeaderGroup and not placed as a control of its own.
    ''' </summary>
    Friend WithEvents eDShowInViewer As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    ''' <summary>
    ''' eDPB is a plain PictureBox. Assigning a new Image does not dispose the previous one, so the
    ''' old bitmap keeps its memory until whoever created it disposes it.
    ''' </summary>
    Friend WithEvents eDPB As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' WebBrowser1 wraps an ActiveX browser engine. It must be created and used on the
    ''' single-threaded apartment UI thread, so calls to it from worker threads have to be
    ''' marshalled through Invoke.
    ''' </summary>
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

#Region "Common Declarations, Variables and Objects"
    ''' <summary>
    ''' A class-level Dim field is private to this form and stays Nothing until code assigns it.
    ''' Reading its rows or columns before that throws a NullReferenceException.
    ''' </summary>
    Dim eDDataTable As DataTable
#End Region
End Class
