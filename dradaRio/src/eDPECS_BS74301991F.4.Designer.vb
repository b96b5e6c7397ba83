Partial Class eDPECS_BS74301991F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
