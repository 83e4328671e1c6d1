' Sets up the main form from stored settings, turns file-system watcher events into a change flag,
' and writes settings back on exit. Load reads one profile section, chosen by PassedCommand, into
' the controls and fields, then calls FSInit and starts the timers; Starting is True for the whole
' of Load. Each watcher event is logged and moves the shared dirty flag through DataNew or
' DataVisited, which refresh the icon only when the flag actually flips. A plain close only hides
' the form, while MyExit sets inExit first so that FormClosing saves the settings and lets the
' form close.
Imports System.IO
Partial Public Class HotSpotForm
    Inherits System.Windows.Forms.Form

    Private Sub HotSpotForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any statement that fails is skipped and Load carries on, so a stored value that cannot
        ' be converted leaves that control at its designer value instead of stopping startup.
        On Error Resume Next
        Starting = True
        Visible = False
        Dim SavedLastVersion As String

        ' The old version is read before the current one is written over it. Its default is a
        ' single space, which Trim reduces to nothing, so NewInstallation is shown near the end of
        ' Load only when no version was ever stored.
        SavedLastVersion = GetSetting("Activity Indicator", "General", "Version", " ")
        SaveSetting("Activity Indicator", "General", "Version", Application.ProductVersion)


        ' A non-blank command value names the settings section used for every profile read and
        ' write, so separate profiles can be kept side by side; without one, Settings1 is used.
        If Trim(PassedCommand) <> "" Then
            SettingsSet = PassedCommand
        Else
            SettingsSet = "Settings1"
        End If

        CheckBox1.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "Intray", CStr(False)))

        If CheckBox1.Checked Then
            ' A Hide during Load is undone by the Show that raised Load, so it is posted to run after it.
            BeginInvoke(New MethodInvoker(AddressOf Hide))
        Else
            Visible = True
            TmrSpace.Enabled = True
        End If

        ' LogExtreme comes from the shared Smartie section, not from the profile, so all profiles
        ' see the same value.
        LogExtreme = GetSetting("Activity Indicator", "Smartie", "LogExtreme", CStr(0))

        ' LastExtremeState is True for any non-zero value, but CheckBox3 is ticked only for
        ' exactly 1. A stored 2 therefore gives True here and an unticked box.
        LastExtremeState = LogExtreme <> 0


        If LogExtreme = 1 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If


        StatLblSave.Text = ""
        StatLbl1.Text = ""
        StatLbl2.Text = ""
        StatLbl3.Text = ""
        LinesLogged = 0
        Text = "Activity Indicator ver. " + Application.ProductVersion

        SaveLogToolStripMenuItem1.Enabled = False
        ClearLogToolStripMenuItem1.Enabled = False
        MaxHoldTime = GetSetting("Activity Indicator", SettingsSet, "Maxholdtime", CStr(60))
        IconIndex = GetSetting("Activity Indicator", SettingsSet, "IconIndex", CStr(1))

        HScrollBar1.Value = GetSetting("Activity Indicator", SettingsSet, "Response", CStr(200))
        ' The scroll bar carries the stored response time into Timer1, so the default of 200 gives
        ' a 200 ms tick.
        Timer1.Interval = HScrollBar1.Value

        TextBox1.Text = GetSetting("Activity Indicator", SettingsSet, "Drive", "C:\")

        ' A missing folder only raises a warning. Loading goes on with the invalid path still in
        ' TextBox1.
        If Not Directory.Exists(TextBox1.Text) Then
            MsgBox("The selected drive " & TextBox1.Text & " is not valid." & vbCrLf & _
            "Please set a valid drive!", MsgBoxStyle.Critical, "Activity Indicator - Drive Error")
        End If

        Width = GetSetting("Activity Indicator", SettingsSet, "Width", CStr(468))
        Dim TmpHeight As Object

        TmpHeight = GetSetting("Activity Indicator", SettingsSet, "Height", CStr(574))

        ' The stored height is compared with 574 after late-bound conversion, which sets a minimum
        ' height. A stored 400 becomes 574, while 600 is kept.
        If TmpHeight < 574 Then
            TmpHeight = 574
        Else

        End If


        Height = TmpHeight
        Top = GetSetting("Activity Indicator", SettingsSet, "Top", CStr(150))
        Left = GetSetting("Activity Indicator", SettingsSet, "Left", CStr(250))
        CheckReal.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckReal", CStr(True)))
        CheckChanged.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckChanged", CStr(False)))
        CheckDeleted.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckDeleted", CStr(False)))
        CheckTime.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckTime", CStr(True)))
        CheckOmit.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckOmit", CStr(False)))

        TextOmit.Text = GetSetting("Activity Indicator", SettingsSet, "TextOmit", "")
        CheckRemovable.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckRemovable", CStr(True)))
        CheckSplash.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckSplash", CStr(True)))
        CheckLimitLog.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "LogLimit", CStr(True)))
        CheckAutoSave.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "AutoSave", CStr(False)))
        CheckSaveOnExit.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckSaveOnExit", CStr(False)))
        CheckEnableLog.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckEnableLog", CStr(True)))
        EnableDisableLogComponents()

        CheckBox2.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "InteractWithSmartie", CStr(False)))
        TransactionsLimit = CDec(GetSetting("Activity Indicator", SettingsSet, "TransactionsLimit", CStr(5000)))
        UpDn1.Value = TransactionsLimit
        TextSave.Text = GetSetting("Activity Indicator", SettingsSet, "Textsave", "default")
        LastSavedLOG = GetSetting("Activity Indicator", SettingsSet, "LastSavedLog", "")
        ' The StayOnTop key is read twice so that the checkbox and the menu item start out in
        ' agreement.
        CheckOntop.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "StayOnTop", CStr(False)))
        StayOnTopToolStripMenuItem.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "StayOnTop", CStr(False)))

        WhichKey = GetSetting("Activity Indicator", SettingsSet, "WhichKey", "scroll")
        TextInc.Text = GetSetting("Activity Indicator", SettingsSet, "TextInc", "")
        CheckInc.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "CheckInc", CStr(False)))
        CheckBox4.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "ShowExtraForm", CStr(False)))
        CheckBox5.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "BlinkMyIcon", CStr(False)))
        CheckBox6.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "StartWithWinows", CStr(False)))
        ChkShowActivity.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "ShowActityWindow", CStr(False)))

        ' The key names caps and num choose the first two buttons. Scroll, and any other stored
        ' text, falls back to RadioButton3.
        If WhichKey = "caps" Then
            RadioButton1.Checked = True
        ElseIf WhichKey = "num" Then
            RadioButton2.Checked = True
        ElseIf WhichKey = "scroll" Then
            RadioButton3.Checked = True
        Else
            RadioButton3.Checked = True
        End If

        ' JustGetKeys runs after the key choice is known and before CheckKeyboard is restored from
        ' its setting.
        JustGetKeys()
        CheckKeyboard.Checked = CBool(GetSetting("Activity Indicator", SettingsSet, "InteractKeyboard", CStr(False)))


        ' With logging off, the log box and hold checkbox are hidden and the two labels explaining
        ' why are shown in their place.
        If CheckEnableLog.Checked Then
            LblNoLog.Visible = False
            LblEnableLog.Visible = False
            CheckHold.Visible = True
            LogTextBox.Visible = True
        Else
            LblNoLog.Visible = True
            LblEnableLog.Visible = True
            CheckHold.Visible = False
            LogTextBox.Visible = False
        End If


        ' The links are only made visible here, never hidden, so they appear only when a log was
        ' saved before.
        If Trim(LastSavedLOG) <> "" Then
            LinkLabel3.Visible = True
            LinkLabel5.Visible = True
        End If

        'Disk/Folder to watch comes here
        Path = Seldrive
        ' Drive list setup, watcher setup and the two timers come after all settings are loaded,
        ' so they start with the restored values.
        GetDrives()
        FSInit()
        Timer1.Enabled = True
        Timer2.Enabled = True

        ' The handler is called directly so that the restored log-limit state takes effect with
        ' the rest of the form in place, whether or not it already ran when Checked was set above.
        CheckLimitLog_CheckedChanged(sender, e)
        If Trim(SavedLastVersion) = "" Then
            NewInstallation.Show()
        End If
        ' Starting is cleared only after every setting is in place, and only then is TmrDelay
        ' started.
        Starting = False
        TmrDelay.Enabled = True

    End Sub

    Public Sub FSInit()
        On Error Resume Next
        inLoad = True
        IconActive()
        NotifyIcon1.Visible = True
        ' The filter covers name, folder-name, attribute, last-write and last-access changes.
        ' Because of last-access, reading a file can also raise Changed.
        HotSpotFileSystemWatcher.NotifyFilter = IO.NotifyFilters.FileName Or IO.NotifyFilters.DirectoryName Or IO.NotifyFilters.Attributes Or IO.NotifyFilters.LastWrite Or IO.NotifyFilters.LastAccess
    End Sub

    Private Sub HotSpotForm_FormClosing(ByVal sender As Object, _
                                          ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                      Handles Me.FormClosing
        ' The watch path and the dirty flag are saved through My.Settings on every close,
        ' including the hide-only case.
        My.Settings.WatchPath = Seldrive
        My.Settings.LastState = dirty
        My.Settings.Save()
        Visible = False
        FrmIcons.Close()

        ' Without inExit the close is cancelled and the form stays hidden, with Form1 closed and
        ' TmrSpace stopped. Only the inExit path saves the profile and removes the tray icon.
        If Not inExit Then
            e.Cancel = True
            Form1.Close()
            TmrSpace.Enabled = False

        Else
            'Save the last Width, Height and Location

            If WindowState = FormWindowState.Maximized Then

            ElseIf WindowState = FormWindowState.Minimized Then

            Else
                ' Size and position are stored only from the normal window state, so maximized or
                ' minimized bounds never overwrite the restored size that Load reads back.
                SaveSetting("Activity Indicator", SettingsSet, "Height", CStr(Height))
                SaveSetting("Activity Indicator", SettingsSet, "Width", CStr(Width))
                SaveSetting("Activity Indicator", SettingsSet, "Top", CStr(Top))
                SaveSetting("Activity Indicator", SettingsSet, "Left", CStr(Left))
            End If

            'Save all your settings here

            SaveSetting("Activity Indicator", SettingsSet, "Intray", CStr(CheckBox1.Checked))

            SaveSetting("Activity Indicator", SettingsSet, "Response", CStr(HScrollBar1.Value))
            SaveSetting("Activity Indicator", SettingsSet, "Drive", TextBox1.Text)
            SaveSetting("Activity Indicator", SettingsSet, "CheckReal", CStr(CheckReal.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "CheckChanged", CStr(CheckChanged.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "CheckDeleted", CStr(CheckDeleted.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "CheckTime", CStr(CheckTime.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "CheckOmit", CStr(CheckOmit.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "TextOmit", TextOmit.Text)
            SaveSetting("Activity Indicator", SettingsSet, "CheckRemovable", CStr(CheckRemovable.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "CheckSplash", CStr(CheckSplash.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "CheckEnableLog", CStr(CheckEnableLog.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "InteractWithSmartie", CStr(CheckBox2.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "LogLimit", CStr(CheckLimitLog.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "AutoSave", CStr(CheckAutoSave.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "TransactionsLimit", CStr(TransactionsLimit))
            SaveSetting("Activity Indicator", SettingsSet, "Textsave", TextSave.Text)
            SaveSetting("Activity Indicator", SettingsSet, "IconIndex", CStr(IconIndex))
            SaveSetting("Activity Indicator", SettingsSet, "InteractKeyboard", CStr(InteractKeyboard))
            SaveSetting("Activity Indicator", SettingsSet, "WhichKey", WhichKey)
            ' Maxholdtime is written back from its own stored value, with 60 used if none exists,
            ' so the key stays present without being taken from any control.
            SaveSetting("Activity Indicator", SettingsSet, "Maxholdtime", GetSetting("Activity Indicator", SettingsSet, "Maxholdtime", CStr(60)))
            SaveSetting("Activity Indicator", SettingsSet, "StayOnTop", CStr(CheckOntop.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "CheckSaveOnExit", CStr(CheckSaveOnExit.Checked))
            SaveSetting("Activity Indicator", SettingsSet, "TextInc", TextInc.Text)
            SaveSetting("Activity Indicator", SettingsSet, "CheckInc", CStr(CheckInc.Checked))
            ' The shared Smartie values are reset on exit: Activity goes to 0 and Detailed to a
            ' single space.
            SaveSetting("Activity Indicator", "Smartie", "Activity", CStr(0))
            SaveSetting("Activity Indicator", "Smartie", "Detailed", " ")
            SaveSetting("Activity Indicator", "Smartie", "LogExtreme", CStr(LogExtreme))
            ' These three are saved from fields rather than from CheckBox4 and CheckBox5, so the
            ' saved value is whatever those fields hold at exit.
            SaveSetting("Activity Indicator", SettingsSet, "ShowExtraForm", CStr(ShowExtraForm))
            SaveSetting("Activity Indicator", SettingsSet, "BlinkMyIcon", CStr(BlinkMyIcon))
            SaveSetting("Activity Indicator", SettingsSet, "StartWithWinows", CStr(CheckBox6.Checked))

            If CheckKeyboard.Checked Then
                GetKeysExit()
            Else
            End If
            If CheckSaveOnExit.Checked Then
                SaveLog("exiting")
            End If
            FrmInd.Close()

            NotifyIcon1.Visible = False
            ' Disposing the icon, not only hiding it, removes it from the tray once the program
            ' ends.
            NotifyIcon1.Dispose()

        End If
        Timer2.Enabled = False

    End Sub

    ''' <summary>
    ''' Only MyExit and a session end (WndProc) set inExit, so only they make the form save and
    ''' really close.
    ''' </summary>
    Friend Sub MyExit()
        inExit = True
        Close()
    End Sub

    Private Sub HotSpotFileSystemWatcher_Changed(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs) Handles HotSpotFileSystemWatcher.Changed
        ' Only Created and Changed events mark new data; the All case only logs.
        Select Case e.ChangeType
            Case IO.WatcherChangeTypes.Created
                LogChange("Create: " & e.FullPath)

                DataNew()
            Case IO.WatcherChangeTypes.Changed
                LogChange("Change: " & e.FullPath)

                ' A Changed event on a folder only logs. Only file changes set the dirty flag.
                If Not Directory.Exists(e.FullPath) Then
                    DataNew()


                End If
            Case IO.WatcherChangeTypes.All
                LogChange("ALL: " & e.FullPath)

        End Select
    End Sub

    Private Sub HotSpotFileSystemWatcher_Deleted(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs) Handles HotSpotFileSystemWatcher.Deleted
        LogChange("Delete: " & e.FullPath)

        ' A deletion clears the dirty flag rather than setting it.
        DataVisited()

    End Sub

    Private Sub HotSpotFileSystemWatcher_Renamed(ByVal sender As System.Object, ByVal e As System.IO.RenamedEventArgs) Handles HotSpotFileSystemWatcher.Renamed
        ' The logged path is the new name after the rename.
        LogChange("Rename: " & e.FullPath)
        DataNew()
    End Sub

    Public Sub DataNew()
        ' The early return makes IconActive run only on the switch from clean to dirty. Three
        ' Created events in a row set the flag and refresh the icon once, and the next two return
        ' at once.
        If dirty Then Return
        dirty = True
        IconActive()
    End Sub

    Public Sub DataVisited()
        ' Mirrors DataNew, so the icon is refreshed once on the switch back to clean and not on
        ' each repeated call.
        If Not dirty Then Return
        dirty = False
        IconActive()
    End Sub

    Public Sub Reset()
        LogClear()
        DataVisited()
        LinesLogged = 0
        ' The status label is rebuilt from the zeroed counter, so it reads "   Activities: 0".
        StatLbl3.Text = "   Activities: " & CStr(LinesLogged)
    End Sub

End Class
