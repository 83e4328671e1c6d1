' Declares the controls, Win32 imports and shared state of a Windows Forms window. The window
' watches a file system location with a FileSystemWatcher, offers a notification-area icon with a
' context menu, and uses timers, tabs, a log text box, option check boxes, drive labels and status
' strips. Every control field is Friend WithEvents, so handlers with Handles clauses bind to them
' and rebind whenever a field is reassigned. The Win32 declarations read and synthesize lock-key
' state, query drive type and disk space, and send window messages. The constructor runs
' InitializeComponent, and Dispose releases the components container before the base form.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class HotSpotForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents routes its Created, Changed, Deleted and Renamed events to any Handles
    ''' HotSpotFileSystemWatcher method. FileSystemWatcher raises them on a thread-pool thread
    ''' unless SynchronizingObject is set, so handlers that touch controls depend on that setting.
    ''' </summary>
    Friend WithEvents HotSpotFileSystemWatcher As System.IO.FileSystemWatcher
    ''' <summary>
    ''' A NotifyIcon stays shown while its Visible property is True, independently of whether the
    ''' form itself is visible or minimized.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyCancelButton As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so its
    ''' handlers can update controls directly but are delayed while that thread is busy.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents LogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckRemovable As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents HotSpotPictureBox2 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents HScrollBar1 As HScrollBar
    Friend WithEvents Label3 As Label
    Friend WithEvents HotSpotPictureBox As PictureBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckSplash As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents StLbl1 As ToolStripStatusLabel
    Friend WithEvents StLbl2 As ToolStripStatusLabel
    Friend WithEvents StLbl3 As ToolStripStatusLabel
    Friend WithEvents CheckHold As CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckEnableLog As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LogClearButton As System.Windows.Forms.Button
    Friend WithEvents TextOmit As System.Windows.Forms.TextBox
    Friend WithEvents CheckOmit As System.Windows.Forms.CheckBox
    Friend WithEvents CheckTime As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDeleted As System.Windows.Forms.CheckBox
    Friend WithEvents CheckChanged As System.Windows.Forms.CheckBox
    Friend WithEvents CheckReal As System.Windows.Forms.CheckBox
    Friend WithEvents CheckLimitLog As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAutoSave As System.Windows.Forms.CheckBox
    Friend WithEvents TextSave As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is Decimal and must stay within Minimum and Maximum; assigning a value
    ''' outside that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents UpDn1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents HotSpotPictureBox3 As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents LblInactive As Label
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents CheckKeyboard As CheckBox
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label10 As Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendToSystemTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveLogToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearLogToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtraInd As System.Windows.Forms.PictureBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatLbl1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatLbl2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatLbl3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatLblSave As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HoldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents CheckOntop As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckSaveOnExit As System.Windows.Forms.CheckBox
    Friend WithEvents StayOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextInc As System.Windows.Forms.TextBox
    Friend WithEvents CheckInc As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents HowToMakeASecongInstanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TmrSpace As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LblNoLog As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GoToWebSiteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents LblUsed As Label
    Friend WithEvents LblFree As Label
    Friend WithEvents LblSize As Label
    Friend WithEvents LblDriveLetter As Label
    Friend WithEvents LblVolumeName As Label
    Friend WithEvents LblSerialNumber As Label
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents CheckForNewVersionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LblEnableLog As Label
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Lblprc As Label
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents TmrDelay As Timer
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents ToolStripMenuItem5 As ToolStripSeparator
    Friend WithEvents CreateShortcutToDesktopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChkShowActivity As CheckBox
    Friend WithEvents ShowActivityPanelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem7 As ToolStripSeparator
    Friend WithEvents ShowExtraIndicatorToolStripMenuItem As ToolStripMenuItem

    Public CapsLockI As Integer
    Public NumLockI As Integer
    Public ScrollI As Integer
    Public InsertI As Integer
    Public CapsLockII As Integer
    Public NumLockII As Integer
    Public ScrollII As Integer
    ''' <summary>
    ''' keybd_event synthesizes one key press or release from a virtual-key code; passing
    ''' KEYEVENTF_KEYUP in dwFlags makes it a release, so toggling a lock key takes a down call
    ''' followed by an up call.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)
    ''' <summary>
    ''' GetKeyState reports a 16-bit state: the low bit is set while a toggle key such as Caps Lock
    ''' is on, and bit 15 is set while the key is physically held down.
    ''' </summary>
    Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Integer
    ''' <summary>
    ''' Aliased to the ANSI GetDriveTypeA, so nDrive is a root path such as "E:\"; the result is a
    ''' DRIVE_* code, for example 1 for an invalid root, 2 for removable and 3 for fixed media.
    ''' </summary>
    Public Declare Function GetDriveType Lib "kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Integer
    ''' <summary>
    ''' Sending WM_VSCROLL with SB_BOTTOM to a multiline text box's Handle through this call moves
    ''' its view to the last line.
    ''' </summary>
    Public Declare Auto Function SendMessage Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    ''' <summary>
    ''' Windows sends WM_QUERYENDSESSION to each top-level window when the user session is ending,
    ''' before WM_ENDSESSION.
    ''' </summary>
    Private Const WM_QUERYENDSESSION As Integer = &H11
    ''' <summary>
    ''' WM_CANCELMODE tells a window to cancel internal modes such as mouse capture or an open menu.
    ''' </summary>
    Private Const WM_CANCELMODE As Integer = &H1F
    ''' <summary>
    ''' WM_VSCROLL carries a scroll-bar command in wParam; SB_BOTTOM (7) scrolls the vertical bar to
    ''' its end.
    ''' </summary>
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_BOTTOM As Integer = 7
    Private _Path As String
    Public TransactionsLimit As Decimal
    ''' <summary>
    ''' UpperLimit starts at 200001, while TransactionsLimit has no initializer and is 0 until
    ''' assigned. Both are Decimal, the type of NumericUpDown.Value, so either can be compared with
    ''' UpDn1.Value without conversion.
    ''' </summary>
    Public UpperLimit As Decimal = 200001
    ''' <summary>
    ''' The three ByRef Long arguments each receive a byte count from one call. These are the space
    ''' free to the calling user (quotas can make it smaller than total free), the total volume
    ''' size, and the total free bytes. lpDirectoryName may be any directory on the volume, such as
    ''' a drive root.
    ''' </summary>
    Private Declare Function GetDiskFreeSpaceEx Lib "kernel32" Alias "GetDiskFreeSpaceExA" (ByVal lpDirectoryName As String, ByRef lpFreeBytesAvailableToCaller As Long, ByRef lpTotalNumberOfBytes As Long, ByRef lpTotalNumberOfFreeBytes As Long) As Long
    Public Starting As Boolean
    ''' <summary>
    ''' inLoad and FromStart start True and inExit starts False, so until code changes them the form
    ''' counts as loading, starting and not exiting.
    ''' </summary>
    Private inExit As Boolean = False
    Private inLoad As Boolean = True
    ''' <summary>
    ''' True while activity is shown: DataNew sets it and DataVisited clears it.
    ''' </summary>
    Private dirty As Boolean = False
    Public Seldrive As String
    ''' <summary>
    ''' OldLine and UpgradeFilePath start as Nothing rather than an empty string, and MaxHoldTime
    ''' starts at 0. Booleans below without initializers, such as DriveError and BlinkMyIcon, start
    ''' False.
    ''' </summary>
    Private OldLine As String
    Private MaxHoldTime As Integer
    Private DriveError As Boolean
    Private FromStart As Boolean = True
    Private LastExtremeState As Boolean
    Private UpgradeFilePath As String
    Private ShowExtraForm As Boolean
    Private BlinkMyIcon As Boolean
    Private ThreeLines As Boolean = True

    ''' <summary>
    ''' Until InitializeComponent runs, every control field above is Nothing, so nothing in this
    ''' constructor may touch a control before that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when reached through Dispose() and False from the finalizer. The
        ' container is released only in the first case, because managed objects may already be
        ' finalized otherwise. The Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
