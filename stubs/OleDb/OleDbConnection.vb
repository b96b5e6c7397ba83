' Stand-in for the Jet OLE DB provider's OleDbConnection (System.Data.OleDb, Provider=Microsoft.Jet.OLEDB.4.0),
' which exists only on Windows. A database file (.eDB, .eDTool) is a SQLite 3 file opened through Mono.Data.Sqlite;
' a connection whose Extended Properties name Excel writes the cells of that workbook through NPOI (see JetExcelWorkbook.vb).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits ComponentModel.Component

        Private ReadOnly eDDataSource As String
        Private ReadOnly eDIsExcel As Boolean
        Private eDState As ConnectionState = ConnectionState.Closed
        Friend ReadOnly Sqlite As SqliteConnection
        Friend Workbook As JetExcelWorkbook

        Public Sub New(ByVal connectionString As String)
            Dim eDBuilder As New DbConnectionStringBuilder()
            eDBuilder.ConnectionString = connectionString
            If eDBuilder.ContainsKey("Data Source") Then eDDataSource = CStr(eDBuilder("Data Source"))
            If eDBuilder.ContainsKey("Extended Properties") Then
                eDIsExcel = CStr(eDBuilder("Extended Properties")).IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0
            End If
            If Not eDIsExcel Then
                Sqlite = New SqliteConnection("Data Source=" & NativePath(eDDataSource) & ";FailIfMissing=True")
            End If
        End Sub

        ''' <summary>The file named by Data Source, as the code gave it.</summary>
        Public ReadOnly Property DataSource As String
            Get
                Return eDDataSource
            End Get
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite IsNot Nothing Then Return Sqlite.State
                Return eDState
            End Get
        End Property

        Friend ReadOnly Property IsExcel As Boolean
            Get
                Return eDIsExcel
            End Get
        End Property

        Public Sub Open()
            If eDIsExcel Then
                If eDState = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
                Workbook = New JetExcelWorkbook(eDDataSource)
                eDState = ConnectionState.Open
            Else
                If Not IO.File.Exists(NativePath(eDDataSource)) Then Throw New IO.FileNotFoundException("Could not find file '" & eDDataSource & "'.", eDDataSource)
                Sqlite.Open()
            End If
        End Sub

        Public Sub Close()
            If eDIsExcel Then
                If Workbook IsNot Nothing Then Workbook.Save()
                Workbook = Nothing
                eDState = ConnectionState.Closed
            Else
                Sqlite.Close()
            End If
        End Sub

        Public Function GetSchema(ByVal collectionName As String, ByVal restrictionValues As String()) As DataTable
            If eDIsExcel Then Throw New NotSupportedException("GetSchema is not available on a workbook connection.")
            Return Sqlite.GetSchema(collectionName, restrictionValues)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                Close()
                If Sqlite IsNot Nothing Then Sqlite.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The program writes Windows paths; SQLite opens the file itself, so it needs the native separators.</summary>
        Friend Shared Function NativePath(ByVal eDPath As String) As String
            If eDPath Is Nothing Then Return ""
            Return eDPath.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function

    End Class

End Namespace
