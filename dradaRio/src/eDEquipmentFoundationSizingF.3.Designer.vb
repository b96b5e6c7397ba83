Partial Class eDEquipmentFoundationSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
