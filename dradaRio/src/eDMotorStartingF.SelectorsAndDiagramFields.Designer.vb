Imports Microsoft.VisualBasic.PowerPacks
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports eDGridViewFilterControl
Partial Class eDMotorStartingF
    Inherits KryptonForm

    Friend WithEvents KryptonLabel54 As KryptonLabel
    Friend WithEvents KryptonLabel52 As KryptonLabel
    Friend WithEvents KryptonLabel50 As KryptonLabel
    Friend WithEvents KryptonLabel48 As KryptonLabel
    Friend WithEvents KryptonLabel51 As KryptonLabel
    Friend WithEvents KryptonLabel49 As KryptonLabel
    Friend WithEvents KryptonLabel56 As KryptonLabel
    Friend WithEvents KryptonLabel55 As KryptonLabel
    Friend WithEvents KryptonLabel29 As KryptonLabel
    Friend WithEvents KryptonHeaderGroup2 As KryptonHeaderGroup
    Friend WithEvents LabelX42 As KryptonLabel
    Friend WithEvents LabelX33 As KryptonLabel
    Friend WithEvents KryptonLabel15 As KryptonLabel
    Friend WithEvents BusbarVLimitT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel1 As KryptonLabel
    Friend WithEvents SourceSCMVAT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel59 As KryptonLabel
    Friend WithEvents HTLTCableT As ButtonSpecHeaderGroup
    Friend WithEvents SelectCableB As ButtonSpecHeaderGroup
    Friend WithEvents SelectTRB As ButtonSpecHeaderGroup
    Friend WithEvents KryptonLabel65 As KryptonLabel
    Friend WithEvents MotorFLPFSINT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel17 As KryptonLabel
    Friend WithEvents TotalImpOhmTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel47 As KryptonLabel
    Friend WithEvents eDImageList As System.Windows.Forms.ImageList
    Friend WithEvents TransformerGrid As eDDataGridViewFilterControl
    Friend WithEvents CableGrid As eDDataGridViewFilterControl
    Friend WithEvents KryptonLabel43 As KryptonLabel
    Friend WithEvents KryptonLabel16 As KryptonLabel
    Friend WithEvents MotorTVoltPhTT As DevComponents.Editors.DoubleInput
    Friend WithEvents TRBaseLoadPFT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel33 As KryptonLabel
    Friend WithEvents BusbarVoltLineTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel25 As KryptonLabel
    Friend WithEvents MotorTVoltLineTT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel36 As KryptonLabel
    Friend WithEvents KryptonLabel35 As KryptonLabel
    Friend WithEvents KryptonPage1 As KryptonPage
    Friend WithEvents KryptonHeaderGroup1 As KryptonHeaderGroup
    Private WithEvents ShapeContainer2 As ShapeContainer
    Private WithEvents ShapeContainer3 As ShapeContainer
    Private WithEvents LineShape3 As LineShape
    Private WithEvents OvalShape6 As OvalShape
    Private WithEvents LineShape7 As LineShape
    Private WithEvents OvalShape7 As OvalShape
    Private WithEvents OvalShape8 As OvalShape
    Private WithEvents LineShape8 As LineShape
    Private WithEvents LineShape9 As LineShape
    Private WithEvents LineShape10 As LineShape
    Private WithEvents OvalShape9 As OvalShape
    Private WithEvents OvalShape10 As OvalShape
    Friend WithEvents eDSaveProject As ButtonSpecAny
    Friend WithEvents eDOpenProject As ButtonSpecAny
    Friend WithEvents CableSizeTT As DevComponents.Editors.DoubleInput
    Friend WithEvents CableLTT As DevComponents.Editors.DoubleInput
    Friend WithEvents MotorkWTT As DevComponents.Editors.DoubleInput
    Friend WithEvents TRkVATT As DevComponents.Editors.DoubleInput
    Friend WithEvents TRBaseLoadTT As DevComponents.Editors.DoubleInput
    Friend WithEvents MotorRatedVTT As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents KryptonPanel1 As KryptonPanel
End Class
