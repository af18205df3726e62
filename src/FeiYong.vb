''' <summary>
''' A RecordForm window over the FeiYong table, captioned 收费.
''' </summary>
Public Class FeiYong
    Inherits RecordForm

    Public Sub New()
        MyBase.New("FeiYong", "收费")
    End Sub
End Class
