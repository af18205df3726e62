''' <summary>
''' A RecordForm window over the Member table, captioned 会员信息.
''' </summary>
Public Class Member
    Inherits RecordForm

    Public Sub New()
        MyBase.New("Member", "会员信息")
    End Sub
End Class
