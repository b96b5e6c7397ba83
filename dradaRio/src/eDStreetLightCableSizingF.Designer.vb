Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Docking
Partial Class eDStreetLightCableSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents FittingAmpTT As DevComponents.Editors.DoubleInput
    Friend WithEvents TotalLoadTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FittingWattsTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TotalPoleTT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TotalAmpTT As DevComponents.Editors.DoubleInput
    Friend WithEvents RoadLengthForVoltageDropTT As DevComponents.Editors.DoubleInput
    Friend WithEvents VoltDropForRoadLengthTT As DevComponents.Editors.DoubleInput
    Friend WithEvents PreLoadT As DevComponents.Editors.DoubleInput
    Friend WithEvents ChockLossT As DevComponents.Editors.DoubleInput
    Friend WithEvents PowerFactorT As DevComponents.Editors.DoubleInput
    Friend WithEvents SpanT As DevComponents.Editors.DoubleInput
    Friend WithEvents FixtureWattT As DevComponents.Editors.DoubleInput
    Friend WithEvents VoltageT As DevComponents.Editors.DoubleInput
    Friend WithEvents RoadLengthForVoltDropRB As System.Windows.Forms.RadioButton
    Friend WithEvents VoltageDropRoadLengthRB As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ArrangementT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents CableImpedanceT As DevComponents.Editors.DoubleInput
    Friend WithEvents CableReactanceT As DevComponents.Editors.DoubleInput
    Friend WithEvents CableResistanceT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FittingTypeT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents PoleDataGridTT As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Label30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label36 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDHighlighter As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents CableDataGridT As eDGridViewFilterControl.eDDataGridViewFilterControl
    Friend WithEvents CableDataG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ResultG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents InputsG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents CableSelectionG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents eDTabControl As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents ResultB As ComponentFactory.Krypton.Navigator.ButtonSpecNavigator
    Friend WithEvents InputTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ResultsTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents SavedTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents RetrieveTabT As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents eDImageList As System.Windows.Forms.ImageList
    Friend WithEvents eDSuperTooltip As DevComponents.DotNetBar.SuperTooltip
End Class
