' Stand-in for the Windows Script Host COM interop (IWshRuntimeLibrary), which can't be had off
' Windows. A shortcut is written as a text file, one "Name=value" line a property.
Imports System.IO

Namespace IWshRuntimeLibrary

    Public Enum WshWindowStyle
        WshNormalFocus = 1
    End Enum

    Public Class WshShellClass
        Public Function CreateShortcut(ByVal PathLink As String) As Object
            Return New WshShortcut(PathLink)
        End Function
    End Class

    Public Class WshShortcut
        Private ReadOnly FullName As String
        Public Property TargetPath As String
        Public Property Arguments As String
        Public Property WorkingDirectory As String
        Public Property WindowStyle As Integer
        Public Property IconLocation As String

        Friend Sub New(ByVal PathLink As String)
            FullName = PathLink
        End Sub

        Public Sub Save()
            File.WriteAllLines(FullName, {"TargetPath=" & TargetPath, "Arguments=" & Arguments,
                "WorkingDirectory=" & WorkingDirectory, "WindowStyle=" & WindowStyle, "IconLocation=" & IconLocation})
        End Sub
    End Class

End Namespace
