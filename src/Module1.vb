Imports IWshRuntimeLibrary
Imports System.IO

Module Module1
	Public IconIndex As Integer
	Public LinesLogged As Decimal ' Counter to calculate number of lines logged 

	Public PassedCommand As String 'Commandline entered when a second instance of the program is executed
	Public SettingsSet As String 'Command line to support settings file naming.
	Public LastSavedLOG As String
	Public InteractKeyboard As Boolean
	Public WhichKey As String
	Public LogExtreme As Integer ' x0 to 255 values are logged under normal conditions
	'===========================================================================================
	Public FreeSpace As Integer
	''' <summary>
	''' Disk figures in MB, filled by CalcSpace.
	''' </summary>
	Public UsedSpace As Integer
	Public TotalSpace As Integer
	Public PercentUsage As Integer

	''' <summary>
	''' When True, the next ChkShowActivity change is not written to settings.
	''' </summary>
	Public DoNotSaveThis As Boolean

	''' <summary>
	''' The .lnk is written to the current user's desktop folder as sShortCutName plus .lnk. A
	''' failure is shown to the user in a message.
	''' </summary>
	Public Sub Create_ShortCut(ByVal sTargetPath As String, _
							 ByVal sShortCutPath As String, _
							 ByVal sShortCutName As String, _
							 Optional ByVal sArguments As String = "", _
							 Optional ByVal sWorkPath As String = "C:\", _
							 Optional ByVal eWinStyle As WshWindowStyle = WshWindowStyle.WshNormalFocus, _
							 Optional ByVal iIconNum As Integer = 0)

		Try

			' Determine desktop path
			' on the current machine
			Dim sDesktop As String = _
			  Environment.GetFolderPath( _
				Environment.SpecialFolder.DesktopDirectory)

			' Create a new shortcut
			Dim oShell As New WshShellClass()
			Dim oShortcut As WshShortcut
			oShortcut = DirectCast(oShell.CreateShortcut(sDesktop _
			  & "\" & sShortCutName & ".lnk"), WshShortcut)

			With oShortcut

				' Fill in standard properties
				.TargetPath = sTargetPath
				.Arguments = sArguments
				.WorkingDirectory = sWorkPath
				.WindowStyle = eWinStyle
				' The format is path,index, and index 0 uses the first icon in the target file.
				.IconLocation = sTargetPath & "," & iIconNum

				' Save changes.  Note that if an error occurs
				' here, COM object is orphaned.  Therefore
				' we should trap COM exceptions
				.Save()
			End With
			oShortcut = Nothing
			oShell = Nothing

			' Trap errors
		Catch ex As Exception
			MsgBox("Can't create the shortcut - " & ex.Message, MsgBoxStyle.Exclamation)
		End Try
	End Sub

End Module
