' Handles the main window's events for running a power task (sleep, hibernate, lock, log off, shut
' down or restart) at once, at a clock time, after a countdown, or as a limited session that is
' saved in My.Settings and started at the next launch. Each power action ends in RunPower, which
' shows a confirmation dialog and runs a shell command only if the shared accepted flag is True
' afterwards; the same flag carries the password dialogs' result through PasswordAccepted. The
' countdown lives in the shared fields hh, mm and ss, the clock schedule in tomorow, and forced
' marks a task started by a timer. tmrRemain or tmrSchedule drives the countdown and reaches
' TimeUp, while EndTask returns the window to its idle, compact state. Several lists are indexed
' by one task number: cmbPower's items, the default-power menu items, the button array in
' bPower_Click and the commands in RunPower.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves a limited session for the next launch. When the password box is ticked but PWTrue is
    ''' False, a password must be set first: accepted stays False, the password dialog opens, and
    ''' the settings are written only if accepted is True once that dialog closes.
    ''' </summary>
    Private Sub bLimOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLimOk.Click
        accepted = False
        If chkLimPW.Checked = True And My.Settings.PWTrue = False Then
            MsgBox("Please enter a password to continue", MsgBoxStyle.Exclamation, "Password protected")
            ' Disposing the default instance makes the next reference to fPassword create a fresh
            ' form, so it opens with no input left from an earlier showing; the other dialogs here
            ' use the same pattern.
            fPassword.Dispose() : fPassword.ShowDialog()
        Else : accepted = True
        End If
        If accepted = True Then
            ' The picker's time of day is kept as a duration: 01:30:00 becomes a session of one
            ' hour thirty once bStartLimited_Click copies it into hh, mm and ss.
            My.Settings.HH = DPLimited.Value.Hour
            My.Settings.MM = DPLimited.Value.Minute
            My.Settings.SS = DPLimited.Value.Second
            My.Settings.LimHidden = chkLimHid.Checked
            My.Settings.PWProtected = chkLimPW.Checked
            My.Settings.LimPower = cmbTaskLimited.SelectedIndex
            My.Settings.Limited = True : My.Settings.Save()
            lCaption.Text = "Limited " & cmbTaskLimited.SelectedItem.ToString.ToLower & " on next logon"
            Dim sHH As String = My.Settings.HH.ToString, sMM As String = My.Settings.MM.ToString, sSS As String = My.Settings.SS.ToString
            ' The string is compared as a number, so minutes and seconds under 10 gain a leading
            ' zero while hours stay unpadded: 7, 5 and 9 show as 7:05:09.
            If sMM < 10 Then sMM = "0" & sMM
            If sSS < 10 Then sSS = "0" & sSS
            lTime.Text = sHH & ":" & sMM & ":" & sSS
            SchedulePowerToolStripMenuItem1.Enabled = False
            LimitedSesstionsToolStripMenuItem.Enabled = False
            bLimited.Visible = True
            lTime.Visible = True
            bLimRestart.Visible = True
            PanelDisplay.BringToFront()
            bPW.Visible = My.Settings.PWProtected
        End If
    End Sub
    ''' <summary>
    ''' Resumes a saved limited session and is run by tmrStart after launch; nothing happens while
    ''' Limited is False.
    ''' </summary>
    Private Sub bStartLimited_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bStartLimited.Click
        If My.Settings.Limited = True Then
            hh = My.Settings.HH : mm = My.Settings.MM : ss = My.Settings.SS
            ' Disabling Configure is what makes LimitedOnDisplay report a limited session, so stop
            ' and exit then check the saved PWProtected.
            bConfigure.Enabled = False
            ' HideToTrayToolStripMenuItem_Click toggles, so this hides the window only while the
            ' tray icon is not yet showing.
            If My.Settings.LimHidden Then HideToTrayToolStripMenuItem_Click(sender, e)
            ' LimPower is an index saved from cmbTaskLimited but applied to cmbPower, which TimeUp
            ' later reads, so both lists need the same task order.
            cmbPower.SelectedIndex = My.Settings.LimPower
            lCaption.Text = "Limited " & cmbPower.Text.ToLower & " after"
            bLimited.Visible = True : tFocus.Focus() : PanelDisplay.BringToFront()
            SchedulePowerToolStripMenuItem1.Enabled = False
            LimitedSesstionsToolStripMenuItem.Enabled = False
            Me.Height = 245
            tmrRemain.Start()
        End If
    End Sub

    ''' <summary>
    ''' Takes TrayIcon.Visible as the current state and switches to the other one, saving Hidden so
    ''' that tmrAct restores the same state at the next launch.
    ''' </summary>
    Friend Sub HideToTrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToTrayToolStripMenuItem.Click
        If TrayIcon.Visible Then
            Me.Show() : My.Settings.Hidden = False : TrayIcon.Visible = False
        Else : Me.Hide() : My.Settings.Hidden = True : TrayIcon.Visible = True
            TrayIcon.BalloonTipIcon = ToolTipIcon.Info
            ' The balloon text is set only while a timer runs; otherwise the balloon shows
            ' whatever text it last held.
            If tmrRemain.Enabled = True Or tmrSchedule.Enabled = True Then _
            TrayIcon.BalloonTipText = "Background timers are running" & vbCrLf & "Please save all unsaved documents before timer ends"
            TrayIcon.ShowBalloonTip(8)
        End If
        My.Settings.Save()
    End Sub
    Private Sub OptionsToolStripMenuItem_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.DropDownOpening
    End Sub

    ''' <summary>
    ''' One-shot start-up step: after resuming any limited session it either returns to the tray or
    ''' shows the what's-new dialog, and does neither while a session is saved.
    ''' </summary>
    Private Sub tmrStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStart.Tick
        bStartLimited_Click(sender, e) : tmrStart.Stop()
        If My.Settings.Limited = False And My.Settings.Hidden = True Then
            HideToTrayToolStripMenuItem_Click(sender, e)
        ElseIf My.Settings.WhatsNew = True And My.Settings.Limited = False Then
            fWhatsNew.ShowDialog()
        End If
    End Sub
    Private Sub TrayIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseDoubleClick
        HideToTrayToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub SchedulePowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedulePowerToolStripMenuItem.Click
        If tmrRemain.Enabled = True Or tmrSchedule.Enabled = True Then bStop_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Changing the password always asks for the current one first, even when no task is protected;
    ''' fPassword opens only if accepted is True afterwards.
    ''' </summary>
    Private Sub PasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordToolStripMenuItem.Click
        accepted = False
        fPWEnter.Dispose() : fPWEnter.ShowDialog()
        If accepted = True Then fPassword.Dispose() : fPassword.ShowDialog()
    End Sub
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        accepted = False
        If My.Settings.PWProtected = True Then fPWEnter.Dispose() : fPWEnter.ShowDialog() Else accepted = True
        If accepted = True Then fSettings.Dispose() : fSettings.ShowDialog()
    End Sub
    Private Sub ExitToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem2.Click
        ExitToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        SettingsToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub bLimRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLimRestart.Click
        bRestart_Click(sender, e)
    End Sub
    Private Sub HideToTrayToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToTrayToolStripMenuItem1.Click
        HideToTrayToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        fAbout.Dispose() : fAbout.ShowDialog()
    End Sub
    Private Sub AboutToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem2.Click
        AboutToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub UpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesToolStripMenuItem.Click
        Process.Start("http://switchboard-updates.example/switchboard.php")
    End Sub
    Private Sub UpdatesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesToolStripMenuItem1.Click
        UpdatesToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        fWhatsNew.Dispose() : fWhatsNew.ShowDialog()
    End Sub
    ''' <summary>
    ''' Switches between the two fade timers so that only one runs at a time. The bounds test is
    ''' strict, so a cursor on the window's outer edge counts as outside.
    ''' </summary>
    Private Sub tmrOP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOP.Tick
        Dim X As Integer = Cursor.Position.X, Y As Integer = Cursor.Position.Y
        If X > Me.Left And X < (Me.Left + Me.Width) And Y > Me.Top And Y < (Me.Top + Me.Height) Then
            tmrOPDpwn.Stop() : tmrOPUp.Start()
        Else : tmrOPUp.Stop() : tmrOPDpwn.Start()
        End If
    End Sub
    Private Sub tmrOPup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOPUp.Tick
        ' The colon keeps Stop inside the Else of this one-line If, so the timer stops only after
        ' opacity has been clamped to exactly 1.
        If Opacity < 1 Then Opacity += 0.1 Else Opacity = 1 : tmrOPUp.Stop()
    End Sub
    Private Sub tmrOPDpwn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOPDpwn.Tick
        ' Fades in steps of 0.1 down to the saved percentage, then sets it exactly, 0.6 for a
        ' setting of 60, and stops.
        If Opacity > My.Settings.Opacity / 100 Then Opacity -= 0.1 Else Opacity = My.Settings.Opacity / 100 : tmrOPDpwn.Stop()
    End Sub
    ''' <summary>
    ''' One-shot start-up step: it starts the fade watcher, puts the window back in the tray if it
    ''' was hidden when last closed, and applies the saved TopMost setting.
    ''' </summary>
    Private Sub tmrAct_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAct.Tick
        tmrOP.Start()
        If My.Settings.Hidden = True Then
            Me.Hide() : My.Settings.Hidden = True : TrayIcon.Visible = True
            TrayIcon.BalloonTipIcon = ToolTipIcon.Info
            If tmrRemain.Enabled = True Or tmrSchedule.Enabled = True Then _
            TrayIcon.BalloonTipText = "Background timers are running" & vbCrLf & "Please save all unsaved documents before timer ends"
            TrayIcon.ShowBalloonTip(5)
        End If
        Me.TopMost = My.Settings.TopMost
        tmrAct.Stop()
    End Sub
    Private Sub HelpDeskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpDeskToolStripMenuItem.Click
        ' The path is quoted so that a folder name with spaces still reaches Help.exe as one
        ' argument.
        If My.Computer.FileSystem.FileExists(currPath & "\Help Desk\Help.exe") Then Shell("""" & currPath & "\Help Desk\Help.exe"" /Main", AppWinStyle.NormalFocus)
    End Sub
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        HelpDeskToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        bDeLoad_Click(sender, e)
        ' Passing the menu item at the saved index lets DefaultPower_Click restore the check mark
        ' and bMain's image just as a click would.
        DefaultPower_Click(DefaultPowerToolStripMenuItem1.DropDownItems(My.Settings.DefaultPower), e)
        cmbPower.SelectedIndex = 0 : cmbTaskLimited.SelectedIndex = 0
        tmrStart.Start() : tmrAct.Start()
    End Sub
    ''' <summary>
    ''' Starts a drag: the press point is kept in the X and Y labels, and sys.Enabled = False marks
    ''' that a drag is under way.
    ''' </summary>
    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub
    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Hand
            ' The window moves once, on release, by the distance the cursor travelled: pressed at
            ' (30, 10) and released at (130, 40), it moves 100 right and 30 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub
    Private Sub fMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The keys in the buttons' tooltips, in cmbPower's order: Sleep, Hibernate, Lock, Log off, Shutdown, Restart.
        Dim task As Integer = "SHLGUR".IndexOf(e.KeyCode.ToString)
        ' Keys with any other name give -1, and a listed letter held with Ctrl, Alt or Shift is
        ' ignored.
        If e.Modifiers = Keys.None And task >= 0 Then RunPower(task)
    End Sub
    Private Sub RunPower(ByVal task As Integer)
        ' forced is cleared by the first dialog that reads it, so a timed lock passes it on to the caution.
        Dim unattended As Boolean = forced
        accepted = False
        ' A fresh fConfirm takes the task's name from cmbPower and its image from the
        ' default-power menu, so both lists must follow the command order below.
        fConfirm.Dispose()
        fConfirm.lTask.Text = cmbPower.Items(task)
        fConfirm.PicTask.BackgroundImage = DefaultPowerToolStripMenuItem1.DropDownItems(task).Image
        fConfirm.ShowDialog()
        ' Locking with NoUseMsg set adds a second dialog: accepted is cleared so the lock runs
        ' only if fNoUse accepts too, and forced is restored for it.
        If accepted = True And task = 2 And My.Settings.NoUseMsg = True Then
            accepted = False : forced = unattended
            fNoUse.Dispose() : fNoUse.ShowDialog()
        End If
        ' Choose is 1-based, so task 0 picks the first command: 0 sleep, 1 hibernate, 2 lock, 3
        ' log off, 4 shut down and 5 restart, both with no delay, each run with its window hidden.
        If accepted = True Then Shell(Choose(task + 1, "rundll32.exe powrprof.dll,SetSuspendState 0,1,0", "shutdown.exe -h", "rundll32.exe user32.dll,LockWorkStation", "shutdown.exe -l", "shutdown.exe -s -t 00", "shutdown.exe -r -t 00"), AppWinStyle.Hide)
    End Sub
    Private Sub bPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSleep.Click, bHiber.Click, bLock.Click, bLogoff.Click, bShutdown.Click
        ' The button's position in this array is its task number, 0 to 4; restart, task 5, has its
        ' own handler.
        RunPower(Array.IndexOf(New Button() {bSleep, bHiber, bLock, bLogoff, bShutdown}, sender))
    End Sub
    Private Sub bRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRestart.Click
        RunPower(5)
    End Sub
    Private Sub bMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMain.Click
        RunPower(My.Settings.DefaultPower)
    End Sub
    ''' <summary>
    ''' sender is late bound and must be one of the default-power menu items; its index among them
    ''' becomes the default task that bMain runs.
    ''' </summary>
    Private Sub DefaultPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SleepToolStripMenuItem1.Click, HibernateToolStripMenuItem1.Click, LockToolStripMenuItem1.Click, LogOffToolStripMenuItem1.Click, ShutDownToolStripMenuItem1.Click, RestartToolStripMenuItem1.Click
        bMenuClear_Click(sender, e)
        sender.Checked = True
        bMain.BackgroundImage = sender.Image
        My.Settings.DefaultPower = DefaultPowerToolStripMenuItem1.DropDownItems.IndexOf(sender) : My.Settings.Save()
    End Sub
    Private Sub bMenuClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMenuClear.Click
        ' Each drop-down item is cast to ToolStripMenuItem, so the menu must hold only such items.
        For Each item As ToolStripMenuItem In DefaultPowerToolStripMenuItem1.DropDownItems
            item.Checked = False
        Next
    End Sub
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        OptionsToolStripMenuItem.ShowDropDown()
    End Sub
    Private Sub SchedulePowerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedulePowerToolStripMenuItem1.Click
        Me.Height = 245 : PanelSchedule.BringToFront()
    End Sub
    Private Sub LimitedSesstionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitedSesstionsToolStripMenuItem.Click
        If My.Settings.LimitedNote = True Then fLimitedNote.Dispose() : fLimitedNote.ShowDialog()
        Me.Height = 245 : PanelLimited.BringToFront()
    End Sub
    Private Sub bDeLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDeLoad.Click, Bcancel.Click, bLimCancel.Click, Button4.Click
        ' The compact window shows the power buttons and the menu only.
        Me.Height = 84
    End Sub
    Private Sub bLimited_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLimited.Click, bSchedule.Click, bPW.Click, lTime.Click
        Me.Height = 245 : PanelDisplay.BringToFront()
    End Sub
    Private Sub bConfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bConfigure.Click
        ' Opens the editor for the running or saved task without stopping it; bOk_Click stops the
        ' timers when new values are applied.
        If PasswordAccepted(TaskProtected()) = False Then Exit Sub
        If LimitedOnDisplay() = True Then PanelLimited.BringToFront() Else PanelSchedule.BringToFront()
    End Sub
    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' Both timers stop first so that only one drives the display after the switch.
        tmrRemain.Stop() : tmrSchedule.Stop()
        ' Index 0 is the Clock time tab, 1 the Remaining time tab.
        If TabSchedule.SelectedIndex = 0 Then
            ' A time that has passed today is the next day's.
            tomorow = DPTime.Value.TimeOfDay <= Now.TimeOfDay
            lCaption.Text = cmbPower.Text & " at " & DPTime.Value.ToLongTimeString
            ' At 22:00 with 06:30 chosen, tomorow is True and the first tick gives 06:30 - 22:00 +
            ' 24 h = 8:30:00. The tick is called at once so the display is right before the first
            ' interval passes.
            tmrSchedule_Tick(sender, e) : tmrSchedule.Start()
        Else
            ' As with a limited session, the picker's time of day is the length of the countdown.
            hh = DPRemaining.Value.Hour : mm = DPRemaining.Value.Minute : ss = DPRemaining.Value.Second
            lCaption.Text = cmbPower.Text & " after"
            ShowTime() : tmrRemain.Start()
        End If
        bSchedule.Visible = True : bPW.Visible = chkPW.Checked : lTime.Visible = True
        SchedulePowerToolStripMenuItem1.Enabled = False
        LimitedSesstionsToolStripMenuItem.Enabled = False
        PanelDisplay.BringToFront()
    End Sub
    Private Sub ShowTime()
        lTime.Text = hh & ":" & Format(mm, "00") & ":" & Format(ss, "00")
    End Sub
    Private Sub tmrRemain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRemain.Tick
        ' Each tick takes one second off the total and splits it again: 1:00:00 is 3600 seconds,
        ' which becomes 3599 and shows as 0:59:59. A countdown started at 0:00:00 fires on its
        ' first tick.
        Dim left As Integer = hh * 3600 + mm * 60 + ss - 1
        hh = left \ 3600 : mm = (left \ 60) Mod 60 : ss = left Mod 60
        ShowTime()
        If left <= 0 Then TimeUp()
    End Sub
    Private Sub tmrSchedule_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSchedule.Tick
        ' After midnight the next day's time is today's.
        If tomorow = True And Now.TimeOfDay < DPTime.Value.TimeOfDay Then tomorow = False
        Dim left As TimeSpan = DPTime.Value.TimeOfDay - Now.TimeOfDay
        If tomorow = True Then left = left.Add(TimeSpan.FromDays(1))
        hh = left.Hours : mm = left.Minutes : ss = left.Seconds
        ShowTime()
        ' A tick that lands past the target still fires, because the test is <= 0.
        If left.TotalSeconds <= 0 Then TimeUp()
    End Sub
    ''' <summary>
    ''' EndTask stops both timers first; otherwise they would keep ticking and call TimeUp again
    ''' while the modal dialogs are open. Limited is left saved, so a limited session starts again
    ''' at the next launch.
    ''' </summary>
    Private Sub TimeUp()
        ' The timed task runs without the confirm dialog.
        EndTask()
        forced = True
        RunPower(cmbPower.SelectedIndex)
    End Sub
    ''' <summary>
    ''' Running limited session: Configure is disabled, so True. Running schedule: a timer is on and
    ''' Configure is enabled, so False. With no timer running the result is True whether or not a
    ''' session is saved.
    ''' </summary>
    Private Function LimitedOnDisplay() As Boolean
        ' A schedule runs a timer and can be configured; a limited session is saved for the next
        ' start or runs without Configure. The indicators can't tell: they read hidden in the tray.
        Return Not ((tmrRemain.Enabled Or tmrSchedule.Enabled) And bConfigure.Enabled)
    End Function
    ''' <summary>
    ''' A limited session uses the saved PWProtected; a schedule uses the current state of chkPW.
    ''' </summary>
    Private Function TaskProtected() As Boolean
        If LimitedOnDisplay() = True Then Return My.Settings.PWProtected Else Return chkPW.Checked
    End Function
    Private Sub bStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bStop.Click
        If PasswordAccepted(TaskProtected()) = True Then
            ' Stopping a limited session also clears the saved flag, so it does not start again at
            ' the next launch.
            If LimitedOnDisplay() = True Then My.Settings.Limited = False : My.Settings.Save()
            EndTask()
        End If
    End Sub
    ''' <summary>
    ''' Resets every control that a running task changed; bDeLoad_Click receives Nothing because it
    ''' ignores its arguments.
    ''' </summary>
    Private Sub EndTask()
        tmrRemain.Stop() : tmrSchedule.Stop()
        bLimited.Visible = False : bSchedule.Visible = False : bPW.Visible = False : bLimRestart.Visible = False
        bConfigure.Enabled = True
        SchedulePowerToolStripMenuItem1.Enabled = True
        LimitedSesstionsToolStripMenuItem.Enabled = True
        bDeLoad_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Hiding the tray icon before closing removes it from the notification area along with the
    ''' window.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' While a protected task runs, the program ends only after the password.
        If PasswordAccepted(TaskProtected() And (tmrRemain.Enabled Or tmrSchedule.Enabled)) = True Then TrayIcon.Visible = False : Me.Close()
    End Sub
    ''' <summary>
    ''' Returns True at once when protect is False; otherwise the result is whatever fPWEnter leaves
    ''' in accepted.
    ''' </summary>
    Private Function PasswordAccepted(ByVal protect As Boolean) As Boolean
        ' fPWEnter sets accepted only when the right password is entered.
        accepted = Not protect
        If protect = True Then fPWEnter.Dispose() : fPWEnter.ShowDialog()
        Return accepted
    End Function

End Class
