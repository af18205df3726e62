Imports System.Data.OleDb
Public Module StringIO
    ' The program's database: Hospital.MDB in the startup folder, the file BeiFen backs up.
    Public ReadOnly ConnStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "/Hospital.MDB"

    '目的：替换字符串指定位置的一个字符
    '参数1：原字符串
    '参数2：替换字符的位置
    '参数3：替换后的字符
    '返回：替换后的字符串
    Public Function ReplacePos(ByVal Str1 As String, ByVal Pos As Short, ByVal Str2 As String) As String

        ' Pos is 1-based and must be 1..Length: ("abc", 2, "X") gives "aXc".
        Return Left(Str1, Pos - 1) + Str2 + Right(Str1, Str1.Length - Pos)

    End Function

End Module
