' Stand-in for the Windows Script Runtime's Scripting.FileSystemObject, which this machine lacks:
' only the members that PrincipalForm calls. Drive C stands for the root folder /; any other
' drive spec names the folder on which a volume is mounted.
<Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    Public Function GetDrive(ByVal DriveSpec As String) As Drive
        Return New Drive(If(UCase(DriveSpec.TrimEnd("\"c, ":"c)) = "C", "/", DriveSpec))
    End Function

    ' The drive part of a path, of the current folder when no path is given.
    Public Function GetDriveName(Optional ByVal Path As String = Nothing) As String
        Return If(If(Path, CurDir()).StartsWith("/"), "C:", "")
    End Function

End Class

Public Class Drive

    Private Declare Function statvfs Lib "libc" (ByVal Path As String, ByVal Buffer As ULong()) As Integer

    Private ReadOnly Folder As String

    Public Sub New(ByVal Folder As String)
        Me.Folder = Folder
    End Sub

    Public ReadOnly Property IsReady As Boolean
        Get
            Return IO.Directory.Exists(Folder)
        End Get
    End Property

    ' The id of the file system that holds the folder: statvfs's f_fsid, the ninth field on 64-bit Linux,
    ' its low 32 bits read as a signed Integer, like a Windows volume serial.
    Public ReadOnly Property SerialNumber As Integer
        Get
            Dim Buffer(13) As ULong
            statvfs(Folder, Buffer)
            Dim Low As Long = CLng(Buffer(8) And &HFFFFFFFFUL)
            Return CInt(If(Low > Integer.MaxValue, Low - &H100000000L, Low))
        End Get
    End Property

End Class
