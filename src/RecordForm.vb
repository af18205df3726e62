Imports System.Data.OleDb

''' <summary>
''' The window of one table of Hospital.MDB: the grid lists its rows, and 保存 writes the added,
''' changed and deleted rows back. Worker, People, Member, GuaHao, FeiYong, IllHistory, Doctor and
''' YaoPing inherit it.
''' </summary>
Public Class RecordForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGrid1 As New DataGrid
    Friend WithEvents BtSave As New Button
    Friend Table As DataTable
    Dim Adapter As OleDbDataAdapter

    Public Sub New(ByVal tableName As String, ByVal title As String)
        MyBase.New()
        Adapter = New OleDbDataAdapter("SELECT * FROM " & tableName, ConnStr)
        Dim builder As New OleDbCommandBuilder(Adapter)

        DataGrid1.Dock = DockStyle.Fill
        BtSave.Dock = DockStyle.Bottom
        BtSave.Text = "保存"
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(552, 320)
        Me.Controls.Add(DataGrid1)
        Me.Controls.Add(BtSave)
        Me.Text = title
    End Sub

    Private Sub RecordForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTable()
    End Sub

    ''' <summary>Lists the table's rows in the grid, read anew from the database.</summary>
    Private Sub FillTable()
        Table = New DataTable
        Adapter.Fill(Table)
        DataGrid1.DataSource = Table
    End Sub

    Private Sub BtSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSave.Click
        ' The cell being typed in is written to the table first.
        Me.BindingContext(Table).EndCurrentEdit()
        Adapter.Update(Table)
        ' Filled anew, so that added rows show the keys the database gave them.
        FillTable()
    End Sub
End Class
