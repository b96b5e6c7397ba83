' Stand-in for ReoGrid's unvell.ReoGrid.DataFormat namespace, written from this project's calls.
Namespace unvell.ReoGrid.DataFormat

    Public Enum CellDataFormatFlag
        General
        Number
        Text
    End Enum

    Public Class NumberDataFormatter

        ''' <summary>How a Number-formatted cell shows its value: decimals and thousands separator.</summary>
        Public Class NumberFormatArgs
            Public Property DecimalPlaces As Short = 2
            Public Property UseSeparator As Boolean

            Public Function Format(value As Double) As String
                Return value.ToString(If(UseSeparator, "N", "F") & DecimalPlaces.ToString())
            End Function
        End Class

    End Class

End Namespace
