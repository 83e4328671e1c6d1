' Stand-in for the Windows shell's Explorer.exe, a host program that can't be had off Windows.
' It hands the folder it is given on to xdg-open, the desktop's own file browser.
Module Explorer
    Sub Main(ByVal Args As String())
        Process.Start("xdg-open", """" & String.Join(" ", Args) & """")
    End Sub
End Module
