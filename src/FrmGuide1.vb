''' <summary>
''' A guide dialog that takes the main form off always-on-top while it is open, places itself over
''' the main form and styles phrases in its rich text. Load clears the main form's TopMost and
''' records that in MainFormWasOnTop, and FormClosing reads the flag to restore it before showing
''' the main form. The second button makes a desktop shortcut that runs the program with the
''' argument settings2.
''' </summary>
Public Class FrmGuide1
    Dim MainFormWasOnTop As Boolean = False
    Private Sub FrmGuide1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MainFormWasOnTop Then HotSpotForm.TopMost = True
        HotSpotForm.Show()

    End Sub

    Private Sub FrmGuide1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The colon puts both statements under the If, so the flag is set only when TopMost was
        ' actually on.
        If HotSpotForm.TopMost Then HotSpotForm.TopMost = False : MainFormWasOnTop = True
        Me.Top = HotSpotForm.Top + 50
        ' This centres the guide horizontally: with the main form 600 wide and the guide 400 wide,
        ' Left becomes the main form's Left plus 100.
        Me.Left = HotSpotForm.Left + (HotSpotForm.Width - Me.Width) / 2
        FormatText()
        ' The interop files are looked for in the program folder. The shortcut button shows only if
        ' both are found.
        If IO.File.Exists(IO.Path.Combine(Application.StartupPath, "Interop.IWshRuntimeLibrary.dll")) Then
        Else
            Button2.Visible = False
        End If
        If IO.File.Exists(IO.Path.Combine(Application.StartupPath, "Interop.Scripting.dll")) Then
        Else
            Button2.Visible = False
        End If

    End Sub

    Sub FormatText()

        ' Find selects its first match, so the font set next applies to that text only.
        RichTextBox1.SelectionStart = RichTextBox1.Find("C:\Activity Indicator\Activity Indicator")
        Dim FontFormat As New Font(RichTextBox1.Font, FontStyle.Italic)
        RichTextBox1.SelectionFont = FontFormat

        ' The second pass replaces the italic with bold italic.
        RichTextBox1.SelectionStart = RichTextBox1.Find("C:\Activity Indicator\Activity Indicator")
        Dim FontFormat1 As New Font(RichTextBox1.Font, FontStyle.Bold Or FontStyle.Italic)
        RichTextBox1.SelectionFont = FontFormat1
        RichTextBox1.SelectionStart = RichTextBox1.Find("settings2 ")
        RichTextBox1.SelectionFont = FontFormat
        RichTextBox1.SelectionStart = RichTextBox1.Find("settings2 ")
        RichTextBox1.SelectionFont = FontFormat1

        RichTextBox1.SelectionStart = RichTextBox1.Find("settings1")
        RichTextBox1.SelectionColor = Color.Blue

        RichTextBox1.SelectionStart = RichTextBox1.Find("e.g. settings2")
        RichTextBox1.SelectionColor = Color.Red

        RichTextBox1.SelectionStart = RichTextBox1.Find("That's it.")
        RichTextBox1.SelectionColor = Color.Fuchsia
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Create_ShortCut tells the user of a failure itself.
            Create_ShortCut(Application.ExecutablePath, "Desktop", "Activity Indicator (Settings2)", "settings2", Application.StartupPath, IWshRuntimeLibrary.WshWindowStyle.WshNormalFocus, 0)
        Catch ex As Exception
        End Try
    End Sub
End Class
