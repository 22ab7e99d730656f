''' <summary>
''' Shows a local HTML note beside the main window, with a checkbox that is saved to settings only
''' when OK is pressed. On load the form restores the checkbox, places itself beside fMain on the
''' side nearer the screen centre, sets the button images and loads the page the same way Reload
''' does. Dragging the form body moves it: MouseDown stores the grab point in X and Y and disables
''' sys, and MouseUp applies the offset. F1 and the help button start an external help program.
''' </summary>
Public Class fLimitedNote
    Private Sub fLimitedNote_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then bhelp_Click(sender, e)
    End Sub

    Private Sub fLimitedNote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkNew.Checked = My.Settings.LimitedNote
        w.Navigate(My.Computer.FileSystem.GetParentPath(Application.ExecutablePath) & "\Limited.htm")

        Dim MX As Integer

        MX = My.Computer.Screen.Bounds.Width / 2

        ' If fMain's centre is right of the screen's midpoint, the note goes 10 pixels left of
        ' fMain, otherwise 10 pixels right; e.g. on a 1920-wide screen MX is 960, and fMain at
        ' Left 1200 and Width 400 has its centre at 1400, so the note goes left.
        If fMain.Left + fMain.Width / 2 > MX Then
            Me.Left = fMain.Left - Me.Width - 10
        Else
            Me.Left = fMain.Left + fMain.Width + 10
        End If

        Dim okIcon As New System.Drawing.Icon(My.Resources.OK, 3, 3)

        bOk.Image = okIcon.ToBitmap

        Dim helpIcon As New System.Drawing.Icon(My.Resources.Help, 12, 12)
        bhelp.Image = helpIcon.ToBitmap

        TopMost = My.Settings.TopMost

        bReload_Click(sender, e)

    End Sub

    Private Sub fLimitedNote_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' A disabled sys marks a drag in progress, and MouseUp moves the form only in that state.
        sys.Enabled = False
        Cursor = System.Windows.Forms.Cursors.SizeAll
    End Sub

    Private Sub fLimitedNote_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Cursor = System.Windows.Forms.Cursors.Arrow
            ' The move is the release point minus the grab point, both in client coordinates, with
            ' the text converted to numbers.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Close()
    End Sub

    Private Sub bReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bReload.Click
        w.Navigate(My.Computer.FileSystem.GetParentPath(Application.ExecutablePath) & "\Limited.htm")
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        My.Settings.LimitedNote = chkNew.Checked
        My.Settings.Save()
        bclose_Click(sender, e)
    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        ' Does nothing when the help program is absent.
        If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") Then _
                Shell(fMain.currPath & "\Help Desk\Help.exe" & " /Limited", AppWinStyle.NormalFocus, False, -1)
    End Sub

End Class
