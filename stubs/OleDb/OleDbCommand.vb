' Stand-in for the Jet OLE DB provider's OleDbCommand, OleDbParameter and OleDbParameterCollection (System.Data.OleDb).
' The Jet SQL is run by SQLite through Mono.Data.Sqlite after JetSql.Translate; on a workbook connection the
' statement writes a cell through NPOI. As with OLE DB, parameters are bound by position, whatever their names.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim eDParameter As New OleDbParameter(parameterName, value)
            Add(eDParameter)
            Return eDParameter
        End Function
    End Class

    Public Class OleDbCommand
        Inherits ComponentModel.Component

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            If Connection Is Nothing Then Throw New InvalidOperationException("ExecuteNonQuery: Connection property has not been initialized.")
            If Connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteNonQuery requires an open and available Connection. The connection's current state is closed.")
            ' Unlike System.Data.OleDb, which throws InvalidOperationException for an empty
            ' CommandText, this stub never checks CommandText.
            If Connection.IsExcel Then Return Connection.Workbook.Execute(CommandText, Parameters)

            Dim eDAttached As String = Nothing
            Dim eDSql As String = JetSql.ExternalDatabase(CommandText, eDAttached)
            If eDAttached IsNot Nothing Then
                Using eDAttach As New SqliteCommand("ATTACH DATABASE @file AS " & JetSql.ExternalAlias, Connection.Sqlite)
                    eDAttach.Parameters.AddWithValue("@file", OleDbConnection.NativePath(eDAttached))
                    eDAttach.ExecuteNonQuery()
                End Using
            End If
            Try
                Using eDCommand As SqliteCommand = CreateSqliteCommand(eDSql)
                    Return eDCommand.ExecuteNonQuery()
                End Using
            Finally
                If eDAttached IsNot Nothing Then
                    Using eDDetach As New SqliteCommand("DETACH DATABASE " & JetSql.ExternalAlias, Connection.Sqlite)
                        eDDetach.ExecuteNonQuery()
                    End Using
                End If
            End Try
        End Function

        ''' <summary>The SQLite form of this command: Jet SQL translated, placeholders bound in order.</summary>
        Friend Function CreateSqliteCommand(ByVal eDSql As String) As SqliteCommand
            Dim eDNames As New List(Of String)
            Dim eDCommand As New SqliteCommand(JetSql.Translate(eDSql, eDNames), Connection.Sqlite)
            For I As Integer = 0 To eDNames.Count - 1
                If I >= Parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                ' A Value of Nothing is bound here as NULL, while System.Data.OleDb treats Nothing
                ' as no value given and the command fails; it needs DBNull.Value.
                eDCommand.Parameters.AddWithValue(eDNames(I), If(Parameters(I).Value, DBNull.Value))
            Next
            Return eDCommand
        End Function

    End Class

End Namespace
