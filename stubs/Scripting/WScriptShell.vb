' Stand-in for the Windows Script Host's "WScript.Shell" object and the shortcut it makes, as the
' setup makes them with CreateObject (Mono's Visual Basic CreateObject finds the class by its
' ProgId attribute in the assemblies of the program's folder). Save writes a Windows shortcut file in the Shell Link (.lnk) binary format:
' header, link info with the target's local path, then the description and working folder.
' Written from this project's calls only.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace WScript

    <ProgId("WScript.Shell")>
    Public Class Shell

        Public Function CreateShortcut(ByVal PathLink As String) As Shortcut
            Return New Shortcut(PathLink)
        End Function

        ''' <summary>Replaces each %NAME% with the value of that environment variable.</summary>
        Public Function ExpandEnvironmentStrings(ByVal Src As String) As String
            Return Environment.ExpandEnvironmentVariables(Src)
        End Function
    End Class

    Public Class Shortcut
        Private ReadOnly eDFullName As String

        Friend Sub New(ByVal eDPath As String)
            If Not eDPath.EndsWith(".lnk", StringComparison.OrdinalIgnoreCase) Then Throw New ArgumentException("A shortcut file name must end in .lnk.")
            eDFullName = eDPath
        End Sub

        Public Property TargetPath As String = ""
        Public Property Description As String = ""
        Public Property WorkingDirectory As String = ""
        Public Property WindowStyle As Integer = 1

        ''' <summary>Writes the shortcut file; its folder must exist.</summary>
        Public Sub Save()
            Dim eDFile As String = eDFullName
            If Path.DirectorySeparatorChar = "/"c Then eDFile = eDFile.Replace("\"c, "/"c)
            Using eDStream As New FileStream(eDFile, FileMode.Create, FileAccess.Write)
                Using eDWriter As New BinaryWriter(eDStream)
                    eDWriteHeader(eDWriter)
                    eDWriteLinkInfo(eDWriter)
                    eDWriteString(eDWriter, Description)
                    eDWriteString(eDWriter, WorkingDirectory)
                    eDWriter.Write(0UI)
                End Using
            End Using
        End Sub

        Private Sub eDWriteHeader(ByVal eDWriter As BinaryWriter)
            Const eDHasLinkInfo As UInteger = &H2UI, eDHasName As UInteger = &H4UI, eDHasWorkingDir As UInteger = &H10UI, eDIsUnicode As UInteger = &H80UI
            Dim eDTarget As FileInfo = If(String.IsNullOrEmpty(TargetPath), Nothing, New FileInfo(eDLocalPath(TargetPath)))
            Dim eDExists As Boolean = eDTarget IsNot Nothing AndAlso eDTarget.Exists
            eDWriter.Write(&H4CUI)
            eDWriter.Write(New Guid("00021401-0000-0000-C000-000000000046").ToByteArray())
            eDWriter.Write(eDHasLinkInfo Or eDHasName Or eDHasWorkingDir Or eDIsUnicode)
            eDWriter.Write(If(eDExists, CUInt(eDTarget.Attributes And &HFFFF), 0UI))
            eDWriter.Write(If(eDExists, eDTarget.CreationTimeUtc.ToFileTimeUtc(), 0L))
            eDWriter.Write(If(eDExists, eDTarget.LastAccessTimeUtc.ToFileTimeUtc(), 0L))
            eDWriter.Write(If(eDExists, eDTarget.LastWriteTimeUtc.ToFileTimeUtc(), 0L))
            eDWriter.Write(If(eDExists, CUInt(Math.Min(eDTarget.Length, UInteger.MaxValue)), 0UI))
            eDWriter.Write(0I)
            ' Show command: normal (1), maximized (3) or minimized (7); any other style opens normally.
            eDWriter.Write(If(WindowStyle = 3 OrElse WindowStyle = 7, CUInt(WindowStyle), 1UI))
            eDWriter.Write(0US)
            eDWriter.Write(0US)
            eDWriter.Write(0UI)
            eDWriter.Write(0UI)
        End Sub

        ''' <summary>Link info: a fixed-drive volume ID and the target's local base path.</summary>
        Private Sub eDWriteLinkInfo(ByVal eDWriter As BinaryWriter)
            Const eDHeaderSize As Integer = &H1C, eDVolumeIdSize As Integer = 17
            Dim eDBasePath As Byte() = Encoding.Default.GetBytes(TargetPath & ChrW(0))
            Dim eDSerial As Integer = 0
            Try
                Dim eDSystem As New Scripting.FileSystemObject()
                eDSerial = eDSystem.GetDrive(eDSystem.GetDriveName(eDLocalPath(TargetPath))).SerialNumber
            Catch ex As IOException
            End Try
            Dim eDBaseOffset As Integer = eDHeaderSize + eDVolumeIdSize
            Dim eDSuffixOffset As Integer = eDBaseOffset + eDBasePath.Length
            eDWriter.Write(eDSuffixOffset + 1)
            eDWriter.Write(eDHeaderSize)
            eDWriter.Write(1I)
            eDWriter.Write(eDHeaderSize)
            eDWriter.Write(eDBaseOffset)
            eDWriter.Write(0I)
            eDWriter.Write(eDSuffixOffset)
            ' Volume ID: size, drive type (fixed), serial number, label offset, empty label.
            eDWriter.Write(eDVolumeIdSize)
            eDWriter.Write(3I)
            eDWriter.Write(eDSerial)
            eDWriter.Write(&H10I)
            eDWriter.Write(CByte(0))
            eDWriter.Write(eDBasePath)
            eDWriter.Write(CByte(0))
        End Sub

        Private Shared Sub eDWriteString(ByVal eDWriter As BinaryWriter, ByVal eDText As String)
            Dim eDValue As String = If(eDText, "")
            eDWriter.Write(CUShort(eDValue.Length))
            eDWriter.Write(Encoding.Unicode.GetBytes(eDValue))
        End Sub

        Private Shared Function eDLocalPath(ByVal eDPath As String) As String
            If Path.DirectorySeparatorChar = "/"c Then Return eDPath.Replace("\"c, "/"c)
            Return eDPath
        End Function
    End Class

End Namespace
