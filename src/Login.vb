Imports System.Data.OleDb

Public Class Login

    Private Sub BtOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtOK.Click
        ' Name and password go in as parameters, so typed text is matched literally; a row comes
        ' back only when both equal one Worker row.
        Dim da As New OleDbDataAdapter("SELECT 权限 FROM Worker WHERE 姓名 = @name AND 密码 = @pass", ConnStr)
        Dim dt As New DataTable

        da.SelectCommand.Parameters.AddWithValue("@name", TxtName.Text)
        da.SelectCommand.Parameters.AddWithValue("@pass", TxtPass.Text)
        da.Fill(dt)
        ' Zero rows means no worker has that name and password, and the window stays open for
        ' another try; with several matches only the first row's permissions are used.
        If dt.Rows.Count = 0 Then
            MsgBox("用户名或密码错误。", 0, "登陆")
        Else
            ' The worker's permission string enables the main window's menu items.
            CType(Application.OpenForms("Form1"), Form1).SetEnable(dt.Rows(0)("权限"))
            Me.Close()
        End If
    End Sub

    Private Sub BtCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCancel.Click
        Me.Close()
    End Sub
End Class
