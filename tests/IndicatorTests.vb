Public Class IndicatorTests
    <Fact>
    Public Sub IconInactiveAfterIconActiveShowsTheStylesInactiveImage()
        Ui.Run(Sub()
                   Dim Main = Ui.StartMain("ai-test-indicator", IO.Path.GetTempPath())
                   IconIndex = 8
                   Main.IconActive()
                   Dim Active = ActivityIndicator.My.Resources.hdonred.ToBitmap.GetPixel(8, 8)
                   Assert.Equal(Active, CType(Main.HotSpotPictureBox2.Image, Bitmap).GetPixel(8, 8))
                   Main.IconInactive()
                   Dim Inactive = ActivityIndicator.My.Resources.hdoffred.ToBitmap.GetPixel(8, 8)
                   Assert.NotEqual(Active, Inactive)
                   Assert.Equal(Inactive, CType(Main.HotSpotPictureBox2.Image, Bitmap).GetPixel(8, 8))
                   Assert.Same(Main.HotSpotPictureBox2.Image, Main.ExtraInd.Image)
               End Sub)
    End Sub
End Class
