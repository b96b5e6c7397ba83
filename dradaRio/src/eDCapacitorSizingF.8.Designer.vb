Partial Class eDCapacitorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
