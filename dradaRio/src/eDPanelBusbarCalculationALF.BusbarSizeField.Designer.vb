Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public WithEvents BusbarSizeMMT As DevComponents.DotNetBar.Controls.ComboBoxEx
End Class
