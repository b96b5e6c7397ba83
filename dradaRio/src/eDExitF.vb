''' <summary>
''' Asks before the program closes: Yes gives DialogResult.OK, which closes it; No keeps it open.
''' </summary>
Public Class eDExitF

End Class
