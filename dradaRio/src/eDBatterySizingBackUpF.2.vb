Partial Public Class eDBatterySizingBackUpF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


End Class
