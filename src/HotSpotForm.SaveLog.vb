' Saves the log box's text as a .log file in the application's startup folder, and records the
' newest path in LastSavedLOG and in the LastSavedLog setting under SettingsSet. The save button
' reaches SaveLog with "normal", which picks a file name from the keyword typed in TextSave, while
' "exiting" always gives an exit-stamped name. ForceSaveLog writes its own "force saved" name and
' carries on past errors. Each writer passes SaveError to SaveTextToFile so that failures that
' don't throw are still seen. Option Strict Off lets the Object FName compare with strings and
' lets IconIndex be assigned to a label's text.
Option Strict Off
Option Explicit On

Partial Public Class HotSpotForm
    Inherits System.Windows.Forms.Form

    Public Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo DefaultError
        ' Turning Timer2 off and back on restarts its interval, so its countdown starts again from
        ' this click.
        Timer2.Enabled = False
        Timer2.Enabled = True
        ' An empty log writes no file, but both save controls are still disabled below.
        If LinesLogged >= 1 Then SaveLog("normal")
        Button2.Enabled = False
        SaveLogToolStripMenuItem1.Enabled = False
        Exit Sub
DefaultError:
        MsgBox("Error saving log file - " & Err.Description & " . Error code: " & CStr(Err.Number), MsgBoxStyle.Exclamation)
    End Sub


    Private Sub LogClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogClearButton.Click
        Reset()
        StatLblSave.Text = "log cleared"
        Button2.Enabled = False 'save log
        LogClearButton.Enabled = False 'clear log
        SaveLogToolStripMenuItem1.Enabled = False 'save log
        ClearLogToolStripMenuItem1.Enabled = False 'clear log
    End Sub

    Public Sub ForceSaveLog()
        On Error Resume Next
        Dim LastLog As Object
        Dim SaveError As String = ""
        LastLog = LastSavedLOG
        ' Left(Seldrive, 1) keeps only the first character, so a Seldrive of "C:\" at 06:36:12
        ' gives "C force saved log 063612.log".
        SaveTextToFile(LogTextBox.Text, Application.StartupPath + "\" + Microsoft.VisualBasic.Left(Seldrive, 1) + " force saved log " + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log", SaveError)
        LastSavedLOG = Application.StartupPath + "\" + Microsoft.VisualBasic.Left(Seldrive, 1) + " force saved log " + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log"
        SaveSetting("Activity Indicator", SettingsSet, "LastSavedLog", LastSavedLOG)
        LinkLabel3.Visible = True
        ' Under Resume Next a failed write does not stop the steps above, so success is shown only
        ' when neither Err nor SaveError reports a problem.
        If Err.Number = 0 And SaveError = "" Then StatLblSave.Text = "            Successfully saved"
    End Sub


    Public Sub SaveLog(ByVal FName As Object)
        On Error GoTo CantSaveLogOops
        Dim LastLog As Object
        Dim SaveError As String = ""
        ' LastLog keeps the previous path so the handler can put it back.
        LastLog = LastSavedLOG

        ' Any value other than "exiting" takes the normal branch, including "normal" from
        ' Button2_Click.
        If FName <> "exiting" Then 'normal save
            If LCase(TextSave.Text) = "default" Then 'drive letter and time (e.g. c drive log saved at 063612.log)
                SaveTextToFile(LogTextBox.Text, Application.StartupPath + "\" + Microsoft.VisualBasic.Left(Seldrive, 1) + " drive log saved at " + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log", SaveError)
                LastSavedLOG = Application.StartupPath + "\" + Microsoft.VisualBasic.Left(Seldrive, 1) + " drive log saved at " + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log"
            Else
                If LCase(TextSave.Text) = "time" Then
                    ' At 06:36:12 this gives "063612.log", so two saves in the same second share
                    ' one file name.
                    SaveTextToFile(LogTextBox.Text, Application.StartupPath + "\" + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log", SaveError)
                    LastSavedLOG = Application.StartupPath + "\" + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log"
                Else
                    If LCase(TextSave.Text) = "datetime" Then 'datetime.log (e.g. 031028-065512.log)
                        SaveTextToFile(LogTextBox.Text, Application.StartupPath + "\" + Format(Now, "yyMMdd") + "-" + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log", SaveError)
                        LastSavedLOG = Application.StartupPath + "\" + Format(Now, "yyMMdd") + "-" + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log"
                    Else
                        ' Unlike the other keywords, this match is not lowercased or trimmed, so
                        ' only the exact text "drive" selects it and each save reuses one name per
                        ' drive.
                        If TextSave.Text = "drive" Then 'drive.log
                            SaveTextToFile(LogTextBox.Text, Application.StartupPath + "\" + Microsoft.VisualBasic.Left(Seldrive, 1) + " drive.log", SaveError)
                            LastSavedLOG = Application.StartupPath + "\" + Microsoft.VisualBasic.Left(Seldrive, 1) + " drive.log"
                        Else
                            ' Text made only of spaces counts as empty here.
                            If Trim(TextSave.Text) = "" Then 'no name given, use drive letter and timestamp
                                SaveTextToFile(LogTextBox.Text, Application.StartupPath + "\" + Microsoft.VisualBasic.Left(Seldrive, 1) + " drive log - timestamp " + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log", SaveError)
                                LastSavedLOG = Application.StartupPath + "\" + Microsoft.VisualBasic.Left(Seldrive, 1) + " drive log - timestamp " + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log"
                            Else 'custom save
                                ' The typed text is used as the name unchanged, so "run1" becomes
                                ' "run1.log" in the startup folder.
                                SaveTextToFile(LogTextBox.Text, Application.StartupPath + "\" + TextSave.Text + ".log", SaveError)
                                LastSavedLOG = Application.StartupPath + "\" + TextSave.Text + ".log"
                            End If
                        End If
                    End If
                End If
            End If
        Else 'user is exiting, the reason for this is to save a reference log (allback in case user forgote to save the log)
            SaveTextToFile(LogTextBox.Text, Application.StartupPath + "\saved on program exit " + Format(Now, "yyMMdd") + "-" + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log", SaveError)
            LastSavedLOG = Application.StartupPath + "\saved on program exit " + Format(Now, "yyMMdd") + "-" + Format(Hour(Now), "00") + Format(Minute(Now), "00") + Format(Second(Now), "00") + ".log"
        End If

        ' A file that could not be written goes to the handler below with its reason.
        If SaveError <> "" Then Err.Raise(75, , SaveError)
        ' The setting is written only after a successful write, because a SaveError jumps to the
        ' handler first.
        SaveSetting("Activity Indicator", SettingsSet, "LastSavedLog", LastSavedLOG)
        LinkLabel3.Visible = True
        If Err.Number = 0 Then StatLblSave.Text = "            Successfully saved"

        Exit Sub

' The previous path comes back, and none of the remaining save steps run.
CantSaveLogOops:
        ' When the failure is the raised error 75, LastSavedLOG already holds the attempted path,
        ' so the message names the file that could not be written.
        MsgBox("Can't save the " + LastSavedLOG + vbCrLf + "Reason: " & Err.Description)
        LastSavedLOG = LastLog
        SaveSetting("Activity Indicator", SettingsSet, "LastSavedLog", LastLog)
        StatLblSave.Text = "            Save Failed"
        Exit Sub
    End Sub

    Private Sub HotSpotForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' IconIndex is converted to text on each repaint, so the label only updates when the form
        ' is painted.
        Label8.Text = IconIndex
    End Sub
End Class
