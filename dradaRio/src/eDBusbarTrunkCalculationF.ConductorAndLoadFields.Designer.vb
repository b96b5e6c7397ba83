Partial Class eDBusbarTrunkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents Line18 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents NeutralConductor As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem36 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem37 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem38 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem39 As DevComponents.Editors.ComboItem
    Friend WithEvents Line19 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents IEarthConductor As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem32 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem33 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem34 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem35 As DevComponents.Editors.ComboItem
    Friend WithEvents Label39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDTapOffLoadFlyPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents eDBaseLoadFlyCloseB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PECNGroungG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents AddLoadB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents InsertLoadB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ChangeLoadB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents UnitT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents eDKW As DevComponents.Editors.ComboItem
    Friend WithEvents eDHP As DevComponents.Editors.ComboItem
    Friend WithEvents eDKVA As DevComponents.Editors.ComboItem
    Friend WithEvents eDKVAR As DevComponents.Editors.ComboItem
    Friend WithEvents eDAMP As DevComponents.Editors.ComboItem
    Friend WithEvents LoadT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents DistanceT As DevComponents.Editors.DoubleInput
    Friend WithEvents Label1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDSelectBusbarDGT As eDGridViewFilterControl.eDDataGridViewFilterControl
    Friend WithEvents eDSelectedBusbarPFlyPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents eDResultantParametersFlyCloseB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents VoltageRatingTT As DevComponents.Editors.DoubleInput
End Class
