''' <summary>
''' A RecordForm window over the Worker table, captioned 职工管理.
''' </summary>
Public Class Worker
    Inherits RecordForm

    Public Sub New()
        MyBase.New("Worker", "职工管理")
    End Sub
End Class
