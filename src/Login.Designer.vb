<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents TxtPass As System.Windows.Forms.TextBox
    Friend WithEvents BtOK As System.Windows.Forms.Button
    Friend WithEvents BtCancel As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtName = New System.Windows.Forms.TextBox
        Me.TxtPass = New System.Windows.Forms.TextBox
        Me.BtOK = New System.Windows.Forms.Button
        Me.BtCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(48, 40)
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.Text = "用户名："
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(48, 80)
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.Text = "密码："
        '
        'TxtName
        '
        Me.TxtName.Location = New System.Drawing.Point(120, 40)
        Me.TxtName.Size = New System.Drawing.Size(144, 21)
        Me.TxtName.TabIndex = 0
        '
        'TxtPass
        '
        Me.TxtPass.Location = New System.Drawing.Point(120, 80)
        Me.TxtPass.PasswordChar = "*"c
        Me.TxtPass.Size = New System.Drawing.Size(144, 21)
        Me.TxtPass.TabIndex = 1
        '
        'BtOK
        '
        Me.BtOK.Location = New System.Drawing.Point(72, 128)
        Me.BtOK.Size = New System.Drawing.Size(72, 24)
        Me.BtOK.TabIndex = 2
        Me.BtOK.Text = "确定"
        '
        'BtCancel
        '
        Me.BtCancel.Location = New System.Drawing.Point(176, 128)
        Me.BtCancel.Size = New System.Drawing.Size(72, 24)
        Me.BtCancel.TabIndex = 3
        Me.BtCancel.Text = "取消"
        '
        'Login
        '
        Me.AcceptButton = Me.BtOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.CancelButton = Me.BtCancel
        Me.ClientSize = New System.Drawing.Size(320, 184)
        Me.Controls.Add(Me.BtCancel)
        Me.Controls.Add(Me.BtOK)
        Me.Controls.Add(Me.TxtPass)
        Me.Controls.Add(Me.TxtName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Login"
        Me.Text = "登录"
        Me.ResumeLayout(False)

    End Sub

End Class
