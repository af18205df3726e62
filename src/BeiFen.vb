' Backs up the Hospital.MDB database from the startup folder into a chosen folder under a
' date-stamped name, and restores it by copying a chosen file back over that database. The browse
' buttons only fill the two combo boxes, and the copy buttons read whatever text those boxes hold.
Imports System.IO

Public Class BeiFen
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        'InitializeComponent() 调用之后添加任何初始化
    End Sub

#End Region

    Private Sub BtBeiFen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtBeiFen.Click
        Dim riqi As String

        ' Parts are not zero-padded and the name has no time, so a second backup on the same day
        ' overwrites the first, since overwrite is True.
        riqi = Today.Month & "-" & Today.Day & "-" & Today.Year
        ' The source is the startup folder's database, the one restore writes to.
        File.Copy(Application.StartupPath & "/Hospital.MDB", ComboBox1.Text & "/Hospital" & riqi & ".MDB", True)

    End Sub

    Private Sub BeiFen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The backup target defaults to the Backup subfolder of the startup folder until a browsed
        ' folder replaces it.
        ComboBox1.Text = Application.StartupPath & "\Backup"
    End Sub

    Private Sub BtBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtBrowser.Click
        Folder1.ShowDialog()

        ' The box changes only when a path is set, so it otherwise keeps its current text.
        If Folder1.SelectedPath <> "" Then
            ComboBox1.Text = Folder1.SelectedPath
        End If

    End Sub

    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FileOpen.ShowDialog()
        If FileOpen.FileName <> "" Then
            ComboBox2.Text = FileOpen.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox2.Text = "" Then
            MsgBox("请选择数据源。", 0, "还原")
        Else
            ' Overwrite is True, so the chosen file replaces the database in the startup folder.
            File.Copy(ComboBox2.Text, Application.StartupPath & "/Hospital.MDB", True)
        End If
    End Sub

    Private Sub ComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.Click

    End Sub
End Class
