<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDBatterySizingSubstationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared Friend WithEvents, so other code in the same assembly can
    ''' reach it. Any method in this partial class whose Handles clause names the field is attached
    ''' to whatever object the field holds. Assigning a new object moves those handlers to it, and
    ''' while the field is Nothing no handler is attached.
    ''' </summary>
    Friend WithEvents GraphHG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents eDGraphFlyout As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents eDGraphHG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    ''' <summary>
    ''' These four columns and the four declared from LoadID onward are separate
    ''' DataGridViewTextBoxColumn objects. A column can belong to only one DataGridView at a time,
    ''' so each set of columns needs its own instances.
    ''' </summary>
    Friend WithEvents Srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DURATION As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This field's type comes from the eDGridViewFilterControl namespace, not from the Windows
    ''' Forms, Krypton or DotNetBar libraries that the other fields use.
    ''' </summary>
    Friend WithEvents BatteryDataGrid As eDGridViewFilterControl.eDDataGridViewFilterControl
    Friend WithEvents DutyDataGrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents eDPictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ButtonSpecHeaderGroup is a button drawn in a KryptonHeaderGroup's header, not a standalone
    ''' control. A header group shows it only while it sits in that group's ButtonSpecs collection.
    ''' </summary>
    Friend WithEvents GraphPrintB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents LoadID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentAmp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromMinute As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToMinute As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' A ToolStripMenuItem is shown only while it is in the Items collection of a menu strip or
    ''' context menu.
    ''' </summary>
    Friend WithEvents ChangeLoadTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertLoadTM As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ButtonSpecAny is the general Krypton button spec. It appears only after it is added to some
    ''' Krypton control's ButtonSpecs collection.
    ''' </summary>
    Friend WithEvents eDSuperToolTipB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDSupportB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents ProjectDetailsG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents SaveB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents StoredCalculationG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents OpenB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDBaseLoadAddB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDBaseLoadUpdateB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDNewLoadAddB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDNewLoadInsertB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDNewLoadUpdateB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents RandomLoadCB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents GraphGenerateB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents GraphChangeB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    ''' <summary>
    ''' Like the ButtonSpecAny fields above, these two buttons do nothing until they are placed in a
    ''' ButtonSpecs collection.
    ''' </summary>
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny

    ''' <summary>
    ''' Private to this form and not Shared, so each open instance of the form keeps its own value.
    ''' It reads 0 until code assigns it.
    ''' </summary>
    Private eDCellNo As Double  'Global variable for Cell No.
    ''' <summary>
    ''' Holds Nothing until code assigns a table, so touching a member before then throws a
    ''' NullReferenceException. Each form instance has its own reference.
    ''' </summary>
    Private eDDataTable As DataTable ' Global Variable for Datatable

End Class
