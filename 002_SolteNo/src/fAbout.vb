Public Class fAbout
    'Help ----------------------------------------------------------
    Private Sub fAbout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' The help program is found relative to fMain.currPath and is started with the /About
            ' argument only if the file exists, so a missing help folder just makes F1 do nothing.
            If My.Computer.FileSystem.FileExists(fMain.currPath + "\Help Desk\Help.exe") = True Then
                Shell(fMain.currPath + "\Help Desk\Help.exe /About", AppWinStyle.NormalFocus)
            End If
        End If
    End Sub
    'Form Load -----------------------------------------------------
    Private Sub fAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Asks the resource icon for the image size closest to 3 by 3 before turning it into the
        ' OK button's bitmap.
        Dim Ico As New System.Drawing.Icon(My.Resources.OK, 3, 3)
        bOk.Image = Ico.ToBitmap
        lDes.Text = My.Application.Info.Description
        lProduct.Text = ": " + My.Application.Info.ProductName
        lVersion.Text = ": " + My.Application.Info.Version.ToString
        lcopyright.Text = My.Application.Info.Copyright
        ' Held as a Double so that dividing by 1024 keeps the fraction instead of rounding to a
        ' whole number.
        Dim num As Double = Process.GetCurrentProcess().WorkingSet64
        If num < 1024 Then
            lSize.Text = num.ToString
            ' Numbers longer than five characters are cut to their first five, e.g. 1500 bytes
            ' gives 1500/1024 = 1.46484375, shown as "1.464 KB".
            If lSize.Text.Length > 5 Then
                lSize.Text = ": " + lSize.Text.Remove(5, lSize.Text.Length - 5) + " " + "Bytes"
            Else
                lSize.Text = ": " + lSize.Text + " Bytes"
            End If
        ElseIf num < 1048576 Then
            num = num / 1024
            lSize.Text = num.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = ": " + lSize.Text.Remove(5, lSize.Text.Length - 5) + " " + "KB"
            Else
                lSize.Text = ": " + lSize.Text + " KB"
            End If
        ElseIf num < 1073741824 Then
            num = num / 1048576
            lSize.Text = num.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = ": " + lSize.Text.Remove(5, lSize.Text.Length - 5) + " " + "MB"
            Else
                lSize.Text = ": " + lSize.Text + " MB"
            End If
        Else
            num = num / 1073741824
            lSize.Text = num.ToString
            If lSize.Text.Length > 5 Then
                ' A point within the first five characters allows the plain five-character cut; a
                ' point further right means cutting there, so the fraction is dropped instead of
                ' the whole part. IndexOf returns -1 when there is no "." at all, which also takes
                ' this first branch.
                If (lSize.Text.IndexOf(".") < 5) Then
                    lSize.Text = ": " + lSize.Text.Remove(5, lSize.Text.Length - 5) + " " + "GB"
                Else
                    lSize.Text = ": " + lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) + " " + "GB"

                End If
            Else
                lSize.Text = ": " + lSize.Text + " GB"
            End If
        End If

        'apply icon
        pIcon.BackgroundImage = Icon.ExtractAssociatedIcon(Application.ExecutablePath).ToBitmap

    End Sub
    'Form Move -----------------------------------------------------
    Private Sub fAbout_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Stores the press position for MouseUp to use, and disables sys to mark that a drag has
        ' started.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Cursor = Cursors.SizeAll
    End Sub
    Private Sub fAbout_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Cursor = Cursors.Arrow
            ' The stored text is converted back to a number implicitly, e.g. pressing at X 10 and
            ' releasing at X 50 moves the form 40 pixels to the right.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub
    'Memory Usage --------------------------------------------------
    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        ' Uses the same scaling as Load, but adds the ": " prefix once at the end instead of in
        ' each branch.
        Dim num As Double = Process.GetCurrentProcess().WorkingSet64
        If num < 1024 Then
            lSize.Text = num.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " " + "Bytes"
            Else
                lSize.Text = lSize.Text + " Bytes"
            End If
        ElseIf num < 1048576 Then
            num = num / 1024
            lSize.Text = num.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " " + "KB"
            Else
                lSize.Text = lSize.Text + " KB"
            End If
        ElseIf num < 1073741824 Then
            num = num / 1048576
            lSize.Text = num.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " " + "MB"
            Else
                lSize.Text = lSize.Text + " MB"
            End If
        Else
            num = num / 1073741824
            lSize.Text = num.ToString
            If lSize.Text.Length > 5 Then
                If (lSize.Text.IndexOf(".") < 5) Then
                    lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " " + "GB"
                Else
                    lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) + " " + "GB"

                End If
            Else
                lSize.Text = lSize.Text + " GB"
            End If
        End If
        lSize.Text = ": " + lSize.Text
    End Sub
    Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
        bSize_Click(sender, e)
    End Sub
    'Close----------------------------------------------------------
    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub
    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' OK closes the form through the same handler as the close button.
        bclose_Click(sender, e)
    End Sub
End Class
