''' <summary>
''' Gates entry behind a password and reports success through fMain.accepted. Load skips the check
''' when My.Settings.PWTrue is False; otherwise a wrong entry blinks an error via tPop until tend
''' restores the prompt. Pressing and releasing the mouse drags the form.
''' </summary>
Public Class fPWEnter

    Private Sub bclose_Click(sender As Object, e As EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bCan_Click(sender As Object, e As EventArgs) Handles bCan.Click
        bclose_Click(sender, e)
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        ' Succeeds only when PWHash of the typed text, given the stored value as second argument,
        ' equals that stored value.
        If fPassword.PWHash(tPw.Text, My.Settings.PW) = My.Settings.PW Then
            fMain.accepted = True
            bclose_Click(sender, e)
        Else
            lPass.Text = "Invalid password. Please retry."
            lPass.ForeColor = Color.Maroon
            tend.Start()
            tPop.Start()
            tPw.SelectAll()
            tPw.Focus()
        End If
    End Sub

    Private Sub fPWEnter_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.TopMost = My.Settings.TopMost

        Dim okIcon As New System.Drawing.Icon(My.Resources.OK, 3, 3)
        bSave.Image = okIcon.ToBitmap

        If My.Settings.PWTrue = False Then
            fMain.accepted = True
            Me.Close()
        End If
    End Sub

    Private Sub fPWEnter_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        Me.X.Text = e.Location.X
        Me.Y.Text = e.Location.Y
        ' Disabled sys marks a drag in progress, so MouseUp moves the form only after a press on
        ' it.
        Me.sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fPWEnter_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If Me.sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' Pressed at X 10 and released at X 60, the form moves 50 pixels right.
            Me.Left = Me.Left + (e.Location.X - Me.X.Text)
            Me.Top = Me.Top + (e.Location.Y - Me.Y.Text)
            Me.sys.Enabled = True
        End If
    End Sub

    Private Sub tend_Tick(sender As Object, e As EventArgs) Handles tend.Tick
        lPass.Text = "Please enter the password."
        lPass.ForeColor = Color.Black
        tend.Stop()
        tPop.Stop()
        ' Forced visible because tPop may stop with the label hidden.
        lPass.Visible = True
    End Sub

    Private Sub tPop_Tick(sender As Object, e As EventArgs) Handles tPop.Tick
        If lPass.Visible = True Then
            lPass.Visible = False
        Else
            lPass.Visible = True
        End If

    End Sub
End Class
