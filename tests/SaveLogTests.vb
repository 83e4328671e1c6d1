Imports System.Text.RegularExpressions

Public Class SaveLogTests
    <Fact>
    Public Sub EachFileNameChoiceSavesItsFileAndRecordsIt()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-save")
                   Main.LogChange("Change: /x/saved.txt")
                   Dim Letter = Microsoft.VisualBasic.Left(Main.Seldrive, 1)
                   Dim Month = Now.Month.ToString("00")
                   Dim Expected As New Dictionary(Of String, String) From {
                       {"default", "^" & Regex.Escape(Letter) & " drive log saved at \d{6}\.log$"},
                       {"time", "^\d{6}\.log$"},
                       {"datetime", "^\d\d" & Month & "\d\d-\d{6}\.log$"},
                       {"drive", "^" & Regex.Escape(Letter) & " drive\.log$"},
                       {" ", "^" & Regex.Escape(Letter) & " drive log - timestamp \d{6}\.log$"},
                       {"ai-own-name", "^ai-own-name\.log$"}}
                   For Each Choice In Expected
                       Main.TextSave.Text = Choice.Key
                       Main.SaveLog("normal")
                       Dim Saved = LastSavedLOG.Replace("\", "/")
                       Assert.Matches(Choice.Value, Saved.Substring(Application.StartupPath.Length + 1))
                       Assert.StartsWith(Application.StartupPath & "/", Saved)
                       Assert.Equal("Change: /x/saved.txt", IO.File.ReadAllText(Saved))
                       Assert.Equal(LastSavedLOG, GetSetting("Activity Indicator", "ai-test-save", "LastSavedLog"))
                       IO.File.Delete(Saved)
                   Next
                   Dim Before = LastSavedLOG
                   Main.TextSave.Text = "ai-no-such-folder/x"
                   Dim Said = Ui.Dismissing(Sub() Main.SaveLog("normal"))
                   Assert.StartsWith("Can't save the " & Application.StartupPath & "\ai-no-such-folder/x.log", Said.Single())
                   Assert.Equal("Save Failed", Main.StatLblSave.Text.Trim())
                   Assert.Equal(Before, LastSavedLOG)
                   Assert.Equal(Before, GetSetting("Activity Indicator", "ai-test-save", "LastSavedLog"))
                   Main.SaveLog("exiting")
                   Assert.Matches("^saved on program exit \d\d" & Month & "\d\d-\d{6}\.log$", LastSavedLOG.Substring(Application.StartupPath.Length + 1))
                   IO.File.Delete(LastSavedLOG)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveButtonAndMenuSaveTheLogAndDeleteAllLogsRemovesThem()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-save")
                   Main.TextSave.Text = "ai-by-button"
                   Main.LogChange("Change: /x/a.txt")
                   Main.Button2.PerformClick()
                   Dim ByButton = LastSavedLOG
                   Assert.True(IO.File.Exists(ByButton))
                   Assert.False(Main.Button2.Enabled)
                   Assert.True(Main.LinkLabel3.Visible)
                   Main.TextSave.Text = "ai-by-menu"
                   Main.LogChange("Change: /x/b.txt")
                   Main.SaveLogToolStripMenuItem1.PerformClick()
                   Assert.EndsWith("ai-by-menu.log", LastSavedLOG)
                   Assert.True(IO.File.Exists(LastSavedLOG))
                   Ui.Click(Main.LinkLabel5)
                   Assert.False(IO.File.Exists(ByButton))
                   Assert.False(IO.File.Exists(LastSavedLOG))
               End Sub)
    End Sub
End Class
