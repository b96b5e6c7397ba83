' Declares the control fields of a Krypton-styled form as the designer-generated half of a partial
' class, whose other half supplies layout and logic. Each control field is declared WithEvents, so
' methods in the class can attach to its events through Handles clauses. The numeric inputs are
' DevComponents DoubleInput editors, placed under Krypton header groups whose
' ButtonSpecHeaderGroup entries act as header buttons.
Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class eDNeutral_IS3043F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Button specs such as this one are not controls in their own right; they draw as buttons
    ''' inside a header group's header, and WithEvents lets a Click handler be bound to them.
    ''' </summary>
    Friend WithEvents eDPhaseConductorB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents CorrosionConditionG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents eDCorrosionProtectionB As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents eD1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents SCCurrentHG As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents CalculateBS As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents SelectBS As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' DoubleInput editors expose their content as a Double Value, so code reading these fields
    ''' gets numbers without parsing text.
    ''' </summary>
    Friend WithEvents UnbalancedAllowedT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NeutralCurrentT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents NeutralLoadOnT As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' ComboItem is the DevComponents entry type used in ComboBoxEx lists; these two are the only
    ''' such entries declared here.
    ''' </summary>
    Friend WithEvents ComboItem15 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem16 As DevComponents.Editors.ComboItem
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SCCurrentT As DevComponents.Editors.DoubleInput
    Friend WithEvents PrimaryvoltageT As DevComponents.Editors.DoubleInput
    Friend WithEvents SecondaryvoltageT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TrkVARatingT As DevComponents.Editors.DoubleInput
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PercentageimpedanceT As DevComponents.Editors.DoubleInput
    Friend WithEvents eDKL12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eDKL11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ShortCircuitCurrentT As DevComponents.Editors.DoubleInput

    ''' <summary>
    ''' A DataView gives a filtered and sorted view over a DataTable; this field has no initializer,
    ''' so it stays Nothing until code assigns it, and any use before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private eDDataTableView As DataView
    ''' <summary>
    ''' Like the DataView field above, this is Private and not WithEvents. It is the pop-up window
    ''' that the Load fills with the transformer neutral-current panel.
    ''' </summary>
    Private eDPopUpForm As New eDPopUpF

End Class
