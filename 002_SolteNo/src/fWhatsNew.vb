''' <summary>
''' Shows the What's New page from the Help Desk folder beside SolteNo, with a box whose state is
''' saved to the WhatsNew setting only when OK is pressed. Closing any other way leaves the setting
''' as it was. Pressing and releasing on the form drags it, as in the other dialogs.
''' </summary>
Public Class fWhatsNew

    Private Sub fWhatsNew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkNew.Checked = My.Settings.WhatsNew
        TopMost = My.Settings.TopMost
        ' Builds the button image from the OK icon, at the size nearest 3 by 3 pixels.
        Dim okIcon As New System.Drawing.Icon(My.Resources.OK, 3, 3)
        bOk.Image = okIcon.ToBitmap
        ' The page ships with the Help Desk.
        w.Navigate(fMain.currPath & "\Help Desk\WhatsNew.htm")
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        My.Settings.WhatsNew = chkNew.Checked
        My.Settings.Save()
        ' Closes through the same handler as the close button.
        bclose_Click(sender, e)
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Close()
    End Sub

    Private Sub fWhatsNew_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Cursor = System.Windows.Forms.Cursors.SizeAll
    End Sub

    Private Sub fWhatsNew_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Cursor = System.Windows.Forms.Cursors.Arrow
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

End Class
