Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
