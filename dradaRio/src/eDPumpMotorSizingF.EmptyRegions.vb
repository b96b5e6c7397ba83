Imports eDCrypt.eDCrypt
Imports dradaRio.eDConstants

Partial Public Class eDPumpMotorSizingF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Common Pump Motor Sizing"
#Region "Declarations"
#End Region

#End Region

End Class
