Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Validator
Partial Class eDCableSelectionLVF
    Inherits KryptonForm

    Friend WithEvents FullLoadCurrentTT As DoubleInput
    Friend WithEvents OperatingLoadT As DoubleInput
    Friend WithEvents PhaseConductorT As ComboBoxEx
    Friend WithEvents Label11 As KryptonLabel
    Friend WithEvents Label2 As KryptonLabel
    Friend WithEvents SelectCableDataGridTT As DataGridViewX
    Friend WithEvents Label24 As KryptonLabel
    Friend WithEvents Label37 As KryptonLabel
    Friend WithEvents eDHighlighter As Highlighter
    Friend WithEvents SelectCableG As KryptonHeaderGroup
    Friend WithEvents CalculatedParameterG As KryptonHeaderGroup
    Friend WithEvents CableConfigurationG As KryptonHeaderGroup
    Friend WithEvents eDTabControl As KryptonNavigator
    Friend WithEvents ResultB As ButtonSpecNavigator
    Friend WithEvents InputTabT As KryptonPage
    Friend WithEvents ResultsTabT As KryptonPage
    Friend WithEvents SavedTabT As KryptonPage
    Friend WithEvents RetrieveTabT As KryptonPage
    Friend WithEvents eDSuperTooltip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents eDSuperToolTipB As ButtonSpecAny
    Friend WithEvents eDSupportB As ButtonSpecAny
    Friend WithEvents ConfiTabT As KryptonPage
    Friend WithEvents KryptonLabel1 As KryptonLabel
    Friend WithEvents InsulationTypeT As ComboBoxEx
    Friend WithEvents KryptonLabel2 As KryptonLabel
    Friend WithEvents ArmourTypeT As ComboBoxEx
    Friend WithEvents KryptonLabel3 As KryptonLabel
    Friend WithEvents CoreT As ComboBoxEx
    Friend WithEvents KryptonLabel4 As KryptonLabel
    Friend WithEvents ArmourT As ComboBoxEx
    Friend WithEvents KryptonLabel5 As KryptonLabel
    Friend WithEvents PhaseT As ComboBoxEx
    Friend WithEvents ComboItem1 As ComboItem
    Friend WithEvents ComboItem2 As ComboItem
    Friend WithEvents CurrentCarringCapacityG As KryptonHeaderGroup
    Friend WithEvents KryptonLabel11 As KryptonLabel
    Friend WithEvents OperatingVoltageT As ComboBoxEx
    Friend WithEvents UnitT As ComboBoxEx
    Friend WithEvents ComboItem3 As ComboItem
    Friend WithEvents ComboItem4 As ComboItem
    Friend WithEvents KryptonLabel6 As KryptonLabel
    Friend WithEvents OperatingPFT As DoubleInput
    Friend WithEvents NominalVoltageDropG As KryptonHeaderGroup
    Friend WithEvents CableLengthT As DoubleInput
    Friend WithEvents KryptonLabel7 As KryptonLabel
    Friend WithEvents NominalVoltageDropLimitT As DoubleInput
    Friend WithEvents KryptonLabel9 As KryptonLabel
    Friend WithEvents KryptonLabel10 As KryptonLabel
    Friend WithEvents ShortCircuitRatingG As KryptonHeaderGroup
    Friend WithEvents TripTimeT As DoubleInput
    Friend WithEvents KryptonLabel8 As KryptonLabel
    Friend WithEvents SCCurrentT As DoubleInput
    Friend WithEvents KryptonLabel13 As KryptonLabel
    Friend WithEvents KryptonLabel14 As KryptonLabel
    Friend WithEvents KryptonLabel15 As KryptonLabel
    Friend WithEvents DeratingFactorG As KryptonHeaderGroup
    Friend WithEvents SelectedDFT As DoubleInput
    Friend WithEvents KryptonLabel16 As KryptonLabel
    Friend WithEvents AmbientTempT As ComboBoxEx
    Friend WithEvents GroupFactorDFT As DoubleInput
    Friend WithEvents KryptonLabel17 As KryptonLabel
    Friend WithEvents KryptonLabel18 As KryptonLabel
    Friend WithEvents InstalationMethodT As ComboBoxEx
End Class
