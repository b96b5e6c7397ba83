' Declares the designer-managed part of a Krypton form. The form has editors for the design ID,
' the designer and revision details, and a grid of saved entries whose header carries open,
' report, delete and copy buttons. It also has direction add, insert and change buttons and
' project save and open buttons. Every control is a Friend WithEvents field, so handlers bound
' with Handles clauses in the rest of the class follow whatever instance the field holds, and code
' anywhere in the assembly can reach them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDEarthResistivityCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DesignIDT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DesignByT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents eDKLDesignedID As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDKLDesignedBy As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDKLRevisionNo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RevisionDateT As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents RevisionNoT As DevComponents.DotNetBar.Controls.ComboBoxEx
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
    Friend WithEvents StoredCalculationG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    ''' <summary>
    ''' ButtonSpecHeaderGroup buttons are drawn in a header group's header rather than as standalone
    ''' controls, and their clicks come through the ButtonSpec's own Click event.
    ''' </summary>
    Friend WithEvents OpenB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    ''' <summary>
    ''' Each of these four columns is a text-box column, so its cells show and edit their values as
    ''' text.
    ''' </summary>
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DirectionADDB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DirectionInsertB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DirectionChangeB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDDummyButtonB As DevComponents.DotNetBar.ButtonX
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny

    ''' <summary>
    ''' Unlike the controls above, these fields are Private and not WithEvents, so only this class's
    ''' own code can read or change them.
    ''' </summary>
    Private eDDataTable As DataTable
    ''' <summary>
    ''' Declared as Long, so a cell number held here has a 64-bit range rather than Integer's 32-bit
    ''' range.
    ''' </summary>
    Private eDCellNo As Long
    Private TotalResistanceT As Double

End Class
