''' <summary>
''' A RecordForm window over the IllHistory table, captioned 病历.
''' </summary>
Public Class IllHistory
    Inherits RecordForm

    Public Sub New()
        MyBase.New("IllHistory", "病历")
    End Sub
End Class
