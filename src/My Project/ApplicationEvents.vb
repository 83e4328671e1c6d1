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
    End Class
End Namespace
