<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fConfirm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConfirm))
        Me.lCaption = New System.Windows.Forms.Label()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lTask = New System.Windows.Forms.Label()
        Me.BYes = New System.Windows.Forms.Button()
        Me.bNo = New System.Windows.Forms.Button()
        Me.PicTask = New System.Windows.Forms.PictureBox()
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lCaption
        '
        Me.lCaption.BackColor = System.Drawing.Color.Transparent
        Me.lCaption.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCaption.ForeColor = System.Drawing.Color.Black
        Me.lCaption.Location = New System.Drawing.Point(4, 28)
        Me.lCaption.Name = "lCaption"
        Me.lCaption.Size = New System.Drawing.Size(270, 15)
        Me.lCaption.TabIndex = 121
        Me.lCaption.Text = "Are you sure you want to continue this task?"
        Me.lCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(179, 2)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 125
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(238, 2)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 124
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(133, 2)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 123
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 18)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "Confirm power"
        '
        'lTask
        '
        Me.lTask.BackColor = System.Drawing.Color.Transparent
        Me.lTask.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTask.ForeColor = System.Drawing.Color.Black
        Me.lTask.Location = New System.Drawing.Point(102, 53)
        Me.lTask.Name = "lTask"
        Me.lTask.Size = New System.Drawing.Size(117, 15)
        Me.lTask.TabIndex = 126
        Me.lTask.Text = "Shutdown"
        Me.lTask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BYes
        '
        Me.BYes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BYes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BYes.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BYes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BYes.Location = New System.Drawing.Point(155, 79)
        Me.BYes.Name = "BYes"
        Me.BYes.Size = New System.Drawing.Size(75, 23)
        Me.BYes.TabIndex = 2
        Me.BYes.Text = "&Yes"
        Me.BYes.UseVisualStyleBackColor = True
        '
        'bNo
        '
        Me.bNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bNo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bNo.Location = New System.Drawing.Point(232, 79)
        Me.bNo.Name = "bNo"
        Me.bNo.Size = New System.Drawing.Size(75, 23)
        Me.bNo.TabIndex = 1
        Me.bNo.Text = "&No"
        Me.bNo.UseVisualStyleBackColor = True
        '
        'PicTask
        '
        Me.PicTask.BackColor = System.Drawing.Color.Transparent
        Me.PicTask.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicTask.Location = New System.Drawing.Point(61, 46)
        Me.PicTask.Name = "PicTask"
        Me.PicTask.Size = New System.Drawing.Size(36, 31)
        Me.PicTask.TabIndex = 127
        Me.PicTask.TabStop = False
        '
        'fConfirm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Light
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bNo
        Me.ClientSize = New System.Drawing.Size(310, 107)
        Me.ControlBox = False
        Me.Controls.Add(Me.PicTask)
        Me.Controls.Add(Me.BYes)
        Me.Controls.Add(Me.bNo)
        Me.Controls.Add(Me.lTask)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lCaption)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fConfirm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lCaption As System.Windows.Forms.Label
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lTask As System.Windows.Forms.Label
    Friend WithEvents BYes As System.Windows.Forms.Button
    Friend WithEvents bNo As System.Windows.Forms.Button
    Friend WithEvents PicTask As System.Windows.Forms.PictureBox
End Class
