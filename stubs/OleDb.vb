' Stand-in for the Jet OLE DB provider, which exists only on Windows (Mono's System.Data.OleDb
' throws NotImplementedException). It holds only the classes and members the windows call and
' hands them on to SQLite through Mono.Data.Sqlite, so Hospital.MDB is a SQLite file here.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Friend Sqlite As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal connectionString As String)
            Sqlite = New Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, connectionString)
        End Sub

        Public ReadOnly Property SelectCommand() As Mono.Data.Sqlite.SqliteCommand
            Get
                Return Sqlite.SelectCommand
            End Get
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Update(dataTable)
        End Function
    End Class

    ''' <summary>Gives the adapter the INSERT, UPDATE and DELETE commands that Update runs.</summary>
    Public Class OleDbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Dim builder As New Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class

End Namespace
