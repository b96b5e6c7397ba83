' Stand-in for the Jet OLE DB provider's OleDbDataAdapter and OleDbCommandBuilder (System.Data.OleDb).
' Fill and Update are done by Mono.Data.Sqlite's SqliteDataAdapter; the command builder is its SqliteCommandBuilder,
' which writes the UPDATE, INSERT and DELETE commands from the key of the table (a Jet COUNTER column).
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits ComponentModel.Component

        Friend ReadOnly Sqlite As New SqliteDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Dim eDSelect As New OleDbCommand(selectCommandText, selectConnection)
            Sqlite.SelectCommand = eDSelect.CreateSqliteCommand(selectCommandText)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Update(dataTable)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    Public Class OleDbCommandBuilder
        Inherits ComponentModel.Component

        Private ReadOnly eDBuilder As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            eDBuilder = New SqliteCommandBuilder(adapter.Sqlite)
            ' Rows are found by their key alone: SQLite keeps a value as it was written (a date as '2024-01-02', a number
            ' as text), so comparing every column with the value read back would miss rows that Jet finds.
            eDBuilder.ConflictOption = ConflictOption.OverwriteChanges
        End Sub

        Public Property QuotePrefix As String
            Get
                Return eDBuilder.QuotePrefix
            End Get
            Set(ByVal value As String)
                eDBuilder.QuotePrefix = value
            End Set
        End Property

        Public Property QuoteSuffix As String
            Get
                Return eDBuilder.QuoteSuffix
            End Get
            Set(ByVal value As String)
                eDBuilder.QuoteSuffix = value
            End Set
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then eDBuilder.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
