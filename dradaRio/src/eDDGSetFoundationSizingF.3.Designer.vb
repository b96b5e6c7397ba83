Partial Class eDDGSetFoundationSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
