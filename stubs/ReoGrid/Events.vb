' Stand-in for ReoGrid's unvell.ReoGrid.Events namespace, written from this project's calls.
Namespace unvell.ReoGrid.Events

    ''' <summary>Raised after the user ends editing a cell; handlers may change NewData or cancel.</summary>
    Public Class CellAfterEditEventArgs
        Inherits EventArgs

        Public Sub New(cell As Cell, newData As Object)
            Me.Cell = cell
            Me.NewData = newData
            Me.EndReason = EndEditReason.NormalFinish
        End Sub

        Public ReadOnly Property Cell As Cell
        Public Property NewData As Object
        Public Property EndReason As EndEditReason
    End Class

    Public Class RangeEventArgs
        Inherits EventArgs

        Public Sub New(range As RangePosition)
            Me.Range = range
        End Sub

        Public ReadOnly Property Range As RangePosition
    End Class

End Namespace
