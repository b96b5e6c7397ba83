Partial Class eDeExcel
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
