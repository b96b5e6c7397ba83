Partial Public Class eDEarthingNetworkCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Pipe and Rod"

#Region "Pipe"

    ''' <summary>
    ''' The input editors are Private while labels and combo items are Friend. Only code inside this
    ''' class can read or set the entered values; other code in the assembly can reach the labels
    ''' but not the inputs.
    ''' </summary>
    Private WithEvents PECNBMaterialT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents PECNBShapeT As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents PECNBConductorLengthT As DevComponents.Editors.DoubleInput
    Private WithEvents PECNBResiAt20T As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' The station quantity fields are DoubleInput, so a quantity arrives as a Double. Any use as a
    ''' whole count needs an explicit conversion.
    ''' </summary>
    Private WithEvents PipeStationQtyHDATT As DevComponents.Editors.DoubleInput
    Private WithEvents PipeResiTT As DevComponents.Editors.DoubleInput
    Private WithEvents PipeHDATT As DevComponents.Editors.DoubleInput
    Private WithEvents PipeStationQtyResiTT As DevComponents.Editors.DoubleInput
#End Region

#Region "Rod"

    Private WithEvents RodStationQtyHDATT As DevComponents.Editors.DoubleInput
    Private WithEvents RodResiTT As DevComponents.Editors.DoubleInput
    Private WithEvents RodHDATT As DevComponents.Editors.DoubleInput
    Private WithEvents RodStationQtyResiTT As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' Regions only group the source. SCClearingTimeT belongs to the whole class and is not scoped
    ''' to the rod set.
    ''' </summary>
    Private WithEvents SCClearingTimeT As DevComponents.Editors.DoubleInput
#End Region

#End Region

#Region "Mesh"

    Private WithEvents MeshResiT As DevComponents.Editors.DoubleInput
    Private WithEvents MeshLengthT As DevComponents.Editors.DoubleInput
    Private WithEvents MeshHDAT As DevComponents.Editors.DoubleInput
    Private WithEvents MeshMaterialT As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' The pit count is a Double, not an Integer, so it needs the same conversion as the
    ''' quantities.
    ''' </summary>
    Private WithEvents MeshNoOfPitsT As DevComponents.Editors.DoubleInput
#End Region

End Class
