Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
