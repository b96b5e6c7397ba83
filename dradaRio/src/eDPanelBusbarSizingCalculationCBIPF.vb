' Designer half of a Krypton form. It declares revision choices R3 to R10 and a revision-date
' label. A header group carries open, report, delete, copy and auto/manual button specs above a
' grid of project name, design ID, revision number and revision date, alongside save and open
' buttons and working fields. WithEvents lets handlers in any part of the partial class attach
' through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDPanelBusbarSizingCalculationCBIPF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents OpenB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutoManualCBT As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny

    ''' <summary>
    ''' Class-level Dim makes these Private fields; eDDouble starts at 0 and eDStringArray at
    ''' Nothing until assigned.
    ''' </summary>
    Dim eDDouble As Double
    Dim eDStringArray As String()

    ''' <summary>
    ''' The single As clause types all three names as Double, each starting at 0.
    ''' </summary>
    Dim NoofBB, NoofBBInterleaved, BBArea As Double

    ''' <summary>
    ''' Both names share the DataTable type and start as Nothing, so each must be assigned before
    ''' use.
    ''' </summary>
    Dim eDDataTable, eDDataTableT As DataTable

End Class
