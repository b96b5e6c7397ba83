' Declares the main form eDMainF, which derives from KryptonForm, along with the controls and
' private state that the form keeps. The Friend WithEvents fields hold the form's ribbon groups
' and buttons, quick-access buttons, navigators and pages, image lists, a grid with its columns,
' tray menu items and helper components. Any procedure in the class that names one of these fields
' in a Handles clause is connected to that object's events. The private fields below them keep
' three DataTable objects, a list item, a form reference, two flags and a path string, and every
' member of eDMainF can reach them.
Imports System.Data.OleDb
Imports System.Threading
Imports System.Data
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports Microsoft.Win32

Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO.OpenXML.Schema
Imports unvell.ReoGrid.DataFormat

Imports eDCreativeProductivity.Utilities
Imports dradaRio.Utilities

Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace

Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Imports eDControlTreeView.BaseControl
Imports eDControlTreeView.DTree
Imports dradaRio.DTree
Imports eDCrypt

Imports System.Windows.Forms.DataVisualization.Charting
Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDMainF
  Inherits KryptonForm

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

#Region "VARBIALE DECLARATIONS"

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object to one moves its Handles-clause
    ''' handlers from the old object to the new one. Assigning Nothing leaves that control's events
    ''' unhandled. Friend access lets any code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents eDKQASave As ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton
    Friend WithEvents eDKCMS1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
    Friend WithEvents eDKQANew As ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton
    Friend WithEvents eDKQAOpen As ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton
    Friend WithEvents eDKQAClose As ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton
    Friend WithEvents eDKCMS2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
    Friend WithEvents eDKCMS3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
    Friend WithEvents eDKRGBPrint As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents eDKRGBPrintPreviewB As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents eDKDockingManager As ComponentFactory.Krypton.Docking.KryptonDockingManager
    Friend WithEvents eDKRGAppearance As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents eDKRGBSetting1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents eDKRGBStyleWin10Light As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents eDKRGBStyleWin10Dark As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents eDKBAbout As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKRGCalculators As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents eDKRGBSetting3 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    ''' <summary>
    ''' Typed as eDAnimator from the dradaRioAnimations assembly and held like the other components,
    ''' so it can raise events into Handles-clause procedures.
    ''' </summary>
    Friend WithEvents eDAnimator As dradaRioAnimations.eDAnimator
    Friend WithEvents eDSuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents eDKNPowerCalculator As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents eDKP As ComponentFactory.Krypton.Navigator.KryptonPage
    ''' <summary>
    ''' A DotNetBar Calculator editor held as its own field, separate from the eDKCalculator page
    ''' declared a few lines below.
    ''' </summary>
    Friend WithEvents eDCalculator As DevComponents.Editors.Calculator
    Friend WithEvents eDKToolsShortCut As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents eDBSNIndex As ComponentFactory.Krypton.Navigator.ButtonSpecNavigator
    Friend WithEvents eDKCalculator As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDKTools As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDToolsTextT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents eDCMOpenScratchProject As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents eDOpenToolsB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDDeviceLibraryImgList As System.Windows.Forms.ImageList
    Friend WithEvents eDKBSupport As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDToolsImgList As System.Windows.Forms.ImageList
    Friend WithEvents KryptonRibbonGroup1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupTriple2 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Friend WithEvents eDKRGBCreateBackup As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents eDKRGBRestoreBackup As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents eDKRGBFileRegistryB As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents eDToolsList As DevComponents.DotNetBar.Controls.DataGridViewX
    ''' <summary>
    ''' Img and Tools are the column objects of the eDToolsList grid, held as fields so code can
    ''' name them directly instead of looking them up in the grid's Columns collection.
    ''' </summary>
    Friend WithEvents Img As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Tools As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents eDWhatNew As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Friend WithEvents ePMAkeInIndia As System.Windows.Forms.PictureBox
    Friend WithEvents eDKRGBUpgradeProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents eDTrayS3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents eDTrayOpenCalculation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDKBReportsZip As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    ''' <summary>
    ''' These three tables start as Nothing, so each one must be created or assigned before its Rows
    ''' or Columns are read. Otherwise a NullReferenceException is raised.
    ''' </summary>
    Private eDDataTable As System.Data.DataTable
    Private eDRibbonDataTable As System.Data.DataTable
    Private eDProjectDataTable As System.Data.DataTable
    ''' <summary>
    ''' Holds one KryptonListItem at a time and is Nothing until assigned.
    ''' </summary>
    Private eDItem As KryptonListItem
    ''' <summary>
    ''' Typed as KryptonForm, the same base as eDMainF, so it can refer to any Krypton-styled form,
    ''' including another eDMainF.
    ''' </summary>
    Private eDKForm As KryptonForm

    ''' <summary>
    ''' Both flags start as False and stay False until code in the class sets them.
    ''' </summary>
    Private eDMDBCompareAuthenticated As Boolean
    Private eDProjectUpgraded As Boolean
    ''' <summary>
    ''' Starts as Nothing rather than an empty string, so calling Length on it throws until a value
    ''' is assigned. VB's = operator, however, treats Nothing as equal to "".
    ''' </summary>
    Private eDMRUPath As String


#End Region


End Class
