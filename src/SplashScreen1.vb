''' <summary>
''' The splash screen shown at start while "Show splash screen" is ticked: product name and version.
''' </summary>
Public NotInheritable Class SplashScreen1
    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LblProduct.Text = Application.ProductName
        LblVersion.Text = "Version " & Application.ProductVersion
    End Sub
End Class
