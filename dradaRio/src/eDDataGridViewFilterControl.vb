Imports System.ComponentModel

''' <summary>
''' A DataGridView with column filters. A right click on a column header opens a menu of that
''' column's distinct values; picking one adds "[Column] = 'value'" to FilterString, and
''' FilterStringChanged tells the owner, which applies it to the grid's binding source.
''' </summary>
Namespace Global.eDGridViewFilterControl

    ''' <summary>
    ''' Only OnColumnHeaderMouseClick reads this. SortColumn, XPSortOnly and InvisibleSorting stop
    ''' the right-click filter menu, and every other value, NotDefined included, lets it open.
    ''' </summary>
    Public Enum ADGVColumnHeaderCellBehavior
        NotDefined
        Empty
        SortColumn
        SortProgrammatically
        SortAndFilterButtons
        SortAndFilterMenu
        SortingFiltering
        InvisibleSorting
        CheckBox
        AutoSuggest
        XPFilterOnly
        XPSortOnly
    End Enum

    Public Enum eDDGVFilterMenuDateTimeGrouping
        None
        ShowAll
        Everything
        ByYear
        Years
        ByMonth
        Month
        PerMonth
        GroupByYearMonthDay
        WrapYearsMonths
        SortByDateTime
    End Enum

    Public Class eDDataGridViewFilterControl
        Inherits DataGridView

        ''' <summary>
        ''' Starts as an empty string, not Nothing, so FilterString can be compared with "" before
        ''' any filter is set.
        ''' </summary>
        Private eDFilterString As String = ""
        ''' <summary>
        ''' Holds one condition per column, keyed by DataPropertyName, or by Name when that is
        ''' empty. A new pick for a column overwrites its entry, so each column filters on one value
        ''' at a time.
        ''' </summary>
        Private ReadOnly eDColumnFilters As New Dictionary(Of String, String)
        Private ReadOnly eDFilterMenu As New ContextMenuStrip

        ''' <summary>
        ''' Raised when the stored filter changes and the caller asks for it, and after a data
        ''' source change while a filter is set. Handlers read FilterString.
        ''' </summary>
        Public Event FilterStringChanged As EventHandler

        ''' <summary>
        ''' A row selected from code leaves it the only selected row while MultiSelect is off, as the
        ''' callers expect (Mono's grid keeps the earlier row selected too).
        ''' </summary>
        Protected Overrides Sub SetSelectedRowCore(ByVal rowIndex As Integer, ByVal selected As Boolean)
            ' ToList copies the selected rows first, so deselecting them inside the loop does not
            ' change the collection being walked.
            If selected AndAlso Not MultiSelect Then
                For Each eDRow As DataGridViewRow In SelectedRows.Cast(Of DataGridViewRow)().ToList()
                    If eDRow.Index <> rowIndex Then MyBase.SetSelectedRowCore(eDRow.Index, False)
                Next
            End If
            MyBase.SetSelectedRowCore(rowIndex, selected)
        End Sub

        Public Property DefaultCellBehavior As ADGVColumnHeaderCellBehavior = ADGVColumnHeaderCellBehavior.SortAndFilterMenu
        Public Property DefaultDateTimeGrouping As eDDGVFilterMenuDateTimeGrouping = eDDGVFilterMenuDateTimeGrouping.None

        ''' <summary>The row filter, in DataView RowFilter syntax; empty when nothing is filtered.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property FilterString As String
            Get
                Return eDFilterString
            End Get
        End Property

        ''' <summary>Sets the whole filter at once and tells the owner.</summary>
        Public Sub LoadFilter(ByVal filter As String, ByVal sorting As String)
            ' After this the loaded text lives only in eDFilterString. The next menu pick or
            ' single-column clear rebuilds the filter from the emptied dictionary.
            eDColumnFilters.Clear()
            eDSetFilter(If(filter, ""), True)
        End Sub

        ''' <summary>Removes every filter; the owner is told when fireEvent is True.</summary>
        Public Sub ClearFilter(Optional ByVal fireEvent As Boolean = False, Optional ByVal column As DataGridViewColumn = Nothing)
            If column IsNot Nothing Then
                eDColumnFilters.Remove(column.DataPropertyName)
                eDSetFilter(eDJoinColumnFilters(), fireEvent)
                Exit Sub
            End If
            eDColumnFilters.Clear()
            eDSetFilter("", fireEvent)
        End Sub

        ''' <summary>The filter stays across a new data source: the owner is told again, so it applies it to the new one.</summary>
        Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            If eDFilterString <> "" Then RaiseEvent FilterStringChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub eDSetFilter(ByVal eDFilter As String, ByVal eDFireEvent As Boolean)
            eDFilterString = eDFilter
            If eDFireEvent Then RaiseEvent FilterStringChanged(Me, EventArgs.Empty)
        End Sub

        Private Function eDJoinColumnFilters() As String
            ' The entries "[kW] = 7.5" and "Convert([Type], 'System.String') = 'DOL'" become "[kW]
            ' = 7.5 AND Convert([Type], 'System.String') = 'DOL'". An empty dictionary gives "".
            Return String.Join(" AND ", eDColumnFilters.Values)
        End Function

        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            ' The base handler runs first, so ordinary header clicks behave as usual. Only right
            ' clicks on a real column go on.
            If e.Button <> MouseButtons.Right OrElse e.ColumnIndex < 0 Then Exit Sub
            If DefaultCellBehavior = ADGVColumnHeaderCellBehavior.SortColumn OrElse DefaultCellBehavior = ADGVColumnHeaderCellBehavior.XPSortOnly OrElse DefaultCellBehavior = ADGVColumnHeaderCellBehavior.InvisibleSorting Then Exit Sub
            Dim eDColumn = Columns(e.ColumnIndex)
            Dim eDName = If(String.IsNullOrEmpty(eDColumn.DataPropertyName), eDColumn.Name, eDColumn.DataPropertyName)
            eDFilterMenu.Items.Clear()
            Dim eDClear = eDFilterMenu.Items.Add("(All)")
            ' Removes only this column's condition and keeps the others. The lambda captures
            ' eDName, so the item acts on the column the menu was opened for.
            AddHandler eDClear.Click, Sub()
                                          eDColumnFilters.Remove(eDName)
                                          eDSetFilter(eDJoinColumnFilters(), True)
                                      End Sub
            ' SortedSet drops repeated values and orders them as text, so "10" comes before "9"
            ' even in a numeric column.
            Dim eDValues As New SortedSet(Of String)
            For Each eDRow As DataGridViewRow In Rows
                If eDRow.IsNewRow Then Continue For
                Dim eDValue = eDRow.Cells(e.ColumnIndex).Value
                ' Nothing and DBNull cells add no item, so an empty cell cannot be picked as a
                ' filter.
                If eDValue IsNot Nothing AndAlso Not IsDBNull(eDValue) Then eDValues.Add(eDValue.ToString())
            Next
            For Each eDText As String In eDValues
                Dim eDItem As New ToolStripMenuItem(eDText)
                Dim eDCondition = eDCreateCondition(eDName, eDColumn.ValueType, eDText)
                eDItem.Checked = eDColumnFilters.ContainsKey(eDName) AndAlso eDColumnFilters(eDName) = eDCondition
                AddHandler eDItem.Click, Sub()
                                             eDColumnFilters(eDName) = eDCondition
                                             eDSetFilter(eDJoinColumnFilters(), True)
                                         End Sub
                eDFilterMenu.Items.Add(eDItem)
            Next
            ' Cursor.Position is in screen coordinates, and Show with a control expects that
            ' control's client coordinates.
            eDFilterMenu.Show(Me, PointToClient(Cursor.Position))
        End Sub

        Private Shared Function eDCreateCondition(ByVal eDName As String, ByVal eDType As Type, ByVal eDText As String) As String
            ' Brackets let names with spaces work. A closing bracket inside the name is escaped
            ' with a backslash, so "Rating [kW]" becomes "[Rating [kW\]]".
            Dim eDColumn = "[" & eDName.Replace("]", "\]") & "]"
            If eDType IsNot Nothing AndAlso (eDType Is GetType(Double) OrElse eDType Is GetType(Single) OrElse eDType Is GetType(Decimal) OrElse eDType Is GetType(Integer) OrElse eDType Is GetType(Long) OrElse eDType Is GetType(Short)) Then
                ' Numeric columns compare as numbers. The text came from ToString in the current
                ' culture, is parsed back in that culture and is written with the invariant "."
                ' separator, so a Double 7.5 gives "[kW] = 7.5".
                Return eDColumn & " = " & Convert.ToDouble(eDText).ToString(Globalization.CultureInfo.InvariantCulture)
            End If
            ' Other types compare as strings, with single quotes doubled: "Motor's" gives
            ' "Convert([Type], 'System.String') = 'Motor''s'".
            Return "Convert(" & eDColumn & ", 'System.String') = '" & eDText.Replace("'", "''") & "'"
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then eDFilterMenu.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The columns, found by name whatever its case (the code names VNo and VNO alike; Mono's own lookup matches case).</summary>
        Public Shadows ReadOnly Property Columns As eDColumnCollection
            Get
                Return CType(MyBase.Columns, eDColumnCollection)
            End Get
        End Property

        Protected Overrides Function CreateColumnsInstance() As DataGridViewColumnCollection
            Return New eDColumnCollection(Me)
        End Function
    End Class

    Public Class eDColumnCollection
        Inherits DataGridViewColumnCollection

        Public Sub New(ByVal eDGrid As DataGridView)
            MyBase.New(eDGrid)
        End Sub

        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As DataGridViewColumn
            Get
                ' Shadowing the string indexer hides every base Item overload of that name, so the
                ' integer one is declared again and passes straight through.
                Return MyBase.Item(index)
            End Get
        End Property

        Default Public Shadows ReadOnly Property Item(ByVal columnName As String) As DataGridViewColumn
            Get
                ' The exact-name base lookup goes first and gives Nothing on no match. The
                ' fallback then takes the first column whose name matches ignoring case, so "VNO"
                ' finds "VNo".
                Return If(MyBase.Item(columnName), Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) String.Equals(c.Name, columnName, StringComparison.OrdinalIgnoreCase)))
            End Get
        End Property
    End Class

End Namespace
