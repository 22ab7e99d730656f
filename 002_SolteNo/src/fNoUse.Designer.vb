<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fNoUse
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fNoUse))
        Me.PicTask = New System.Windows.Forms.PictureBox
        Me.bOK = New System.Windows.Forms.Button
        Me.bNo = New System.Windows.Forms.Button
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lCaption = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.bHelp = New System.Windows.Forms.Button
        Me.bUser = New System.Windows.Forms.Button
        Me.chkMsg = New System.Windows.Forms.CheckBox
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicTask
        '
        Me.PicTask.BackColor = System.Drawing.Color.Transparent
        Me.PicTask.BackgroundImage = My.Resources.Resources.Lock
        Me.PicTask.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicTask.Location = New System.Drawing.Point(6, 41)
        Me.PicTask.Name = "PicTask"
        Me.PicTask.Size = New System.Drawing.Size(72, 57)
        Me.PicTask.TabIndex = 136
        Me.PicTask.TabStop = False
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(197, 209)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(92, 23)
        Me.bOK.TabIndex = 129
        Me.bOK.Text = "&Continue..."
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bNo
        '
        Me.bNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bNo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bNo.Location = New System.Drawing.Point(291, 209)
        Me.bNo.Name = "bNo"
        Me.bNo.Size = New System.Drawing.Size(75, 23)
        Me.bNo.TabIndex = 128
        Me.bNo.Text = "&Cancel"
        Me.bNo.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(251, 3)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 134
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(310, 3)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 133
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(205, 3)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 132
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 18)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "No use of locking the computer"
        '
        'lCaption
        '
        Me.lCaption.BackColor = System.Drawing.Color.Transparent
        Me.lCaption.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCaption.ForeColor = System.Drawing.Color.Black
        Me.lCaption.Location = New System.Drawing.Point(84, 41)
        Me.lCaption.Name = "lCaption"
        Me.lCaption.Size = New System.Drawing.Size(272, 57)
        Me.lCaption.TabIndex = 130
        Me.lCaption.Text = "If your user account does not have protected with a password, locking computer wil" & _
            "l be not useful."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(362, 53)
        Me.Label2.TabIndex = 137
        Me.Label2.Text = "Click on User account button to go to user acounts and set a password." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do you sure you want" & _
            " to continue locking now?"
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(3, 209)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 138
        Me.bHelp.Text = "Help"
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bUser
        '
        Me.bUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bUser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bUser.Location = New System.Drawing.Point(3, 180)
        Me.bUser.Name = "bUser"
        Me.bUser.Size = New System.Drawing.Size(107, 23)
        Me.bUser.TabIndex = 139
        Me.bUser.Text = "User accounts..."
        Me.bUser.UseVisualStyleBackColor = True
        '
        'chkMsg
        '
        Me.chkMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkMsg.AutoSize = True
        Me.chkMsg.BackColor = System.Drawing.Color.Transparent
        Me.chkMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMsg.Location = New System.Drawing.Point(6, 157)
        Me.chkMsg.Name = "chkMsg"
        Me.chkMsg.Size = New System.Drawing.Size(180, 17)
        Me.chkMsg.TabIndex = 140
        Me.chkMsg.Text = "Show this caution before locking"
        Me.chkMsg.UseVisualStyleBackColor = False
        '
        'fNoUse
        '
        Me.AcceptButton = Me.bNo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Light
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bNo
        Me.ClientSize = New System.Drawing.Size(368, 236)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkMsg)
        Me.Controls.Add(Me.bUser)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.lCaption)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PicTask)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.bNo)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fNoUse"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicTask As System.Windows.Forms.PictureBox
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents bNo As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lCaption As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bUser As System.Windows.Forms.Button
    Friend WithEvents chkMsg As System.Windows.Forms.CheckBox
End Class
