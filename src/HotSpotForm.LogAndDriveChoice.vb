' Turns each change line passed to LogChange into a filtered, optionally timestamped log entry,
' counts it in LinesLogged, and signals it with an active tray icon, an optional keyboard lock
' light, registry values and a list of recent lines on FrmLatestLines. LogChange switches these
' signals on and starts Timer1. Timer1_Tick switches them off and stops Timer1, so each signal
' lasts one Timer1 interval, which HScrollBar1 sets. Timer2_Tick refreshes the drive list and
' lock-key states. Picking a drive copies it from ComboBox1 into TextBox1, whose TextChanged
' handler sets Seldrive and Path, reads drive details and calls FSInit.
Imports System.Drawing.Text
Imports Microsoft.VisualBasic.Strings
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.DateAndTime
Imports System.IO
Imports IWshRuntimeLibrary

Partial Public Class HotSpotForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters, stores and signals one change line in a fixed order: the size check, the filters
    ''' and logging, the icon, the lock light, the registry values, the recent-lines form, and last
    ''' Timer1, whose tick undoes the signals. Every signal step runs on every call, also when
    ''' logging is off or the line is filtered out.
    ''' </summary>
    Sub LogChange(ByVal s As String)
        ' This split runs before the timestamp is added, so V(0) holds the untimestamped prefix
        ' that is published to Smartie below, also for a line that is not logged.
        Dim V As Object = Split(s, ": ")
        ' OrigLine keeps the line without a timestamp, for the recent-lines split further down.
        Dim OrigLine As Object = s
        ' With On Error Resume Next a failing statement is skipped and the next one runs. For a
        ' line without ": ", V(1) below is out of range, so only the statements that use it are
        ' skipped.
        On Error Resume Next
        ' This check runs before filtering and whether or not logging is enabled, so a count that
        ' has reached UpperLimit is saved and reset on the next call.
        If LinesLogged >= UpperLimit Then
            ForceSaveLog()
            Reset()
        End If

        If CheckEnableLog.Checked Then

            Dim i, uba As Integer, ia As Object
            Dim Ignore As Object = 0

            ' A ";" is read as a list separator only at index 1 or later, because the test is > 0.
            ' A text that starts with ";" is searched for as one whole string. Matching is
            ' case-insensitive throughout.
            If LCase(TextOmit.Text).IndexOf(";") > 0 Then
                ia = Split(TextOmit.Text, ";")
                uba = UBound(ia)
                For i = 0 To uba
                    ' Each piece found adds its index + 1, one not found adds 0, so the sum is > 0
                    ' when any piece is found, also at the start of the line. An empty piece, as
                    ' after a trailing ";", adds nothing.
                    If ia(i) <> "" Then Ignore = Ignore + LCase(s).IndexOf(LCase(ia(i))) + 1
                Next
            Else
                ' With an empty TextOmit, Ignore stays 0, which is not > 0, so nothing is omitted.
                If TextOmit.Text <> "" Then Ignore = LCase(s).IndexOf(LCase(TextOmit.Text)) + 1
            End If

            ' For a list, Include starts at -1 and each piece found raises it by its index + 1, so it
            ' stays < 0 only when no piece is found.
            Dim Include As Object = -1
            ' With TextInc "zip;tmp" and a line that holds "tmp" at index 8 but no "zip", Include
            ' is -1 + 0 + 9 = 8, not < 0, so the line is kept. A piece found at index 0 gives -1 +
            ' 1 = 0, so that line is kept too.
            If LCase(TextInc.Text).IndexOf(";") > 0 Then
                ia = Split(TextInc.Text, ";")
                uba = UBound(ia)
                For i = 0 To uba
                    If ia(i) <> "" Then Include = Include + LCase(s).IndexOf(LCase(ia(i))) + 1
                Next
            Else
                ' A single include term gives the index where it is found, or -1 when it is
                ' absent, and -1 drops the line below when CheckInc is ticked.
                Include = LCase(s).IndexOf(LCase(TextInc.Text))
            End If

            ' The empty branches drop the line, and only the Else branch logs it. The first ticked
            ' filter that matches wins. CheckReal drops a line equal to OldLine, the last line
            ' logged, so only repeats in a row are dropped. CheckChanged and CheckDeleted drop
            ' lines whose first six characters are "Change" or "Delete", compared
            ' case-sensitively.
            If CheckOmit.Checked And Ignore > 0 Then
            ElseIf CheckInc.Checked And Include < 0 Then
            ElseIf CheckReal.Checked And s = OldLine Then
            ElseIf CheckChanged.Checked And Microsoft.VisualBasic.Left(s, 6) = "Change" Then
            ElseIf CheckDeleted.Checked And Microsoft.VisualBasic.Left(s, 6) = "Delete" Then
            Else
                ' OldLine is stored before the timestamp is added, so the repeat test compares raw
                ' lines.
                OldLine = s
                If CheckTime.Checked Then
                    ' For example, at 9:05:03 a line becomes "09:05:03" followed by two spaces and
                    ' then the line.
                    s = Format(Hour(Now), "00") & ":" & Format(Minute(Now), "00") & ":" & Format(Second(Now), "00") & "  " & s
                Else
                End If
                ' While CheckHold is ticked, lines go to HoldTextBox instead of the visible log,
                ' but they still count in LinesLogged. In both boxes a newline is added only
                ' between lines, so neither box starts with a blank line.
                If CheckHold.Checked Then
                    If HoldTextBox.Text <> "" Then
                        HoldTextBox.AppendText(Environment.NewLine)
                    End If
                    HoldTextBox.AppendText(s)
                    LinesLogged += 1
                Else
                    If LogTextBox.Text <> "" Then
                        LogTextBox.AppendText(Environment.NewLine)
                    End If
                    LogTextBox.AppendText(s)
                    LinesLogged += 1
                    ' Sends WM_VSCROLL with SB_BOTTOM to the log box so the newest line is in
                    ' view. The hold box gets no such scroll.
                    SendMessage(LogTextBox.Handle, WM_VSCROLL, SB_BOTTOM, 0)
                End If
                ' This limit test runs only after a line is logged, unlike the UpperLimit test at
                ' the top.
                If (LinesLogged >= TransactionsLimit) Then
                    ' The limit applies only while "Log limit" is ticked. Without autosave, Reset
                    ' runs alone.
                    If (Me.CheckAutoSave.Checked) And (Me.CheckLimitLog.Checked) Then
                        SaveLog("normal")
                        Me.Reset()
                    ElseIf (Not (Me.CheckAutoSave.Checked)) And (Me.CheckLimitLog.Checked) Then
                        Me.Reset()
                    End If
                End If
                ' Any logged line enables the save and clear buttons and their menu items.
                Me.Button2.Enabled = True
                Me.LogClearButton.Enabled = True
                Me.SaveLogToolStripMenuItem1.Enabled = True
                Me.ClearLogToolStripMenuItem1.Enabled = True
            End If
        Else
        End If

        ' IconActive runs on every call, and Timer1_Tick later calls IconInactive.
        IconActive()       'GOT BLINKING


        '-----------------------------------------------code added to toggle lights------------------------------------------------
        If InteractKeyboard = True Then
            ' keybd_event is called twice, first with flag 1 (extended key down) and then with
            ' flag 3 (extended key up), which makes one full press that flips the chosen lock key
            ' and its light. Any WhichKey value other than "caps" or "num" uses Scroll Lock.
            ' Timer1_Tick flips the key back when it finds it on.
            If WhichKey = "caps" Then
                Call keybd_event(VK_CAPSLOCK, 20, 1, 0)
                Call keybd_event(VK_CAPSLOCK, 20, 3, 0)
            ElseIf WhichKey = "num" Then
                Call keybd_event(VK_NUMLOCK, 20, 1, 0)
                Call keybd_event(VK_NUMLOCK, 20, 3, 0)
            Else
                Call keybd_event(VK_SCROLL, 20, 1, 0)
                Call keybd_event(VK_SCROLL, 20, 3, 0)
            End If
        Else
        End If


        '-----------------------------------------------added code to smartie log file allowing smartie to monitor----------------
        If Me.CheckBox2.Checked = True Then
            ' SaveSetting writes to the registry under "Activity Indicator". Activity goes to 1
            ' here, and Timer1_Tick sets it back to 0. Detailed gets the first character of the
            ' text after the first ": ". When LogExtreme is 1, the two ExtremeLine values hold the
            ' text after and before that ": ".
            SaveSetting("Activity Indicator", "Smartie", "Activity", 1)
            SaveSetting("Activity Indicator", "Smartie", "Detailed", Microsoft.VisualBasic.Left(V(1), 1))
            If LogExtreme = 1 Then
                SaveSetting("Activity Indicator", "Smartie", "ExtremeLine", V(1))
                SaveSetting("Activity Indicator", "Smartie", "ExtremeLine2", V(0))
            End If
        End If

        '-----------------------------show latest activities---------------------------------------
        Dim A, B As String
        If FrmLatestLines.Visible = True Then
            ' This split uses ":" with no space and works on the line without a timestamp. A is
            ' the part before the first colon, and B joins the next two parts, so any text after a
            ' third colon is dropped. For example, "Changed: C:\a.txt" gives A "Changed:" and B "
            ' C:\a.txt".
            V = Split(OrigLine, ":")
            If CheckTime.Checked Then
                A = Format(Hour(Now), "00") & ":" & Format(Minute(Now), "00") & ":" & Format(Second(Now), "00") & "  " & V(0) & ":"
            Else
                A = V(0) & ":"
            End If
            B = V(1) & ":" & V(2)
            ' A line equal to the one already shown in Label1 and Label2 does not shift the list.
            ' Because A can carry the current time, this match happens only within the same second
            ' or with timestamps off.
            If (A & B) = FrmLatestLines.Label1.Text & FrmLatestLines.Label2.Text Then
            Else
                ' With ThreeLines set, the label pairs shift down one row, Label1/2 to 3/4 and so
                ' on through 7/8 to 9/10, and the old Label9/10 text is lost. Each right label is
                ' then placed one pixel to the right of its left label's end. Without ThreeLines
                ' only the first pair changes.
                If Me.ThreeLines Then
                    FrmLatestLines.Label9.Text = FrmLatestLines.Label7.Text
                    FrmLatestLines.Label7.Text = FrmLatestLines.Label5.Text
                    FrmLatestLines.Label5.Text = FrmLatestLines.Label3.Text
                    FrmLatestLines.Label3.Text = FrmLatestLines.Label1.Text
                    FrmLatestLines.Label10.Text = FrmLatestLines.Label8.Text
                    FrmLatestLines.Label8.Text = FrmLatestLines.Label6.Text
                    FrmLatestLines.Label6.Text = FrmLatestLines.Label4.Text
                    FrmLatestLines.Label4.Text = FrmLatestLines.Label2.Text
                    FrmLatestLines.Label4.Left = FrmLatestLines.Label3.Left + FrmLatestLines.Label3.Width + 1
                    FrmLatestLines.Label6.Left = FrmLatestLines.Label5.Left + FrmLatestLines.Label5.Width + 1
                    FrmLatestLines.Label8.Left = FrmLatestLines.Label7.Left + FrmLatestLines.Label7.Width + 1
                    FrmLatestLines.Label10.Left = FrmLatestLines.Label9.Left + FrmLatestLines.Label9.Width + 1
                    FrmLatestLines.Update()
                End If
                FrmLatestLines.Label1.Text = A
                FrmLatestLines.Label2.Text = B
            End If
            FrmLatestLines.Label2.Left = FrmLatestLines.Label1.Left + FrmLatestLines.Label1.Width + 1
            ' Each of the five left labels whose text contains "Delete" turns red and the others
            ' turn black, and this is rechecked on every call.
            If FrmLatestLines.Label1.Text.IndexOf("Delete") >= 0 Then
                FrmLatestLines.Label1.ForeColor = Color.Red
            Else
                FrmLatestLines.Label1.ForeColor = Color.Black
            End If
            If FrmLatestLines.Label3.Text.IndexOf("Delete") >= 0 Then
                FrmLatestLines.Label3.ForeColor = Color.Red
            Else
                FrmLatestLines.Label3.ForeColor = Color.Black
            End If
            If FrmLatestLines.Label5.Text.IndexOf("Delete") >= 0 Then
                FrmLatestLines.Label5.ForeColor = Color.Red
            Else
                FrmLatestLines.Label5.ForeColor = Color.Black
            End If
            If FrmLatestLines.Label7.Text.IndexOf("Delete") >= 0 Then
                FrmLatestLines.Label7.ForeColor = Color.Red
            Else
                FrmLatestLines.Label7.ForeColor = Color.Black
            End If
            If FrmLatestLines.Label9.Text.IndexOf("Delete") >= 0 Then
                FrmLatestLines.Label9.ForeColor = Color.Red
            Else
                FrmLatestLines.Label9.ForeColor = Color.Black
            End If
            FrmLatestLines.Update()
        End If
        ' Starting Timer1 makes its tick undo the signals one interval later.
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Clears only the visible log box. HoldTextBox and LinesLogged are left unchanged.
    ''' </summary>
    Sub LogClear()
        Me.LogTextBox.Text = ""
    End Sub


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        MyExit()
    End Sub


    ''' <summary>
    ''' Shows and activates the form, calls the "Stay on top" handler to set TopMost again, and
    ''' enables TmrSpace. The tray double-click handler below does the same using Show.
    ''' </summary>
    Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click
        Me.Visible = True
        Me.Activate()
        CheckOntop_CheckedChanged(sender, e)
        Me.TmrSpace.Enabled = True
    End Sub


    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Reset()
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        Me.Activate()
        CheckOntop_CheckedChanged(sender, e)
        Me.TmrSpace.Enabled = True
    End Sub


    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        MyExit()
    End Sub

    ''' <summary>
    ''' Undoes LogChange's signals: it resets the registry values when CheckBox2 is ticked, rewrites
    ''' the tray tip and status labels, calls IconInactive and turns the lock light off. It then
    ''' disables itself, so it fires once after the last LogChange call.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim kc, nk, sk As Object
        If CheckBox2.Checked = True Then
            SaveSetting("Activity Indicator", "Smartie", "Activity", 0)
            SaveSetting("Activity Indicator", "Smartie", "Detailed", " ")
        End If
        If Me.CheckEnableLog.Checked = True Then
            ' The status shows LinesLogged as it stands at the tick, so the count can lag the log
            ' by up to one interval.
            Me.NotifyIcon1.Text = "Indicating and logging drive: " & Me.Seldrive
            Me.StatLbl1.ForeColor = Color.Blue
            Me.StatLbl2.ForeColor = Color.Blue
            Me.StatLbl3.ForeColor = Color.Red
            Me.StatLbl1.Text = "Indicating and logging"
            Me.StatLbl2.Text = "drive: " & Me.Seldrive
            Me.StatLbl3.Text = "   Activities: " & LinesLogged
        Else
            Me.NotifyIcon1.Text = "Indicating drive: " & Me.Seldrive
            Me.StatLbl1.ForeColor = Color.CadetBlue
            Me.StatLbl2.ForeColor = Color.CadetBlue
            Me.StatLbl3.ForeColor = Color.IndianRed
            Me.StatLbl1.Text = "Indicating"
            Me.StatLbl2.Text = "drive: " & Me.Seldrive
            Me.StatLbl3.Text = ""
        End If
        IconInactive()       'GOT BLINKING
        If InteractKeyboard = True Then
            If WhichKey = "caps" Then
                ' The low bit of GetKeyState is the toggle state, so a value of exactly 1 means
                ' the lock is on and the key is not held down. Only then is the key pressed again
                ' to turn it off. While the key is held, the value differs and the light stays on.
                kc = GetKeyState(VK_CAPSLOCK)
                If kc = 1 Then
                    Call keybd_event(VK_CAPSLOCK, 20, 1, 0)
                    Call keybd_event(VK_CAPSLOCK, 20, 3, 0)
                End If
            ElseIf WhichKey = "num" Then
                nk = GetKeyState(VK_NUMLOCK)
                If nk = 1 Then
                    Call keybd_event(VK_NUMLOCK, 20, 1, 0)
                    Call keybd_event(VK_NUMLOCK, 20, 3, 0)
                End If
            Else
                sk = GetKeyState(VK_SCROLL)
                If sk = 1 Then
                    Call keybd_event(VK_SCROLL, 20, 1, 0)
                    Call keybd_event(VK_SCROLL, 20, 3, 0)
                End If
            End If
        Else
        End If
        Me.Timer1.Enabled = False
    End Sub


    ''' <summary>
    ''' Refills ComboBox1 with fixed drives, and with removable drives when CheckRemovable is
    ''' ticked. Network, CD-ROM and remote or RAM drives are skipped. Any exception ends the loop
    ''' silently and keeps the drives added so far.
    ''' </summary>
    Sub GetDrives()
        Try
            ComboBox1.Items.Clear()
            Dim drives() As String
            Dim drive As String

            drives = ListAllDrives()

            For Each drive In drives
                Select Case GetDriveType(drive)

                    Case eDeviceType.Removable
                        If CheckRemovable.Checked Then
                            ComboBox1.Items.Add(drive)
                        End If

                    Case eDeviceType.Fixed

                        ComboBox1.Items.Add(drive)

                    Case eDeviceType.Network
                    Case eDeviceType.CDROM
                    Case eDeviceType.RemoteOrRamImage

                End Select
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On each Timer2 tick this clears the save status unless CheckHold is ticked and refreshes the
    ''' drive list. It then reads the states of the two lock keys not used for indicating into their
    ''' fields. Any WhichKey value other than the three names calls JustGetKeys.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If CheckHold.Checked Then
        Else
            Me.StatLblSave.Text = ""
        End If
        GetDrives()
        If WhichKey = "caps" Then
            NumLockI = GetKeyState(VK_NUMLOCK)
            ScrollI = GetKeyState(VK_SCROLL)
        ElseIf WhichKey = "scroll" Then
            CapsLockI = GetKeyState(VK_CAPSLOCK)
            NumLockI = GetKeyState(VK_NUMLOCK)
        ElseIf WhichKey = "num" Then
            CapsLockI = GetKeyState(VK_CAPSLOCK)
            ScrollI = GetKeyState(VK_SCROLL)
        Else
            JustGetKeys()
        End If

    End Sub

    Private Sub MyCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyCancelButton.Click
        Me.Close()
        NotifyIcon1.Visible = True
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ComboBox1.Focus()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' TopMost is turned off so the dialog is not covered by this window, and set again from
        ' "Stay on top" when it closes.
        Me.TopMost = False
        Form1.ShowDialog()
        CheckOntop_CheckedChanged(sender, e)
    End Sub


    ''' <summary>
    ''' On Error Resume Next here makes any error from showing the dialog be ignored.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        On Error Resume Next
        Form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns True only when both the write and the close succeed, else False with the message in
    ''' ErrInfo. StreamWriter(path) overwrites any existing file.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As Boolean
        Dim bAns As Boolean = False
        Dim objReader As StreamWriter
        Try
            ' StreamWriter(path) writes the text as UTF-8 without a byte order mark.
            objReader = New StreamWriter(FullPath)
            objReader.Write(strData)
            objReader.Close()
            bAns = True
        Catch Ex As Exception
            ErrInfo = Ex.Message
        End Try
        Return bAns
    End Function

    ''' <summary>
    ''' Copying the text into TextBox1 raises its TextChanged handler, which switches the watched
    ''' drive. The log box is cleared after that switch.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Text = ComboBox1.Text
        LogClear()
    End Sub

    ''' <summary>
    ''' Focus is passed on to ComboBox1, so the user picks a drive from the combo instead of typing
    ''' one.
    ''' </summary>
    Private Sub TextBox1_GotFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ComboBox1.Focus()
    End Sub

    ''' <summary>
    ''' Timer1 is stopped first so no tick runs while the drive is being switched. Each pass sets
    ''' Path, the status text, tab titles, serial number and volume label from Seldrive. If
    ''' DriveError is False after that, FSInit runs and Timer1 restarts. If it is True, Seldrive and
    ''' TextBox1 go back to OldDrive and the loop repeats with the old drive. Setting TextBox1.Text
    ''' to a different value raises this handler again, nested inside the current call.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim OldDrive As String
        OldDrive = Seldrive
        Me.Timer1.Enabled = False
        Seldrive = TextBox1.Text
        While 1 = 1
            Path = Seldrive         'SET PATH ; THEN SET TITLE
            If CheckEnableLog.Checked Then
                Me.NotifyIcon1.Text = "Indicating and logging drive: " & Me.Seldrive
                Me.StatLbl1.ForeColor = Color.Blue
                Me.StatLbl2.ForeColor = Color.Blue
                Me.StatLbl3.ForeColor = Color.Red
                Me.StatLbl1.Text = "Indicating and logging"
                Me.StatLbl2.Text = "drive: " & Me.Seldrive
                Me.StatLbl3.Text = "   Activities: " & LinesLogged
            Else
                Me.NotifyIcon1.Text = "Indicating drive: " & Me.Seldrive
                Me.StatLbl1.ForeColor = Color.CadetBlue
                Me.StatLbl2.ForeColor = Color.CadetBlue
                Me.StatLbl3.ForeColor = Color.IndianRed
                Me.StatLbl1.Text = "Indicating"
                Me.StatLbl2.Text = "drive: " & Me.Seldrive
            End If
            Me.TabPage2.Text = Me.Seldrive & " activity log"
            Me.TabPage3.Text = Me.Seldrive & " Information"
            Me.LblSerialNumber.Text = "Serial Number: " & GetDriveSerialNumber(Me.Seldrive)
            ' Dir with FileAttribute.Volume returns the drive's volume label, which is shown after
            ' the drive name.
            Me.Label12.Text = Me.Seldrive & "   " & Dir(Me.Seldrive, FileAttribute.Volume)
            If Me.DriveError = False Then
                FSInit()                                                'CALL FILESYSTEMWATCHER SETUP
                Me.Timer1.Enabled = True
                Exit While
            ElseIf Me.DriveError = True Then
                Me.Timer1.Enabled = False
                Seldrive = OldDrive
                TextBox1.Text = OldDrive
            Else
                Exit While
            End If
        End While
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        GetDrives()
    End Sub

    ''' <summary>
    ''' The scroll value becomes Timer1's interval in milliseconds, which is how long each activity
    ''' signal stays on.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        Me.Timer1.Interval = HScrollBar1.Value
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        FrmIcons.Show()
    End Sub

    Private Sub CheckEnableLog_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEnableLog.CheckedChanged
        EnableDisableLogComponents()
    End Sub

    ''' <summary>
    ''' Shows or hides the log and enables or disables the logging options to match CheckEnableLog.
    ''' Enabling calls CheckLimitLog_CheckedChanged to apply that handler's state again. Disabling
    ''' also unticks and hides CheckHold, so after logging is enabled again, lines go to the visible
    ''' log.
    ''' </summary>
    Sub EnableDisableLogComponents()
        If Me.CheckEnableLog.Checked = True Then
            Me.LblNoLog.Visible = False
            Me.LblEnableLog.Visible = False
            Me.LogTextBox.Visible = True
            Me.NotifyIcon1.Text = "Indicating and logging drive: " & Me.Seldrive
            Me.StatLbl1.ForeColor = Color.Blue
            Me.StatLbl2.ForeColor = Color.Blue
            Me.StatLbl3.ForeColor = Color.Red
            Me.StatLbl1.Text = "Indicating and logging"
            Me.StatLbl2.Text = "drive: " & Me.Seldrive
            Me.StatLbl3.Text = "   Activities: " & LinesLogged
            Me.CheckHold.Visible = True
            ChkShowActivity.Enabled = True
            CheckLimitLog.Enabled = True
            CheckAutoSave.Enabled = True
            Label10.ForeColor = Color.Black
            UpDn1.Enabled = True
            CheckLimitLog_CheckedChanged(Nothing, Nothing)
            CheckSaveOnExit.Enabled = True
        Else
            Me.LblNoLog.Visible = True
            Me.LblEnableLog.Visible = True
            Me.LogTextBox.Visible = False
            Me.NotifyIcon1.Text = "Indicating drive: " & Me.Seldrive
            Me.StatLbl1.ForeColor = Color.CadetBlue
            Me.StatLbl2.ForeColor = Color.CadetBlue
            Me.StatLbl3.ForeColor = Color.IndianRed
            Me.StatLbl1.Text = "Indicating"
            Me.StatLbl2.Text = "drive: " & Me.Seldrive
            CheckHold.Checked = False
            Me.CheckHold.Visible = False
            ChkShowActivity.Enabled = False
            CheckLimitLog.Enabled = False
            CheckAutoSave.Enabled = False
            Label10.ForeColor = Color.Gray
            UpDn1.Enabled = False
            Me.CheckSaveOnExit.Enabled = False
        End If

    End Sub
End Class
