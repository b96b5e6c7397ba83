Partial Class eDBusbarSelectionF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Windows Form Designer generated code "
#End Region
End Class
