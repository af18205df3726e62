Imports System.Data.OleDb

Public Class Query

    Private Sub BtQuery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuery.Click
        ' The charges of every patient whose name contains the text typed; all of them when it is empty.
        Dim da As New OleDbDataAdapter("SELECT * FROM FeiYong WHERE 病人 LIKE @name", ConnStr)
        Dim dt As New DataTable

        da.SelectCommand.Parameters.AddWithValue("@name", "%" & TxtName.Text & "%")
        da.Fill(dt)
        DataGrid1.DataSource = dt
    End Sub
End Class
