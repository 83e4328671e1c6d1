
Public Class StartTests
    <Fact>
    Public Sub StartReadsTheSettingsSetNamedOnTheCommandLine()
        Ui.Run(Sub()
                   Dim Folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "ai-start")).FullName
                   SaveSetting("Activity Indicator", "ai-test-set2", "Response", "300")
                   Dim Main = Ui.StartMain("ai-test-set2", Folder)
                   Assert.Equal("ai-test-set2", SettingsSet)
                   Assert.Equal(Folder, Main.TextBox1.Text)
                   Assert.Equal(300, Main.HScrollBar1.Value)
                   Assert.StartsWith("Activity Indicator ver. ", Main.Text)
               End Sub)
    End Sub
End Class
