Partial Class eDLightningProtectionIECF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public WithEvents eDFlyOut As DevComponents.DotNetBar.Controls.Flyout
End Class
