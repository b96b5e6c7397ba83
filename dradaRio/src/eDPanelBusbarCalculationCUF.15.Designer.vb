Partial Class eDPanelBusbarCalculationCUF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
