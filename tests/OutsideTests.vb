Imports Microsoft.Win32

Public Class OutsideTests
    <Fact>
    Public Sub SmartieGetsActivityAndLineInformation()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-smartie")
                   Main.CheckBox2.Checked = True
                   Main.CheckBox3.Checked = True
                   Main.LogChange("Change: /x/smartie.txt")
                   Assert.Equal("1", GetSetting("Activity Indicator", "Smartie", "Activity"))
                   Assert.Equal("/", GetSetting("Activity Indicator", "Smartie", "Detailed"))
                   Assert.Equal("/x/smartie.txt", GetSetting("Activity Indicator", "Smartie", "ExtremeLine"))
                   Assert.Equal("Change", GetSetting("Activity Indicator", "Smartie", "ExtremeLine2"))
                   Ui.Pump(Main.Timer1.Interval + 500, Function() Not Main.Timer1.Enabled)
                   Assert.Equal("0", GetSetting("Activity Indicator", "Smartie", "Activity"))
                   Main.CheckEnableLog.Checked = False
                   Main.LogChange("Change: /x/unlogged.txt")
                   Assert.Equal("/", GetSetting("Activity Indicator", "Smartie", "Detailed"))
                   Assert.Equal("/x/unlogged.txt", GetSetting("Activity Indicator", "Smartie", "ExtremeLine"))
                   Main.CheckBox2.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub StartWithWindowsWritesAndRemovesTheRunValue()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-run", Ui.NewFolder())
                   Dim RunKey = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
                   Main.CheckBox6.Checked = True
                   Assert.Equal(Application.ExecutablePath, Registry.CurrentUser.OpenSubKey(RunKey).GetValue("Activity Indicator"))
                   Main.CheckBox6.Checked = False
                   Assert.Null(Registry.CurrentUser.OpenSubKey(RunKey).GetValue("Activity Indicator"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ShortcutMenuWritesADesktopShortcut()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-shortcut", Ui.NewFolder())
                   Dim Desktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
                   IO.Directory.CreateDirectory(Desktop)
                   Dim Shortcut = IO.Path.Combine(Desktop, "Activity Indicator (Settings1).lnk")
                   Main.CreateShortcutToDesktopToolStripMenuItem.PerformClick()
                   Assert.Contains("TargetPath=" & Application.ExecutablePath, IO.File.ReadAllLines(Shortcut))
                   Assert.Contains("Arguments=settings1", IO.File.ReadAllLines(Shortcut))
                   IO.File.Delete(Shortcut)
               End Sub)
    End Sub
End Class
