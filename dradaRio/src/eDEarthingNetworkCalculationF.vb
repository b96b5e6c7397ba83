' Declares the state of a form themed by Krypton (it inherits KryptonForm). It holds control
' fields from Krypton Toolkit and Navigator, plus DevComponents combo items, and a group of
' private numeric fields used by the form. The control fields are Friend, so any code in the same
' assembly can reach them. They are also WithEvents, so handlers bound with Handles follow
' whichever object each field currently holds. Numeric fields read as zero and the string field
' reads as Nothing until assigned, and one pop-up form object is created together with each
' instance of this form.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports eDCrypt.eDCryptograph
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
Imports DevComponents.DotNetBar.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these ComboItem fields are WithEvents, assigning a new item to one moves any
    ''' Handles-bound handlers from the old item to the new one.
    ''' </summary>
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem27 As DevComponents.Editors.ComboItem
    Friend WithEvents Label31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' KryptonSplitContainer holds two panels; eDPipeFlyPanel and eDRodFlyPanel are separate
    ''' instances, so each keeps its own splitter position and panel contents.
    ''' </summary>
    Friend WithEvents eDPipeFlyPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents eDPipeFlyClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents eDFlyHeaderText As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PipeEarthingStationFlyG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    ''' <summary>
    ''' PipeCB and PipeSB are button specs shown in the header of a KryptonHeaderGroup, not
    ''' standalone controls, so their Click events are raised by the spec object rather than by a
    ''' Control.
    ''' </summary>
    Friend WithEvents PipeCB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents PipeSB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDRodFlyPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents eDRodFlyClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RodEarthingStationFlyG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents RodCB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents RodSB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' A KryptonPage is displayed only when it sits in a Krypton navigator's Pages collection;
    ''' declaring the field alone does not show it.
    ''' </summary>
    Friend WithEvents MeshEarthingStationKP As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonHeaderGroup3 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel42 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel43 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel45 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ComboItem18 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem19 As DevComponents.Editors.ComboItem
    Friend WithEvents KryptonHeaderGroup4 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' MeshCalculateB and MeshIncludeCB are ButtonSpecAny entries, the general-purpose Krypton
    ''' button spec, and like the header specs above they raise Click through the spec itself.
    ''' </summary>
    Friend WithEvents MeshCalculateB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents MeshIncludeCB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonLabel47 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' This checkbox is an item inside a KryptonContextMenu, so it is visible only while its menu
    ''' is open.
    ''' </summary>
    Friend WithEvents KryptonContextMenuCheckBox2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuCheckBox

    'This postion is to decalre of variables and constant
#Region "Variables and constant decalration"
    ''' <summary>
    ''' Dim at class level declares a Private field, and this Integer starts at 0.
    ''' </summary>
    Dim eDCellNo As Integer
    ''' <summary>
    ''' The New initializer runs while the form is constructed. Each form instance therefore owns
    ''' one eDPopUpF object, which stays in the field unless it is reassigned.
    ''' </summary>
    Dim eDPopUpForm As New eDPopUpF
    ''' <summary>
    ''' Starts as Nothing, not an empty string, so calling an instance method on it before
    ''' assignment throws a NullReferenceException.
    ''' </summary>
    Dim eDString As String

    ''' <summary>
    ''' These Doubles hold 0 until code assigns them, so a read before assignment yields zero rather
    ''' than an error.
    ''' </summary>
    Private PECBGOverallResi As Double
    Private PECBGOverallHDA As Double
    Private EStationOverallResi As Double
    ''' <summary>
    ''' A single Private statement with one As Double clause makes every name in the list a Double;
    ''' all eight start at 0.
    ''' </summary>
    Private STRIPLT, STRIPWT, STRIPTT, STRIPQtyT, STRIPBurialDepthT, STRIPAreaT, STRIPResiT, STRIPHDAT As Double
    Private MeshWT, MeshTT, MeshQtyT As Double
    ''' <summary>
    ''' As with the lists above, the trailing As Double applies to all seven names, so each is a
    ''' separate Double field.
    ''' </summary>
    Private OCONDLT, OCONDAreaT, OCONDQtyT, OCONDBurialDepthT, OCONDDiaT, OCONDResiT, OCONDHDAT As Double
    ''' <summary>
    ''' A standalone Double that, like the fields above it, reads 0 until set.
    ''' </summary>
    Private RawOHMMeter As Double


#End Region
End Class
