''' <summary>
''' A confirmation dialog that records the user's answer in fMain.accepted. OK (or the Y key) sets
''' accepted, saves the chkMsg choice to NoUseMsg and closes; No closes without setting it. On load,
''' a set fMain.forced flag makes the form accept at once. Pressing and releasing the mouse moves
''' the form, and two buttons launch account settings or an external help program.
''' </summary>
Public Class fNoUse
    Private Sub fNoUse_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Y Then bOK_Click(sender, e)
        If e.KeyCode = Keys.F1 Then bHelp_Click(sender, e)

    End Sub

    Private Sub fNoUse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.TopMost = My.Settings.TopMost

        chkMsg.Checked = My.Settings.NoUseMsg

        ' Resets forced first, then accepts without asking, keeping the saved caution setting.
        If fMain.forced Then
            fMain.forced = False
            bOK_Click(sender, e)
        End If

        Dim okIcon As New Icon(My.Resources.OK, 3, 3)
        bOK.Image = okIcon.ToBitmap()

        Dim helpIcon As New Icon(My.Resources.Help, 12, 12)
        bHelp.Image = helpIcon.ToBitmap()

    End Sub

    Private Sub fNoUse_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The press point is stored as text in X and Y; disabling sys marks a move in progress for
        ' MouseUp.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fNoUse_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The text converts back to numbers. Pressing at (10,10) and releasing at (60,30)
            ' moves the form 50 right and 20 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        fMain.accepted = True
        My.Settings.NoUseMsg = chkMsg.Checked
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub bNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bNo.Click
        Me.Close()
    End Sub

    Private Sub bUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bUser.Click
        ' Only the first character is compared, so version 5.x opens the accounts applet, while
        ' "10.0" starts with "1" and opens Control Panel.
        Dim OS As String = My.Computer.Info.OSVersion.Chars(0)
        If OS = "5" Then
            Shell("rundll32.exe shell32.dll,Control_RunDLL Nusrmgr.cpl,,0", AppWinStyle.NormalFocus)
        Else
            Shell("control", AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' If the executable is absent, the click does nothing.
        If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") Then
            Shell(fMain.currPath & "\Help Desk\Help.exe /FAQ", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
