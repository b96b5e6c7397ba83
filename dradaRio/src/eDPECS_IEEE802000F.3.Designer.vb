Partial Class eDPECS_IEEE802000F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
