Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator

Partial Class eDHarmonicsKFactorF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
