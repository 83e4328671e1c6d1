Public Class LogTests
    <Fact>
    Public Sub OmitListsDropLinesThatHoldAnyWord()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-log")
                   Main.CheckOmit.Checked = True
                   Main.TextOmit.Text = "tmp;secret"
                   Main.LogChange("Change: /x/secret.txt")
                   Main.LogChange("Change: /x/open.txt")
                   Main.TextOmit.Text = "hidden"
                   Main.LogChange("Change: /x/hidden.txt")
                   Main.LogChange("Change: /x/shown.txt")
                   Main.TextOmit.Text = "delete;tmp"
                   Main.LogChange("Delete: /x/gone.txt")
                   Main.TextOmit.Text = "change"
                   Main.LogChange("Change: /x/change.txt")
                   Main.TextOmit.Text = ""
                   Main.LogChange("Change: /x/any.txt")
                   Assert.Equal({"Change: /x/open.txt", "Change: /x/shown.txt", "Change: /x/any.txt"}, Main.LogTextBox.Lines)
               End Sub)
    End Sub

    <Fact>
    Public Sub IncludeListsKeepOnlyLinesThatHoldAWord()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-log")
                   Main.CheckInc.Checked = True
                   Main.TextInc.Text = "keep;also"
                   Main.LogChange("Change: /x/keep.txt")
                   Main.LogChange("Change: /x/drop.txt")
                   Main.TextInc.Text = "only"
                   Main.LogChange("Change: /x/only.txt")
                   Main.LogChange("Change: /x/not.txt")
                   Main.TextInc.Text = "change;keep"
                   Main.LogChange("Change: /x/first.txt")
                   Main.TextInc.Text = ""
                   Main.LogChange("Change: /x/every.txt")
                   Assert.Equal({"Change: /x/keep.txt", "Change: /x/only.txt", "Change: /x/first.txt", "Change: /x/every.txt"}, Main.LogTextBox.Lines)
               End Sub)
    End Sub

    <Fact>
    Public Sub RepeatsChangesAndDeletesAreDroppedWhenTicked()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-log")
                   Main.CheckReal.Checked = True
                   Main.LogChange("Change: /x/a.txt")
                   Main.LogChange("Change: /x/a.txt")
                   Main.CheckChanged.Checked = True
                   Main.LogChange("Change: /x/b.txt")
                   Main.LogChange("Delete: /x/b.txt")
                   Main.CheckDeleted.Checked = True
                   Main.LogChange("Delete: /x/c.txt")
                   Main.LogChange("Rename: /x/c.txt")
                   Assert.Equal({"Change: /x/a.txt", "Delete: /x/b.txt", "Rename: /x/c.txt"}, Main.LogTextBox.Lines)
                   Assert.Equal(3D, LinesLogged)
               End Sub)
    End Sub

    <Fact>
    Public Sub TimeStampLeadsTheLineAndClearEmptiesTheLog()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-log")
                   Main.CheckTime.Checked = True
                   Main.LogChange("Change: /x/a.txt")
                   Assert.Matches("^\d\d:\d\d:\d\d  Change: /x/a.txt$", Main.LogTextBox.Text)
                   Main.LogClearButton.PerformClick()
                   Assert.Equal("", Main.LogTextBox.Text)
                   Assert.Equal(0D, LinesLogged)
                   Assert.Equal("log cleared", Main.StatLblSave.Text)
                   Main.LogChange("Change: /x/b.txt")
                   Main.ClearLogToolStripMenuItem1.PerformClick()
                   Assert.Equal("", Main.LogTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HeldLinesAreReleasedIntoTheLogAfterMaxHoldTime()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-hold", "Maxholdtime=1")
                   Main.LogChange("Change: /x/before.txt")
                   Main.CheckHold.Checked = True
                   Assert.Equal("unholding log in 1 secs", Main.StatLblSave.Text)
                   Main.LogChange("Change: /x/held1.txt")
                   Main.LogChange("Change: /x/held2.txt")
                   Assert.Equal({"Change: /x/held1.txt", "Change: /x/held2.txt"}, Main.HoldTextBox.Lines)
                   Assert.Equal("Change: /x/before.txt", Main.LogTextBox.Text)
                   Ui.Pump(4000, Function() Not Main.CheckHold.Checked)
                   Assert.Equal({"Change: /x/before.txt", "Change: /x/held1.txt", "Change: /x/held2.txt"}, Main.LogTextBox.Lines)
                   Assert.Equal("", Main.HoldTextBox.Text)
                   Assert.Equal("log is free", Main.StatLblSave.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LogLimitResetsTheLogAndSavesItFirstWithAutosave()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-limit")
                   Main.UpDn1.Value = 2
                   Main.LogChange("Change: /x/unlimited.txt")
                   Main.LogChange("Change: /x/unlimited.txt")
                   Assert.Equal(2, Main.LogTextBox.Lines.Length)
                   Main.LogClearButton.PerformClick()
                   Main.CheckLimitLog.Checked = True
                   Main.TextSave.Text = "ai-test-autosave"
                   Main.LogChange("Change: /x/1.txt")
                   Main.LogChange("Change: /x/2.txt")
                   Assert.Equal("", Main.LogTextBox.Text)
                   Assert.Equal(0D, LinesLogged)
                   Assert.False(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "ai-test-autosave.log")))

                   Main.CheckAutoSave.Checked = True
                   Main.LogChange("Change: /x/3.txt")
                   Main.LogChange("Change: /x/4.txt")
                   Dim Saved = IO.Path.Combine(Application.StartupPath, "ai-test-autosave.log")
                   Assert.Equal({"Change: /x/3.txt", "Change: /x/4.txt"}, IO.File.ReadAllLines(Saved))
                   IO.File.Delete(Saved)
                   Assert.Equal("", Main.LogTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UpperLimitForcesASave()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-limit")
                   Dim Upper = Main.UpperLimit
                   Main.UpperLimit = 1
                   Main.LogChange("Change: /x/1.txt")
                   Main.LogChange("Change: /x/2.txt")
                   Main.UpperLimit = Upper
                   Assert.Contains(" force saved log ", LastSavedLOG)
                   Assert.Equal({"Change: /x/1.txt"}, IO.File.ReadAllLines(LastSavedLOG))
                   IO.File.Delete(LastSavedLOG)
                   Assert.Equal("Change: /x/2.txt", Main.LogTextBox.Text)
               End Sub)
    End Sub
End Class
