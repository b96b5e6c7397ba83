Partial Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public WithEvents eDHarmonicsFlyOut As DevComponents.DotNetBar.Controls.Flyout
    Public WithEvents eDBankStageFlyout As DevComponents.DotNetBar.Controls.Flyout
End Class
