<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eDRelaySettingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EFTmsTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EFOperatingTimeTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EFPmsTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OCTmsTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OCOperatingTimeTT As DevComponents.Editors.DoubleInput
    Friend WithEvents OCPmsTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDHighlighter As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents Label13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EFDmtT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EFCTRationSecondaryT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EFAssumePST As DevComponents.Editors.DoubleInput
    Friend WithEvents Label22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EFFaultLevelT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OCDmtT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OCCTRationSecondaryT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OCCTRationPrimaryT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OCAssumePST As DevComponents.Editors.DoubleInput
    Friend WithEvents Label2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OCFaultLevelT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents EFRelayG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents OCRelayG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents EFRelayOPG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents OCRealyOPG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents eDTabControl As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents ResultB As ComponentFactory.Krypton.Navigator.ButtonSpecNavigator
    Friend WithEvents InputTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ResultsTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents SavedTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents RetrieveTabT As ComponentFactory.Krypton.Navigator.KryptonPage

    Friend WithEvents eDSuperTooltip As DevComponents.DotNetBar.SuperTooltip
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
    Friend WithEvents eDSaveProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenProject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents EFCTRationPrimaryT As DevComponents.Editors.DoubleInput
    Private eDDataTable As DataTable
End Class
