' Stand-in for the Scripting runtime's FileSystemObject (COM), which can't be had off Windows.
' CreateObject("Scripting.FileSystemObject") finds this class by its ProgId. Drives are mount
' points; a drive's serial number is its file system id (statvfs f_fsid).
Imports System.IO
Imports System.Runtime.InteropServices
Imports Mono.Unix.Native

Namespace Scripting

    <ProgId("Scripting.FileSystemObject"), ComVisible(True)>
    Public Class FileSystemObject
        Public Function GetDrive(ByVal DriveSpec As String) As Drive
            Return New Drive(DriveSpec)
        End Function

        ''' <summary>
        ''' The mount point that holds the path: the longest mount point in /proc/mounts that the
        ''' path starts with.
        ''' </summary>
        Public Function GetDriveName(ByVal PathSpec As String) As String
            Dim Full As String = System.IO.Path.GetFullPath(PathSpec)
            Dim Best As String = "/"
            For Each Line As String In File.ReadAllLines("/proc/mounts")
                Dim MountPoint As String = Line.Split(" "c)(1).Replace("\040", " ")
                Dim Prefix As String = MountPoint.TrimEnd("/"c) & "/"
                If (Full = MountPoint OrElse Full.StartsWith(Prefix)) AndAlso MountPoint.Length > Best.Length Then Best = MountPoint
            Next
            Return Best
        End Function
    End Class

    Public Class Drive
        Private ReadOnly RootPath As String

        Friend Sub New(ByVal DriveSpec As String)
            RootPath = DriveSpec
        End Sub

        Public ReadOnly Property IsReady As Boolean
            Get
                Return Directory.Exists(RootPath)
            End Get
        End Property

        Public ReadOnly Property SerialNumber As Integer
            Get
                Dim Stat As Statvfs
                If Syscall.statvfs(RootPath, Stat) <> 0 Then Throw New IOException("Drive not ready: " & RootPath)
                Return BitConverter.ToInt32(BitConverter.GetBytes(Stat.f_fsid), 0)
            End Get
        End Property
    End Class

End Namespace
