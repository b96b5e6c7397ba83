' Stand-in for ReoGrid's companion namespace unvell.Common, written from this project's calls.
Namespace unvell.Common

    Public Class Toolkit
        ''' <summary>Font sizes offered in the size list of a sheet's toolbar.</summary>
        Public Shared ReadOnly FontSizeList As Single() = {5.0F, 6.0F, 7.0F, 8.0F, 9.0F, 10.0F, 10.5F, 11.0F, 12.0F, 14.0F, 16.0F, 18.0F, 20.0F, 22.0F, 24.0F, 26.0F, 28.0F, 36.0F, 48.0F, 72.0F}
    End Class

End Namespace
