Imports System.Threading

''' <summary>
''' Runs test code on one thread with a message loop, as the program runs: the program's default
''' form instances (My.Forms) belong to the thread that made them.
''' </summary>
Friend Module Ui
    Private LoopForm As Form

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
    ''' Lets the message loop run (timers, watcher events) for the given time.
    ''' </summary>
    Sub Pump(ByVal Milliseconds As Integer)
        Dim Until = Now.AddMilliseconds(Milliseconds)
        While Now < Until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' A fresh main window started with the given settings set, whose drive is the given folder.
    ''' </summary>
    Function StartMain(ByVal SettingsSetName As String, ByVal Folder As String) As HotSpotForm
        SaveSetting("Activity Indicator", "General", "Version", Application.ProductVersion)
        SaveSetting("Activity Indicator", SettingsSetName, "Drive", Folder)
        ActivityIndicator.My.MyProject.Forms.HotSpotForm = Nothing
        PassedCommand = SettingsSetName
        Dim Main = ActivityIndicator.My.MyProject.Forms.HotSpotForm
        Main.Show()
        Pump(100)
        Return Main
    End Function
End Module
