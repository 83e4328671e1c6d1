''' <summary>
''' The extra indicator: a small borderless window that stays on top and blinks with the main
''' indicator. Its background is transparent; a left-button drag moves it.
''' </summary>
Public Class FrmInd
    Dim dragOffsetX As Integer
    Dim dragOffsetY As Integer

    Private Sub FrmInd_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, PictureBox1.MouseDown, Label1.MouseDown
        dragOffsetX = Control.MousePosition.X - Location.X
        dragOffsetY = Control.MousePosition.Y - Location.Y
    End Sub

    Private Sub FrmInd_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, PictureBox1.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Location = New Point(Control.MousePosition.X - dragOffsetX, Control.MousePosition.Y - dragOffsetY)
        End If
    End Sub
End Class
