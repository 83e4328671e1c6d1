Partial Class HotSpotForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HotSpotForm))
        Me.HotSpotFileSystemWatcher = New System.IO.FileSystemWatcher()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StayOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowExtraIndicatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowActivityPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyCancelButton = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LogTextBox = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.HotSpotPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.HotSpotPictureBox = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckSplash = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckEnableLog = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LogClearButton = New System.Windows.Forms.Button()
        Me.TextOmit = New System.Windows.Forms.TextBox()
        Me.CheckOmit = New System.Windows.Forms.CheckBox()
        Me.CheckTime = New System.Windows.Forms.CheckBox()
        Me.CheckDeleted = New System.Windows.Forms.CheckBox()
        Me.CheckChanged = New System.Windows.Forms.CheckBox()
        Me.CheckReal = New System.Windows.Forms.CheckBox()
        Me.TextSave = New System.Windows.Forms.TextBox()
        Me.CheckAutoSave = New System.Windows.Forms.CheckBox()
        Me.CheckLimitLog = New System.Windows.Forms.CheckBox()
        Me.HotSpotPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.CheckKeyboard = New System.Windows.Forms.CheckBox()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.ExtraInd = New System.Windows.Forms.PictureBox()
        Me.HoldTextBox = New System.Windows.Forms.TextBox()
        Me.CheckOntop = New System.Windows.Forms.CheckBox()
        Me.CheckRemovable = New System.Windows.Forms.CheckBox()
        Me.TextInc = New System.Windows.Forms.TextBox()
        Me.CheckInc = New System.Windows.Forms.CheckBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.CheckSaveOnExit = New System.Windows.Forms.CheckBox()
        Me.LblEnableLog = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ChkShowActivity = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.UpDn1 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblInactive = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LblNoLog = New System.Windows.Forms.Label()
        Me.CheckHold = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Lblprc = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LblSerialNumber = New System.Windows.Forms.Label()
        Me.LblVolumeName = New System.Windows.Forms.Label()
        Me.LblDriveLetter = New System.Windows.Forms.Label()
        Me.LblSize = New System.Windows.Forms.Label()
        Me.LblUsed = New System.Windows.Forms.Label()
        Me.LblFree = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.StLbl1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StLbl2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StLbl3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateShortcutToDesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendToSystemTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveLogToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearLogToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToMakeASecongInstanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForNewVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToWebSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatLbl1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatLbl2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatLbl3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatLblSave = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.TmrSpace = New System.Windows.Forms.Timer(Me.components)
        Me.TmrDelay = New System.Windows.Forms.Timer(Me.components)
        CType(Me.HotSpotFileSystemWatcher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HotSpotPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HotSpotPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HotSpotPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtraInd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UpDn1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HotSpotFileSystemWatcher
        '
        Me.HotSpotFileSystemWatcher.EnableRaisingEvents = True
        Me.HotSpotFileSystemWatcher.IncludeSubdirectories = True
        Me.HotSpotFileSystemWatcher.NotifyFilter = CType(System.IO.NotifyFilters.LastAccess, System.IO.NotifyFilters)
        Me.HotSpotFileSystemWatcher.SynchronizingObject = Me
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "DirectoryWatcher"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PropertiesToolStripMenuItem, Me.StayOnTopToolStripMenuItem, Me.ToolStripMenuItem7, Me.ShowExtraIndicatorToolStripMenuItem, Me.ShowActivityPanelToolStripMenuItem, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem, Me.ToolStripMenuItem6, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(186, 154)
        Me.ContextMenuStrip1.Text = "Hotspot"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.PropertiesToolStripMenuItem.Text = "Show main window..."
        '
        'StayOnTopToolStripMenuItem
        '
        Me.StayOnTopToolStripMenuItem.Name = "StayOnTopToolStripMenuItem"
        Me.StayOnTopToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.StayOnTopToolStripMenuItem.Text = "Stay on top"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(182, 6)
        '
        'ShowExtraIndicatorToolStripMenuItem
        '
        Me.ShowExtraIndicatorToolStripMenuItem.Name = "ShowExtraIndicatorToolStripMenuItem"
        Me.ShowExtraIndicatorToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ShowExtraIndicatorToolStripMenuItem.Text = "Show extra indicator..."
        '
        'ShowActivityPanelToolStripMenuItem
        '
        Me.ShowActivityPanelToolStripMenuItem.Name = "ShowActivityPanelToolStripMenuItem"
        Me.ShowActivityPanelToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ShowActivityPanelToolStripMenuItem.Text = "Show activity panel..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(182, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.AI_New_Round_Logo2_128
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(182, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'MyCancelButton
        '
        Me.MyCancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyCancelButton.BackColor = System.Drawing.SystemColors.Control
        Me.MyCancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MyCancelButton.Location = New System.Drawing.Point(456, 483)
        Me.MyCancelButton.Margin = New System.Windows.Forms.Padding(2)
        Me.MyCancelButton.Name = "MyCancelButton"
        Me.MyCancelButton.Size = New System.Drawing.Size(64, 28)
        Me.MyCancelButton.TabIndex = 10
        Me.MyCancelButton.Text = "Tray"
        Me.ToolTip1.SetToolTip(Me.MyCancelButton, "Send application to tray icon only")
        Me.MyCancelButton.UseVisualStyleBackColor = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExitButton.Location = New System.Drawing.Point(456, 518)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(64, 28)
        Me.ExitButton.TabIndex = 14
        Me.ExitButton.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.ExitButton, "Go home!")
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(456, 451)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 28)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "About"
        Me.ToolTip1.SetToolTip(Me.Button1, "Shows credits")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LogTextBox
        '
        Me.LogTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LogTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LogTextBox.Location = New System.Drawing.Point(-1, -1)
        Me.LogTextBox.Margin = New System.Windows.Forms.Padding(2, 2, 2, 150)
        Me.LogTextBox.Multiline = True
        Me.LogTextBox.Name = "LogTextBox"
        Me.LogTextBox.ReadOnly = True
        Me.LogTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LogTextBox.Size = New System.Drawing.Size(509, 387)
        Me.LogTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.LogTextBox, "Shows the activity on the selected disk drive")
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(139, 132)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(85, 13)
        Me.LinkLabel2.TabIndex = 28
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Refresh drive list"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabel2, "Refreshes the drive list.")
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox1.Location = New System.Drawing.Point(7, 87)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(31, 20)
        Me.TextBox1.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Selected drive")
        Me.TextBox1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 86)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(215, 21)
        Me.ComboBox1.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Drop down to select a different drive.")
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(105, -2)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(84, 13)
        Me.LinkLabel1.TabIndex = 47
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Change icon set"
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, "Select a different activity icon set." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'HotSpotPictureBox2
        '
        Me.HotSpotPictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HotSpotPictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.HotSpotPictureBox2.Location = New System.Drawing.Point(59, 0)
        Me.HotSpotPictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.HotSpotPictureBox2.Name = "HotSpotPictureBox2"
        Me.HotSpotPictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.HotSpotPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HotSpotPictureBox2.TabIndex = 45
        Me.HotSpotPictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HotSpotPictureBox2, "Activity indication")
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 100
        Me.HScrollBar1.Location = New System.Drawing.Point(34, 83)
        Me.HScrollBar1.Maximum = 501
        Me.HScrollBar1.Minimum = 50
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(165, 19)
        Me.HScrollBar1.SmallChange = 50
        Me.HScrollBar1.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.HScrollBar1, "Select the blinking speed for the indicator.")
        Me.HScrollBar1.Value = 200
        '
        'HotSpotPictureBox
        '
        Me.HotSpotPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.HotSpotPictureBox.Location = New System.Drawing.Point(84, 16)
        Me.HotSpotPictureBox.Margin = New System.Windows.Forms.Padding(2)
        Me.HotSpotPictureBox.Name = "HotSpotPictureBox"
        Me.HotSpotPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.HotSpotPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HotSpotPictureBox.TabIndex = 40
        Me.HotSpotPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HotSpotPictureBox, "Inactive icon")
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 39)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox1.TabIndex = 39
        Me.CheckBox1.Text = "Start in tray"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Avoid to show the window on start up")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckSplash
        '
        Me.CheckSplash.AutoSize = True
        Me.CheckSplash.Location = New System.Drawing.Point(10, 62)
        Me.CheckSplash.Name = "CheckSplash"
        Me.CheckSplash.Size = New System.Drawing.Size(121, 17)
        Me.CheckSplash.TabIndex = 40
        Me.CheckSplash.Text = "Show splash screen"
        Me.ToolTip1.SetToolTip(Me.CheckSplash, "Enables the startup splash screen")
        Me.CheckSplash.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(10, 113)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(146, 17)
        Me.CheckBox2.TabIndex = 42
        Me.CheckBox2.Text = "Interact with LCD Smartie"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "Exports values to LCD Smartie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Requires LC" & _
                "D Smartie plugin")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckEnableLog
        '
        Me.CheckEnableLog.AutoSize = True
        Me.CheckEnableLog.Location = New System.Drawing.Point(9, 19)
        Me.CheckEnableLog.Name = "CheckEnableLog"
        Me.CheckEnableLog.Size = New System.Drawing.Size(76, 17)
        Me.CheckEnableLog.TabIndex = 42
        Me.CheckEnableLog.Text = "Enable log"
        Me.ToolTip1.SetToolTip(Me.CheckEnableLog, "Enables the activity logging.")
        Me.CheckEnableLog.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(375, 10)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(46, 43)
        Me.Button2.TabIndex = 27
        Me.Button2.Text = "Save log"
        Me.ToolTip1.SetToolTip(Me.Button2, "Saves contents of the log pane")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LogClearButton
        '
        Me.LogClearButton.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LogClearButton.BackColor = System.Drawing.SystemColors.Control
        Me.LogClearButton.Enabled = False
        Me.LogClearButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LogClearButton.Location = New System.Drawing.Point(375, 56)
        Me.LogClearButton.Margin = New System.Windows.Forms.Padding(2)
        Me.LogClearButton.Name = "LogClearButton"
        Me.LogClearButton.Size = New System.Drawing.Size(46, 43)
        Me.LogClearButton.TabIndex = 26
        Me.LogClearButton.Text = "Clear log"
        Me.ToolTip1.SetToolTip(Me.LogClearButton, "Clears log pane")
        Me.LogClearButton.UseVisualStyleBackColor = False
        '
        'TextOmit
        '
        Me.TextOmit.AutoCompleteCustomSource.AddRange(New String() {"\system", "\system32", "\windows", "\program", "\program files", "\temp", "\internet", "\documents", "\temporary", "\users", "\programdata", "temporary", "test", "recycle", "restore", "my", "ms", "microsoft", "restore", "user", "nt", ".log", ".doc", ".xls", ".tmp", ".dat", ".txt", ".mp3", ".wav", ".bak", ".sys", ".pf", ".htm", ".html", ".ini"})
        Me.TextOmit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TextOmit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextOmit.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextOmit.Location = New System.Drawing.Point(140, 36)
        Me.TextOmit.Name = "TextOmit"
        Me.TextOmit.Size = New System.Drawing.Size(218, 20)
        Me.TextOmit.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.TextOmit, "Enter here text (or a part of a text) to skip logging a line." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Multiple words may be ent" & _
                "ered using ''" & Global.Microsoft.VisualBasic.ChrW(59) & "'' as delimiter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(without the q" & _
                "uotes).")
        '
        'CheckOmit
        '
        Me.CheckOmit.AutoSize = True
        Me.CheckOmit.Location = New System.Drawing.Point(140, 19)
        Me.CheckOmit.Name = "CheckOmit"
        Me.CheckOmit.Size = New System.Drawing.Size(147, 17)
        Me.CheckOmit.TabIndex = 24
        Me.CheckOmit.Text = "Don't log lines containing:"
        Me.ToolTip1.SetToolTip(Me.CheckOmit, "Omits the lines that contain the text below:")
        Me.CheckOmit.UseVisualStyleBackColor = True
        '
        'CheckTime
        '
        Me.CheckTime.AutoSize = True
        Me.CheckTime.Location = New System.Drawing.Point(12, 19)
        Me.CheckTime.Name = "CheckTime"
        Me.CheckTime.Size = New System.Drawing.Size(98, 17)
        Me.CheckTime.TabIndex = 23
        Me.CheckTime.Text = "Use time stamp"
        Me.ToolTip1.SetToolTip(Me.CheckTime, "Writes the current time stamp in each activity line.")
        Me.CheckTime.UseVisualStyleBackColor = True
        '
        'CheckDeleted
        '
        Me.CheckDeleted.AutoSize = True
        Me.CheckDeleted.Location = New System.Drawing.Point(12, 82)
        Me.CheckDeleted.Name = "CheckDeleted"
        Me.CheckDeleted.Size = New System.Drawing.Size(110, 17)
        Me.CheckDeleted.TabIndex = 22
        Me.CheckDeleted.Text = "Don't log ''Delete''"
        Me.ToolTip1.SetToolTip(Me.CheckDeleted, "Omits the ''Delete'' lines.")
        Me.CheckDeleted.UseVisualStyleBackColor = True
        '
        'CheckChanged
        '
        Me.CheckChanged.AutoSize = True
        Me.CheckChanged.Location = New System.Drawing.Point(12, 61)
        Me.CheckChanged.Name = "CheckChanged"
        Me.CheckChanged.Size = New System.Drawing.Size(116, 17)
        Me.CheckChanged.TabIndex = 21
        Me.CheckChanged.Text = "Don't log ''Change''"
        Me.ToolTip1.SetToolTip(Me.CheckChanged, "Omits the ''Change'' lines.")
        Me.CheckChanged.UseVisualStyleBackColor = True
        '
        'CheckReal
        '
        Me.CheckReal.AutoSize = True
        Me.CheckReal.Location = New System.Drawing.Point(12, 40)
        Me.CheckReal.Name = "CheckReal"
        Me.CheckReal.Size = New System.Drawing.Size(108, 17)
        Me.CheckReal.TabIndex = 20
        Me.CheckReal.Text = "Filter multiple logs"
        Me.ToolTip1.SetToolTip(Me.CheckReal, "Filter the same lines when an activity occures more than once in a row.")
        Me.CheckReal.UseVisualStyleBackColor = True
        '
        'TextSave
        '
        Me.TextSave.AutoCompleteCustomSource.AddRange(New String() {"default", "time", "datetime", "drive"})
        Me.TextSave.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TextSave.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextSave.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextSave.Location = New System.Drawing.Point(58, 113)
        Me.TextSave.Name = "TextSave"
        Me.TextSave.Size = New System.Drawing.Size(130, 20)
        Me.TextSave.TabIndex = 45
        Me.TextSave.Text = "default"
        Me.ToolTip1.SetToolTip(Me.TextSave, resources.GetString("TextSave.ToolTip"))
        '
        'CheckAutoSave
        '
        Me.CheckAutoSave.AutoSize = True
        Me.CheckAutoSave.Enabled = False
        Me.CheckAutoSave.Location = New System.Drawing.Point(43, 87)
        Me.CheckAutoSave.Name = "CheckAutoSave"
        Me.CheckAutoSave.Size = New System.Drawing.Size(91, 17)
        Me.CheckAutoSave.TabIndex = 44
        Me.CheckAutoSave.Text = "Autosave log "
        Me.ToolTip1.SetToolTip(Me.CheckAutoSave, "Check this to autosave the log when the above limit is reached.")
        Me.CheckAutoSave.UseVisualStyleBackColor = True
        '
        'CheckLimitLog
        '
        Me.CheckLimitLog.AutoSize = True
        Me.CheckLimitLog.Location = New System.Drawing.Point(27, 64)
        Me.CheckLimitLog.Name = "CheckLimitLog"
        Me.CheckLimitLog.Size = New System.Drawing.Size(67, 17)
        Me.CheckLimitLog.TabIndex = 43
        Me.CheckLimitLog.Text = "Log limit:"
        Me.ToolTip1.SetToolTip(Me.CheckLimitLog, "Check this to limit the log file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Limitation is highly recommended! " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Will help the program decrease CPU and memory usage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckLimitLog.UseVisualStyleBackColor = True
        '
        'HotSpotPictureBox3
        '
        Me.HotSpotPictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.HotSpotPictureBox3.Location = New System.Drawing.Point(189, 16)
        Me.HotSpotPictureBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.HotSpotPictureBox3.Name = "HotSpotPictureBox3"
        Me.HotSpotPictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.HotSpotPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HotSpotPictureBox3.TabIndex = 49
        Me.HotSpotPictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HotSpotPictureBox3, "Active icon")
        '
        'CheckKeyboard
        '
        Me.CheckKeyboard.AutoSize = True
        Me.CheckKeyboard.Location = New System.Drawing.Point(10, 159)
        Me.CheckKeyboard.Name = "CheckKeyboard"
        Me.CheckKeyboard.Size = New System.Drawing.Size(158, 17)
        Me.CheckKeyboard.TabIndex = 43
        Me.CheckKeyboard.Text = "Interact with keyboard lights"
        Me.ToolTip1.SetToolTip(Me.CheckKeyboard, "Uses one of the keyboard status lights for indication." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Warning: This option interacts " & _
                "with the real status of the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "keyboard not only the lights. ")
        Me.CheckKeyboard.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(8, 142)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(112, 13)
        Me.LinkLabel4.TabIndex = 51
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Browse program folder"
        Me.ToolTip1.SetToolTip(Me.LinkLabel4, "Opens program folder. This folder contains all the saved logs.")
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(8, 178)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(101, 13)
        Me.LinkLabel3.TabIndex = 50
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Open last saved log"
        Me.ToolTip1.SetToolTip(Me.LinkLabel3, "Opens the last saved log file.")
        Me.LinkLabel3.Visible = False
        '
        'ExtraInd
        '
        Me.ExtraInd.BackColor = System.Drawing.Color.Transparent
        Me.ExtraInd.Location = New System.Drawing.Point(12, 1)
        Me.ExtraInd.Margin = New System.Windows.Forms.Padding(2)
        Me.ExtraInd.Name = "ExtraInd"
        Me.ExtraInd.Size = New System.Drawing.Size(20, 20)
        Me.ExtraInd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ExtraInd.TabIndex = 46
        Me.ExtraInd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ExtraInd, "Active icon")
        '
        'HoldTextBox
        '
        Me.HoldTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HoldTextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.HoldTextBox.Location = New System.Drawing.Point(2, 1)
        Me.HoldTextBox.Margin = New System.Windows.Forms.Padding(2, 2, 2, 35)
        Me.HoldTextBox.Multiline = True
        Me.HoldTextBox.Name = "HoldTextBox"
        Me.HoldTextBox.ReadOnly = True
        Me.HoldTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HoldTextBox.Size = New System.Drawing.Size(380, 347)
        Me.HoldTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.HoldTextBox, "Shows the activity on the selected disk drive")
        Me.HoldTextBox.Visible = False
        '
        'CheckOntop
        '
        Me.CheckOntop.AutoSize = True
        Me.CheckOntop.Location = New System.Drawing.Point(10, 85)
        Me.CheckOntop.Name = "CheckOntop"
        Me.CheckOntop.Size = New System.Drawing.Size(80, 17)
        Me.CheckOntop.TabIndex = 47
        Me.CheckOntop.Text = "Stay on top"
        Me.ToolTip1.SetToolTip(Me.CheckOntop, "Enables the program to stay on the top of others")
        Me.CheckOntop.UseVisualStyleBackColor = True
        '
        'CheckRemovable
        '
        Me.CheckRemovable.AutoSize = True
        Me.CheckRemovable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckRemovable.Location = New System.Drawing.Point(32, 112)
        Me.CheckRemovable.Name = "CheckRemovable"
        Me.CheckRemovable.Size = New System.Drawing.Size(192, 17)
        Me.CheckRemovable.TabIndex = 29
        Me.CheckRemovable.Text = "Include removable drives on the list"
        Me.ToolTip1.SetToolTip(Me.CheckRemovable, "Enables the drive list to contain removable drives.")
        Me.CheckRemovable.UseVisualStyleBackColor = True
        '
        'TextInc
        '
        Me.TextInc.AutoCompleteCustomSource.AddRange(New String() {"\system", "\system32", "\windows", "\program", "\program files", "\temp", "\internet", "\documents", "\temporary", "\users", "\programdata", "temporary", "test", "recycle", "restore", "my", "ms", "microsoft", "restore", "user", "nt", ".log", ".doc", ".xls", ".tmp", ".dat", ".txt", ".mp3", ".wav", ".bak", ".sys", ".pf", ".htm", ".html", ".ini"})
        Me.TextInc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TextInc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextInc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextInc.Location = New System.Drawing.Point(140, 78)
        Me.TextInc.Name = "TextInc"
        Me.TextInc.Size = New System.Drawing.Size(218, 20)
        Me.TextInc.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.TextInc, "Enter here text (or a part of a text) to search in order to log a line." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Multiple words may be ent" & _
                "ered using ''" & Global.Microsoft.VisualBasic.ChrW(59) & "'' as delimiter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(without the q" & _
                "uotes).")
        '
        'CheckInc
        '
        Me.CheckInc.AutoSize = True
        Me.CheckInc.Location = New System.Drawing.Point(140, 61)
        Me.CheckInc.Name = "CheckInc"
        Me.CheckInc.Size = New System.Drawing.Size(153, 17)
        Me.CheckInc.TabIndex = 28
        Me.CheckInc.Text = "Log lines only if containing:"
        Me.ToolTip1.SetToolTip(Me.CheckInc, "Logs only the lines with the following text:")
        Me.CheckInc.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(8, 160)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(73, 13)
        Me.LinkLabel5.TabIndex = 55
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Delete all logs"
        Me.ToolTip1.SetToolTip(Me.LinkLabel5, "Deletes all log files in program folder.")
        Me.LinkLabel5.Visible = False
        '
        'CheckSaveOnExit
        '
        Me.CheckSaveOnExit.AutoSize = True
        Me.CheckSaveOnExit.Location = New System.Drawing.Point(26, 39)
        Me.CheckSaveOnExit.Name = "CheckSaveOnExit"
        Me.CheckSaveOnExit.Size = New System.Drawing.Size(143, 17)
        Me.CheckSaveOnExit.TabIndex = 54
        Me.CheckSaveOnExit.Text = "Save log on program exit"
        Me.ToolTip1.SetToolTip(Me.CheckSaveOnExit, "Enables the autosave on exit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckSaveOnExit.UseVisualStyleBackColor = True
        '
        'LblEnableLog
        '
        Me.LblEnableLog.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LblEnableLog.BackColor = System.Drawing.Color.Silver
        Me.LblEnableLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.LblEnableLog.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblEnableLog.Location = New System.Drawing.Point(291, 209)
        Me.LblEnableLog.Name = "LblEnableLog"
        Me.LblEnableLog.Size = New System.Drawing.Size(111, 15)
        Me.LblEnableLog.TabIndex = 7
        Me.LblEnableLog.Text = "Click here to enable it"
        Me.ToolTip1.SetToolTip(Me.LblEnableLog, "Click here to enable log directly (quick enable).")
        Me.LblEnableLog.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(16, 23)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox4.TabIndex = 52
        Me.CheckBox4.Text = "Show extra indicator"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "Enables the additional indicator control (in users working area) ")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'Timer2
        '
        Me.Timer2.Interval = 10000
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(512, 412)
        Me.TabControl1.TabIndex = 25
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(504, 386)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Program settings"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.ChkShowActivity)
        Me.GroupBox4.Controls.Add(Me.LinkLabel5)
        Me.GroupBox4.Controls.Add(Me.CheckSaveOnExit)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.LinkLabel4)
        Me.GroupBox4.Controls.Add(Me.LinkLabel3)
        Me.GroupBox4.Controls.Add(Me.UpDn1)
        Me.GroupBox4.Controls.Add(Me.TextSave)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.CheckAutoSave)
        Me.GroupBox4.Controls.Add(Me.CheckLimitLog)
        Me.GroupBox4.Controls.Add(Me.CheckEnableLog)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Location = New System.Drawing.Point(259, 169)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(235, 208)
        Me.GroupBox4.TabIndex = 43
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Logging"
        '
        'ChkShowActivity
        '
        Me.ChkShowActivity.AutoSize = True
        Me.ChkShowActivity.Location = New System.Drawing.Point(110, 19)
        Me.ChkShowActivity.Name = "ChkShowActivity"
        Me.ChkShowActivity.Size = New System.Drawing.Size(118, 17)
        Me.ChkShowActivity.TabIndex = 56
        Me.ChkShowActivity.Text = "Show activity panel"
        Me.ChkShowActivity.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(186, 116)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = ".log"
        '
        'UpDn1
        '
        Me.UpDn1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.UpDn1.Increment = New Decimal(New Integer() {500, 0, 0, 0})
        Me.UpDn1.Location = New System.Drawing.Point(90, 62)
        Me.UpDn1.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.UpDn1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDn1.Name = "UpDn1"
        Me.UpDn1.Size = New System.Drawing.Size(57, 20)
        Me.UpDn1.TabIndex = 49
        Me.UpDn1.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "filename:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(148, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "lines"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckOntop)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.CheckKeyboard)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.CheckSplash)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 169)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(235, 208)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Program behavior"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(10, 17)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox6.TabIndex = 49
        Me.CheckBox6.Text = "Start with Windows"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(30, 134)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(198, 17)
        Me.CheckBox3.TabIndex = 48
        Me.CheckBox3.Text = "Send line information to LCD Smartie"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(124, 177)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton3.TabIndex = 46
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Scroll"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(77, 177)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton2.TabIndex = 45
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Num"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(28, 177)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton1.TabIndex = 44
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Caps"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.HotSpotPictureBox2)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(259, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(235, 160)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Indicator        "
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(16, 43)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox5.TabIndex = 54
        Me.CheckBox5.Text = "Blink program icon as well"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.LblInactive)
        Me.GroupBox7.Controls.Add(Me.HotSpotPictureBox3)
        Me.GroupBox7.Controls.Add(Me.LinkLabel1)
        Me.GroupBox7.Controls.Add(Me.HotSpotPictureBox)
        Me.GroupBox7.Location = New System.Drawing.Point(11, 113)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(217, 41)
        Me.GroupBox7.TabIndex = 53
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Icon Set"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(121, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Disk activity:"
        '
        'LblInactive
        '
        Me.LblInactive.AutoSize = True
        Me.LblInactive.Location = New System.Drawing.Point(1, 19)
        Me.LblInactive.Name = "LblInactive"
        Me.LblInactive.Size = New System.Drawing.Size(82, 13)
        Me.LblInactive.TabIndex = 50
        Me.LblInactive.Text = "No disk activity:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(178, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "index"
        Me.Label8.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Blinking response"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(200, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Slow"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Fast"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.CheckRemovable)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(235, 160)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Drive selection"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(214, 48)
        Me.GroupBox6.TabIndex = 51
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Selected drive"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label12.Location = New System.Drawing.Point(15, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "C:\  "
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LblEnableLog)
        Me.TabPage2.Controls.Add(Me.LblNoLog)
        Me.TabPage2.Controls.Add(Me.CheckHold)
        Me.TabPage2.Controls.Add(Me.LogTextBox)
        Me.TabPage2.Controls.Add(Me.HoldTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(504, 386)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Disk activity log"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LblNoLog
        '
        Me.LblNoLog.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LblNoLog.BackColor = System.Drawing.Color.Silver
        Me.LblNoLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.LblNoLog.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblNoLog.Location = New System.Drawing.Point(71, 162)
        Me.LblNoLog.Name = "LblNoLog"
        Me.LblNoLog.Size = New System.Drawing.Size(331, 47)
        Me.LblNoLog.TabIndex = 6
        Me.LblNoLog.Text = "The log is disabled"
        Me.LblNoLog.Visible = False
        '
        'CheckHold
        '
        Me.CheckHold.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckHold.AutoSize = True
        Me.CheckHold.BackColor = System.Drawing.Color.Transparent
        Me.CheckHold.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckHold.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.CheckHold.Location = New System.Drawing.Point(450, 369)
        Me.CheckHold.Name = "CheckHold"
        Me.CheckHold.Size = New System.Drawing.Size(40, 14)
        Me.CheckHold.TabIndex = 4
        Me.CheckHold.Text = "Hold"
        Me.CheckHold.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.Lblprc)
        Me.TabPage3.Controls.Add(Me.ProgressBar1)
        Me.TabPage3.Controls.Add(Me.LblSerialNumber)
        Me.TabPage3.Controls.Add(Me.LblVolumeName)
        Me.TabPage3.Controls.Add(Me.LblDriveLetter)
        Me.TabPage3.Controls.Add(Me.LblSize)
        Me.TabPage3.Controls.Add(Me.LblUsed)
        Me.TabPage3.Controls.Add(Me.LblFree)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(504, 386)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Information"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Lblprc
        '
        Me.Lblprc.AutoSize = True
        Me.Lblprc.ForeColor = System.Drawing.Color.MediumBlue
        Me.Lblprc.Location = New System.Drawing.Point(78, 281)
        Me.Lblprc.Name = "Lblprc"
        Me.Lblprc.Size = New System.Drawing.Size(10, 13)
        Me.Lblprc.TabIndex = 58
        Me.Lblprc.Text = "."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 252)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(385, 26)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 57
        '
        'LblSerialNumber
        '
        Me.LblSerialNumber.AutoSize = True
        Me.LblSerialNumber.Location = New System.Drawing.Point(25, 146)
        Me.LblSerialNumber.Name = "LblSerialNumber"
        Me.LblSerialNumber.Size = New System.Drawing.Size(76, 13)
        Me.LblSerialNumber.TabIndex = 56
        Me.LblSerialNumber.Text = "Serial Number:"
        '
        'LblVolumeName
        '
        Me.LblVolumeName.AutoSize = True
        Me.LblVolumeName.Location = New System.Drawing.Point(25, 125)
        Me.LblVolumeName.Name = "LblVolumeName"
        Me.LblVolumeName.Size = New System.Drawing.Size(76, 13)
        Me.LblVolumeName.TabIndex = 55
        Me.LblVolumeName.Text = "Volume Name:"
        '
        'LblDriveLetter
        '
        Me.LblDriveLetter.AutoSize = True
        Me.LblDriveLetter.Location = New System.Drawing.Point(25, 104)
        Me.LblDriveLetter.Name = "LblDriveLetter"
        Me.LblDriveLetter.Size = New System.Drawing.Size(65, 13)
        Me.LblDriveLetter.TabIndex = 54
        Me.LblDriveLetter.Text = "Drive Letter:"
        '
        'LblSize
        '
        Me.LblSize.AutoSize = True
        Me.LblSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.LblSize.ForeColor = System.Drawing.Color.Purple
        Me.LblSize.Location = New System.Drawing.Point(25, 203)
        Me.LblSize.Name = "LblSize"
        Me.LblSize.Size = New System.Drawing.Size(64, 13)
        Me.LblSize.TabIndex = 53
        Me.LblSize.Text = "Size Space:"
        '
        'LblUsed
        '
        Me.LblUsed.AutoSize = True
        Me.LblUsed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.LblUsed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblUsed.Location = New System.Drawing.Point(25, 226)
        Me.LblUsed.Name = "LblUsed"
        Me.LblUsed.Size = New System.Drawing.Size(69, 13)
        Me.LblUsed.TabIndex = 52
        Me.LblUsed.Text = "Used Space:"
        '
        'LblFree
        '
        Me.LblFree.AutoSize = True
        Me.LblFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.LblFree.ForeColor = System.Drawing.Color.DarkGreen
        Me.LblFree.Location = New System.Drawing.Point(25, 180)
        Me.LblFree.Name = "LblFree"
        Me.LblFree.Size = New System.Drawing.Size(65, 13)
        Me.LblFree.TabIndex = 51
        Me.LblFree.Text = "Free Space:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Green
        Me.PictureBox1.Location = New System.Drawing.Point(355, 114)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 132)
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label13.Location = New System.Drawing.Point(13, 281)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "HDD usage:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'StLbl1
        '
        Me.StLbl1.Name = "StLbl1"
        Me.StLbl1.Size = New System.Drawing.Size(0, 17)
        '
        'StLbl2
        '
        Me.StLbl2.Name = "StLbl2"
        Me.StLbl2.Size = New System.Drawing.Size(0, 17)
        '
        'StLbl3
        '
        Me.StLbl3.Name = "StLbl3"
        Me.StLbl3.Size = New System.Drawing.Size(0, 17)
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.TextInc)
        Me.GroupBox5.Controls.Add(Me.CheckInc)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.LogClearButton)
        Me.GroupBox5.Controls.Add(Me.TextOmit)
        Me.GroupBox5.Controls.Add(Me.CheckOmit)
        Me.GroupBox5.Controls.Add(Me.CheckTime)
        Me.GroupBox5.Controls.Add(Me.CheckDeleted)
        Me.GroupBox5.Controls.Add(Me.CheckChanged)
        Me.GroupBox5.Controls.Add(Me.CheckReal)
        Me.GroupBox5.Location = New System.Drawing.Point(11, 443)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(432, 104)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Advanced log options / filters"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.Background_long
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(537, 24)
        Me.MenuStrip1.TabIndex = 27
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem3.Text = "  "
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateShortcutToDesktopToolStripMenuItem, Me.SendToSystemTrayToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExitToolStripMenuItem3})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'CreateShortcutToDesktopToolStripMenuItem
        '
        Me.CreateShortcutToDesktopToolStripMenuItem.Name = "CreateShortcutToDesktopToolStripMenuItem"
        Me.CreateShortcutToDesktopToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CreateShortcutToDesktopToolStripMenuItem.Text = "Create shortcut to desktop"
        Me.CreateShortcutToDesktopToolStripMenuItem.Visible = False
        '
        'SendToSystemTrayToolStripMenuItem
        '
        Me.SendToSystemTrayToolStripMenuItem.Name = "SendToSystemTrayToolStripMenuItem"
        Me.SendToSystemTrayToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SendToSystemTrayToolStripMenuItem.Text = "Send to system tray"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(201, 6)
        '
        'ExitToolStripMenuItem3
        '
        Me.ExitToolStripMenuItem3.Name = "ExitToolStripMenuItem3"
        Me.ExitToolStripMenuItem3.Size = New System.Drawing.Size(204, 22)
        Me.ExitToolStripMenuItem3.Text = "Exit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveLogToolStripMenuItem1, Me.ClearLogToolStripMenuItem1})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem1.Text = "Edit"
        '
        'SaveLogToolStripMenuItem1
        '
        Me.SaveLogToolStripMenuItem1.Name = "SaveLogToolStripMenuItem1"
        Me.SaveLogToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.SaveLogToolStripMenuItem1.Text = "Save log"
        '
        'ClearLogToolStripMenuItem1
        '
        Me.ClearLogToolStripMenuItem1.Name = "ClearLogToolStripMenuItem1"
        Me.ClearLogToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ClearLogToolStripMenuItem1.Text = "Clear log"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToMakeASecongInstanceToolStripMenuItem, Me.ToolStripMenuItem4, Me.CheckForNewVersionToolStripMenuItem, Me.GoToWebSiteToolStripMenuItem, Me.ToolStripMenuItem5, Me.AboutToolStripMenuItem2})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'HowToMakeASecongInstanceToolStripMenuItem
        '
        Me.HowToMakeASecongInstanceToolStripMenuItem.Name = "HowToMakeASecongInstanceToolStripMenuItem"
        Me.HowToMakeASecongInstanceToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.HowToMakeASecongInstanceToolStripMenuItem.Text = "Second instance guide"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(178, 6)
        '
        'CheckForNewVersionToolStripMenuItem
        '
        Me.CheckForNewVersionToolStripMenuItem.Name = "CheckForNewVersionToolStripMenuItem"
        Me.CheckForNewVersionToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CheckForNewVersionToolStripMenuItem.Text = "Check for update"
        '
        'GoToWebSiteToolStripMenuItem
        '
        Me.GoToWebSiteToolStripMenuItem.Name = "GoToWebSiteToolStripMenuItem"
        Me.GoToWebSiteToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.GoToWebSiteToolStripMenuItem.Text = "Open website"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(178, 6)
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.Image = My.Resources.Resources.AI_New_Round_Logo2_128
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.AboutToolStripMenuItem2.Text = "About"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
        '
        'TrayToolStripMenuItem
        '
        Me.TrayToolStripMenuItem.Name = "TrayToolStripMenuItem"
        Me.TrayToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TrayToolStripMenuItem.Text = "Tray"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'SaveLogToolStripMenuItem
        '
        Me.SaveLogToolStripMenuItem.Name = "SaveLogToolStripMenuItem"
        Me.SaveLogToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveLogToolStripMenuItem.Text = "Save log"
        '
        'ClearLogToolStripMenuItem
        '
        Me.ClearLogToolStripMenuItem.Name = "ClearLogToolStripMenuItem"
        Me.ClearLogToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearLogToolStripMenuItem.Text = "Clear log"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatLbl1, Me.StatLbl2, Me.StatLbl3, Me.StatLblSave})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 554)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(537, 22)
        Me.StatusStrip1.TabIndex = 47
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatLbl1
        '
        Me.StatLbl1.Name = "StatLbl1"
        Me.StatLbl1.Size = New System.Drawing.Size(13, 17)
        Me.StatLbl1.Text = "1"
        '
        'StatLbl2
        '
        Me.StatLbl2.Name = "StatLbl2"
        Me.StatLbl2.Size = New System.Drawing.Size(13, 17)
        Me.StatLbl2.Text = "2"
        '
        'StatLbl3
        '
        Me.StatLbl3.Name = "StatLbl3"
        Me.StatLbl3.Size = New System.Drawing.Size(13, 17)
        Me.StatLbl3.Text = "3"
        '
        'StatLblSave
        '
        Me.StatLblSave.Name = "StatLblSave"
        Me.StatLblSave.Size = New System.Drawing.Size(30, 17)
        Me.StatLblSave.Text = "save"
        Me.StatLblSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'TmrDelay
        '
        Me.TmrDelay.Interval = 1500
        '
        'HotSpotForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(537, 576)
        Me.Controls.Add(Me.ExtraInd)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MyCancelButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(545, 610)
        Me.Name = "HotSpotForm"
        Me.Text = "Activity Indicator"
        CType(Me.HotSpotFileSystemWatcher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HotSpotPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HotSpotPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HotSpotPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtraInd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.UpDn1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
