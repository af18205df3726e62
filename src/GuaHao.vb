''' <summary>
''' A RecordForm window over the GuaHao table, captioned 挂号.
''' </summary>
Public Class GuaHao
    Inherits RecordForm

    Public Sub New()
        MyBase.New("GuaHao", "挂号")
    End Sub
End Class
