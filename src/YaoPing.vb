''' <summary>
''' A RecordForm window over the YaoPing table, captioned 药品信息.
''' </summary>
Public Class YaoPing
    Inherits RecordForm

    Public Sub New()
        MyBase.New("YaoPing", "药品信息")
    End Sub
End Class
