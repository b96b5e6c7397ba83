Partial Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private WithEvents eDHarmonicFlyout As DevComponents.DotNetBar.Controls.Flyout
    Private WithEvents eDProtectedDeviceFlyOut As DevComponents.DotNetBar.Controls.Flyout
End Class
