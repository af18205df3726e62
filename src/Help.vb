''' <summary>
''' A gray dialog whose single label explains logging in, each menu, and saving.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Help
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Size = New System.Drawing.Size(456, 176)
        Me.Label1.Text = "登录：选「系统—登录」，输入职工的用户名和密码，按「确定」；职工有权使用的菜单随即可用。" & vbCrLf & vbCrLf & _
            "系统：职工管理、登录、退出。" & vbCrLf & _
            "病人：病人信息、会员信息。" & vbCrLf & _
            "门诊：挂号、收费、病历、计算器。" & vbCrLf & _
            "医院：医生信息、药品信息。" & vbCrLf & _
            "工具：费用查询（按病人姓名查收费记录）、备份还原。" & vbCrLf & vbCrLf & _
            "在各表的窗口中添加、修改或删除记录后，按「保存」写回数据库。"
        '
        'Help
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(504, 224)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Help"
        Me.Text = "帮助"
        Me.ResumeLayout(False)

    End Sub

End Class
