''' <summary>
''' The About dialog: the product's name and version. OK closes it.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = "About " & Application.ProductName
        LblProduct.Text = Application.ProductName
        LblVersion.Text = "Version " & Application.ProductVersion
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
