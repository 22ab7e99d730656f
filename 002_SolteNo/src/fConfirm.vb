''' <summary>
''' Asks for a yes/no confirmation and reports the answer in fMain.accepted before closing; if
''' fMain.forced is set at load, it clears it and accepts at once. Dragging the form's body moves
''' the window, with the press point kept in the X and Y controls' text.
''' </summary>
Public Class fConfirm

    Private Sub fConfirm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)
    End Sub

    Private Sub fConfirm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = My.Settings.TopMost
        If fMain.forced Then
            ' Clearing the flag first keeps a later dialog from also accepting on its own.
            fMain.forced = False
            BYes_Click(sender, e)
        End If
    End Sub

    Private Sub fConfirm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fConfirm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' A disabled sys marks a drag begun in MouseDown, so a release without a press here does
        ' nothing.
        If Not sys.Enabled Then
            Me.Cursor = Cursors.Arrow
            ' Pressed at x=10 and released at x=40, the form moves 30 pixels right.
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub BYes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BYes.Click
        fMain.accepted = True
        Me.Close()
    End Sub

    Private Sub bNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bNo.Click
        fMain.accepted = False
        Me.Close()
    End Sub
End Class
