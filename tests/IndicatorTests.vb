Public Class IndicatorTests
    <Fact>
    Public Sub IconInactiveAfterIconActiveShowsTheStylesInactiveImage()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-indicator", IO.Path.GetTempPath())
                   IconIndex = 8
                   Main.IconActive()
                   Dim Active = Ui.Colour(ActivityIndicator.My.Resources.hdonred)
                   Assert.Equal(Active, Ui.Colour(Main.HotSpotPictureBox2.Image))
                   Main.IconInactive()
                   Dim Inactive = Ui.Colour(ActivityIndicator.My.Resources.hdoffred)
                   Assert.NotEqual(Active, Inactive)
                   Assert.Equal(Inactive, Ui.Colour(Main.HotSpotPictureBox2.Image))
                   Assert.Same(Main.HotSpotPictureBox2.Image, Main.ExtraInd.Image)
               End Sub)
    End Sub
End Class
