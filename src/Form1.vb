' Main window that opens the program's other forms from toolbar buttons or menu items, creating a
' new instance each time and showing it modelessly. The f1 field holds only the most recently
' opened form. SetEnable turns on menu items from a string of flags. Menu14 launches an external
' program at a fixed path.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Public Class Form1

	Public Sub New()
		MyBase.New()

		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub

	''' <summary>
	''' Each open overwrites this reference. Earlier forms stay open because Show does not block and
	''' they are not closed here.
	''' </summary>
	Dim f1 As Form

	''' <summary>
	''' Buttons 1 to 10 open the same forms as the matching menu items. A button that matches none
	''' of them does nothing.
	''' </summary>
	Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
		If e.Button Is ToolBarButton1 Then
			f1 = New Worker
			f1.Show()
		ElseIf e.Button Is ToolBarButton2 Then
			f1 = New People
			f1.Show()
		ElseIf e.Button Is ToolBarButton3 Then
			f1 = New Member
			f1.Show()
		ElseIf e.Button Is ToolBarButton4 Then
			f1 = New GuaHao
			f1.Show()
		ElseIf e.Button Is ToolBarButton5 Then
			f1 = New FeiYong
			f1.Show()
		ElseIf e.Button Is ToolBarButton6 Then
			f1 = New Doctor
			f1.Show()
		ElseIf e.Button Is ToolBarButton7 Then
			f1 = New Query
			f1.Show()
		ElseIf e.Button Is ToolBarButton8 Then
			f1 = New BeiFen
			f1.Show()
		ElseIf e.Button Is ToolBarButton9 Then
			f1 = New IllHistory
			f1.Show()
		ElseIf e.Button Is ToolBarButton10 Then
			f1 = New YaoPing
			f1.Show()
		End If
	End Sub

	Private Sub Menu7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu7.Click
		f1 = New Worker
		f1.Show()
	End Sub

	Private Sub Menu10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu10.Click
		f1 = New People
		f1.Show()
	End Sub
	Private Sub Menu11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu11.Click
		f1 = New Member
		f1.Show()
	End Sub
	Private Sub Menu12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu12.Click
		f1 = New GuaHao
		f1.Show()
	End Sub

	Private Sub Menu13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu13.Click
		f1 = New FeiYong
		f1.Show()
	End Sub

	Private Sub Menu19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu19.Click
		f1 = New IllHistory
		f1.Show()
	End Sub
	Private Sub Menu15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu15.Click
		f1 = New Doctor
		f1.Show()
	End Sub

	Private Sub Menu16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu16.Click
		f1 = New Query
		f1.Show()
	End Sub

	Private Sub Menu17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu17.Click
		f1 = New BeiFen
		f1.Show()
	End Sub
	Private Sub Menu20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu20.Click
		f1 = New YaoPing
		f1.Show()
	End Sub
	Private Sub Menu8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu8.Click
		f1 = New Login
		f1.Show()
	End Sub

	Private Sub Menu9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu9.Click
		' Application.Exit ends the message loop, so every form opened through f1 closes too, not
		' just this window.
		Application.Exit()
	End Sub
	Private Sub Menu14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu14.Click
		' The path is fixed. When no file exists there, a message says so.
		On Error GoTo lp
		Shell("E:\WINDOWS\system32\calc.exe")
		' Exit Sub keeps the successful path from falling through into the error label below.
		Exit Sub
lp:     MsgBox("找不到计算器。", 0, "计算器")
	End Sub
	Private Sub Menu18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu18.Click
		f1 = New Help
		f1.Show()
	End Sub
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dim f1 As New Form1
	End Sub

	Private Sub Menu21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu21.Click
		f1 = New About
		f1.Show()
	End Sub

	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

	End Sub
	''' <summary>
	''' Characters 1 to 10 of setStr each enable one menu item when they equal "1". Items are only
	''' ever enabled, never disabled. For example, "1010000001" enables Menu7, Menu11 and Menu17.
	''' Mid returns an empty string for positions past the end, so a short string leaves the later
	''' items untouched, except at position 4.
	''' </summary>
	Public Function SetEnable(ByVal setStr As String)
		On Error GoTo lp
		If Mid(setStr, 1, 1) = "1" Then Menu7.Enabled = True
		If Mid(setStr, 2, 1) = "1" Then Menu10.Enabled = True
		If Mid(setStr, 3, 1) = "1" Then Menu11.Enabled = True
		' Position 4 is converted with CDbl instead of compared as text. A missing or non-numeric
		' character there raises an error that jumps to lp. Positions 5 to 10 are then never
		' checked: "111" enables Menu7, Menu10 and Menu11, then shows the message.
		If CDbl(Mid(setStr, 4, 1)) = 1 Then Menu12.Enabled = True
		If Mid(setStr, 5, 1) = "1" Then Menu13.Enabled = True
		If Mid(setStr, 6, 1) = "1" Then Menu19.Enabled = True
		If Mid(setStr, 7, 1) = "1" Then Menu15.Enabled = True
		If Mid(setStr, 8, 1) = "1" Then Menu20.Enabled = True
		If Mid(setStr, 9, 1) = "1" Then Menu16.Enabled = True
		If Mid(setStr, 10, 1) = "1" Then Menu17.Enabled = True
		Exit Function
lp:     MsgBox("不能读取权限。", 0, "登陆")
	End Function

	Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub
End Class
