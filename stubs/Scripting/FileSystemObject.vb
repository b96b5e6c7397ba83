' Stand-in for the Windows Script runtime's "Scripting.FileSystemObject" and its Drive, as the
' programs make them with CreateObject. There is no COM here: Mono's Visual Basic CreateObject
' looks through the .dll and .exe files of the program's folder and of the calling assembly's
' folder and makes the class whose ProgId attribute is the name asked for (checked under Mono 6.8),
' so this class is found in stubs.dll beside the program.
' A drive is the Linux filesystem mount that holds a path. Its SerialNumber is read from that
' filesystem, never fixed: the filesystem ID that statvfs(3) gives (f_fsid, which ext4 and most
' disk filesystems derive from their UUID), its two 32-bit halves joined by exclusive or; where
' f_fsid is 0 or can't be read, the mount's device number from /proc/self/mountinfo
' (major << 20 Or minor). Written from this project's calls only.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        ''' <summary>
        ''' The drive part of a path: "C:" for a Windows drive path, else the mount point of the
        ''' filesystem that holds it.
        ''' </summary>
        Public Function GetDriveName(ByVal Path As String) As String
            If String.IsNullOrEmpty(Path) Then Return ""
            If Path.Length >= 2 AndAlso Path(1) = ":"c AndAlso Char.IsLetter(Path(0)) Then Return Path.Substring(0, 2).ToUpperInvariant()
            Return Drive.MountOf(Path).MountPoint
        End Function

        ''' <summary>The drive of a name that GetDriveName gave; a Windows drive letter is the root filesystem.</summary>
        Public Function GetDrive(ByVal DriveSpec As String) As Drive
            If String.IsNullOrEmpty(DriveSpec) Then Throw New IOException("Device unavailable")
            If DriveSpec.Length <= 3 AndAlso DriveSpec.Length >= 2 AndAlso DriveSpec(1) = ":"c AndAlso Char.IsLetter(DriveSpec(0)) Then
                Return Drive.MountOf("/")
            End If
            Return Drive.MountOf(DriveSpec)
        End Function
    End Class

    Public Class Drive
        Private ReadOnly eDMountPoint As String
        Private ReadOnly eDDeviceNumber As Long

        Private Sub New(ByVal eDMount As String, ByVal eDDevice As Long)
            eDMountPoint = eDMount
            eDDeviceNumber = eDDevice
        End Sub

        Friend ReadOnly Property MountPoint As String
            Get
                Return eDMountPoint
            End Get
        End Property

        ''' <summary>True while the mount point can be read.</summary>
        Public ReadOnly Property IsReady As Boolean
            Get
                Return Directory.Exists(eDMountPoint)
            End Get
        End Property

        ''' <summary>The filesystem's identity as a 32-bit number, as a volume serial number is.</summary>
        Public ReadOnly Property SerialNumber As Integer
            Get
                If Not IsReady Then Throw New IOException("Device unavailable")
                Dim eDFsId As ULong = eDFileSystemId(eDMountPoint)
                If eDFsId = 0UL Then eDFsId = CULng(eDDeviceNumber)
                If eDFsId = 0UL Then Throw New IOException("The serial number of '" & eDMountPoint & "' cannot be read.")
                Dim eDFolded As UInteger = CUInt(eDFsId And &HFFFFFFFFUL) Xor CUInt(eDFsId >> 32)
                Return BitConverter.ToInt32(BitConverter.GetBytes(eDFolded), 0)
            End Get
        End Property

        <DllImport("libc", EntryPoint:="statvfs", SetLastError:=True)>
        Private Shared Function eDStatVfs(ByVal eDPath As String, ByVal eDBuffer As Byte()) As Integer
        End Function

        ''' <summary>f_fsid of struct statvfs (after eight unsigned longs on a 64-bit system); 0 when unknown.</summary>
        Private Shared Function eDFileSystemId(ByVal eDPath As String) As ULong
            If IntPtr.Size <> 8 Then Return 0UL
            Dim eDBuffer(255) As Byte
            Try
                If eDStatVfs(eDPath, eDBuffer) <> 0 Then Return 0UL
            Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
                Return 0UL
            End Try
            Return BitConverter.ToUInt64(eDBuffer, 64)
        End Function

        ''' <summary>The mount that holds a path: the longest mount point of /proc/self/mountinfo that starts it.</summary>
        Friend Shared Function MountOf(ByVal eDPath As String) As Drive
            Dim eDFull As String = Path.GetFullPath(eDPath.Replace("\"c, "/"c))
            Dim eDBestMount As String = "/"
            Dim eDBestDevice As Long = 0
            Dim eDBestLength As Integer = -1
            If File.Exists("/proc/self/mountinfo") Then
                For Each eDLine As String In File.ReadAllLines("/proc/self/mountinfo")
                    ' Fields: mount ID, parent ID, major:minor, root, mount point, ...
                    Dim eDFields As String() = eDLine.Split(" "c)
                    If eDFields.Length < 5 Then Continue For
                    Dim eDMount As String = eDFields(4).Replace("\040", " ")
                    Dim eDInside As Boolean = eDMount = "/" OrElse eDFull = eDMount OrElse eDFull.StartsWith(eDMount & "/", StringComparison.Ordinal)
                    If eDInside AndAlso eDMount.Length >= eDBestLength Then
                        Dim eDNumbers As String() = eDFields(2).Split(":"c)
                        eDBestMount = eDMount
                        eDBestLength = eDMount.Length
                        eDBestDevice = (CLng(eDNumbers(0)) << 20) Or CLng(eDNumbers(1))
                    End If
                Next
            End If
            Return New Drive(eDBestMount, eDBestDevice)
        End Function
    End Class

End Namespace
