Partial Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
