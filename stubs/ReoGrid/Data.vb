' Stand-in for ReoGrid's unvell.ReoGrid.Data namespace (column filter), written from this project's calls.
Namespace unvell.ReoGrid.Data

    Public Enum AutoColumnFilterUI
        NoGUI
        DropdownButton
        DropdownButtonAndPanel
    End Enum

    ''' <summary>
    ''' A filter over columns of a worksheet: the last title row (with no title rows, the column
    ''' header) shows a button in each filtered column, and choosing a value hides the rows below
    ''' whose cell in that column differs.
    ''' </summary>
    Public Class AutoColumnFilter
        Private ReadOnly mSheet As Worksheet
        Private ReadOnly mChoice As New Dictionary(Of Integer, String)

        Friend Sub New(sheet As Worksheet, startCol As Integer, endCol As Integer, titleRows As Integer, ui As AutoColumnFilterUI)
            mSheet = sheet
            Me.StartColumn = startCol
            Me.EndColumn = endCol
            Me.TitleRows = titleRows
            Me.UI = ui
        End Sub

        Public ReadOnly Property StartColumn As Integer
        Public ReadOnly Property EndColumn As Integer
        Public ReadOnly Property TitleRows As Integer
        Public ReadOnly Property UI As AutoColumnFilterUI

        ''' <summary>Distinct texts of the column below the title rows.</summary>
        Public Function GetDistinctItems(col As Integer) As List(Of String)
            Dim items As New List(Of String)
            For r As Integer = TitleRows To mSheet.RowCount - 1
                Dim t As String = mSheet.GetCellText(r, col)
                If Not items.Contains(t) Then items.Add(t)
            Next
            items.Sort()
            Return items
        End Function

        ''' <summary>Keeps only rows whose text in col equals value; Nothing shows all rows again.</summary>
        Public Sub Apply(col As Integer, value As String)
            If value Is Nothing Then mChoice.Remove(col) Else mChoice(col) = value
            For r As Integer = TitleRows To mSheet.RowCount - 1
                Dim show As Boolean = True
                For Each kv In mChoice
                    If mSheet.GetCellText(r, kv.Key) <> kv.Value Then show = False
                Next
                If show Then mSheet.ShowRows(r, 1) Else mSheet.HideRows(r, 1)
            Next
        End Sub
    End Class

End Namespace
