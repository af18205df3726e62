<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Query
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents BtQuery As System.Windows.Forms.Button
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtName = New System.Windows.Forms.TextBox
        Me.BtQuery = New System.Windows.Forms.Button
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.Text = "病人："
        '
        'TxtName
        '
        Me.TxtName.Location = New System.Drawing.Point(72, 16)
        Me.TxtName.Size = New System.Drawing.Size(160, 21)
        Me.TxtName.TabIndex = 0
        '
        'BtQuery
        '
        Me.BtQuery.Location = New System.Drawing.Point(248, 14)
        Me.BtQuery.Size = New System.Drawing.Size(72, 24)
        Me.BtQuery.TabIndex = 1
        Me.BtQuery.Text = "查询"
        '
        'DataGrid1
        '
        Me.DataGrid1.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.DataGrid1.Location = New System.Drawing.Point(0, 48)
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(552, 272)
        Me.DataGrid1.TabIndex = 2
        '
        'Query
        '
        Me.AcceptButton = Me.BtQuery
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(552, 320)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.BtQuery)
        Me.Controls.Add(Me.TxtName)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Query"
        Me.Text = "费用查询"
        Me.ResumeLayout(False)

    End Sub

End Class
