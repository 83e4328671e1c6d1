''' <summary>
''' Shown once, on a first run: what the program does and where the drive is chosen. OK closes it.
''' </summary>
Public Class NewInstallation
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
