''' <summary>
''' Edits the stay-on-top and opacity settings and stores them only when OK is pressed; Cancel and
''' the close button drop the edits. Pressing and releasing on the form's body moves the window, and
''' X, Y and sys carry the drag from one mouse event to the next.
''' </summary>
Public Class fSettings

    Private Sub fSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TopMost = My.Settings.TopMost
        chkTop.Checked = My.Settings.TopMost
        nOpacity.Value = My.Settings.Opacity
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        My.Settings.TopMost = chkTop.Checked
        My.Settings.Opacity = nOpacity.Value
        My.Settings.Save()
        ' Only TopMost is applied to the main form here, at once.
        fMain.TopMost = My.Settings.TopMost
        Me.Close()
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click, bCan.Click
        Me.Close()
    End Sub

    Private Sub fSettings_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fSettings_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The window moves by the release point minus the press point: pressed at (10,10) and
            ' released at (40,15), it shifts 30 right and 5 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

End Class
