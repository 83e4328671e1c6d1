Public Class WindowTests
    Private Shared Function Showing(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any(Function(F) F.Visible)
    End Function

    <Fact>
    Public Sub IconSetClickStoresTheStyleAndShowsItAtOnce()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-icons", Ui.NewFolder())
                   Ui.Click(Main.LinkLabel1)
                   Assert.True(Showing(Of FrmIcons)())
                   Ui.Click(ActivityIndicator.My.MyProject.Forms.FrmIcons.PictureBox8)
                   Assert.False(Showing(Of FrmIcons)())
                   Assert.Equal(8, IconIndex)
                   Assert.Equal(Ui.Colour(ActivityIndicator.My.Resources.hdoffred), Ui.Colour(Main.HotSpotPictureBox.Image))
                   Assert.Equal(Ui.Colour(ActivityIndicator.My.Resources.hdonred), Ui.Colour(Main.HotSpotPictureBox3.Image))
                   Assert.Equal(Ui.Colour(ActivityIndicator.My.Resources.hdoffred), Ui.Colour(Main.HotSpotPictureBox2.Image))
                   Assert.Same(Main.HotSpotPictureBox2.Image, Main.ExtraInd.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrayButtonHidesTheWindowAndTheTrayMenuBringsItBackWithStayOnTopInStep()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-tray", Ui.NewFolder())
                   Main.MyCancelButton.PerformClick()
                   Assert.False(Main.Visible)
                   Assert.False(Main.IsDisposed)
                   Assert.True(Main.NotifyIcon1.Visible)
                   Main.PropertiesToolStripMenuItem.PerformClick()
                   Assert.True(Main.Visible)
                   Main.CheckOntop.Checked = True
                   Assert.True(Main.TopMost)
                   Assert.True(Main.StayOnTopToolStripMenuItem.Checked)
                   Main.StayOnTopToolStripMenuItem.PerformClick()
                   Assert.False(Main.TopMost)
                   Assert.False(Main.CheckOntop.Checked)
                   Assert.False(Main.StayOnTopToolStripMenuItem.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExtraIndicatorFollowsItsBoxMenuAndClickAndBlinks()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-extra", Ui.NewFolder())
                   Main.CheckBox4.Checked = True
                   Assert.True(Showing(Of FrmInd)())
                   Assert.True(Main.ShowExtraIndicatorToolStripMenuItem.Checked)
                   Main.IconActive()
                   Assert.Same(Main.HotSpotPictureBox2.Image, ActivityIndicator.My.MyProject.Forms.FrmInd.PictureBox1.Image)
                   Main.ShowExtraIndicatorToolStripMenuItem.PerformClick()
                   Assert.False(Main.CheckBox4.Checked)
                   Assert.False(Showing(Of FrmInd)())
                   Ui.Click(Main.ExtraInd)
                   Assert.True(Showing(Of FrmInd)())
                   ActivityIndicator.My.MyProject.Forms.FrmInd.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutButtonAndBothMenuItemsShowTheAboutDialog()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-about", Ui.NewFolder())
                   Dim Said = Ui.Dismissing(Sub()
                                                Main.Button1.PerformClick()
                                                Main.AboutToolStripMenuItem.PerformClick()
                                                Main.AboutToolStripMenuItem2.PerformClick()
                                            End Sub)
                   Assert.Equal(Enumerable.Repeat("About Activity Indicator", 3), Said)
               End Sub)
    End Sub

    <Fact>
    Public Sub GuideMenuShowsTheGuideWithItsText()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-guide", Ui.NewFolder())
                   Dim Guide = ActivityIndicator.My.MyProject.Forms.FrmGuide1
                   Dim Said = Ui.Dismissing(Sub() Main.HowToMakeASecongInstanceToolStripMenuItem.PerformClick())
                   Assert.Equal({"Guide - How to make a second instance"}, Said)
                   Assert.Contains("e.g. settings2", Guide.RichTextBox1.Text)
               End Sub)
    End Sub
End Class
