Partial Class eDPanelBusbarCalculationALF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public WithEvents BusbarArrangementT As DevComponents.DotNetBar.Controls.ComboBoxEx
End Class
