''' <summary>
''' A RecordForm window over the People table, captioned 病人信息.
''' </summary>
Public Class People
    Inherits RecordForm

    Public Sub New()
        MyBase.New("People", "病人信息")
    End Sub
End Class
