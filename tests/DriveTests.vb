Imports Mono.Unix.Native

Public Class DriveTests
    <Fact>
    Public Sub DriveListHoldsTheRootFileSystem()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-drives", Ui.NewFolder())
                   Main.GetDrives()
                   Assert.Contains("/", Main.ComboBox1.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub CalcSpaceGivesTheFolderFileSystemsFigures()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-drives", Ui.NewFolder())
                   Main.CalcSpace()
                   Dim Stat As Statvfs
                   Syscall.statvfs(Main.Seldrive, Stat)
                   Dim MB = 1024.0 * 1024.0
                   Assert.Equal(CInt(Math.Round(Stat.f_blocks * Stat.f_frsize / MB)), TotalSpace)
                   Assert.InRange(FreeSpace, Stat.f_bfree * Stat.f_frsize / MB - 50, Stat.f_bfree * Stat.f_frsize / MB + 50)
                   Assert.Equal(TotalSpace - FreeSpace, UsedSpace)
                   Assert.Equal(CInt(UsedSpace / TotalSpace * 100), PercentUsage)
               End Sub)
    End Sub

    <Fact>
    Public Sub InformationTabSerialNumberComesFromTheFileSystem()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-drives", Ui.NewFolder())
                   Dim Stat As Statvfs
                   Syscall.statvfs("/", Stat)
                   Assert.Equal(Math.Abs(BitConverter.ToInt32(BitConverter.GetBytes(Stat.f_fsid), 0)), CInt(Main.GetDriveSerialNumber("/")))
                   Assert.Equal(-1, CInt(Main.GetDriveSerialNumber("/no/such/drive")))
               End Sub)
    End Sub
End Class
