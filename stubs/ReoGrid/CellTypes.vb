' Stand-in for ReoGrid's unvell.ReoGrid.CellTypes namespace, written from this project's calls.
Namespace unvell.ReoGrid.CellTypes

    ''' <summary>
    ''' A cell body that lets the user pick the cell's value from a list. Assigning one to a cell's
    ''' Data puts the list on the cell and keeps the cell's value.
    ''' </summary>
    Public Class DropdownListCell
        Private ReadOnly mItems As New List(Of Object)

        Public Sub New(ParamArray candidates As Object())
            If candidates IsNot Nothing Then mItems.AddRange(candidates)
        End Sub

        Public ReadOnly Property Items As List(Of Object)
            Get
                Return mItems
            End Get
        End Property
    End Class

End Namespace
