Partial Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public WithEvents eDBusbarParametersFlyout As DevComponents.DotNetBar.Controls.Flyout
End Class
