Imports System.Resources

Namespace My.Resources

    ''' <summary>
    ''' The program's own images, read from Resources.resx (embedded as dradaRio.Resources).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As ResourceManager

        Friend ReadOnly Property ResourceManager As ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New ResourceManager("dradaRio.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property dradaRio As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dradaRio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dradaRio16 As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dradaRio16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dradaRioRound32 As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dradaRioRound32"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
