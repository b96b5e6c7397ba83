' Declares the fields of a Krypton-styled form built around a ReoGrid spreadsheet control, with
' toolbar buttons, a combo box, a context menu with menu items and separators, and three color
' dialogs. Every control field is declared WithEvents, so handler methods can attach with Handles
' clauses. A private DataTable and a private ReoGrid Worksheet hold state shared with the rest of
' the partial class.
Imports unvell.ReoGrid
Imports unvell.ReoGrid.CellTypes
Imports unvell.ReoGrid.DataFormat
Imports unvell.ReoGrid.Views
Imports ComponentFactory.Krypton.Toolkit
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDDeviceLibrarySpreadSheetF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' IContainer for non-visual components, in the pattern the Windows Forms designer uses for
    ''' partial form classes.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new instance moves any Handles-bound
    ''' handlers to it, and setting a field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents eDTSBSBackColor As System.Windows.Forms.ToolStripButton
    Friend WithEvents eDTSBTextFont As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents eDTSBS13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents eDTSBFormatCells As System.Windows.Forms.ToolStripButton
    Friend WithEvents eDCMSCell As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents eDTSMICut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMICopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMIPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMS1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents eDTSMIFormatCells As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMIMerge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMIUnMerge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMS2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents eDTSBFreezePan As System.Windows.Forms.ToolStripButton
    Friend WithEvents eDTSBUnFreezePan As System.Windows.Forms.ToolStripButton
    Friend WithEvents eDTSBS14 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Each ColorDialog instance keeps its own last chosen Color, so the three dialogs remember
    ''' separate selections.
    ''' </summary>
    Friend WithEvents eDForeColorDlg As System.Windows.Forms.ColorDialog
    Friend WithEvents eDTSBSBorderColor As System.Windows.Forms.ToolStripButton
    Friend WithEvents eDBackColorDlg As System.Windows.Forms.ColorDialog
    Friend WithEvents eDBorderColorDlg As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMMove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMMoveRight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMMoveDown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDTSMSeparator11 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' ReoGrid spreadsheet control whose sheets are of the Worksheet type used by the field below.
    ''' </summary>
    Friend WithEvents eDSpreadSheet As unvell.ReoGrid.ReoGridControl
    Friend WithEvents TempToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The two plain Private fields have no WithEvents, so they cannot take Handles clauses. They
    ''' are Nothing until code assigns them.
    ''' </summary>
    Private eDDataTable As DataTable
    Private eDWorkSheet As Worksheet
End Class
