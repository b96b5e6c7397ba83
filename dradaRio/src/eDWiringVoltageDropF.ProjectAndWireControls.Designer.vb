Imports DevComponents.DotNetBar.Controls
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports System.Windows.Forms
Imports DevComponents.Editors

Partial Class eDWiringVoltageDropF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Friend WithEvents eDVA As DevComponents.Editors.ComboItem
    Friend WithEvents eDW As DevComponents.Editors.ComboItem
    Friend WithEvents eDHP As DevComponents.Editors.ComboItem
    Friend WithEvents eDSuperToolTipB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDSupportB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents ProjectDetailsG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents SaveB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ProjectNameT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EquipmentIDT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents eDKLProjectName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDKLRemarks As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RemarksT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents eDKLEquipmentID As ComponentFactory.Krypton.Toolkit.KryptonLabel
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
    Friend WithEvents OpenB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ReportB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents DeleteB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CreateCopyB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents SavedDataGridT As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ProjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RevisionDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoltDropCB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents MaxCircuitLengthCB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ConductorMaterialT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents CoreT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SupplierT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents WireSizeT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDCM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents eDSelectB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDFilterB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents T1TabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDWireDataGrid As eDGridViewFilterControl.eDDataGridViewFilterControl
End Class
