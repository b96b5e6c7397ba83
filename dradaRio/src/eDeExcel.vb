' On load, the form takes the spreadsheet's current worksheet, clears the library table filter,
' takes the table from its own Tag and copies that table's headers and values into the worksheet.
Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO.OpenExcel
Imports unvell.ReoGrid.DataFormat
Imports eDcrypt
Imports Newtonsoft.Json


Partial Public Class eDeExcel
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private WithEvents eDFormulaeBox As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Private WithEvents eDStatusStrip As StatusStrip
    Private WithEvents eDSSLabel As ToolStripStatusLabel
    Private WithEvents eDSSRangeInfo As ToolStripStatusLabel

    Private Sub eDeExcel_Load(sender As Object, e As EventArgs) Handles Me.Load
        eDWorksheet = eDSpreadSheet.CurrentWorksheet
        dradaRioGlobals.dradaRioLibraryTableClearFilter()
        ' Tag must already hold the library table when the form loads, because LoadDatabase reads
        ' it straight away.
        eDLibraryTable = Tag
        LoadDatabase()
    End Sub

    ''' <summary>
    ''' Fills the sheet from the library table: one sheet column per table column, headed by the
    ''' column name, and one sheet row per table row.
    ''' </summary>
    Private Sub LoadDatabase()
        ' Math.Max keeps the sheet at least one row and one column, so a table with 0 rows still
        ' yields a 1-row sheet.
        eDWorksheet.SetRows(Math.Max(eDLibraryTable.Rows.Count, 1))
        eDWorksheet.SetCols(Math.Max(eDLibraryTable.Columns.Count, 1))
        For j As Integer = 0 To eDLibraryTable.Columns.Count - 1
            eDWorksheet.ColumnHeaders.Item(j).Text = eDLibraryTable.Columns(j).ColumnName
        Next
        For i As Integer = 0 To eDLibraryTable.Rows.Count - 1
            For j As Integer = 0 To eDLibraryTable.Columns.Count - 1
                ' Cell (i, j) receives row i's value in column j, matching the header order set
                ' above.
                eDWorksheet(i, j) = eDLibraryTable.Rows(i)(j)
            Next
        Next
    End Sub

End Class
