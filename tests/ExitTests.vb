Imports System.Reflection

Public Class ExitTests
    <Fact>
    Public Sub ExitSavesTheSettingsSetAndTheLogAndRemovesTheTrayIcon()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-exit")
                   Main.HScrollBar1.Value = 350
                   Main.TextOmit.Text = "a;b"
                   Main.CheckSaveOnExit.Checked = True
                   IconIndex = 5
                   Main.LogChange("Change: /x/exit.txt")
                   Main.ExitButton.PerformClick()
                   Assert.True(Main.IsDisposed)
                   Assert.False(Main.NotifyIcon1.Visible)
                   Assert.Equal("350", GetSetting("Activity Indicator", "ai-test-exit", "Response"))
                   Assert.Equal("a;b", GetSetting("Activity Indicator", "ai-test-exit", "TextOmit"))
                   Assert.Equal("5", GetSetting("Activity Indicator", "ai-test-exit", "IconIndex"))
                   Assert.Equal("0", GetSetting("Activity Indicator", "Smartie", "Activity"))
                   Assert.Contains("saved on program exit ", LastSavedLOG)
                   Assert.Equal("Change: /x/exit.txt", IO.File.ReadAllText(LastSavedLOG))
                   IO.File.Delete(LastSavedLOG)
               End Sub)
    End Sub

    <Fact>
    Public Sub SessionEndExitsTheSameWay()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-session-end")
                   Main.HScrollBar1.Value = 450
                   GetType(HotSpotForm).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
                       Main, {Message.Create(Main.Handle, &H11, IntPtr.Zero, IntPtr.Zero)})
                   Assert.True(Main.IsDisposed)
                   Assert.Equal("450", GetSetting("Activity Indicator", "ai-test-session-end", "Response"))
               End Sub)
    End Sub
End Class
