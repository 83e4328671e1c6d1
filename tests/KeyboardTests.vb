Public Class KeyboardTests
    Private Const VK_SCROLL As Integer = &H91

    <Fact>
    Public Sub LoggedLineBlinksTheChosenLockLightAndTimer1TurnsItOff()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-keyboard", Ui.NewFolder())
                   WhichKey = "scroll"
                   InteractKeyboard = True
                   Dim Before = Main.GetKeyState(VK_SCROLL)
                   Main.LogChange("Change: /tmp/keyboard-light")
                   Assert.NotEqual(Before, Main.GetKeyState(VK_SCROLL))
                   Ui.Pump(Main.Timer1.Interval + 300)
                   InteractKeyboard = False
                   Assert.Equal(0, Main.GetKeyState(VK_SCROLL))
               End Sub)
    End Sub
End Class
