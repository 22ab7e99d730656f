<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSettings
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkTop = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nOpacity = New System.Windows.Forms.NumericUpDown()
        Me.bOk = New System.Windows.Forms.Button()
        Me.bCan = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.nOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Settings"
        '
        'chkTop
        '
        Me.chkTop.AutoSize = True
        Me.chkTop.BackColor = System.Drawing.Color.Transparent
        Me.chkTop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTop.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkTop.Location = New System.Drawing.Point(8, 30)
        Me.chkTop.Name = "chkTop"
        Me.chkTop.TabIndex = 1
        Me.chkTop.Text = "Always on top"
        Me.ToolTip.SetToolTip(Me.chkTop, "Keep SwitchBoard above other windows")
        Me.chkTop.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.Label2.Location = New System.Drawing.Point(5, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Opacity (%) :"
        '
        'nOpacity
        '
        Me.nOpacity.Location = New System.Drawing.Point(90, 54)
        Me.nOpacity.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nOpacity.Name = "nOpacity"
        Me.nOpacity.Size = New System.Drawing.Size(50, 20)
        Me.nOpacity.TabIndex = 2
        Me.nOpacity.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ToolTip.SetToolTip(Me.nOpacity, "Opacity of the main window while the pointer is outside it")
        '
        'bOk
        '
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.Location = New System.Drawing.Point(76, 80)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 23)
        Me.bOk.TabIndex = 3
        Me.bOk.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Save the settings")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'bCan
        '
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.Location = New System.Drawing.Point(153, 80)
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
        'fSettings
        '
        Me.AcceptButton = Me.bOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Light
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCan
        Me.ClientSize = New System.Drawing.Size(233, 108)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkTop)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nOpacity)
        Me.Controls.Add(Me.bOk)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.nOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkTop As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nOpacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
