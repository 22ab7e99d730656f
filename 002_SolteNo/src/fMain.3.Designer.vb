Partial Class fMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents PasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpDeskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToTrayToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SleepToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HibernateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOffToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShutDownToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestartToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelBack As System.Windows.Forms.Panel
    Friend WithEvents bMenuClear As System.Windows.Forms.Button
    Friend WithEvents tFocus As System.Windows.Forms.TextBox
    Friend WithEvents bDeLoad As System.Windows.Forms.Button
    Friend WithEvents PanelLimited As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DPLimited As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkLimPW As System.Windows.Forms.CheckBox
    Friend WithEvents bLimCancel As System.Windows.Forms.Button
    Friend WithEvents cmbTaskLimited As System.Windows.Forms.ComboBox
    Friend WithEvents bLimOk As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkLimHid As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PanelDisplay As System.Windows.Forms.Panel
    Friend WithEvents lCaption As System.Windows.Forms.Label
    Friend WithEvents bStop As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents bConfigure As System.Windows.Forms.Button
    Friend WithEvents lTime As System.Windows.Forms.Label
    Friend WithEvents bLimited As System.Windows.Forms.Button
    Friend WithEvents bSchedule As System.Windows.Forms.Button
    Friend WithEvents bPW As System.Windows.Forms.Button
    Friend WithEvents tmrRemain As System.Windows.Forms.Timer
    Friend WithEvents tmrSchedule As System.Windows.Forms.Timer
    Friend WithEvents bStartLimited As System.Windows.Forms.Button
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents HideToTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrStart As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bLimRestart As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrOP As System.Windows.Forms.Timer
    Friend WithEvents tmrOPUp As System.Windows.Forms.Timer
    Friend WithEvents tmrOPDpwn As System.Windows.Forms.Timer
    Friend WithEvents tmrAct As System.Windows.Forms.Timer

End Class
