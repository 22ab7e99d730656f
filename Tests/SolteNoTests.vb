' Starts SolteNo's main form in this process through Env, presses its buttons and keys as a user
' would, and checks the saved settings and the commands written to StubLog. Each modal dialog is
' answered by an OnDialog timer set up before the click that opens it, because that click does not
' return until the dialog closes. Dispose closes every form, so each test begins from a new start.
Imports System.IO
Imports SolteNo

Public Class SolteNoTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Sub Key(ByVal f As Form, ByVal k As Keys)
        ' Raises KeyDown on the form through the protected OnKeyDown, as a key press on the window
        ' would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    Private Sub SetPassword(ByVal pw As String, ByVal protect As Boolean)
        ' An empty kept value gives a new salt, as when fPassword first saves a password; protect
        ' is stored as PWProtected.
        SolteNo.My.Settings.PW = fPassword.PWHash(pw, "") : SolteNo.My.Settings.PWTrue = True : SolteNo.My.Settings.PWProtected = protect : SolteNo.My.Settings.Save()
    End Sub

    Private Sub Answer(ByVal pw As String)
        OnDialog(Of fPWEnter)(Sub(d)
                                  d.tPw.Text = pw : d.bSave.PerformClick()
                                  ' A wrong password leaves the prompt open, so it is cancelled;
                                  ' this ends the prompt's modal loop either way.
                                  If d.Visible Then d.bCan.PerformClick()
                              End Sub)
    End Sub

    <Fact>
    Public Sub StartIsCompactAndBringsTheSavedSettingsBack()
        Dim f As fMain = StartSolteNo()
        ' At start the window is shorter than the top of the panels, so the panels lie outside it.
        Assert.True(f.Height < f.PanelBack.Top)
        SolteNo.My.Settings.DefaultPower = 4 : SolteNo.My.Settings.TopMost = True : SolteNo.My.Settings.Hidden = True : SolteNo.My.Settings.Save()
        f = RestartSolteNo()
        ' DefaultPower 4 is the shutdown item: it is checked and lends its image to the main
        ' button.
        Assert.True(f.ShutDownToolStripMenuItem1.Checked)
        Assert.Same(f.ShutDownToolStripMenuItem1.Image, f.bMain.BackgroundImage)
        Assert.True(PumpUntil(Function() f.TopMost And Not f.Visible, 10000))
        Assert.True(f.TrayIcon.Visible)
    End Sub

    <Fact>
    Public Sub PowerKeyConfirmsThenRunsTheCommand()
        Dim f As fMain = StartSolteNo()
        Dim task As String = Nothing
        OnDialog(Of fConfirm)(Sub(d)
                                  task = d.lTask.Text
                                  d.BYes.PerformClick()
                              End Sub)
        ' U asks for a shutdown; the confirm names the task, and Yes runs the command with no
        ' delay.
        Key(f, Keys.U)
        Assert.True(Ran("shutdown.exe -s -t 00"))
        Assert.Equal("Shutdown", task)
    End Sub

    <Fact>
    Public Sub RefusedConfirmRunsNothing()
        Dim f As fMain = StartSolteNo()
        OnDialog(Of fConfirm)(Sub(d) d.bNo.PerformClick())
        f.bSleep.PerformClick()
        ' StubCalls waits 700 ms before reading, so a late command would still show.
        Assert.Equal("", StubCalls())
    End Sub

    <Fact>
    Public Sub LockShowsTheCautionFirst()
        Dim f As fMain = StartSolteNo()
        OnDialog(Of fConfirm)(Sub(d) d.BYes.PerformClick())
        OnDialog(Of fNoUse)(Sub(d) d.bNo.PerformClick())
        ' The confirm comes first and the caution after it; No on the caution runs nothing, while
        ' OK after L runs the lock.
        f.bLock.PerformClick()
        Assert.Equal("", StubCalls())
        OnDialog(Of fConfirm)(Sub(d) d.BYes.PerformClick())
        OnDialog(Of fNoUse)(Sub(d) d.bOK.PerformClick())
        Key(f, Keys.L)
        Assert.True(Ran("rundll32.exe user32.dll,LockWorkStation"))
        ' A timed lock passes the caution without asking and keeps it on.
        f.forced = True
        ' No answer is set up for this click, so any dialog here would hold the test.
        f.bLock.PerformClick()
        Assert.True(SolteNo.My.Settings.NoUseMsg)
    End Sub

    <Fact>
    Public Sub DefaultPowerIsKeptAcrossStarts()
        Dim f As fMain = StartSolteNo()
        ' Choosing Restart as the default is saved, so after a new start it is still checked and
        ' Sleep is not.
        f.RestartToolStripMenuItem1.PerformClick()
        f = RestartSolteNo()
        Assert.True(f.RestartToolStripMenuItem1.Checked)
        Assert.False(f.SleepToolStripMenuItem1.Checked)
        f.forced = True
        f.bMain.PerformClick()
        Assert.True(Ran("shutdown.exe -r -t 00"))
    End Sub

    <Fact>
    Public Sub ScheduleRunsItsTaskAfterTheRemainingTimeOrAtTheClockTime()
        Dim f As fMain = StartSolteNo()
        f.SchedulePowerToolStripMenuItem1.PerformClick()
        f.TabSchedule.SelectedIndex = 1
        ' The remaining-time picker gives its duration as a time of day: two seconds past midnight
        ' is a two-second countdown, shown as 0:00:02.
        f.DPRemaining.Value = Today.AddSeconds(2)
        ' Index 3 leads to the log-off command and index 1, below, to hibernation; with chkPW off,
        ' no password is asked.
        f.cmbPower.SelectedIndex = 3
        f.chkPW.Checked = False
        f.bOk.PerformClick()
        Assert.Equal("0:00:02", f.lTime.Text)
        ' No limited session can be set while a schedule runs, and the schedule item is enabled
        ' again once the task has run.
        Assert.False(f.LimitedSesstionsToolStripMenuItem.Enabled)
        Assert.True(Ran("shutdown.exe -l"))
        Assert.True(f.SchedulePowerToolStripMenuItem1.Enabled)
        f.SchedulePowerToolStripMenuItem1.PerformClick()
        f.TabSchedule.SelectedIndex = 0
        f.DPTime.Value = Now.AddSeconds(2)
        f.cmbPower.SelectedIndex = 1
        f.bOk.PerformClick()
        Assert.True(f.bSchedule.Visible)
        Assert.True(Ran("shutdown.exe -h"))
    End Sub

    <Fact>
    Public Sub ProtectedScheduleStopsAndExitsOnlyWithThePassword()
        Dim f As fMain = StartSolteNo()
        ' The password is set but settings stay open; the schedule is still protected, as bPW
        ' shows.
        SetPassword("secret", False)
        f.SchedulePowerToolStripMenuItem1.PerformClick()
        f.TabSchedule.SelectedIndex = 1
        f.DPRemaining.Value = Today.AddHours(1)
        f.bOk.PerformClick()
        Assert.True(f.bPW.Visible)
        Answer("wrong")
        f.bConfigure.PerformClick()
        ' Child index 0 is the panel in front: a wrong password keeps the display panel there, and
        ' the right one brings the schedule panel forward.
        Assert.Equal(0, f.PanelBack.Controls.GetChildIndex(f.PanelDisplay))
        Answer("secret")
        f.bConfigure.PerformClick()
        Assert.Equal(0, f.PanelBack.Controls.GetChildIndex(f.PanelSchedule))
        Answer("wrong")
        f.bStop.PerformClick()
        ' A wrong password neither stops the countdown nor exits; the right one stops it, hides
        ' the schedule button and enables limited sessions again.
        Assert.True(f.tmrRemain.Enabled)
        Answer("wrong")
        f.ExitToolStripMenuItem.PerformClick()
        Assert.False(f.IsDisposed)
        Answer("secret")
        f.bStop.PerformClick()
        Assert.False(f.tmrRemain.Enabled Or f.bSchedule.Visible)
        Assert.True(f.LimitedSesstionsToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub LimitedSessionRunsOnTheNextStart()
        Dim f As fMain = StartSolteNo()
        OnDialog(Of fLimitedNote)(Sub(d)
                                      ' Clearing the note's box is saved as LimitedNote False.
                                      d.chkNew.Checked = False
                                      d.bOk.PerformClick()
                                  End Sub)
        f.LimitedSesstionsToolStripMenuItem.PerformClick()
        Assert.False(SolteNo.My.Settings.LimitedNote)
        f.DPLimited.Value = Today.AddSeconds(2)
        ' Task 0 leads to the suspend command checked after restart; with hidden and password off,
        ' no prompt appears.
        f.cmbTaskLimited.SelectedIndex = 0
        f.chkLimHid.Checked = False : f.chkLimPW.Checked = False
        f.bLimOk.PerformClick()
        Assert.Equal("0:00:02", f.lTime.Text)
        Assert.True(f.bLimRestart.Visible)
        ' The session is kept in the settings and resumes with the program, so its command runs
        ' after this restart.
        f = RestartSolteNo()
        Assert.True(Ran("rundll32.exe powrprof.dll,SetSuspendState 0,1,0"))
    End Sub

    <Fact>
    Public Sub ProtectedLimitedSessionNeedsAPasswordToSaveAndToStop()
        Dim f As fMain = StartSolteNo()
        SolteNo.My.Settings.LimitedNote = False
        f.LimitedSesstionsToolStripMenuItem.PerformClick()
        f.DPLimited.Value = Today.AddHours(1)
        Dim message As String = Nothing
        ' Saving a protected session shows a message titled Password protected and then asks for a
        ' new password, so both get answers before the click.
        OnDialog(Of Form)(Sub(d) d.Close(), "Password protected")
        OnDialog(Of fPassword)(Sub(d)
                                   d.tPw.Text = "one" : d.tPw2.Text = "two" : d.bSave.PerformClick()
                                   message = d.lPass.Text : d.bCan.PerformClick()
                               End Sub)
        f.bLimOk.PerformClick()
        Assert.Equal("The passwords do not match.", message)
        ' Cancelling after mismatched entries saves nothing: no session, no password, and accepted
        ' stays False.
        Assert.False(SolteNo.My.Settings.Limited Or SolteNo.My.Settings.PWTrue Or f.accepted)
        OnDialog(Of Form)(Sub(d) d.Close(), "Password protected")
        OnDialog(Of fPassword)(Sub(d)
                                   d.tPw.Text = "one"
                                   d.tPw2.Text = "one"
                                   d.bSave.PerformClick()
                               End Sub)
        f.bLimOk.PerformClick()
        ' Matching entries save the password and set accepted, so the session is saved as
        ' protected.
        Assert.True(SolteNo.My.Settings.Limited And SolteNo.My.Settings.PWProtected)
        f = RestartSolteNo()
        Assert.True(PumpUntil(Function() f.tmrRemain.Enabled, 4000))
        ' The session runs hidden: it stops from the tray menu.
        Answer("two")
        f.SchedulePowerToolStripMenuItem.PerformClick()
        Assert.True(f.tmrRemain.Enabled And SolteNo.My.Settings.Limited)
        Answer("one")
        ' Only the password saved above stops the session and clears the setting.
        f.SchedulePowerToolStripMenuItem.PerformClick()
        Assert.False(f.tmrRemain.Enabled Or SolteNo.My.Settings.Limited)
    End Sub

    <Fact>
    Public Sub PasswordChangesAfterTheCurrentOne()
        Dim f As fMain = StartSolteNo()
        OnDialog(Of fPassword)(Sub(d)
                                   d.tPw.Text = "abc"
                                   d.tPw2.Text = "abc"
                                   d.bSave.PerformClick()
                               End Sub)
        ' With no password set, the item opens fPassword directly; the second time, the current
        ' password is asked for first.
        f.PasswordToolStripMenuItem.PerformClick()
        ' The settings file keeps a salted hash, not the password.
        Assert.NotEqual("abc", SolteNo.My.Settings.PW)
        Assert.True(SolteNo.My.Settings.PWTrue)
        Answer("abc")
        OnDialog(Of fPassword)(Sub(d)
                                   d.tPw.Text = "xyz"
                                   d.tPw2.Text = "xyz"
                                   d.bSave.PerformClick()
                               End Sub)
        f.PasswordToolStripMenuItem.PerformClick()
        ' PWHash reuses the salt before the colon of the stored value, so hashing xyz with it
        ' gives the stored string only if xyz was saved.
        Assert.Equal(fPassword.PWHash("xyz", SolteNo.My.Settings.PW), SolteNo.My.Settings.PW)
    End Sub

    <Fact>
    Public Sub ProtectedSettingsOpenOnlyWithThePassword()
        Dim f As fMain = StartSolteNo()
        SetPassword("abc", True)
        Dim shown As Boolean = False
        Answer("wrong")
        ' The timer is disposed once the first click returns; otherwise it would still be live and
        ' would close the settings form of the second click.
        Using watch As Timer = OnDialog(Of fSettings)(Sub(d)
                                                          shown = True
                                                          d.Close()
                                                      End Sub)
            f.SettingsToolStripMenuItem.PerformClick()
        End Using
        Assert.False(shown)
        Answer("abc")
        OnDialog(Of fSettings)(Sub(d)
                                   d.chkTop.Checked = True
                                   d.nOpacity.Value = 70
                                   d.bOk.PerformClick()
                               End Sub)
        f.SettingsToolStripMenuItem.PerformClick()
        ' OK saves both values and puts the main form on top at once.
        Assert.True(SolteNo.My.Settings.TopMost And f.TopMost)
        Assert.Equal(70, SolteNo.My.Settings.Opacity)
    End Sub

    <Fact>
    Public Sub HidesToTrayAndShowsAgain()
        Dim f As fMain = StartSolteNo()
        ' The same item hides the window to the tray and, clicked again, shows it, saving the
        ' state in Hidden each time.
        f.HideToTrayToolStripMenuItem.PerformClick()
        Assert.False(f.Visible)
        Assert.True(f.TrayIcon.Visible And SolteNo.My.Settings.Hidden)
        f.HideToTrayToolStripMenuItem.PerformClick()
        Assert.True(f.Visible)
        Assert.False(SolteNo.My.Settings.Hidden)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProduct()
        Dim f As fMain = StartSolteNo()
        Dim shown As String = Nothing, memory As String = Nothing
        OnDialog(Of fAbout)(Sub(d)
                                shown = d.lProduct.Text & d.lVersion.Text & d.lcopyright.Text
                                memory = d.lSize.Text
                                d.bOk.PerformClick()
                            End Sub)
        f.AboutToolStripMenuItem.PerformClick()
        Assert.Equal(": Alrotro SwitchBoard: 1.0.0.0Copyright © J. Smith 2010", shown)
        Assert.Matches("[1-9]", memory)
    End Sub

    <Fact>
    Public Sub WhatsNewShowsAtStartUntilItsBoxIsCleared()
        StartSolteNo()
        ' WhatsNew is turned on only after the first start, so the page opens at the next start,
        ' where clearing its box is saved.
        SolteNo.My.Settings.WhatsNew = True : SolteNo.My.Settings.Save()
        OnDialog(Of fWhatsNew)(Sub(d)
                                   d.chkNew.Checked = False
                                   d.bOk.PerformClick()
                               End Sub)
        Dim f As fMain = RestartSolteNo()
        Assert.True(PumpUntil(Function() Not SolteNo.My.Settings.WhatsNew, 5000))
        OnDialog(Of fWhatsNew)(Sub(d)
                                   d.chkNew.Checked = True
                                   d.bOk.PerformClick()
                               End Sub)
        ' The menu item opens the page on demand, and checking its box turns the display at start
        ' back on.
        f.ToolStripMenuItem3.PerformClick()
        Assert.True(SolteNo.My.Settings.WhatsNew)
    End Sub

    <Fact>
    Public Sub HelpStartsTheHelpDeskBesideTheProgram()
        Dim f As fMain = StartSolteNo()
        f.HelpToolStripMenuItem.PerformClick()
        Dim help As Integer = 0
        Assert.True(PumpUntil(Function()
                                  For Each dir As String In Directory.GetDirectories("/proc")
                                      Dim cmd As String = ""
                                      Try
                                          ' Arguments in cmdline are separated by NUL characters;
                                          ' a process that ends while being read is skipped.
                                          cmd = File.ReadAllText(Path.Combine(dir, "cmdline")).Replace(vbNullChar, " ")
                                      Catch
                                      End Try
                                      ' The Help Desk is started from the folder beside SolteNo by
                                      ' a backslash path, with the /Main switch.
                                      If cmd.Contains(SolteNoFolder() & "\Help Desk\Help.exe /Main") Then help = CInt(Path.GetFileName(dir))
                                  Next
                                  Return help <> 0
                              End Function, 5000))
        ' Its window opens: it is still running a while later.
        Dim desk As Process = Process.GetProcessById(help)
        ' False means the process was still running after three seconds.
        Assert.False(PumpUntil(Function() desk.HasExited, 3000))
        desk.Kill()
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim f As fMain = StartSolteNo()
        f.ExitToolStripMenuItem.PerformClick()
        ' With no password set, Exit disposes the main form.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub WindowMovesAndFadesWhenThePointerLeaves()
        Dim f As fMain = StartSolteNo()
        Dim left As Integer = f.Left, top As Integer = f.Top
        ' Pressing at (10,10) and releasing at (40,15) moves the window 30 right and 5 down.
        Press(f, 10, 10) : Release(f, 40, 15)
        Assert.Equal(left + 30, f.Left)
        Assert.Equal(top + 5, f.Top)
        Cursor.Position = New Drawing.Point(0, 0)
        ' With the pointer outside, the window fades to 0.6 opacity within twelve seconds; with
        ' the pointer back over its middle, it returns to full opacity.
        Assert.True(PumpUntil(Function() Math.Abs(f.Opacity - 0.6) < 0.01, 12000))
        Cursor.Position = New Drawing.Point(f.Left + f.Width \ 2, f.Top + f.Height \ 2)
        Assert.True(PumpUntil(Function() f.Opacity = 1, 3000))
    End Sub

    <Fact>
    Public Sub UserAccountsOpensTheAccountSettings()
        StartSolteNo()
        OnDialog(Of fNoUse)(Sub(d)
                                d.bUser.PerformClick()
                                d.bNo.PerformClick()
                            End Sub)
        ' fNoUse is shown on its own here; its user button runs the account-settings command,
        ' which the expression accepts in either of its two forms.
        SolteNo.My.MyProject.Forms.fNoUse.ShowDialog()
        Assert.Matches("^control|Nusrmgr\.cpl", StubCalls())
    End Sub

End Class
