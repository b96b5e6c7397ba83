Partial Class eDRelaySettingCalculationF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
