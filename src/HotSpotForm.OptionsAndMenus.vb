' Handles the options tab, menus and timers of the main window. Each checkbox, radio button and
' menu click becomes a change to shared module state (WhichKey, InteractKeyboard, LogExtreme, the
' space figures) or to the form itself. Lock keys are handled in pairs: a baseline of the three
' lock states is recorded, the chosen key is switched off, and GetKeysExit later toggles back any
' key that differs from the baseline. A menu click usually flips its matching checkbox, so the
' checkbox's handler does the work and both stay in step. Disk space is recomputed on each
' TmrSpace tick, passed to PictureBox1's Paint handler through its Tag, and the update check
' downloads a version file and compares it with the running version.
Imports System.Threading
Imports System.Net
Imports System.IO
Imports Microsoft.Win32

Partial Public Class HotSpotForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Both the button being checked and the one being unchecked raise CheckedChanged, so both run
	''' this restore-and-reread sequence, but only the checked one changes WhichKey.
	''' </summary>
	Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
		If Starting = True Then Exit Sub					'Exit subroutine while program is starting
		' Puts every lock key back to its recorded baseline before the choice changes, so a key
		' switched off for the old choice is not left off.
		GetKeysExit()											'Activate keys before switching key
		If RadioButton1.Checked = True Then WhichKey = "caps"	'Set variable
		' Records the restored states as the new baseline for the next GetKeysExit.
		JustGetKeys()										'Get keys information
	End Sub
	Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
		If Starting = True Then Exit Sub					'Exit subroutine while program is starting
		GetKeysExit()											'Activate keys before switching key
		If RadioButton2.Checked = True Then WhichKey = "num"		'Set variable
		JustGetKeys()										'Get keys information
	End Sub
	Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
		If Starting = True Then Exit Sub						'Exit subroutine while program is starting
		GetKeysExit()												'Activate keys before switching key
		If RadioButton3.Checked = True Then WhichKey = "scroll"	'Set variable
		JustGetKeys()											'Get keys information
	End Sub
	''' <summary>
	''' GetKeyState's low bit is the toggle state, so a value of 1 means the lock is on while the
	''' key is not held down. All three baselines are stored, but only the key named by WhichKey is
	''' turned off. For example, with Caps Lock on and WhichKey "caps", CapsLockI becomes 1 and the
	''' two calls toggle Caps Lock off.
	''' </summary>
	Public Sub GetKeysStart()										'Gets the first state of lock keys and sets them to "locked-off" state
		CapsLockI = GetKeyState(VK_CAPSLOCK)
		NumLockI = GetKeyState(VK_NUMLOCK)
		ScrollI = GetKeyState(VK_SCROLL)
		If CapsLockI = 1 And WhichKey = "caps" Then
			' The two keybd_event calls together toggle the lock, and the same pair is used
			' wherever a key is flipped.
			keybd_event(VK_CAPSLOCK, &H14, 1, 0)
			keybd_event(VK_CAPSLOCK, &H14, 3, 0)
		End If
		If NumLockI = 1 And WhichKey = "num" Then
			keybd_event(VK_NUMLOCK, &H14, 1, 0)
			keybd_event(VK_NUMLOCK, &H14, 3, 0)
		End If
		If ScrollI = 1 And WhichKey = "scroll" Then
			keybd_event(VK_SCROLL, &H14, 1, 0)
			keybd_event(VK_SCROLL, &H14, 3, 0)
		End If
	End Sub
	''' <summary>
	''' Compares each current state with the baseline from GetKeysStart or JustGetKeys and toggles
	''' only the keys that differ. Continuing the Caps Lock example, CapsLockII reads 0, which
	''' differs from CapsLockI = 1, so Caps Lock is toggled back on. A key already at its baseline
	''' is left alone.
	''' </summary>
	Public Sub GetKeysExit()										'Reset key states to their original value
		CapsLockII = GetKeyState(VK_CAPSLOCK)
		NumLockII = GetKeyState(VK_NUMLOCK)
		ScrollII = GetKeyState(VK_SCROLL)
		If CapsLockI <> CapsLockII Then
			keybd_event(VK_CAPSLOCK, &H14, 1, 0)
			keybd_event(VK_CAPSLOCK, &H14, 3, 0)
		End If
		If NumLockI <> NumLockII Then
			keybd_event(VK_NUMLOCK, &H14, 1, 0)
			keybd_event(VK_NUMLOCK, &H14, 3, 0)
		End If
		If ScrollI <> ScrollII Then
			keybd_event(VK_SCROLL, &H14, 1, 0)
			keybd_event(VK_SCROLL, &H14, 3, 0)
		End If
	End Sub
	''' <summary>
	''' Takes a fresh baseline without toggling anything. If reading a state fails, the baseline
	''' fields keep whatever they held before.
	''' </summary>
	Public Sub JustGetKeys()										'Ask for key state and assign it to the variable
		Try
			CapsLockI = GetKeyState(VK_CAPSLOCK)
			NumLockI = GetKeyState(VK_NUMLOCK)
			ScrollI = GetKeyState(VK_SCROLL)
		Catch Ex As Exception
			Exit Sub
		End Try
	End Sub
	Private Sub CheckKeyboard_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckKeyboard.CheckedChanged
		InteractKeyboard = CheckKeyboard.Checked
		' Turning keyboard interaction on records the baseline and switches the chosen key off,
		' and turning it off restores all keys to that baseline.
		If InteractKeyboard Then GetKeysStart() Else GetKeysExit()
	End Sub
	Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked 'Open last saved log
		OpenDocument(LastSavedLOG)
	End Sub
	Private Sub UpDn1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpDn1.ValueChanged
		' The limit follows the spin box whenever it changes.
		TransactionsLimit = UpDn1.Value
	End Sub
	Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked 'Open log folder
		Try
			' Any failure to start Explorer is ignored.
			Shell("Explorer.exe " & Application.StartupPath, AppWinStyle.NormalFocus)
		Catch ex As Exception
		End Try
	End Sub
	Private Sub CheckRemovable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckRemovable.CheckedChanged
		' The drive list is rebuilt so it follows the removable-drives setting.
		GetDrives()
	End Sub

	'Code with contextmenu strips (not used, but working ok)==============================================
	Private Sub AboutToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)

		Form1.Show()
	End Sub
	Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		MyExit()                                                                      'Exit
	End Sub
	Private Sub TrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' The tray icon is shown after the close request, so the program stays reachable from the
		' tray.
		Me.Close()                                                                    'Exit to tray
		NotifyIcon1.Visible = True
	End Sub
	Private Sub ClearLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Reset()
	End Sub
	Private Sub SaveLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' LinesLogged counts the lines written to the log.
		If LinesLogged < 1 Then Exit Sub                                           'If nothing is logged, then there is nothing to save
		SaveLog("normal")                                                            ' Save log
	End Sub


	'Code with contextmenu strips (replacement of previous code)===============================
	Private Sub SendToSystemTrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendToSystemTrayToolStripMenuItem.Click
		Me.Close()                                                                                     ' Exit to tray
		NotifyIcon1.Visible = True

	End Sub
	Private Sub ExitToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem3.Click
		MyExit()
	End Sub
	Private Sub SaveLogToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLogToolStripMenuItem1.Click
		' Reuses the save button's handler so both paths save the log the same way.
		Button2_Click(sender, e)
	End Sub
	Private Sub ClearLogToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogToolStripMenuItem1.Click
		' Reuses the clear button's handler.
		LogClearButton_Click(sender, e)
	End Sub
	Private Sub AboutToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem2.Click
		' Top-most is switched off first so the dialog can come in front, and set again from
		' "Stay on top" when it closes.
		TopMost = False
		Form1.ShowDialog()
		CheckOntop_CheckedChanged(sender, e)
	End Sub
	Private Sub CheckHold_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckHold.CheckedChanged

		' While the hold is on, Timer3 counts MaxHoldTime down, and the status label shows the
		' remaining count.
		If CheckHold.Checked = True Then
			Timer3.Enabled = True
			StatLblSave.Text = "unholding log in " & MaxHoldTime & " secs"

		Else
			' Adds a line break only when both texts have content, so the held lines start on
			' their own line without leaving a blank line.
			If LogTextBox.Text <> "" And HoldTextBox.Text <> "" Then
				LogTextBox.AppendText(Environment.NewLine)
			End If
			' The lines collected during the hold are moved into the main log, and the hold box is
			' then emptied.
			LogTextBox.Text = LogTextBox.Text + HoldTextBox.Text
			' Scrolls the text box to the bottom, so the appended lines are in view.
			SendMessage(LogTextBox.Handle, WM_VSCROLL, SB_BOTTOM, 0)
			HoldTextBox.Text = ""
			Timer3.Enabled = False
			StatLblSave.Text = ""
			' Reloads the countdown from the saved setting (60 if none is stored) for the next
			' hold.
			MaxHoldTime = GetSetting("Activity Indicator", SettingsSet, "Maxholdtime", 60)
		End If
	End Sub
	Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer3.Tick
		' Counts down by one per tick. Starting from 60, the value reaches 0 after 60 ticks, and
		' the next tick releases the hold.
		If MaxHoldTime > 0 Then
			MaxHoldTime = MaxHoldTime - 1
			StatLblSave.Text = "unholding log in " & MaxHoldTime & " secs"

		Else
			' Unchecking raises CheckHold_CheckedChanged, which moves the held text into the log
			' before the status reads "log is free".
			CheckHold.Checked = False
			Timer3.Enabled = False
			StatLblSave.Text = "log is free"
			MaxHoldTime = GetSetting("Activity Indicator", SettingsSet, "Maxholdtime", 60)
		End If
	End Sub

	Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
		' CheckBox3 is only usable while CheckBox2 is checked. Its state is saved in
		' LastExtremeState when CheckBox2 is unchecked and restored when it is checked again.
		' Forcing CheckBox3 off also runs its handler, which sets LogExtreme to 0.
		If CheckBox2.Checked = False Then
			LastExtremeState = CheckBox3.Checked
			CheckBox3.Checked = False
			CheckBox3.Enabled = False

		Else
			CheckBox3.Enabled = True
			CheckBox3.Checked = LastExtremeState
		End If
	End Sub

	Private Sub CheckOntop_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckOntop.CheckedChanged

		' During startup with CheckBox1 checked, the top-most state is left as it is.
		If Starting = True And CheckBox1.Checked = True Then Exit Sub
		If CheckOntop.Checked = True Then
			Me.TopMost = True                                                           'Always on top
			' The menu item mirrors the checkbox so both show the same state.
			StayOnTopToolStripMenuItem.Checked = True
		Else
			Me.TopMost = False                                                          'No stay on top
			StayOnTopToolStripMenuItem.Checked = False
		End If
	End Sub
	Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl1.Click
		' The selected tab's text is stored under the current settings set.
		SaveSetting("Activity Indicator", SettingsSet, "ActiveTab", TabControl1.SelectedTab.ToString)
	End Sub
	Private Sub HotSpotForm_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
	End Sub
	Private Sub CheckLimitLog_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckLimitLog.CheckedChanged

		' Unchecking the limit also unchecks and disables auto-save and greys out the limit
		' controls.
		If CheckLimitLog.Checked = False Then
			CheckAutoSave.Checked = False
			CheckAutoSave.Enabled = False
			Label10.ForeColor = Color.Gray 'This part is greyed so user can understand that features are disabled.
			UpDn1.Enabled = False
		Else
			CheckAutoSave.Enabled = True
			Label10.ForeColor = Color.Black
			UpDn1.Enabled = True
			CheckAutoSave_CheckedChanged(Nothing, Nothing)
		End If
	End Sub
	Private Sub CheckAutoSave_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckAutoSave.CheckedChanged

	End Sub
	Private Sub StayOnTopToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StayOnTopToolStripMenuItem.Click
		' The menu item's own check mark decides the direction. Setting CheckOntop.Checked also
		' runs CheckOntop_CheckedChanged, which applies the same values.
		If Starting = True And CheckBox1.Checked = True Then Exit Sub

		If StayOnTopToolStripMenuItem.Checked = False Then

			Me.TopMost = True                                                           'Always on top
			CheckOntop.Checked = True
			StayOnTopToolStripMenuItem.Checked = True
		Else
			Me.TopMost = False                                                          'No stay on top        
			CheckOntop.Checked = False
			StayOnTopToolStripMenuItem.Checked = False
		End If
	End Sub

	Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
		Try
			' Deletes every .log file in the program folder. Kill raises an error when no file
			' matches, and any error is ignored.
			Kill(Application.StartupPath & "\*.log")
		Catch ex As Exception
		End Try
	End Sub
	Private Sub HowToMakeASecongInstanceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HowToMakeASecongInstanceToolStripMenuItem.Click
		FrmGuide1.ShowDialog()
	End Sub

	Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
		Dim g As Graphics
		Dim y As Integer
		Dim value As Double
		Try
			' The Tag holds the used-space percentage set by TmrSpace_Tick. A missing, unparsable
			' or out-of-range value leaves the box unpainted.
			If IsNothing(PictureBox1.Tag) Then Exit Sub
			value = Double.Parse(PictureBox1.Tag)
			If value < 0 OrElse value > 100 Then Exit Sub   ' Out of range value entered

		Catch ex As Exception

			'minor error in PictureBox tag, Exit sub and prevent a program crash
			Exit Sub
		End Try

		' Converts the percentage to the top edge of the filled area. With a height of 100 and a
		' value of 25, y is 100 - 25 = 75, so rows up to 74 get the back colour and the blue
		' starts at 75.
		y = PictureBox1.Height - CInt(PictureBox1.Height * value / 100)

		g = e.Graphics

		Dim backBrush As New SolidBrush(PictureBox1.BackColor)
		g.FillRectangle(backBrush, 0, 0, PictureBox1.Width, y - 1)
		' Draw the progress bar to represent the current value.

		g.FillRectangle(Brushes.Blue, 0, y, PictureBox1.Width, PictureBox1.Height)
		' Static, so one StringFormat is created on the first paint and reused afterwards.
		Static strFormat As New StringFormat()
		strFormat.Alignment = StringAlignment.Center
		strFormat.LineAlignment = StringAlignment.Center
		' The percentage text is centred over the whole box, across both the blue and the
		' background parts.
		g.DrawString(value & "%", PictureBox1.Font, Brushes.Red, New RectangleF(0, 0, PictureBox1.Width, PictureBox1.Height), strFormat)

		backBrush.Dispose()

	End Sub
	''' <summary>
	''' Reads the total and free sizes of Seldrive and derives the used size and the percentage. For
	''' example, a total of 1000 and free space of 250 give a used size of 750 and a percentage of
	''' 75. PercentUsage is an Integer, so the fraction is rounded away. If any step fails, the
	''' fields keep their previous values.
	''' </summary>
	Public Sub CalcSpace()
		Try
			TotalSpace = GetTotalSpace(Seldrive)
			FreeSpace = GetFreeSpace(Seldrive)
			UsedSpace = TotalSpace - FreeSpace
			PercentUsage = UsedSpace / TotalSpace * 100
		Catch ex As Exception
		End Try

	End Sub

	Private Sub TmrSpace_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrSpace.Tick
		CalcSpace()
		' Storing the percentage in the Tag and calling Refresh makes PictureBox1_Paint redraw the
		' bar with the new value.
		PictureBox1.BorderStyle = BorderStyle.FixedSingle
		PictureBox1.Tag = PercentUsage
		PictureBox1.Refresh()
		LblFree.Text = "Free Space: " & FreeSpace & " MBs"
		LblUsed.Text = "Used Space: " & UsedSpace & " MBs"
		LblSize.Text = "Total Space: " & TotalSpace & " MBs"
		LblDriveLetter.Text = "Drive Letter: " & Seldrive
		' Dir with FileAttribute.Volume returns the drive's volume label.
		LblVolumeName.Text = "Volume Name: " & Dir(Seldrive, FileAttribute.Volume)
		' Maximum is set before Value, so a used size above the previous maximum is still
		' accepted.
		ProgressBar1.Maximum = TotalSpace
		ProgressBar1.Value = UsedSpace
		' Unlike the integer Tag, this label keeps three decimals. A used size of 333 out of 1000
		' shows as 33.3 %.
		Lblprc.Text = Math.Round(UsedSpace / TotalSpace * 100, 3) & " %"

	End Sub


	Private Sub GoToWebSiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToWebSiteToolStripMenuItem.Click
		Try
			System.Diagnostics.Process.Start("http://www.author-homepage.example")
		Catch ex As Exception
		End Try

	End Sub
	Private Sub ExtraInd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraInd.Click

		' Switches to the first tab before the extra indicator form is shown.
		TabControl1.SelectedTab = TabPage1
		FrmInd.Show()

	End Sub

	Private Sub LblEnableLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblEnableLog.Click

		CheckEnableLog.Checked = True
		' The handler is called directly after setting Checked, so the logging setup runs even
		' when the box was already checked and no change event fires.
		CheckEnableLog_CheckedChanged(Nothing, Nothing)
	End Sub
	
	Private Sub LblEnableLog_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblEnableLog.MouseDown
		' The label turns red while the mouse button is held on it, and MouseUp restores its light
		' colour.
		LblEnableLog.ForeColor = Color.Red
	End Sub

	Private Sub LblEnableLog_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblEnableLog.MouseUp
		LblEnableLog.ForeColor = Color.FromKnownColor(KnownColor.ControlLightLight)
	End Sub

	Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
		' LogExtreme is 1 when CheckBox3 is checked and 0 otherwise.
		If CheckBox3.Checked = True Then LogExtreme = 1 Else LogExtreme = 0 'Do not log extra characters appearing on hot spot

	End Sub

	Private Sub CheckForNewVersionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CheckForNewVersionToolStripMenuItem.Click
		Dim LastVerInfo As String 'Last version from file
		Dim CurrVer As String = Application.ProductVersion 'Current version
		' DownloadFile fills UpgradeFilePath, and the text read from that path is parsed as the
		' latest version.
		DownloadFile()
		LastVerInfo = GetFileContents(UpgradeFilePath, "")
		' No file, as after a failed download, or text that is no version leaves nothing to compare.
		Dim LastVer As Version = Nothing
		If Not Version.TryParse(LastVerInfo, LastVer) Then
			MsgBox("Can't read the latest version information! Please check the connection and try again.", MsgBoxStyle.Exclamation, "Activity Indicator Update")
			Exit Sub
		End If
		' Versions compare part by part as numbers, so 1.0.10 is newer than 1.0.9.
		If LastVer > New Version(CurrVer) Then
			' The newer version number is shown as it was read from the file.
			Dim v = MsgBox("Newer version found! Version " & LastVerInfo & " is released." & vbCrLf & "Would you like to open download site?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Activity Indicator Update")
			If v = MsgBoxResult.Yes Then
				Try
					System.Diagnostics.Process.Start("https://downloads.example/activity-indicator")
				Catch ex As Exception
				End Try
			ElseIf v = MsgBoxResult.No Then
			End If
		Else
			MsgBox("Program seems to be up to date! Version " & CurrVer & " is latest known", MsgBoxStyle.Information, "Activity Indicator Update")
		End If
	End Sub
	''' <summary>
	''' Any copy from an earlier check is deleted first, so if the download fails, no old file is
	''' read as current. Network and other errors are swallowed, and the caller sees the failure
	''' only as a missing or unreadable file.
	''' </summary>
	Public Sub DownloadFile()
		'Download Version info file from remote url===========================================================================================			        
		Dim URLdir As String = String.Empty                 ' variable for URL
		Dim FileName As String = String.Empty				' variable for file name derived from URL
		Try
			Dim WC As New WebClient()                      ' WebClient class
			URLdir = "http://updates.example/activity-indicator/project/Versioncheckfile.txt"
			' The local file name is the part of the URL after its last slash.
			FileName = URLdir.Substring(URLdir.LastIndexOf("/") + 1)
			If File.Exists(Application.StartupPath & "\" & FileName) Then
				File.Delete(Application.StartupPath & "\" & FileName)
			End If
			If Not File.Exists(Application.StartupPath & "\" & FileName) Then
				WC.DownloadFile(URLdir, Application.StartupPath & "\" & FileName)
			End If
		Catch ex As HttpListenerException			' Handle network errors
		Catch ex As Exception
		End Try
		' Set after the Try block, so the path is assigned even when the download failed.
		UpgradeFilePath = Application.StartupPath & "\" & FileName
	End Sub
	''' <summary>
	''' Returns the whole file as one string. On failure, ErrInfo receives the exception message and
	''' the function returns Nothing.
	''' </summary>
	Public Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String

		Dim strContents As String
		Dim objReader As StreamReader
		Try
			objReader = New StreamReader(FullPath)
			strContents = objReader.ReadToEnd()
			objReader.Close()
			Return strContents
		Catch Ex As Exception
			ErrInfo = Ex.Message
		End Try

	End Function

	Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

		'Show an Extra activity indicator on a transparent mode
		If CheckBox4.Checked = True Then
			FrmInd.Show()
			ShowExtraForm = True
			FrmInd.PictureBox1.Image = FrmInd.Icon.ToBitmap
		Else
			FrmInd.Close()
			Try
				' FrmInfoTip may not be open, so any error while closing it is ignored.
				FrmInfoTip.Close()
			Catch ex As Exception
			End Try
			ShowExtraForm = False
		End If
		' The menu item mirrors the checkbox whichever way it changed.
		ShowExtraIndicatorToolStripMenuItem.Checked = CheckBox4.Checked

	End Sub
	Private Sub TmrDelay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDelay.Tick

		' Runs once after startup: the timer switches itself off at the end of this handler.
		If ShowExtraForm = True Then FrmInd.Show() 'Show extra FrmInd form

		'Show/hide shortcut to desktop menu option if the interop libraries do not exist
		If System.IO.File.Exists(System.IO.Path.Combine(Application.StartupPath, "Interop.IWshRuntimeLibrary.dll")) Then
			CreateShortcutToDesktopToolStripMenuItem.Visible = True
		Else
			CreateShortcutToDesktopToolStripMenuItem.Visible = False
		End If
		' Runs after the IWshRuntimeLibrary check, so the menu's final visibility follows this
		' file alone. Both files are looked for in the program folder.
		If System.IO.File.Exists(System.IO.Path.Combine(Application.StartupPath, "Interop.Scripting.dll")) Then
			CreateShortcutToDesktopToolStripMenuItem.Visible = True
		Else
			CreateShortcutToDesktopToolStripMenuItem.Visible = False
		End If
		TmrDelay.Enabled = False
	End Sub

	Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
		If CheckBox5.Checked = True Then
			' BlinkMyIcon records the blinking choice. The window icon is taken from the tray icon
			' while blinking and from the logo resource otherwise.
			BlinkMyIcon = True : Icon = NotifyIcon1.Icon
		Else
			BlinkMyIcon = False : Icon = My.Resources.Resources.Logo_new
		End If
	End Sub

	Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
		If CheckBox6.Checked = True Then
			Try
				' Both registration and removal errors are ignored, so the checkbox can end up
				' showing a state the registry does not have.
				RunAtStartup(Application.ProductName, Application.ExecutablePath)
			Catch ex As Exception
			End Try
		Else
			Try
				RemoveValue(Application.ProductName)
			Catch ex As Exception
			End Try
		End If
	End Sub
	''' <summary>
	''' CreateSubKey opens the current user's Run key for writing, or creates it if it is missing.
	''' The program's path is then stored under its name, so Windows starts it at logon.
	''' </summary>
	Public Sub RunAtStartup(ByVal ApplicationName As String, ByVal ApplicationPath As String)
		Dim Rk As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
		With Rk
			.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
			.SetValue(ApplicationName, ApplicationPath)
		End With
		Rk.Close()
	End Sub
	Public Sub RemoveValue(ByVal ApplicationName As String)
		Dim Rk As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
		With Rk
			.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
			' Passing False means no error is raised when the value does not exist.
			.DeleteValue(ApplicationName, False)
		End With
		Rk.Close()
	End Sub
	Private Sub CreateShortcutToDesktopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateShortcutToDesktopToolStripMenuItem.Click
		Try
			' The shortcut starts this exe with the argument settings1 and the program folder as
			' its working directory. Create_ShortCut tells the user of a failure itself.
			Create_ShortCut(Application.ExecutablePath, "Desktop", "Activity Indicator (Settings1)", "settings1", Application.StartupPath, IWshRuntimeLibrary.WshWindowStyle.WshNormalFocus, 0)
		Catch ex As Exception
		End Try
	End Sub

	Private Sub ChkShowActivity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkShowActivity.CheckedChanged

		' DoNotSaveThis skips saving for one change only, because it is cleared at the end of the
		' handler.
		If Not DoNotSaveThis Then SaveSetting("Activity Indicator", SettingsSet, "ShowActityWindow", ChkShowActivity.Checked)

		If ChkShowActivity.Checked = True Then
			FrmLatestLines.Show()
		Else
			FrmLatestLines.Close()
		End If
		ShowActivityPanelToolStripMenuItem.Checked = ChkShowActivity.Checked
		DoNotSaveThis = False
	End Sub
	Private Sub ShowActivityPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowActivityPanelToolStripMenuItem.Click
		' Flipping Checked raises ChkShowActivity_CheckedChanged, and the handler is then also
		' called directly.
		If ChkShowActivity.Checked = True Then ChkShowActivity.Checked = False Else ChkShowActivity.Checked = True
		ChkShowActivity_CheckedChanged(Nothing, Nothing)
		ShowActivityPanelToolStripMenuItem.Checked = ChkShowActivity.Checked
	End Sub

	Private Sub ShowExtraIndicatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowExtraIndicatorToolStripMenuItem.Click

		' Flipping CheckBox4 runs its handler, which shows or closes the extra indicator.
		If CheckBox4.Checked = True Then CheckBox4.Checked = False Else CheckBox4.Checked = True
		ShowExtraIndicatorToolStripMenuItem.Checked = CheckBox4.Checked

	End Sub

	Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

	End Sub
End Class
