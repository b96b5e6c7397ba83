' Part of the Jet OLE DB stand-in (System.Data.OleDb): a connection with Extended Properties='Excel 8.0;HDR=NO'.
' Jet's Excel driver reads a range of a sheet as a table whose columns are F1, F2...; the programs write one cell
' with UPDATE [Sheet$B7:B7] SET F1=? (or a quoted literal). Here NPOI opens the .xls (or .xlsx), sets the cell,
' and the workbook is written back when the connection closes. A sheet the workbook lacks is an error, as in Jet.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Namespace Global.System.Data.OleDb

    Friend Class JetExcelWorkbook

        Private Shared ReadOnly eDCellUpdate As New Regex(
            "^\s*UPDATE\s+\[(?<sheet>.+)\$(?<cell>[A-Za-z]+[0-9]+)(:[A-Za-z]+[0-9]+)?\]\s+SET\s+F1\s*=\s*(?<value>\?|'(?:[^']|'')*'|\S+)\s*;?\s*$",
            RegexOptions.IgnoreCase)

        Private ReadOnly eDFileName As String
        Private ReadOnly eDWorkbook As IWorkbook
        Private eDChanged As Boolean

        Public Sub New(ByVal fileName As String)
            eDFileName = fileName
            Using eDStream As New IO.MemoryStream(IO.File.ReadAllBytes(OleDbConnection.NativePath(fileName)))
                eDWorkbook = WorkbookFactory.Create(eDStream)
            End Using
        End Sub

        Public Function Execute(ByVal eDSql As String, ByVal eDParameters As OleDbParameterCollection) As Integer
            Dim eDMatch As Match = eDCellUpdate.Match(eDSql)
            If Not eDMatch.Success Then Throw New NotSupportedException("Only UPDATE [Sheet$Cell:Cell] SET F1=... is supported on a workbook: " & eDSql)
            Dim eDSheetName As String = eDMatch.Groups("sheet").Value
            Dim eDSheet As ISheet = eDWorkbook.GetSheet(eDSheetName)
            If eDSheet Is Nothing Then
                Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & eDSheetName & "$" & eDMatch.Groups("cell").Value & "'. Make sure the object exists and that you spell its name and the path name correctly.")
            End If

            Dim eDValue As Object
            Dim eDText As String = eDMatch.Groups("value").Value
            If eDText = "?" Then
                If eDParameters.Count = 0 Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                eDValue = eDParameters(0).Value
            ElseIf eDText.StartsWith("'") Then
                eDValue = eDText.Substring(1, eDText.Length - 2).Replace("''", "'")
            Else
                eDValue = eDText
            End If

            Dim eDReference As New CellReference(eDMatch.Groups("cell").Value)
            Dim eDRow As IRow = If(eDSheet.GetRow(eDReference.Row), eDSheet.CreateRow(eDReference.Row))
            Dim eDCell As ICell = If(eDRow.GetCell(eDReference.Col), eDRow.CreateCell(eDReference.Col))
            Dim eDNumber As Double
            If eDValue Is Nothing OrElse IsDBNull(eDValue) Then
                eDCell.SetBlank()
            ElseIf TypeOf eDValue Is Boolean Then
                eDCell.SetCellValue(CBool(eDValue))
            ElseIf TypeOf eDValue Is Date Then
                eDCell.SetCellValue(CDate(eDValue))
            ElseIf Double.TryParse(Convert.ToString(eDValue, CultureInfo.CurrentCulture), NumberStyles.Float, CultureInfo.CurrentCulture, eDNumber) AndAlso
                    Not Double.IsNaN(eDNumber) AndAlso Not Double.IsInfinity(eDNumber) Then
                eDCell.SetCellValue(eDNumber)
            Else
                eDCell.SetCellValue(Convert.ToString(eDValue, CultureInfo.CurrentCulture))
            End If
            ' Formulas that read the cell are worked out again when Excel or LibreOffice opens the file.
            eDSheet.ForceFormulaRecalculation = True
            eDChanged = True
            Return 1
        End Function

        Public Sub Save()
            If Not eDChanged Then Exit Sub
            Using eDStream As New IO.MemoryStream
                eDWorkbook.Write(eDStream, True)
                IO.File.WriteAllBytes(OleDbConnection.NativePath(eDFileName), eDStream.ToArray)
            End Using
            eDChanged = False
        End Sub

    End Class

End Namespace
