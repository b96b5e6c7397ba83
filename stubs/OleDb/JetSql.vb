' Part of the Jet OLE DB stand-in (System.Data.OleDb): turns the Jet SQL that the programs send into the SQL that
' SQLite reads the same way. Only what the programs use is translated: the column types of the DDL that
' dradaRioAlterTable builds, `?` and `@name` placeholders (bound by position), and the
' [MS Access;DATABASE=file;].[table] prefix that reads a table of another database file.
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetSql

        Friend Const ExternalAlias As String = "eDJetExternal"

        ' Jet column types, and the DataType.Name that dradaRioAlterTable writes as a type, that SQLite or
        ' Mono.Data.Sqlite would read as another type (Mono.Data.Sqlite matches a type by its first letters, so
        ' Int64 would come back as INT, Int32; SQLite gives STRING numeric affinity, turning "1.0" into 1).
        ' COUNTER is the table's key, so that a command builder can update its rows.
        Private Shared ReadOnly eDTypeMap As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"COUNTER", "INTEGER PRIMARY KEY AUTOINCREMENT"},
            {"STRING", "TEXT"},
            {"INT64", "BIGINT"},
            {"INT16", "SMALLINT"},
            {"SINGLE", "REAL"},
            {"LONGBINARY", "BLOB"}}

        Private Shared ReadOnly eDExternal As New Regex("\[MS Access;DATABASE=([^;\]]*);\]\.", RegexOptions.IgnoreCase)
        Private Shared ReadOnly eDDdl As New Regex("^\s*(CREATE|ALTER)\s+TABLE\b", RegexOptions.IgnoreCase)

        ''' <summary>Replaces a [MS Access;DATABASE=file;]. prefix by the alias under which the file is attached.</summary>
        Friend Shared Function ExternalDatabase(ByVal eDSql As String, ByRef eDFile As String) As String
            Dim eDMatch As Match = eDExternal.Match(eDSql)
            If Not eDMatch.Success Then Return eDSql
            eDFile = eDMatch.Groups(1).Value
            Return eDExternal.Replace(eDSql, ExternalAlias & ".")
        End Function

        ''' <summary>
        ''' Rewrites the placeholders outside quotes and brackets as @p0, @p1... in the order they stand (their names
        ''' go to eDNames), and in CREATE/ALTER TABLE the Jet column types.
        ''' </summary>
        Friend Shared Function Translate(ByVal eDSql As String, ByVal eDNames As List(Of String)) As String
            Dim eDIsDdl As Boolean = eDDdl.IsMatch(eDSql)
            Dim eDOut As New StringBuilder
            Dim I As Integer = 0
            While I < eDSql.Length
                Dim eDChar As Char = eDSql(I)
                If eDChar = "["c OrElse eDChar = "'"c OrElse eDChar = """"c Then
                    ' Identifier or literal: copied as it is.
                    Dim eDClose As Char = If(eDChar = "["c, "]"c, eDChar)
                    Dim eDEnd As Integer = eDSql.IndexOf(eDClose, I + 1)
                    If eDEnd < 0 Then eDEnd = eDSql.Length - 1
                    eDOut.Append(eDSql, I, eDEnd - I + 1)
                    I = eDEnd + 1
                ElseIf eDChar = "?"c Then
                    eDOut.Append(NextName(eDNames))
                    I += 1
                ElseIf eDChar = "@"c AndAlso I + 1 < eDSql.Length AndAlso IsNameChar(eDSql(I + 1)) Then
                    Dim eDEnd As Integer = I + 1
                    While eDEnd < eDSql.Length AndAlso IsNameChar(eDSql(eDEnd))
                        eDEnd += 1
                    End While
                    eDOut.Append(NextName(eDNames))
                    I = eDEnd
                ElseIf Char.IsLetter(eDChar) Then
                    Dim eDEnd As Integer = I
                    While eDEnd < eDSql.Length AndAlso IsNameChar(eDSql(eDEnd))
                        eDEnd += 1
                    End While
                    Dim eDWord As String = eDSql.Substring(I, eDEnd - I)
                    Dim eDType As String = Nothing
                    If eDIsDdl AndAlso eDTypeMap.TryGetValue(eDWord, eDType) Then eDOut.Append(eDType) Else eDOut.Append(eDWord)
                    I = eDEnd
                Else
                    eDOut.Append(eDChar)
                    I += 1
                End If
            End While
            Return eDOut.ToString
        End Function

        Private Shared Function NextName(ByVal eDNames As List(Of String)) As String
            Dim eDName As String = "@p" & eDNames.Count
            eDNames.Add(eDName)
            Return eDName
        End Function

        Private Shared Function IsNameChar(ByVal eDChar As Char) As Boolean
            Return Char.IsLetterOrDigit(eDChar) OrElse eDChar = "_"c
        End Function

    End Class

End Namespace
