Public Class PanelTests
    <Fact>
    Public Sub PanelShowsTheFiveLatestLinesWithDeletesInRed()
        Ui.Run(Sub()
                   Dim Main = Ui.StartLogging("ai-test-panel")
                   ' The panel splits a line at its colons, as in a Windows path.
                   Main.CheckTime.Checked = True
                   Main.ChkShowActivity.Checked = True
                   Dim Panel = ActivityIndicator.My.MyProject.Forms.FrmLatestLines
                   Assert.True(Panel.Visible)
                   For Each Line In {"Change: C:\1", "Change: C:\2", "Delete: C:\3", "Change: C:\4", "Change: C:\5", "Change: C:\6"}
                       Main.LogChange(Line)
                   Next
                   Dim Rows = {Panel.Label1, Panel.Label3, Panel.Label5, Panel.Label7, Panel.Label9}
                   Assert.Equal({" C:\6", " C:\5", " C:\4", " C:\3", " C:\2"}, {Panel.Label2, Panel.Label4, Panel.Label6, Panel.Label8, Panel.Label10}.Select(Function(Row) Row.Text))
                   Assert.Equal({Color.Black, Color.Black, Color.Black, Color.Red, Color.Black}, Rows.Select(Function(Row) Row.ForeColor))
                   Panel.Close()
                   Assert.False(Main.ChkShowActivity.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub PanelKeepsItsPlaceOpacitySnapAndPinInTheSettingsSet()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-panel-choices", Ui.NewFolder())
                   Main.ChkShowActivity.Checked = True
                   Dim Panel = ActivityIndicator.My.MyProject.Forms.FrmLatestLines
                   Panel.ToolStripMenuItem6.PerformClick()
                   Assert.Equal(0.5, Panel.Opacity)
                   Panel.Left = 20
                   Panel.SnapToScreenToolStripMenuItem.PerformClick()
                   Assert.Equal(0, Panel.Left)
                   Ui.Click(Panel.PictureBox2)
                   Assert.True(Panel.TopMost)
                   Panel.Top = 123
                   Panel.Close()

                   Main.ChkShowActivity.Checked = True
                   Panel = ActivityIndicator.My.MyProject.Forms.FrmLatestLines
                   Assert.Equal(0.5, Panel.Opacity)
                   Assert.True(Panel.ToolStripMenuItem6.Checked)
                   Assert.True(Panel.SnapToScreenToolStripMenuItem.Checked)
                   Assert.True(Panel.TopMost)
                   Assert.True(Panel.PictureBox1.Visible)
                   Assert.Equal(123, Panel.Top)
                   Panel.ShowMainWindowToolStripMenuItem.PerformClick()
                   Assert.True(Main.Visible)
                   Panel.Close()
               End Sub)
    End Sub
End Class
