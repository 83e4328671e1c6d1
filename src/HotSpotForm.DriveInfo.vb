' Disk and drive helpers for the hotspot form. GetDiskFreeSpaceEx supplies free and total space,
' which are converted to whole megabytes, and the Scripting.FileSystemObject COM object supplies
' volume serial numbers. Other helpers list logical drives and open documents with their default
' handler. The Path property pushes a chosen folder into the text box and the file system watcher,
' and on failure it sets DriveError and stops Timer1, so callers should check DriveError after
' assigning. WndProc intercepts session-end queries.
Imports System.IO

Partial Public Class HotSpotForm
    Inherits System.Windows.Forms.Form

#Region "Fields"
    Private Const VK_CAPSLOCK As Integer = &H14
    Private Const VK_NUMLOCK As Integer = &H90
    Private Const VK_SCROLL As Integer = &H91

    ''' <summary>
    ''' The drive type codes that GetDriveType returns.
    ''' </summary>
    Public Enum eDeviceType
        Removable = 2
        Fixed = 3
        Network = 4
        CDROM = 5
        RemoteOrRamImage = 6
    End Enum
#End Region

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_QUERYENDSESSION Then
            ' inExit is set before Close so that code running during the close can see the form is
            ' closing for a session end.
            inExit = True
            Me.Close()
            ' A nonzero result lets the session end.
            m.Result = New IntPtr(1)
        Else
            MyBase.WndProc(m)
        End If
    End Sub


    Public Function GetFreeSpace(ByVal Drive As String) As Long
        Dim lngRetVal As Long
        Dim i64FreeBytesToCaller As Long, i64TotalBytes As Long, i64FreeBytes As Long

        lngRetVal = GetDiskFreeSpaceEx(Drive, i64FreeBytesToCaller, i64TotalBytes, i64FreeBytes)
        ' A zero return from the API signals failure. Any nonzero value means the out parameters
        ' were filled.
        If lngRetVal > 0 Then
            GetFreeSpace = BytesToMegabytes(i64FreeBytes)
        Else
            Throw New Exception("Invalid or unreadable drive")
        End If
    End Function

    Public Function GetTotalSpace(ByVal Drive As String) As String
        Dim lngRetVal As Long
        Dim i64FreeBytesToCaller As Long, i64TotalBytes As Long, i64FreeBytes As Long

        lngRetVal = GetDiskFreeSpaceEx(Drive, i64FreeBytesToCaller, i64TotalBytes, i64FreeBytes)
        If lngRetVal > 0 Then
            GetTotalSpace = BytesToMegabytes(i64TotalBytes)
        Else
            Throw New Exception("Invalid or unreadable drive")
        End If
    End Function
    Public Function GetDriveSerialNumber(ByVal DriveLetter As String)
        ' Errors are skipped silently, so an unreachable drive falls through to the IsReady test
        ' or returns the default.
        On Error Resume Next
        Dim fso, d
        fso = CreateObject("Scripting.FileSystemObject")
        If DriveLetter <> "" Then
            d = fso.GetDrive(DriveLetter)
        Else
            d = fso.GetDrive(fso.GetDriveName(Application.StartupPath))
        End If
        If d.IsReady Then
            ' Abs keeps real serials non-negative, leaving -1 free to mean the drive is not ready.
            GetDriveSerialNumber = Math.Abs(d.SerialNumber)
        Else
            GetDriveSerialNumber = -1
        End If
        d = Nothing
        fso = Nothing
    End Function

    Private Function BytesToMegabytes(ByVal Bytes As Long) As Long
        Dim Disk As Double
        Disk = Bytes / 1024 / 1024
        ' Each division by 1024 moves down one unit, so 1,572,864 bytes gives 1.5, formats as
        ' "1.50", and CLng rounds it to a whole number.
        BytesToMegabytes = CLng(Format(Disk, "###,###,##0.00"))
    End Function

    Public Function OpenDocument(ByVal DocName As String) As Boolean
        Try
            System.Diagnostics.Process.Start(DocName)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function ListAllDrives() As String()
        ' Returns root strings such as "C:\", including drives that have no medium inserted.
        Return Directory.GetLogicalDrives()
    End Function
    Public Property Path() As String
        Get
            Return _Path
        End Get
        Set(ByVal value As String)
            ' The NoDrive label is reached both by normal fall-through, with Err.Number 0, and by
            ' a jump on error.
            On Error GoTo NoDrive
            ' _Path and the text box are updated before the watcher, so they keep the new value
            ' even if the watcher rejects it.
            _Path = value
            TextBox1.Text = value
            Me.HotSpotFileSystemWatcher.Path = value
NoDrive:

            If Err.Number = 0 Then
                DriveError = False
            ElseIf Err.Number = 5 Then
                DriveError = True
                Timer1.Enabled = False

                MsgBox("The selected drive is not responding!" & vbCrLf & _
                "Please check the drive availability and try again." & vbCrLf & vbCrLf & _
                "1. If you drive letter selected represents a removable drive be sure that a medium is inserted." & vbCrLf & _
                "2. If the drive letter selected represents an external disk please be sure that the disk is available." & vbCrLf & _
                "3. Ensure that the drive is not used exclusively from any other software." & vbCrLf & " ", MsgBoxStyle.Critical, Application.ProductName & " - Error opening drive " & Seldrive)

            Else
                DriveError = True
                Timer1.Enabled = False
                MsgBox("Error number:" & Err.Number & "- Error description:" & Err.Description, MsgBoxStyle.Critical, Application.ProductName & "- Error selecting drive")
            End If

        End Set
    End Property
    Private Sub HotSpotForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' inLoad is cleared after the first activation, so the form is hidden only once, at
        ' startup.
        If inLoad Then Me.Visible = False
        inLoad = False
    End Sub


End Class
