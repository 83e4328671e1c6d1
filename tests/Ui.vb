Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs test code on one thread with a message loop, as the program runs: the program's default
''' form instances (My.Forms) belong to the thread that made them.
''' </summary>
Friend Module Ui
    Private LoopForm As Form
    Private TestFolders As String

    ''' <summary>
    ''' A fresh empty folder of the test's own, under one folder that is removed when the run ends.
    ''' </summary>
    Function NewFolder() As String
        If TestFolders Is Nothing Then
            TestFolders = IO.Path.Combine(IO.Path.GetTempPath(), "ai-tests-" & Process.GetCurrentProcess().Id)
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() IO.Directory.Delete(TestFolders, True)
        End If
        Return IO.Directory.CreateDirectory(IO.Path.Combine(TestFolders, Guid.NewGuid().ToString("N").Substring(0, 8))).FullName
    End Function

    Sub Run(ByVal body As Action)
        If LoopForm Is Nothing Then
            Dim Ready As New ManualResetEvent(False)
            Dim T As New Thread(Sub()
                                    LoopForm = New Form
                                    Dim H = LoopForm.Handle
                                    Ready.Set()
                                    Application.Run()
                                End Sub)
            T.IsBackground = True
            T.SetApartmentState(ApartmentState.STA)
            T.Start()
            Ready.WaitOne()
        End If
        Dim Failure As Exception = Nothing
        LoopForm.Invoke(Sub()
                            Try
                                body()
                            Catch ex As Exception
                                Failure = ex
                            End Try
                        End Sub)
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>
    ''' Lets the message loop run (timers, watcher events) until the condition holds or the time
    ''' is up.
    ''' </summary>
    Sub Pump(ByVal Milliseconds As Integer, Optional ByVal Condition As Func(Of Boolean) = Nothing)
        Dim Until = Now.AddMilliseconds(Milliseconds)
        While Now < Until AndAlso (Condition Is Nothing OrElse Not Condition())
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' A fresh main window started with a new settings set of the given name, whose drive is the
    ''' given folder, with the given "Key=Value" settings.
    ''' </summary>
    Function StartMain(ByVal SettingsSetName As String, ByVal Folder As String, ByVal ParamArray Settings() As String) As HotSpotForm
        SaveSetting("Activity Indicator", "General", "Version", Application.ProductVersion)
        If GetAllSettings("Activity Indicator", SettingsSetName) IsNot Nothing Then DeleteSetting("Activity Indicator", SettingsSetName)
        SaveSetting("Activity Indicator", SettingsSetName, "Drive", Folder)
        For Each Setting In Settings
            SaveSetting("Activity Indicator", SettingsSetName, Setting.Split("="c)(0), Setting.Split("="c)(1))
        Next
        ActivityIndicator.My.MyProject.Forms.HotSpotForm = Nothing
        PassedCommand = SettingsSetName
        Dim Main = ActivityIndicator.My.MyProject.Forms.HotSpotForm
        Main.Show()
        Pump(100)
        Return Main
    End Function

    ''' <summary>
    ''' A fresh main window on a folder of its own, logging plain lines: no time stamp, no
    ''' filters.
    ''' </summary>
    Function StartLogging(ByVal SettingsSetName As String, ByVal ParamArray Settings() As String) As HotSpotForm
        Dim Main = StartMain(SettingsSetName, NewFolder(), Settings)
        Main.CheckTime.Checked = False
        Main.CheckReal.Checked = False
        Main.CheckOmit.Checked = False
        Main.CheckInc.Checked = False
        Main.CheckChanged.Checked = False
        Main.CheckDeleted.Checked = False
        Main.CheckLimitLog.Checked = False
        Return Main
    End Function

    ''' <summary>
    ''' A click, as the mouse gives it, on a control or on a link label's link.
    ''' </summary>
    Sub Click(ByVal Target As Control)
        If TypeOf Target Is LinkLabel Then
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
                Target, {New LinkLabelLinkClickedEventArgs(CType(Target, LinkLabel).Links(0))})
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>
    ''' The colour in the middle of an image or an icon.
    ''' </summary>
    Function Colour(ByVal Picture As Object) As Color
        If TypeOf Picture Is Icon Then Picture = CType(Picture, Icon).ToBitmap
        Return CType(Picture, Bitmap).GetPixel(8, 8)
    End Function

    ''' <summary>
    ''' Runs the body while closing every modal dialog (message boxes, About) it opens, and gives
    ''' back what each said: the message of a message box, else the dialog's title.
    ''' </summary>
    Function Dismissing(ByVal body As Action) As List(Of String)
        Dim Said As New List(Of String)
        Dim Closer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    For Each Dialog In Application.OpenForms.Cast(Of Form)().Where(Function(F) F.Modal).ToList()
                                        Dim Message = Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                        Said.Add(If(Message Is Nothing, Dialog.Text, CStr(Message.GetValue(Dialog))))
                                        Dialog.DialogResult = DialogResult.No
                                        Dialog.Close()
                                    Next
                                End Sub
        Closer.Start()
        Try
            body()
        Finally
            Closer.Stop()
        End Try
        Return Said
    End Function
End Module
