Imports System.Collections.ObjectModel

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The command line names the settings set, e.g. "settings2"; HotSpotForm_Load reads it
        ''' from PassedCommand.
        ''' </summary>
        Protected Overrides Function OnInitialize(ByVal commandLineArgs As ReadOnlyCollection(Of String)) As Boolean
            PassedCommand = Join(commandLineArgs.ToArray())
            Return MyBase.OnInitialize(commandLineArgs)
        End Function

        ''' <summary>
        ''' The splash screen shows while the settings set named on the command line (Settings1
        ''' without one) has "Show splash screen" ticked.
        ''' </summary>
        Protected Overrides Sub OnCreateSplashScreen()
            Dim SetName As String = If(Trim(PassedCommand) <> "", PassedCommand, "Settings1")
            If CBool(GetSetting("Activity Indicator", SetName, "CheckSplash", CStr(True))) Then
                Me.SplashScreen = Global.ActivityIndicator.SplashScreen1
            End If
        End Sub
    End Class
End Namespace
