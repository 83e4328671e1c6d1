Public Class DriveErrorTests
    <Fact>
    Public Sub AFolderThatIsNotThereShowsItsMessageAndThePreviousDriveComesBack()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-drive-error")
                   Dim Previous = Main.Seldrive
                   Dim Said = Ui.Dismissing(Sub() Main.TextBox1.Text = "/no/such/folder")
                   Assert.Contains(Said, Function(Message) Message.StartsWith("The selected drive is not responding!"))
                   Assert.Equal(Previous, Main.Seldrive)
                   Assert.Equal(Previous, Main.TextBox1.Text)
                   Assert.Equal(Previous, Main.HotSpotFileSystemWatcher.Path)
                   Assert.True(Main.Timer1.Enabled)
               End Sub)
    End Sub
End Class
