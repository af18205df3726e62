<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BeiFen
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtBeiFen As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Folder1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BtBrowser As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FileOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(BeiFen))
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtBeiFen = New System.Windows.Forms.Button
        Me.Folder1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.BtBrowser = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.FileOpen = New System.Windows.Forms.OpenFileDialog
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(80, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "备份路径："
        '
        'BtBeiFen
        '
        Me.BtBeiFen.Location = New System.Drawing.Point(232, 96)
        Me.BtBeiFen.Name = "BtBeiFen"
        Me.BtBeiFen.Size = New System.Drawing.Size(128, 24)
        Me.BtBeiFen.TabIndex = 2
        Me.BtBeiFen.Text = "备份"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(152, 48)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(256, 20)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = "ComboBox1"
        '
        'BtBrowser
        '
        Me.BtBrowser.Location = New System.Drawing.Point(408, 48)
        Me.BtBrowser.Name = "BtBrowser"
        Me.BtBrowser.Size = New System.Drawing.Size(72, 24)
        Me.BtBrowser.TabIndex = 4
        Me.BtBrowser.Text = "浏览"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(80, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "数据源："
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(152, 144)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(256, 20)
        Me.ComboBox2.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(408, 144)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 24)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "浏览"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(232, 192)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 24)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "还原"
        '
        'BeiFen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(552, 254)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtBrowser)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.BtBeiFen)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BeiFen"
        Me.Text = "备份还原"
        Me.ResumeLayout(False)

    End Sub

End Class
