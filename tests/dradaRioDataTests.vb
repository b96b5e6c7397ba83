Imports System.IO
Imports NPOI.HSSF.UserModel
Imports Xunit
Imports dradaRio.dradaRioGlobals

''' <summary>The shipped databases and the program's own reads, stores and report cells on them.</summary>
Public Class dradaRioDataTests
    ''' <summary>
    ''' The program's assembly, passed to every eDConnection call here.
    ''' </summary>
    Private Shared ReadOnly eDProgram As Reflection.Assembly = GetType(dradaRio.eDMainF).Assembly

    <Fact>
    Public Sub JoinThenSplitGivesBackTheSameHalvesAndTheLicenseeReads()
        eDOnUIThread(Sub()
                         eDFreshInstall()
                         Dim eDDir As String = eDProgramDir()
                         ' Both halves are read before the join so that the split's output can be
                         ' compared byte for byte.
                         Dim eDHalf1 As Byte() = File.ReadAllBytes(Path.Combine(eDDir, "dradaRio.eDB.1"))
                         Dim eDHalf2 As Byte() = File.ReadAllBytes(Path.Combine(eDDir, "dradaRio.eDB.2"))
                         ' The globals that the join and the read use are pointed at this install.
                         dradaRioDefaultProgramDir = eDDir
                         dradaRioMDBConnection = eDConnection(eDProgram, eDDir & "\dradaRio.eDB")
                         dradaRioJoinDataBase()
                         Dim eDLicensee As DataTable = dradaRioDataTableRead("Licensee", dradaRioMDBConnection)
                         Assert.Equal(1, eDLicensee.Rows.Count)
                         Assert.Equal("", eDLicensee.Rows(0)("Installation Drive Sr No"))
                         ' PW has two rows; the main-window tests change the second one.
                         Assert.Equal(2, dradaRioDataTableRead("PW", dradaRioMDBConnection).Rows.Count)
                         ' Splitting after a read with no writes must rebuild both halves exactly
                         ' and remove the joined file.
                         dradaRioSplitDataBase()
                         Assert.Equal(eDHalf1, File.ReadAllBytes(Path.Combine(eDDir, "dradaRio.eDB.1")))
                         Assert.Equal(eDHalf2, File.ReadAllBytes(Path.Combine(eDDir, "dradaRio.eDB.2")))
                         Assert.False(File.Exists(Path.Combine(eDDir, "dradaRio.eDB")))
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheProjectDataSetHoldsEveryToolOfTheToolsFormNoneOfThemPermitted()
        eDOnUIThread(Sub()
                         eDFreshInstall()
                         Dim eDProject As DataSet = Nothing
                         ' eDProject starts as Nothing and is filled by the call.
                         dradaRioDataSetRead(eDConnection(eDProgram, eDProgramDir() & "\dradaRioProject.eDB"), "eDProjectTemp.eD", eDProject, False)
                         Dim eDTools As DataTable = eDProject.Tables("Project Master Table")
                         ' A fresh project database holds 45 tools, none of them permitted.
                         Assert.Equal(45, eDTools.Rows.Count)
                         Assert.Empty(eDTools.Select("[Tools Permission Status] = True"))
                         Dim eDToolsForm As New dradaRio.eDKProjectToolsF()
                         ' Every Form Name must give a form, since the factory returns Nothing for
                         ' a name it does not know.
                         For Each eDRow As DataRow In eDTools.Rows
                             Assert.NotNull(eDToolsForm.eDCreateFormObjectInstance(eDRow("Form Name")))
                         Next
                         Assert.NotNull(eDProject.Tables("Project Tools Manager"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheLibraryReaderReadsTheConfiguredFolderAndLeavesTheDatabasesFree()
        eDOnUIThread(Sub()
                         eDFreshInstall()
                         ' The library folder set in Options, away from the program folder.
                         Dim eDLibraryDir As String = Path.Combine(Path.GetTempPath(), "eDLibrary" & Guid.NewGuid().ToString("N"))
                         Directory.CreateDirectory(eDLibraryDir)
                         File.Copy(Path.Combine(eDProgramDir(), "shipped", "dradaRioLibrary.eDB"), Path.Combine(eDLibraryDir, "dradaRioLibrary.eDB"))
                         ' The global connection and library data set are kept and restored in
                         ' Finally, since other tests read them.
                         Dim eDOldConnection = dradaRioLibraryMDBConnection
                         Dim eDOldLibrary As DataSet = dradaRioLibraryDataSet
                         Try
                             dradaRioDefaultProgramDir = eDProgramDir()
                             dradaRioLibraryMDBConnection = eDConnection(eDProgram, eDLibraryDir & "\dradaRioLibrary.eDB")
                             ' The read uses the connection's file, not the program folder's copy.
                             dradaRioLibraryReader()
                             Assert.NotNull(dradaRioLibraryDataSet.Tables("Busbar Enclosure DF"))
                             ' Neither the program folder's file nor the one read is held: a backup can copy them at once.
                             File.Open(Path.Combine(eDProgramDir(), "dradaRioLibrary.eDB"), FileMode.Open, FileAccess.ReadWrite, FileShare.None).Dispose()
                             File.Open(Path.Combine(eDLibraryDir, "dradaRioLibrary.eDB"), FileMode.Open, FileAccess.ReadWrite, FileShare.None).Dispose()
                         Finally
                             dradaRioLibraryMDBConnection = eDOldConnection
                             dradaRioLibraryDataSet = eDOldLibrary
                             Directory.Delete(eDLibraryDir, True)
                         End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub StoreSavesAddedAndChangedRowsOfATable()
        eDOnUIThread(Sub()
                         ' A temp copy keeps the shipped database unchanged.
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDStore" & Guid.NewGuid().ToString("N") & ".eDB")
                         File.Copy(Path.Combine(eDProgramDir(), "shipped", "dradaRioProject.eDB"), eDFile)
                         Dim eDConnectionOfFile As Object = eDConnection(eDProgram, eDFile)
                         Dim eDTable As DataTable = dradaRioDataTableRead("Project Master Table", eDConnectionOfFile)
                         ' One changed row and one added row, with only Tools set, are both to be
                         ' written.
                         eDTable.Rows(0)("Tools Permission Status") = True
                         ' Rows.Add() with no arguments adds a row of defaults and returns it.
                         Dim eDNew As DataRow = eDTable.Rows.Add()
                         eDNew("Tools") = "Added Tool"
                         Assert.True(dradaRioDataTableStore(eDTable, eDConnectionOfFile))
                         ' Read back from the file, 45 shipped rows plus the added one give 46.
                         Dim eDBack As DataTable = dradaRioDataTableRead("Project Master Table", eDConnectionOfFile)
                         Assert.Equal(46, eDBack.Rows.Count)
                         Assert.True(CBool(eDBack.Rows(0)("Tools Permission Status")))
                         Assert.Single(eDBack.Select("[Tools] = 'Added Tool'"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ReportCellWriteFillsTheNamedCellAndRefusesAMissingSheet()
        eDOnUIThread(Sub()
                         Dim eDFile As String = Path.Combine(Path.GetTempPath(), "eDReport" & Guid.NewGuid().ToString("N") & ".xls")
                         ' The embedded template is written to a temp .xls file.
                         Assert.True(dradaRioCreateFileFromEmbeddedResource("dradaRio.eD-Area Exhaust Fan Sizing.xls", eDFile))
                         ' HDR=NO makes the sheet's first row data, so cells are addressed by
                         ' their own names, such as C5.
                         dradaRioReportXLSConnection = eDConnection(eDProgram, eDFile & ";Extended Properties='Excel 8.0;HDR=NO'")
                         ' The writes below use this open global connection.
                         dradaRioReportXLSConnection.Open()
                         dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "C5", 12.5)
                         dradaRioReportExcelCellWrite("Exhaust Fan Calculation", "B2", "Store Room")
                         ' A sheet name that is not in the workbook throws.
                         Assert.ThrowsAny(Of Exception)(Sub() dradaRioReportExcelCellWrite("No Such Sheet", "A1", 1))
                         ' The connection is closed before NPOI opens the file, so the writes are
                         ' in it.
                         dradaRioReportXLSConnection.Close()
                         Using eDStream As New FileStream(eDFile, FileMode.Open, FileAccess.Read)
                             Dim eDSheet = New HSSFWorkbook(eDStream).GetSheet("Exhaust Fan Calculation")
                             ' Zero-based, row 4, cell 2 is C5, and row 1, cell 1 is B2.
                             Assert.Equal(12.5, eDSheet.GetRow(4).GetCell(2).NumericCellValue)
                             Assert.Equal("Store Room", eDSheet.GetRow(1).GetCell(1).StringCellValue)
                         End Using
                     End Sub)
    End Sub
End Class
