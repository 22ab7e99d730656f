<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPassword
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lPass = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tPw = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tPw2 = New System.Windows.Forms.TextBox()
        Me.bSave = New System.Windows.Forms.Button()
        Me.bCan = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lPass
        '
        Me.lPass.AutoSize = True
        Me.lPass.BackColor = System.Drawing.Color.Transparent
        Me.lPass.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPass.Location = New System.Drawing.Point(4, 6)
        Me.lPass.Name = "lPass"
        Me.lPass.Text = "Enter the new password twice."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.Label9.Location = New System.Drawing.Point(4, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Password :"
        '
        'tPw
        '
        Me.tPw.Location = New System.Drawing.Point(73, 27)
        Me.tPw.Name = "tPw"
        Me.tPw.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.tPw.Size = New System.Drawing.Size(126, 20)
        Me.tPw.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.tPw, "Enter the new password")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.Label4.Location = New System.Drawing.Point(4, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Confirm :"
        '
        'tPw2
        '
        Me.tPw2.Location = New System.Drawing.Point(73, 51)
        Me.tPw2.Name = "tPw2"
        Me.tPw2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.tPw2.Size = New System.Drawing.Size(126, 20)
        Me.tPw2.TabIndex = 2
        Me.ToolTip.SetToolTip(Me.tPw2, "Enter the new password again")
        '
        'bSave
        '
        Me.bSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSave.Location = New System.Drawing.Point(76, 77)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(75, 23)
        Me.bSave.TabIndex = 3
        Me.bSave.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bSave, "Save the password")
        Me.bSave.UseVisualStyleBackColor = True
        '
        'bCan
        '
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.Location = New System.Drawing.Point(153, 77)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(75, 23)
        Me.bCan.TabIndex = 4
        Me.bCan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCan, "Cancel")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.BackgroundImage = My.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.Location = New System.Drawing.Point(209, 2)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(22, 21)
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(180, 120)
        Me.X.Name = "X"
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(239, 120)
        Me.Y.Name = "Y"
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(134, 120)
        Me.sys.Name = "sys"
        Me.sys.Text = "sys"
        Me.sys.Visible = False
        '
        'fPassword
        '
        Me.AcceptButton = Me.bSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Light
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCan
        Me.ClientSize = New System.Drawing.Size(233, 106)
        Me.ControlBox = False
        Me.Controls.Add(Me.lPass)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tPw)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tPw2)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fPassword"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lPass As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tPw As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tPw2 As System.Windows.Forms.TextBox
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
