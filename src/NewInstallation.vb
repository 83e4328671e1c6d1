''' <summary>
''' Shown once, on a first run: what the program does and where the drive is chosen. OK closes it.
''' </summary>
Public Class NewInstallation
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub NewInstallation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label takes the height of its wrapped text, and the button goes below it.
        Label1.Height = TextRenderer.MeasureText(Label1.Text, Label1.Font, Label1.Size, TextFormatFlags.WordBreak).Height
        OKButton.Top = Label1.Bottom + 8
    End Sub
End Class
