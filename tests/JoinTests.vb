Imports System.Reflection

Public Class JoinTests
    Private Const VK_SCROLL As Integer = &H91

    <Fact>
    Public Sub KeyboardBoxTurnsInteractionOnAndGivesTheLightsBackWhenCleared()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-joins", Ui.NewFolder())
                   Main.RadioButton3.Checked = True
                   Main.CheckKeyboard.Checked = True
                   Assert.True(InteractKeyboard)
                   Main.LogChange("Change: /tmp/keyboard-box")
                   Assert.Equal(1, Main.GetKeyState(VK_SCROLL))
                   Main.CheckKeyboard.Checked = False
                   Assert.False(InteractKeyboard)
                   Assert.Equal(0, Main.GetKeyState(VK_SCROLL))
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenLastSavedLogOpensIt()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-joins", Ui.NewFolder())
                   Dim Folder = Ui.NewFolder()
                   Dim Marker = IO.Path.Combine(Folder, "opened")
                   LastSavedLOG = IO.Path.Combine(Folder, "open.sh")
                   IO.File.WriteAllText(LastSavedLOG, "#!/bin/sh" & vbLf & "touch " & Marker & vbLf)
                   Shell("chmod +x " & LastSavedLOG, AppWinStyle.Hide, True)
                   Ui.Click(Main.LinkLabel3)
                   Ui.Pump(5000, Function() IO.File.Exists(Marker))
                   Assert.True(IO.File.Exists(Marker))
               End Sub)
    End Sub

    <Fact>
    Public Sub SplashFollowsTheSettingsSetsShowSplashScreen()
        Ui.Run(Sub()
                   Dim App As New ActivityIndicator.My.MyApplication
                   Dim CreateSplash = GetType(ActivityIndicator.My.MyApplication).GetMethod("OnCreateSplashScreen", BindingFlags.NonPublic Or BindingFlags.Instance)
                   PassedCommand = "ai-test-splash"
                   SaveSetting("Activity Indicator", "ai-test-splash", "CheckSplash", "False")
                   CreateSplash.Invoke(App, Nothing)
                   Assert.Null(App.SplashScreen)
                   SaveSetting("Activity Indicator", "ai-test-splash", "CheckSplash", "True")
                   CreateSplash.Invoke(App, Nothing)
                   Assert.IsType(Of ActivityIndicator.SplashScreen1)(App.SplashScreen)
               End Sub)
    End Sub
End Class
