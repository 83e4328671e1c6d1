Imports System.Reflection

Public Class WatchTests
    Private Shared Function Dirty(ByVal Main As HotSpotForm) As Boolean
        Return CBool(GetType(HotSpotForm).GetField("dirty", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main))
    End Function

    <Fact>
    Public Sub ChangeDeleteAndRenameOfARealFileAreLoggedAndBlinkTheIndicator()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-watch", "Response=500")
                   Dim Folder = Main.Seldrive
                   IconIndex = 1
                   Dim First = IO.Path.Combine(Folder, "a.txt"), Second = IO.Path.Combine(Folder, "b.txt")
                   IO.File.WriteAllText(First, "activity")
                   Ui.Pump(3000, Function() Main.LogTextBox.Text.Contains("Change: " & First))
                   Assert.Contains("Change: " & First, Main.LogTextBox.Lines)
                   Assert.True(Dirty(Main))
                   Assert.Equal(Ui.Colour(ActivityIndicator.My.Resources.hd2), Ui.Colour(Main.HotSpotPictureBox2.Image))
                   Dim Lit = Main.HotSpotPictureBox2.Image

                   Ui.Pump(Main.Timer1.Interval + 500, Function() Not Main.Timer1.Enabled)
                   Assert.Equal(Ui.Colour(ActivityIndicator.My.Resources.hd1), Ui.Colour(Main.HotSpotPictureBox2.Image))
                   ' The blink's images are let go once the indicator no longer shows them.
                   Assert.Throws(Of ArgumentException)(Function() Lit.Width)
                   Assert.Contains("Activities: ", Main.StatLbl3.Text)

                   ' Mono's watcher reports a rename as a delete and a create; the rename event that
                   ' Windows gives is raised here for the real rename.
                   IO.File.Move(First, Second)
                   GetType(IO.FileSystemWatcher).GetMethod("OnRenamed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
                       Main.HotSpotFileSystemWatcher, {New IO.RenamedEventArgs(IO.WatcherChangeTypes.Renamed, Folder, "b.txt", "a.txt")})
                   Ui.Pump(3000, Function() Main.LogTextBox.Text.Contains("Rename: " & Second))
                   Assert.Contains("Rename: " & Second, Main.LogTextBox.Lines)

                   IO.File.Delete(Second)
                   Ui.Pump(3000, Function() Main.LogTextBox.Text.Contains("Delete: " & Second))
                   Assert.Contains("Delete: " & Second, Main.LogTextBox.Lines)
                   Assert.False(Dirty(Main))
               End Sub)
    End Sub
End Class
