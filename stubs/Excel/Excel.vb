' Stand-in for Office's Excel interop (namespace Microsoft.Office.Interop.Excel): opens a
' workbook file, deletes sheets by position, saves and closes it, doing the work on the file
' through NPOI instead of a running Excel. Written from this project's calls only.
Imports System.IO
Imports NPOI.SS.UserModel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlPlatform
        xlWindows = 2
    End Enum

    ''' <summary>The application object: the workbooks it has open.</summary>
    Public Class Application
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks
    End Class

    Public Class Workbooks
        ''' <summary>Reads the workbook file; only Filename and ReadOnly change what is done.</summary>
        Public Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Format As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal IgnoreReadOnlyRecommended As Object = Nothing, Optional ByVal Origin As Object = Nothing, Optional ByVal Delimiter As Object = Nothing, Optional ByVal Editable As Object = Nothing, Optional ByVal Notify As Object = Nothing, Optional ByVal Converter As Object = Nothing, Optional ByVal AddToMru As Object = Nothing, Optional ByVal Local As Object = Nothing, Optional ByVal CorruptLoad As Object = Nothing) As Workbook
            Dim eDReadOnly As Boolean = [ReadOnly] IsNot Nothing AndAlso CBool([ReadOnly])
            Return New Workbook(Filename, eDReadOnly)
        End Function
    End Class

    Public Interface _Workbook
        ReadOnly Property Worksheets As Sheets
        Sub Save()
        Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
    End Interface

    ''' <summary>An open workbook, held in memory until Save writes it back to its file.</summary>
    Public Class Workbook
        Implements _Workbook

        Private ReadOnly eDFileName As String
        Private ReadOnly eDReadOnly As Boolean
        Private eDBook As IWorkbook

        Friend Sub New(ByVal eDPath As String, ByVal eDIsReadOnly As Boolean)
            eDFileName = eDPath
            eDReadOnly = eDIsReadOnly
            Using eDStream As New FileStream(eDPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                eDBook = WorkbookFactory.Create(eDStream)
            End Using
        End Sub

        Friend ReadOnly Property Book As IWorkbook
            Get
                If eDBook Is Nothing Then Throw New InvalidOperationException("The workbook is closed.")
                Return eDBook
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets Implements _Workbook.Worksheets
            Get
                Return New Sheets(Me)
            End Get
        End Property

        Public Sub Save() Implements _Workbook.Save
            If eDReadOnly Then Throw New IOException("'" & eDFileName & "' was opened read-only.")
            Using eDMemory As New MemoryStream()
                Book.Write(eDMemory, True)
                File.WriteAllBytes(eDFileName, eDMemory.ToArray())
            End Using
        End Sub

        ''' <summary>Closes the workbook, saving it first only when SaveChanges is True.</summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing) Implements _Workbook.Close
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) Then Save()
            If eDBook IsNot Nothing Then eDBook.Close()
            eDBook = Nothing
        End Sub
    End Class

    ''' <summary>The sheets of a workbook, numbered from 1.</summary>
    Public Class Sheets
        Private ReadOnly eDWorkbook As Workbook

        Friend Sub New(ByVal eDOwner As Workbook)
            eDWorkbook = eDOwner
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                Dim eDIndex As Integer = CInt(Index) - 1
                If eDIndex < 0 OrElse eDIndex >= eDWorkbook.Book.NumberOfSheets Then Throw New ArgumentOutOfRangeException(NameOf(Index), "No sheet " & CStr(Index) & ".")
                Return New Worksheet(eDWorkbook, eDWorkbook.Book.GetSheetAt(eDIndex))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly eDWorkbook As Workbook
        Private ReadOnly eDSheet As ISheet

        Friend Sub New(ByVal eDOwner As Workbook, ByVal eDNpoiSheet As ISheet)
            eDWorkbook = eDOwner
            eDSheet = eDNpoiSheet
        End Sub

        ''' <summary>Removes this sheet from the workbook; a workbook keeps at least one sheet.</summary>
        Public Sub Delete()
            Dim eDBook As IWorkbook = eDWorkbook.Book
            If eDBook.NumberOfSheets <= 1 Then Throw New InvalidOperationException("A workbook must contain at least one visible worksheet.")
            Dim eDIndex As Integer = eDBook.GetSheetIndex(eDSheet)
            If eDIndex < 0 Then Exit Sub
            eDBook.RemoveSheetAt(eDIndex)
            If eDBook.ActiveSheetIndex >= eDBook.NumberOfSheets Then eDBook.SetActiveSheet(eDBook.NumberOfSheets - 1)
        End Sub
    End Class

End Namespace
