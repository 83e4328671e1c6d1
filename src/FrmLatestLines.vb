Public Class FrmLatestLines
    Dim SnaptoScreen As Boolean
    Dim newPoint As Point
    Dim dragOffsetX As Integer
    Dim dragOffsetY As Integer

#Region "Menu functions"
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Position, size and TopMost are saved only here, while opacity and snapping are saved when
    ''' they change.
    ''' </summary>
    Private Sub FrmLatestLines_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Save all of the settings
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Top", setting:=Me.Top)
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Left", setting:=Me.Left)
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Height", setting:=Me.Height)
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Width", setting:=Me.Width)
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_TopMost", setting:=Me.TopMost)
        ' The flag is set before the uncheck so it is already in place when the checkbox's change
        ' handlers run on the main form.
        DoNotSaveThis = True
        HotSpotForm.ChkShowActivity.Checked = False
    End Sub

    Private Sub FrmLatestLines_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Wipe out the placeholders!
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label5.Text = ""
        Label6.Text = ""
        Label7.Text = ""
        Label8.Text = ""
        Label9.Text = ""
        Label10.Text = ""

        'Load main settings
        Me.TopMost = GetSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_TopMost", _
                                  [Default]:="False")
        Me.Top = GetSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Top", _
                                  [Default]:="100")
        Me.Left = GetSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Left", _
                                  [Default]:="100")
        ' The form clamps this to its MinimumSize and MaximumSize (300x35 to 1920x100), so the
        ' default of 20 becomes 35.
        Me.Height = GetSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Height", _
                                  [Default]:="20")
        Me.Width = GetSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Width", _
                                  [Default]:="600")

        'Determine if "stay on top" was checked or not
        If Me.TopMost Then
            PictureBox1.Visible = True
            StayOnTopToolStripMenuItem.Checked = True
        Else
            PictureBox2.Visible = True
            StayOnTopToolStripMenuItem.Checked = False
        End If


        Dim TempString As Object = GetSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", [Default]:="1")
        ' A stored value that is not a number makes CDbl throw here, and Load stops before the
        ' remaining settings are read.
        Me.Opacity = CDbl(TempString)
        'Now put a checkmark in the menu item
        Select Case TempString
            ' TempString is the stored string, so each Case compares it as a number in the current
            ' culture. SaveSetting wrote the value with that same conversion, so the menu items
            ' round-trip. Any other value checks 100% while Opacity keeps the stored value.
            Case 1
                ToolStripMenuItem3.Checked = True
            Case 0.9
                ToolStripMenuItem10.Checked = True
            Case 0.8
                ToolStripMenuItem4.Checked = True
            Case 0.7
                ToolStripMenuItem11.Checked = True
            Case 0.6
                ToolStripMenuItem5.Checked = True
            Case 0.5
                ToolStripMenuItem6.Checked = True
            Case 0.4
                ToolStripMenuItem12.Checked = True
            Case 0.3
                ToolStripMenuItem7.Checked = True
            Case 0.2
                ToolStripMenuItem13.Checked = True
            Case 0.1
                ToolStripMenuItem8.Checked = True
            Case Else
                ClearOpacityChecks()
                ToolStripMenuItem3.Checked = True
        End Select

        SnaptoScreen = GetSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_SnaptoScreen", [Default]:="False")
        If SnaptoScreen Then SnapToScreenToolStripMenuItem.Checked = True

        ' Passing Nothing is allowed only because the snap logic never reads sender or e. It snaps
        ' the restored position straight away.
        FrmLatestLines_MouseUp(Nothing, Nothing)
    End Sub

    Private Sub FrmLatestLines_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The offset is between the cursor and the form's corner in screen coordinates. Example:
        ' form at (100,50) and click at (130,60) gives (30,10), so a cursor at (200,100) moves the
        ' form to (170,90).
        dragOffsetX = Control.MousePosition.X - Location.X
        dragOffsetY = Control.MousePosition.Y - Location.Y
    End Sub

    Private Sub FrmLatestLines_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' The offset is recorded for any button, but only a left-button drag moves the pane.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newPoint = Control.MousePosition
            newPoint.X -= dragOffsetX
            newPoint.Y -= dragOffsetY
            Me.Location = newPoint
        End If
    End Sub

    Private Sub StayOnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                    Handles StayOnTopToolStripMenuItem.Click
        ' The menu item is toggled by hand here. The check mark, the visible pin and TopMost must
        ' change together, as in the two pin click handlers.
        If StayOnTopToolStripMenuItem.Checked Then
            StayOnTopToolStripMenuItem.Checked = False
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            TopMost = False
        Else
            StayOnTopToolStripMenuItem.Checked = True
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            TopMost = True
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        TopMost = False
        PictureBox1.Visible = False
        PictureBox2.Visible = True
        StayOnTopToolStripMenuItem.Checked = False
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        TopMost = True
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        StayOnTopToolStripMenuItem.Checked = True
    End Sub

    Private Sub FrmLatestLines_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If SnaptoScreen Then
            'Snaps the pane to the screen's edges
            'Snap to left or top edge
            If Me.Left <= 30 Then Me.Left = 0
            If Me.Top <= 30 Then Me.Top = 0
            'Snap to bottom edge
            If Me.Top + Me.Height > System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - 30 Then Me.Top = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - Me.Height
            'Snap to right edge
            If Me.Width >= System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - 30 Then Me.Width = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
            ' This runs after the width stretch, so a full-width pane always lands at Left 0.
            If Me.Left >= System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - Me.Width - 30 Then Me.Left = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - Me.Width
        Else
            'Doesn't snap.
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Clearing every item first keeps exactly one opacity item checked.
    ''' </summary>
    Public Sub ClearOpacityChecks()
        ToolStripMenuItem3.Checked = False
        ToolStripMenuItem4.Checked = False
        ToolStripMenuItem5.Checked = False
        ToolStripMenuItem6.Checked = False
        ToolStripMenuItem7.Checked = False
        ToolStripMenuItem8.Checked = False
        ToolStripMenuItem10.Checked = False
        ToolStripMenuItem11.Checked = False
        ToolStripMenuItem12.Checked = False
        ToolStripMenuItem13.Checked = False
    End Sub

    ''' <summary>
    ''' Each opacity handler saves the same number it applies, and that number must match a Case in
    ''' Load for its check to be restored.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ClearOpacityChecks()
        Me.Opacity = 1
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=1)
        ToolStripMenuItem3.Checked = True
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ClearOpacityChecks()
        Me.Opacity = 0.8
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.8)
        ToolStripMenuItem4.Checked = True
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ClearOpacityChecks()
        Me.Opacity = 0.5
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.5)
        ToolStripMenuItem6.Checked = True
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ClearOpacityChecks()
        Me.Opacity = 0.9
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.9)
        ToolStripMenuItem10.Checked = True
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ClearOpacityChecks()
        Me.Opacity = 0.7
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.7)
        ToolStripMenuItem11.Checked = True
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ClearOpacityChecks()
        Me.Opacity = 0.6
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.6)
        ToolStripMenuItem5.Checked = True
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ClearOpacityChecks()
        Me.Opacity = 0.4
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.4)
        ToolStripMenuItem12.Checked = True
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ClearOpacityChecks()
        Me.Opacity = 0.3
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.3)
        ToolStripMenuItem7.Checked = True
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        ClearOpacityChecks()
        Me.Opacity = 0.2
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.2)
        ToolStripMenuItem13.Checked = True
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ClearOpacityChecks()
        Me.Opacity = 0.1
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_Opacity", setting:=0.1)
        ToolStripMenuItem8.Checked = True
    End Sub

    Private Sub SnapToScreenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SnapToScreenToolStripMenuItem.Click
        If SnapToScreenToolStripMenuItem.Checked Then
            SnapToScreenToolStripMenuItem.Checked = False
        Else
            SnapToScreenToolStripMenuItem.Checked = True
        End If
        ' The field follows the check mark so MouseUp sees the new choice, and the snap is applied
        ' at once.
        SnaptoScreen = SnapToScreenToolStripMenuItem.Checked
        SaveSetting(appName:="Activity Indicator", Section:=SettingsSet, Key:="LatestLinesPane_SnaptoScreen", setting:=SnaptoScreen)
        FrmLatestLines_MouseUp(Nothing, Nothing)
    End Sub

    Private Sub FrmLatestLines_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Height / 1.4 is a Double converted implicitly to Integer. Example: Height 92 gives 66,
        ' and Top is (92-66)/2-5 = 8.
        PictureBox1.Height = Me.Height / 1.4
        PictureBox2.Height = Me.Height / 1.4
        PictureBox1.Top = (Me.Height - PictureBox1.Height) / 2 - 5
        ' Both pin images share one position and only one is visible at a time, so they swap in
        ' place.
        PictureBox2.Top = PictureBox1.Top
    End Sub

    ''' <summary>
    ''' After a border resize the snap is reapplied, because the width may now reach the screen
    ''' edge.
    ''' </summary>
    Private Sub FrmLatestLines_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        FrmLatestLines_MouseUp(Nothing, Nothing)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub ShowMainWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMainWindowToolStripMenuItem.Click
        HotSpotForm.Show()
    End Sub
End Class
