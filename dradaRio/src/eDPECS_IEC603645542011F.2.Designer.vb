Partial Class eDPECS_IEC603645542011F
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
