Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.ToolTipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.bMain = New System.Windows.Forms.Button()
        Me.bSleep = New System.Windows.Forms.Button()
        Me.bHiber = New System.Windows.Forms.Button()
        Me.bLock = New System.Windows.Forms.Button()
        Me.bLogoff = New System.Windows.Forms.Button()
        Me.bRestart = New System.Windows.Forms.Button()
        Me.bShutdown = New System.Windows.Forms.Button()
        Me.chkLimPW = New System.Windows.Forms.CheckBox()
        Me.bLimited = New System.Windows.Forms.Button()
        Me.bSchedule = New System.Windows.Forms.Button()
        Me.bPW = New System.Windows.Forms.Button()
        Me.chkPW = New System.Windows.Forms.CheckBox()
        Me.AllPowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SleepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HibernateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShutDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScheduleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScheduleTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultPowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HideInTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScheduleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CancelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SchedulePowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideToTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabSchedule = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DPTime = New System.Windows.Forms.DateTimePicker()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DPRemaining = New System.Windows.Forms.DateTimePicker()
        Me.PanelSchedule = New System.Windows.Forms.Panel()
        Me.Bcancel = New System.Windows.Forms.Button()
        Me.cmbPower = New System.Windows.Forms.ComboBox()
        Me.bOk = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedulePowerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimitedSesstionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultPowerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SleepToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HibernateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogOffToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShutDownToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpDeskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideToTrayToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelBack = New System.Windows.Forms.Panel()
        Me.PanelDisplay = New System.Windows.Forms.Panel()
        Me.bLimRestart = New System.Windows.Forms.Button()
        Me.lTime = New System.Windows.Forms.Label()
        Me.bConfigure = New System.Windows.Forms.Button()
        Me.lCaption = New System.Windows.Forms.Label()
        Me.bStop = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PanelLimited = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkLimHid = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DPLimited = New System.Windows.Forms.DateTimePicker()
        Me.bLimCancel = New System.Windows.Forms.Button()
        Me.cmbTaskLimited = New System.Windows.Forms.ComboBox()
        Me.bLimOk = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.bMenuClear = New System.Windows.Forms.Button()
        Me.tFocus = New System.Windows.Forms.TextBox()
        Me.bDeLoad = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrRemain = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSchedule = New System.Windows.Forms.Timer(Me.components)
        Me.bStartLimited = New System.Windows.Forms.Button()
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tmrStart = New System.Windows.Forms.Timer(Me.components)
        Me.tmrOP = New System.Windows.Forms.Timer(Me.components)
        Me.tmrOPUp = New System.Windows.Forms.Timer(Me.components)
        Me.tmrOPDpwn = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAct = New System.Windows.Forms.Timer(Me.components)
        Me.RightClickMenu.SuspendLayout()
        Me.TabSchedule.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.PanelSchedule.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.PanelBack.SuspendLayout()
        Me.PanelDisplay.SuspendLayout()
        Me.PanelLimited.SuspendLayout()
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(11, 381)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(43, 20)
        Me.X.TabIndex = 95
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(60, 381)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 94
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(4, 352)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 93
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'ToolTipMain
        '
        Me.ToolTipMain.AutoPopDelay = 15000
        Me.ToolTipMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolTipMain.ForeColor = System.Drawing.Color.Black
        Me.ToolTipMain.InitialDelay = 500
        Me.ToolTipMain.IsBalloon = True
        Me.ToolTipMain.ReshowDelay = 100
        Me.ToolTipMain.ShowAlways = True
        Me.ToolTipMain.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipMain.ToolTipTitle = "Alrotro SwitchBoard"
        '
        'bMain
        '
        Me.bMain.BackColor = System.Drawing.Color.Transparent
        Me.bMain.BackgroundImage = My.Resources.Sleep
        Me.bMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bMain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bMain.FlatAppearance.BorderSize = 0
        Me.bMain.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bMain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bMain.Location = New System.Drawing.Point(4, 25)
        Me.bMain.Name = "bMain"
        Me.bMain.Size = New System.Drawing.Size(50, 45)
        Me.bMain.TabIndex = 113
        Me.bMain.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bMain, "Default power button")
        Me.bMain.UseVisualStyleBackColor = False
        '
        'bSleep
        '
        Me.bSleep.BackColor = System.Drawing.Color.Transparent
        Me.bSleep.BackgroundImage = My.Resources.Sleep
        Me.bSleep.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bSleep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSleep.FlatAppearance.BorderSize = 0
        Me.bSleep.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bSleep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bSleep.Location = New System.Drawing.Point(56, 25)
        Me.bSleep.Name = "bSleep"
        Me.bSleep.Size = New System.Drawing.Size(23, 22)
        Me.bSleep.TabIndex = 114
        Me.bSleep.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bSleep, "Sleep" & vbCrLf & "[S]")
        Me.bSleep.UseVisualStyleBackColor = False
        '
        'bHiber
        '
        Me.bHiber.BackColor = System.Drawing.Color.Transparent
        Me.bHiber.BackgroundImage = My.Resources.Hlber
        Me.bHiber.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bHiber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHiber.FlatAppearance.BorderSize = 0
        Me.bHiber.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bHiber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bHiber.Location = New System.Drawing.Point(79, 25)
        Me.bHiber.Name = "bHiber"
        Me.bHiber.Size = New System.Drawing.Size(23, 22)
        Me.bHiber.TabIndex = 115
        Me.bHiber.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bHiber, "Hibernate" & vbCrLf & "[H]")
        Me.bHiber.UseVisualStyleBackColor = False
        '
        'bLock
        '
        Me.bLock.BackColor = System.Drawing.Color.Transparent
        Me.bLock.BackgroundImage = My.Resources.Lock
        Me.bLock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bLock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLock.FlatAppearance.BorderSize = 0
        Me.bLock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bLock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bLock.Location = New System.Drawing.Point(102, 25)
        Me.bLock.Name = "bLock"
        Me.bLock.Size = New System.Drawing.Size(23, 22)
        Me.bLock.TabIndex = 116
        Me.bLock.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bLock, "Lock" & vbCrLf & "[L]")
        Me.bLock.UseVisualStyleBackColor = False
        '
        'bLogoff
        '
        Me.bLogoff.BackColor = System.Drawing.Color.Transparent
        Me.bLogoff.BackgroundImage = My.Resources.LogOff
        Me.bLogoff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bLogoff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLogoff.FlatAppearance.BorderSize = 0
        Me.bLogoff.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bLogoff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bLogoff.Location = New System.Drawing.Point(125, 24)
        Me.bLogoff.Name = "bLogoff"
        Me.bLogoff.Size = New System.Drawing.Size(23, 22)
        Me.bLogoff.TabIndex = 117
        Me.bLogoff.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bLogoff, "Log off" & vbCrLf & "[G]")
        Me.bLogoff.UseVisualStyleBackColor = False
        '
        'bRestart
        '
        Me.bRestart.BackColor = System.Drawing.Color.Transparent
        Me.bRestart.BackgroundImage = My.Resources.Restart
        Me.bRestart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bRestart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bRestart.FlatAppearance.BorderSize = 0
        Me.bRestart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bRestart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bRestart.Location = New System.Drawing.Point(171, 27)
        Me.bRestart.Name = "bRestart"
        Me.bRestart.Size = New System.Drawing.Size(23, 22)
        Me.bRestart.TabIndex = 119
        Me.bRestart.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bRestart, "Restart" & vbCrLf & "[R]")
        Me.bRestart.UseVisualStyleBackColor = False
        '
        'bShutdown
        '
        Me.bShutdown.BackColor = System.Drawing.Color.Transparent
        Me.bShutdown.BackgroundImage = My.Resources.Shut
        Me.bShutdown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bShutdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bShutdown.FlatAppearance.BorderSize = 0
        Me.bShutdown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bShutdown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bShutdown.Location = New System.Drawing.Point(148, 25)
        Me.bShutdown.Name = "bShutdown"
        Me.bShutdown.Size = New System.Drawing.Size(23, 22)
        Me.bShutdown.TabIndex = 118
        Me.bShutdown.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bShutdown, "Shutdown" & vbCrLf & "[U]")
        Me.bShutdown.UseVisualStyleBackColor = False
        '
        'chkLimPW
        '
        Me.chkLimPW.AutoSize = True
        Me.chkLimPW.BackColor = System.Drawing.Color.Transparent
        Me.chkLimPW.Checked = True
        Me.chkLimPW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLimPW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkLimPW.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkLimPW.Location = New System.Drawing.Point(11, 100)
        Me.chkLimPW.Name = "chkLimPW"
        Me.chkLimPW.Size = New System.Drawing.Size(135, 19)
        Me.chkLimPW.TabIndex = 116
        Me.chkLimPW.Text = "Password protected"
        Me.ToolTipMain.SetToolTip(Me.chkLimPW, "Protect task with a password")
        Me.chkLimPW.UseVisualStyleBackColor = False
        '
        'bLimited
        '
        Me.bLimited.BackColor = System.Drawing.Color.Transparent
        Me.bLimited.BackgroundImage = My.Resources.Limited
        Me.bLimited.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bLimited.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLimited.FlatAppearance.BorderSize = 0
        Me.bLimited.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bLimited.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bLimited.Location = New System.Drawing.Point(110, 51)
        Me.bLimited.Name = "bLimited"
        Me.bLimited.Size = New System.Drawing.Size(23, 22)
        Me.bLimited.TabIndex = 125
        Me.bLimited.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bLimited, "Schedule limited session is running")
        Me.bLimited.UseVisualStyleBackColor = False
        Me.bLimited.Visible = False
        '
        'bSchedule
        '
        Me.bSchedule.BackColor = System.Drawing.Color.Transparent
        Me.bSchedule.BackgroundImage = My.Resources.Schedule
        Me.bSchedule.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bSchedule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSchedule.FlatAppearance.BorderSize = 0
        Me.bSchedule.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bSchedule.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bSchedule.Location = New System.Drawing.Point(86, 51)
        Me.bSchedule.Name = "bSchedule"
        Me.bSchedule.Size = New System.Drawing.Size(23, 22)
        Me.bSchedule.TabIndex = 126
        Me.bSchedule.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bSchedule, "Schedule power task is running")
        Me.bSchedule.UseVisualStyleBackColor = False
        Me.bSchedule.Visible = False
        '
        'bPW
        '
        Me.bPW.BackColor = System.Drawing.Color.Transparent
        Me.bPW.BackgroundImage = My.Resources.Pasword
        Me.bPW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bPW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPW.FlatAppearance.BorderSize = 0
        Me.bPW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bPW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bPW.Location = New System.Drawing.Point(62, 51)
        Me.bPW.Name = "bPW"
        Me.bPW.Size = New System.Drawing.Size(23, 22)
        Me.bPW.TabIndex = 127
        Me.bPW.TabStop = False
        Me.ToolTipMain.SetToolTip(Me.bPW, "All the tasks are  password protected")
        Me.bPW.UseVisualStyleBackColor = False
        Me.bPW.Visible = False
        '
        'chkPW
        '
        Me.chkPW.AutoSize = True
        Me.chkPW.BackColor = System.Drawing.Color.Transparent
        Me.chkPW.Checked = True
        Me.chkPW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPW.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkPW.Location = New System.Drawing.Point(11, 100)
        Me.chkPW.Name = "chkPW"
        Me.chkPW.Size = New System.Drawing.Size(135, 19)
        Me.chkPW.TabIndex = 116
        Me.chkPW.Text = "Password protected"
        Me.ToolTip.SetToolTip(Me.chkPW, "Protect task with a password")
        Me.chkPW.UseVisualStyleBackColor = False
        '
        'AllPowerToolStripMenuItem
        '
        Me.AllPowerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LockToolStripMenuItem, Me.LogOffToolStripMenuItem, Me.ToolStripSeparator2, Me.SleepToolStripMenuItem, Me.HibernateToolStripMenuItem, Me.ToolStripSeparator3, Me.ShutDownToolStripMenuItem, Me.RestartToolStripMenuItem})
        Me.AllPowerToolStripMenuItem.Name = "AllPowerToolStripMenuItem"
        Me.AllPowerToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.AllPowerToolStripMenuItem.Text = "Turn off"
        Me.AllPowerToolStripMenuItem.ToolTipText = "All the power tasks"
        '
        'LockToolStripMenuItem
        '
        Me.LockToolStripMenuItem.Name = "LockToolStripMenuItem"
        Me.LockToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.LockToolStripMenuItem.Text = "Lock"
        '
        'LogOffToolStripMenuItem
        '
        Me.LogOffToolStripMenuItem.Name = "LogOffToolStripMenuItem"
        Me.LogOffToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.LogOffToolStripMenuItem.Text = "Log off"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(133, 6)
        '
        'SleepToolStripMenuItem
        '
        Me.SleepToolStripMenuItem.Name = "SleepToolStripMenuItem"
        Me.SleepToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.SleepToolStripMenuItem.Text = "Sleep"
        '
        'HibernateToolStripMenuItem
        '
        Me.HibernateToolStripMenuItem.Name = "HibernateToolStripMenuItem"
        Me.HibernateToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HibernateToolStripMenuItem.Text = "Hibernate"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(133, 6)
        '
        'ShutDownToolStripMenuItem
        '
        Me.ShutDownToolStripMenuItem.Name = "ShutDownToolStripMenuItem"
        Me.ShutDownToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ShutDownToolStripMenuItem.Text = "Shut down"
        '
        'RestartToolStripMenuItem
        '
        Me.RestartToolStripMenuItem.Name = "RestartToolStripMenuItem"
        Me.RestartToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.RestartToolStripMenuItem.Text = "Restart"
        '
        'ScheduleToolStripMenuItem
        '
        Me.ScheduleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScheduleTaskToolStripMenuItem, Me.DefaultPowerToolStripMenuItem, Me.SettingsToolStripMenuItem1, Me.ToolStripSeparator4, Me.ToolStripMenuItem1, Me.AboutToolStripMenuItem1, Me.HelpToolStripMenuItem1, Me.ToolStripSeparator1, Me.HideInTrayToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.ScheduleToolStripMenuItem.Name = "ScheduleToolStripMenuItem"
        Me.ScheduleToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ScheduleToolStripMenuItem.Text = "Tools"
        Me.ScheduleToolStripMenuItem.ToolTipText = "Tools and settings"
        '
        'ScheduleTaskToolStripMenuItem
        '
        Me.ScheduleTaskToolStripMenuItem.Name = "ScheduleTaskToolStripMenuItem"
        Me.ScheduleTaskToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ScheduleTaskToolStripMenuItem.Text = "Schedule task"
        '
        'DefaultPowerToolStripMenuItem
        '
        Me.DefaultPowerToolStripMenuItem.Name = "DefaultPowerToolStripMenuItem"
        Me.DefaultPowerToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.DefaultPowerToolStripMenuItem.Text = "Default Power"
        '
        'SettingsToolStripMenuItem1
        '
        Me.SettingsToolStripMenuItem1.Name = "SettingsToolStripMenuItem1"
        Me.SettingsToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.SettingsToolStripMenuItem1.Text = "Settings..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(150, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem1.Text = "Updates"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(150, 6)
        '
        'HideInTrayToolStripMenuItem
        '
        Me.HideInTrayToolStripMenuItem.Name = "HideInTrayToolStripMenuItem"
        Me.HideInTrayToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.HideInTrayToolStripMenuItem.Text = "Hide in tray"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'ScheduleToolStripMenuItem1
        '
        Me.ScheduleToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartNowToolStripMenuItem, Me.ConfigureToolStripMenuItem, Me.ToolStripSeparator5, Me.CancelToolStripMenuItem})
        Me.ScheduleToolStripMenuItem1.Name = "ScheduleToolStripMenuItem1"
        Me.ScheduleToolStripMenuItem1.Size = New System.Drawing.Size(62, 20)
        Me.ScheduleToolStripMenuItem1.Text = "Schedule"
        '
        'StartNowToolStripMenuItem
        '
        Me.StartNowToolStripMenuItem.Name = "StartNowToolStripMenuItem"
        Me.StartNowToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.StartNowToolStripMenuItem.Text = "Start a task..."
        '
        'ConfigureToolStripMenuItem
        '
        Me.ConfigureToolStripMenuItem.Name = "ConfigureToolStripMenuItem"
        Me.ConfigureToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ConfigureToolStripMenuItem.Text = "Configure"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(150, 6)
        '
        'CancelToolStripMenuItem
        '
        Me.CancelToolStripMenuItem.Name = "CancelToolStripMenuItem"
        Me.CancelToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CancelToolStripMenuItem.Text = "Cancel"
        '
        'RightClickMenu
        '
        Me.RightClickMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchedulePowerToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.UpdatesToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ToolStripMenuItem3, Me.HelpToolStripMenuItem, Me.HideToTrayToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.RightClickMenu.Name = "RightClickMenu"
        Me.RightClickMenu.ShowImageMargin = False
        Me.RightClickMenu.ShowItemToolTips = False
        Me.RightClickMenu.Size = New System.Drawing.Size(131, 180)
        '
        'SchedulePowerToolStripMenuItem
        '
        Me.SchedulePowerToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchedulePowerToolStripMenuItem.Name = "SchedulePowerToolStripMenuItem"
        Me.SchedulePowerToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.SchedulePowerToolStripMenuItem.Text = "Stop tasks"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = My.Resources.Settings
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings..."
        '
        'UpdatesToolStripMenuItem
        '
        Me.UpdatesToolStripMenuItem.Name = "UpdatesToolStripMenuItem"
        Me.UpdatesToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.UpdatesToolStripMenuItem.Text = "Updates"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripMenuItem3.Text = "What;s New"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HideToTrayToolStripMenuItem
        '
        Me.HideToTrayToolStripMenuItem.Name = "HideToTrayToolStripMenuItem"
        Me.HideToTrayToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.HideToTrayToolStripMenuItem.Text = "Switch to tray"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Brush Script MT", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 18)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "Alrotro"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(82, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 16)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "SwitchBoard"
        '
        'TabSchedule
        '
        Me.TabSchedule.Controls.Add(Me.TabPage1)
        Me.TabSchedule.Controls.Add(Me.TabPage2)
        Me.TabSchedule.Location = New System.Drawing.Point(0, 3)
        Me.TabSchedule.Name = "TabSchedule"
        Me.TabSchedule.SelectedIndex = 0
        Me.TabSchedule.Size = New System.Drawing.Size(186, 69)
        Me.TabSchedule.TabIndex = 112
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.DPTime)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(178, 43)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Clock time"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(7, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 15)
        Me.Label2.TabIndex = 113
        Me.Label2.Text = "At"
        '
        'DPTime
        '
        Me.DPTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DPTime.Location = New System.Drawing.Point(28, 8)
        Me.DPTime.Name = "DPTime"
        Me.DPTime.ShowUpDown = True
        Me.DPTime.Size = New System.Drawing.Size(94, 20)
        Me.DPTime.TabIndex = 112
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.DPRemaining)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(178, 43)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Remaining time"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(7, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 15)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "After"
        '
        'DPRemaining
        '
        Me.DPRemaining.CustomFormat = "HH:mm:ss"
        Me.DPRemaining.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DPRemaining.Location = New System.Drawing.Point(47, 8)
        Me.DPRemaining.Name = "DPRemaining"
        Me.DPRemaining.ShowUpDown = True
        Me.DPRemaining.Size = New System.Drawing.Size(72, 20)
        Me.DPRemaining.TabIndex = 114
        '
        'PanelSchedule
        '
        Me.PanelSchedule.BackgroundImage = My.Resources.Light
        Me.PanelSchedule.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelSchedule.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSchedule.Controls.Add(Me.chkPW)
        Me.PanelSchedule.Controls.Add(Me.Bcancel)
        Me.PanelSchedule.Controls.Add(Me.cmbPower)
        Me.PanelSchedule.Controls.Add(Me.bOk)
        Me.PanelSchedule.Controls.Add(Me.Label4)
        Me.PanelSchedule.Controls.Add(Me.TabSchedule)
        Me.PanelSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSchedule.Location = New System.Drawing.Point(0, 0)
        Me.PanelSchedule.Name = "PanelSchedule"
        Me.PanelSchedule.Size = New System.Drawing.Size(189, 149)
        Me.PanelSchedule.TabIndex = 0
        '
        'Bcancel
        '
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.Location = New System.Drawing.Point(95, 121)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(63, 23)
        Me.Bcancel.TabIndex = 113
        Me.Bcancel.TabStop = False
        Me.Bcancel.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.Bcancel, "Cancel")
        Me.Bcancel.UseVisualStyleBackColor = True
        '
        'cmbPower
        '
        Me.cmbPower.FormattingEnabled = True
        Me.cmbPower.Items.AddRange(New Object() {"Sleep", "Hibernate", "Lock", "Log off", "Shutdown", "Restart"})
        Me.cmbPower.Location = New System.Drawing.Point(51, 73)
        Me.cmbPower.Name = "cmbPower"
        Me.cmbPower.Size = New System.Drawing.Size(105, 21)
        Me.cmbPower.TabIndex = 115
        Me.ToolTip.SetToolTip(Me.cmbPower, "Power mode")
        '
        'bOk
        '
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(30, 121)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(63, 23)
        Me.bOk.TabIndex = 112
        Me.bOk.TabStop = False
        Me.bOk.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Start task")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(8, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 15)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "Task"
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.Color.Transparent
        Me.MainMenu.Dock = System.Windows.Forms.DockStyle.None
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(130, 50)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(64, 24)
        Me.MainMenu.TabIndex = 120
        Me.MainMenu.Text = "Main Menu"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchedulePowerToolStripMenuItem1, Me.LimitedSesstionsToolStripMenuItem, Me.DefaultPowerToolStripMenuItem1, Me.PasswordToolStripMenuItem, Me.ToolStripMenuItem2, Me.UpdatesToolStripMenuItem1, Me.AboutToolStripMenuItem2, Me.HelpDeskToolStripMenuItem, Me.HideToTrayToolStripMenuItem1, Me.ExitToolStripMenuItem2})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        Me.OptionsToolStripMenuItem.ToolTipText = "All other tasks and options"
        '
        'SchedulePowerToolStripMenuItem1
        '
        Me.SchedulePowerToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SchedulePowerToolStripMenuItem1.Image = My.Resources.Schedule
        Me.SchedulePowerToolStripMenuItem1.Name = "SchedulePowerToolStripMenuItem1"
        Me.SchedulePowerToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.SchedulePowerToolStripMenuItem1.Size = New System.Drawing.Size(211, 22)
        Me.SchedulePowerToolStripMenuItem1.Text = "Schedule power..."
        '
        'LimitedSesstionsToolStripMenuItem
        '
        Me.LimitedSesstionsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LimitedSesstionsToolStripMenuItem.Image = My.Resources.Limited
        Me.LimitedSesstionsToolStripMenuItem.Name = "LimitedSesstionsToolStripMenuItem"
        Me.LimitedSesstionsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LimitedSesstionsToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.LimitedSesstionsToolStripMenuItem.Text = "Limited session..."
        '
        'DefaultPowerToolStripMenuItem1
        '
        Me.DefaultPowerToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DefaultPowerToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SleepToolStripMenuItem1, Me.HibernateToolStripMenuItem1, Me.LockToolStripMenuItem1, Me.LogOffToolStripMenuItem1, Me.ShutDownToolStripMenuItem1, Me.RestartToolStripMenuItem1})
        Me.DefaultPowerToolStripMenuItem1.Name = "DefaultPowerToolStripMenuItem1"
        Me.DefaultPowerToolStripMenuItem1.Size = New System.Drawing.Size(211, 22)
        Me.DefaultPowerToolStripMenuItem1.Text = "Default power"
        '
        'SleepToolStripMenuItem1
        '
        Me.SleepToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SleepToolStripMenuItem1.Image = My.Resources.Sleep
        Me.SleepToolStripMenuItem1.Name = "SleepToolStripMenuItem1"
        Me.SleepToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.SleepToolStripMenuItem1.Text = "Sleep"
        '
        'HibernateToolStripMenuItem1
        '
        Me.HibernateToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HibernateToolStripMenuItem1.Image = My.Resources.Hlber
        Me.HibernateToolStripMenuItem1.Name = "HibernateToolStripMenuItem1"
        Me.HibernateToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.HibernateToolStripMenuItem1.Text = "Hibernate"
        '
        'LockToolStripMenuItem1
        '
        Me.LockToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LockToolStripMenuItem1.Image = My.Resources.Lock
        Me.LockToolStripMenuItem1.Name = "LockToolStripMenuItem1"
        Me.LockToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.LockToolStripMenuItem1.Text = "Lock"
        '
        'LogOffToolStripMenuItem1
        '
        Me.LogOffToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LogOffToolStripMenuItem1.Image = My.Resources.LogOff
        Me.LogOffToolStripMenuItem1.Name = "LogOffToolStripMenuItem1"
        Me.LogOffToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.LogOffToolStripMenuItem1.Text = "Log off"
        '
        'ShutDownToolStripMenuItem1
        '
        Me.ShutDownToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShutDownToolStripMenuItem1.Image = My.Resources.Shut
        Me.ShutDownToolStripMenuItem1.Name = "ShutDownToolStripMenuItem1"
        Me.ShutDownToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.ShutDownToolStripMenuItem1.Text = "Shut down"
        '
        'RestartToolStripMenuItem1
        '
        Me.RestartToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RestartToolStripMenuItem1.Image = My.Resources.Restart
        Me.RestartToolStripMenuItem1.Name = "RestartToolStripMenuItem1"
        Me.RestartToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.RestartToolStripMenuItem1.Text = "Restart"
        '
        'PasswordToolStripMenuItem
        '
        Me.PasswordToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PasswordToolStripMenuItem.Image = My.Resources.Pasword
        Me.PasswordToolStripMenuItem.Name = "PasswordToolStripMenuItem"
        Me.PasswordToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.PasswordToolStripMenuItem.Text = "Password..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripMenuItem2.Image = My.Resources.Settings
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(211, 22)
        Me.ToolStripMenuItem2.Text = "Settings..."
        '
        'UpdatesToolStripMenuItem1
        '
        Me.UpdatesToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UpdatesToolStripMenuItem1.Name = "UpdatesToolStripMenuItem1"
        Me.UpdatesToolStripMenuItem1.Size = New System.Drawing.Size(211, 22)
        Me.UpdatesToolStripMenuItem1.Text = "Updates"
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AboutToolStripMenuItem2.Image = My.Resources.Info
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(211, 22)
        Me.AboutToolStripMenuItem2.Text = "About"
        '
        'HelpDeskToolStripMenuItem
        '
        Me.HelpDeskToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HelpDeskToolStripMenuItem.Name = "HelpDeskToolStripMenuItem"
        Me.HelpDeskToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpDeskToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.HelpDeskToolStripMenuItem.Text = "Help Desk"
        '
        'HideToTrayToolStripMenuItem1
        '
        Me.HideToTrayToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HideToTrayToolStripMenuItem1.Name = "HideToTrayToolStripMenuItem1"
        Me.HideToTrayToolStripMenuItem1.Size = New System.Drawing.Size(211, 22)
        Me.HideToTrayToolStripMenuItem1.Text = "Hide to tray"
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(211, 22)
        Me.ExitToolStripMenuItem2.Text = "Exit"
        '
        'PanelBack
        '
        Me.PanelBack.Controls.Add(Me.PanelSchedule)
        Me.PanelBack.Controls.Add(Me.PanelDisplay)
        Me.PanelBack.Controls.Add(Me.PanelLimited)
        Me.PanelBack.Location = New System.Drawing.Point(5, 86)
        Me.PanelBack.Name = "PanelBack"
        Me.PanelBack.Size = New System.Drawing.Size(189, 149)
        Me.PanelBack.TabIndex = 121
        '
        'PanelDisplay
        '
        Me.PanelDisplay.BackgroundImage = My.Resources.Light
        Me.PanelDisplay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDisplay.Controls.Add(Me.bLimRestart)
        Me.PanelDisplay.Controls.Add(Me.lTime)
        Me.PanelDisplay.Controls.Add(Me.bConfigure)
        Me.PanelDisplay.Controls.Add(Me.lCaption)
        Me.PanelDisplay.Controls.Add(Me.bStop)
        Me.PanelDisplay.Controls.Add(Me.Button4)
        Me.PanelDisplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDisplay.Location = New System.Drawing.Point(0, 0)
        Me.PanelDisplay.Name = "PanelDisplay"
        Me.PanelDisplay.Size = New System.Drawing.Size(189, 149)
        Me.PanelDisplay.TabIndex = 121
        '
        'bLimRestart
        '
        Me.bLimRestart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLimRestart.Image = My.Resources.Restart
        Me.bLimRestart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bLimRestart.Location = New System.Drawing.Point(65, 92)
        Me.bLimRestart.Name = "bLimRestart"
        Me.bLimRestart.Size = New System.Drawing.Size(117, 23)
        Me.bLimRestart.TabIndex = 123
        Me.bLimRestart.TabStop = False
        Me.bLimRestart.Text = "        Restart now"
        Me.ToolTip.SetToolTip(Me.bLimRestart, "CAncel this task")
        Me.bLimRestart.UseVisualStyleBackColor = True
        Me.bLimRestart.Visible = False
        '
        'lTime
        '
        Me.lTime.BackColor = System.Drawing.Color.Transparent
        Me.lTime.Font = New System.Drawing.Font("Calibri", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTime.Location = New System.Drawing.Point(7, 52)
        Me.lTime.Name = "lTime"
        Me.lTime.Size = New System.Drawing.Size(175, 33)
        Me.lTime.TabIndex = 122
        Me.lTime.Text = "00:00:00"
        Me.lTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bConfigure
        '
        Me.bConfigure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bConfigure.Location = New System.Drawing.Point(64, 121)
        Me.bConfigure.Name = "bConfigure"
        Me.bConfigure.Size = New System.Drawing.Size(60, 23)
        Me.bConfigure.TabIndex = 121
        Me.bConfigure.TabStop = False
        Me.bConfigure.Text = "Configure"
        Me.ToolTip.SetToolTip(Me.bConfigure, "Configure this task")
        Me.bConfigure.UseVisualStyleBackColor = True
        '
        'lCaption
        '
        Me.lCaption.BackColor = System.Drawing.Color.Transparent
        Me.lCaption.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCaption.ForeColor = System.Drawing.Color.Black
        Me.lCaption.Location = New System.Drawing.Point(2, 36)
        Me.lCaption.Name = "lCaption"
        Me.lCaption.Size = New System.Drawing.Size(182, 15)
        Me.lCaption.TabIndex = 120
        Me.lCaption.Text = "Schedule power"
        Me.lCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bStop
        '
        Me.bStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bStop.Location = New System.Drawing.Point(125, 121)
        Me.bStop.Name = "bStop"
        Me.bStop.Size = New System.Drawing.Size(60, 23)
        Me.bStop.TabIndex = 113
        Me.bStop.TabStop = False
        Me.bStop.Text = "Stop"
        Me.ToolTip.SetToolTip(Me.bStop, "CAncel this task")
        Me.bStop.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(6, 121)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 23)
        Me.Button4.TabIndex = 112
        Me.Button4.TabStop = False
        Me.Button4.Text = "Hide"
        Me.ToolTip.SetToolTip(Me.Button4, "Hide this display")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PanelLimited
        '
        Me.PanelLimited.BackgroundImage = My.Resources.Light
        Me.PanelLimited.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelLimited.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLimited.Controls.Add(Me.Label7)
        Me.PanelLimited.Controls.Add(Me.chkLimHid)
        Me.PanelLimited.Controls.Add(Me.Label9)
        Me.PanelLimited.Controls.Add(Me.DPLimited)
        Me.PanelLimited.Controls.Add(Me.chkLimPW)
        Me.PanelLimited.Controls.Add(Me.bLimCancel)
        Me.PanelLimited.Controls.Add(Me.cmbTaskLimited)
        Me.PanelLimited.Controls.Add(Me.bLimOk)
        Me.PanelLimited.Controls.Add(Me.Label6)
        Me.PanelLimited.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLimited.Location = New System.Drawing.Point(0, 0)
        Me.PanelLimited.Name = "PanelLimited"
        Me.PanelLimited.Size = New System.Drawing.Size(189, 149)
        Me.PanelLimited.TabIndex = 117
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(8, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 15)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "Limited session (next logging)"
        '
        'chkLimHid
        '
        Me.chkLimHid.AutoSize = True
        Me.chkLimHid.BackColor = System.Drawing.Color.Transparent
        Me.chkLimHid.Checked = True
        Me.chkLimHid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLimHid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkLimHid.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkLimHid.Location = New System.Drawing.Point(11, 79)
        Me.chkLimHid.Name = "chkLimHid"
        Me.chkLimHid.Size = New System.Drawing.Size(87, 19)
        Me.chkLimHid.TabIndex = 119
        Me.chkLimHid.Text = "Hidden run"
        Me.ToolTip.SetToolTip(Me.chkLimHid, "Run as a invisible task")
        Me.chkLimHid.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(7, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 15)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "After"
        '
        'DPLimited
        '
        Me.DPLimited.CustomFormat = "HH:mm:ss"
        Me.DPLimited.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DPLimited.Location = New System.Drawing.Point(52, 26)
        Me.DPLimited.Name = "DPLimited"
        Me.DPLimited.ShowUpDown = True
        Me.DPLimited.Size = New System.Drawing.Size(72, 20)
        Me.DPLimited.TabIndex = 117
        '
        'bLimCancel
        '
        Me.bLimCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLimCancel.Location = New System.Drawing.Point(95, 121)
        Me.bLimCancel.Name = "bLimCancel"
        Me.bLimCancel.Size = New System.Drawing.Size(63, 23)
        Me.bLimCancel.TabIndex = 113
        Me.bLimCancel.TabStop = False
        Me.bLimCancel.Text = "Cancel"
        Me.bLimCancel.UseVisualStyleBackColor = True
        '
        'cmbTaskLimited
        '
        Me.cmbTaskLimited.FormattingEnabled = True
        Me.cmbTaskLimited.Items.AddRange(New Object() {"Sleep", "Hibernate", "Lock", "Log off", "Shutdown", "Restart"})
        Me.cmbTaskLimited.Location = New System.Drawing.Point(51, 50)
        Me.cmbTaskLimited.Name = "cmbTaskLimited"
        Me.cmbTaskLimited.Size = New System.Drawing.Size(105, 21)
        Me.cmbTaskLimited.TabIndex = 115
        Me.ToolTip.SetToolTip(Me.cmbTaskLimited, "Power mode")
        '
        'bLimOk
        '
        Me.bLimOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLimOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bLimOk.ImageKey = "OK.ico"
        Me.bLimOk.Location = New System.Drawing.Point(30, 121)
        Me.bLimOk.Name = "bLimOk"
        Me.bLimOk.Size = New System.Drawing.Size(63, 23)
        Me.bLimOk.TabIndex = 112
        Me.bLimOk.TabStop = False
        Me.bLimOk.Text = "OK"
        Me.bLimOk.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 15)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "Task"
        '
        'bMenuClear
        '
        Me.bMenuClear.Location = New System.Drawing.Point(45, 352)
        Me.bMenuClear.Name = "bMenuClear"
        Me.bMenuClear.Size = New System.Drawing.Size(50, 23)
        Me.bMenuClear.TabIndex = 122
        Me.bMenuClear.Text = "MenuClear"
        Me.bMenuClear.UseVisualStyleBackColor = True
        '
        'tFocus
        '
        Me.tFocus.Location = New System.Drawing.Point(107, 381)
        Me.tFocus.Name = "tFocus"
        Me.tFocus.Size = New System.Drawing.Size(41, 20)
        Me.tFocus.TabIndex = 123
        Me.tFocus.Text = "Focus"
        '
        'bDeLoad
        '
        Me.bDeLoad.Location = New System.Drawing.Point(98, 352)
        Me.bDeLoad.Name = "bDeLoad"
        Me.bDeLoad.Size = New System.Drawing.Size(50, 23)
        Me.bDeLoad.TabIndex = 124
        Me.bDeLoad.Text = "DeLoad"
        Me.bDeLoad.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 15000
        Me.ToolTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolTip.ForeColor = System.Drawing.Color.Black
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        '
        'tmrRemain
        '
        Me.tmrRemain.Interval = 1000
        '
        'tmrSchedule
        '
        Me.tmrSchedule.Interval = 1000
        '
        'bStartLimited
        '
        Me.bStartLimited.Location = New System.Drawing.Point(149, 353)
        Me.bStartLimited.Name = "bStartLimited"
        Me.bStartLimited.Size = New System.Drawing.Size(44, 23)
        Me.bStartLimited.TabIndex = 128
        Me.bStartLimited.Text = "Limited"
        Me.bStartLimited.UseVisualStyleBackColor = True
        '
        'TrayIcon
        '
        Me.TrayIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.TrayIcon.BalloonTipText = "Running in background" & vbCrLf & "Double click here to view."
        Me.TrayIcon.BalloonTipTitle = "Alrotro SwitchBoard"
        Me.TrayIcon.ContextMenuStrip = Me.RightClickMenu
        Me.TrayIcon.Icon = CType(resources.GetObject("TrayIcon.Icon"), System.Drawing.Icon)
        Me.TrayIcon.Text = "Alrotro SwitchBoard"
        '
        'tmrStart
        '
        Me.tmrStart.Interval = 2000
        '
        'tmrOPUp
        '
        Me.tmrOPUp.Interval = 50
        '
        'tmrOPDpwn
        '
        Me.tmrOPDpwn.Interval = 50
        '
        'tmrAct
        '
        Me.tmrAct.Interval = 8000
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImage = My.Resources.Light
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(197, 482)
        Me.ContextMenuStrip = Me.RightClickMenu
        Me.ControlBox = False
        Me.Controls.Add(Me.bPW)
        Me.Controls.Add(Me.bSchedule)
        Me.Controls.Add(Me.bLimited)
        Me.Controls.Add(Me.bStartLimited)
        Me.Controls.Add(Me.tFocus)
        Me.Controls.Add(Me.bDeLoad)
        Me.Controls.Add(Me.bMenuClear)
        Me.Controls.Add(Me.bRestart)
        Me.Controls.Add(Me.PanelBack)
        Me.Controls.Add(Me.MainMenu)
        Me.Controls.Add(Me.bShutdown)
        Me.Controls.Add(Me.bLogoff)
        Me.Controls.Add(Me.bLock)
        Me.Controls.Add(Me.bHiber)
        Me.Controls.Add(Me.bSleep)
        Me.Controls.Add(Me.bMain)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Y)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "fMain"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.Color.Magenta
        Me.RightClickMenu.ResumeLayout(False)
        Me.TabSchedule.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.PanelSchedule.ResumeLayout(False)
        Me.PanelSchedule.PerformLayout()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.PanelBack.ResumeLayout(False)
        Me.PanelDisplay.ResumeLayout(False)
        Me.PanelLimited.ResumeLayout(False)
        Me.PanelLimited.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
