Imports System.Collections.ObjectModel
Imports System.Reflection

Public Class StartTests
    <Fact>
    Public Sub StartReadsTheSettingsSetNamedOnTheCommandLine()
        Ui.Run(Sub()
                   SaveSetting("Activity Indicator", "ai-test-set2", "CheckSplash", "False")
                   GetType(ActivityIndicator.My.MyApplication).GetMethod("OnInitialize", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
                       New ActivityIndicator.My.MyApplication, {New ReadOnlyCollection(Of String)({"ai-test-set2"})})
                   Assert.Equal("ai-test-set2", PassedCommand)
                   Dim Folder = Ui.NewFolder()
                   Dim Main = Ui.StartMain("ai-test-set2", Folder, "Response=300")
                   Assert.Equal("ai-test-set2", SettingsSet)
                   Assert.Equal(Folder, Main.TextBox1.Text)
                   Assert.Equal(300, Main.HScrollBar1.Value)
                   Assert.StartsWith("Activity Indicator ver. ", Main.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub FirstRunShowsNewInstallationAndStartInTrayStartsHidden()
        Ui.Run(Sub()
                   Ui.StartMain("ai-test-first", Ui.NewFolder(), "Intray=True")
                   DeleteSetting("Activity Indicator", "General", "Version")
                   ActivityIndicator.My.MyProject.Forms.HotSpotForm = Nothing
                   Dim Main = ActivityIndicator.My.MyProject.Forms.HotSpotForm
                   Main.Show()
                   Ui.Pump(300)
                   Assert.True(Application.OpenForms.OfType(Of NewInstallation)().Single().Visible)
                   Assert.False(Main.Visible)
                   Assert.True(Main.NotifyIcon1.Visible)
                   ActivityIndicator.My.MyProject.Forms.NewInstallation.Close()
               End Sub)
    End Sub
End Class
