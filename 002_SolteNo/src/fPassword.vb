Public Class fPassword

    Private Sub fPassword_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TopMost = My.Settings.TopMost
    End Sub

    Private Sub bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSave.Click
        ' Nothing is saved until both entries hold the same password.
        If tPw.Text = "" Then
            lPass.Text = "The password cannot be empty."
        ElseIf tPw.Text <> tPw2.Text Then
            lPass.Text = "The passwords do not match."
        Else
            My.Settings.PW = PWHash(tPw.Text, "")
            My.Settings.PWTrue = True
            My.Settings.Save()
            ' bLimOk_Click saves its session only when this changes.
            fMain.accepted = True
            Me.Close()
            Exit Sub
        End If
        lPass.ForeColor = Color.Maroon
        tPw.SelectAll()
        tPw.Focus()
    End Sub

    ''' <summary>Hashes a password with the salt that begins kept, or with a new salt when kept holds none,
    ''' and returns the salt and the hash as My.Settings.PW keeps them.</summary>
    Friend Shared Function PWHash(ByVal pw As String, ByVal kept As String) As String
        Dim salt(15) As Byte
        If kept.Contains(":") Then salt = Convert.FromBase64String(kept.Split(":"c)(0)) Else Security.Cryptography.RandomNumberGenerator.Create().GetBytes(salt)
        Using hash As New Security.Cryptography.Rfc2898DeriveBytes(pw, salt, 10000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(salt) + ":" + Convert.ToBase64String(hash.GetBytes(32))
        End Using
    End Function

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click, bCan.Click
        Me.Close()
    End Sub

    Private Sub fPassword_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fPassword_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

End Class
