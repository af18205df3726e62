''' <summary>
''' A RecordForm window over the Doctor table, captioned 医生信息.
''' </summary>
Public Class Doctor
    Inherits RecordForm

    Public Sub New()
        MyBase.New("Doctor", "医生信息")
    End Sub
End Class
