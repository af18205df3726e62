<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a folder of its own, with a new Hospital.MDB made from the schema in the
''' startup folder, and the main window shown as the program shows it.
''' </summary>
Public MustInherit Class OwnDatabase
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly Main As New Form1
    Protected ReadOnly Live As String = Path.Combine(Application.StartupPath, "Hospital.MDB")
    Protected ReadOnly Schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Hospital.sql")

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Process.Start(New ProcessStartInfo("sh", "-c ""sqlite3 '" & Live & "' < '" & Schema & "'""") With {.UseShellExecute = False}).WaitForExit()
        Main.Show()
    End Sub

    ''' <summary>The window opened last.</summary>
    Protected Function Opened() As Form
        Return Application.OpenForms(Application.OpenForms.Count - 1)
    End Function

    ''' <summary>Runs act, closing each message box it shows, and gives their captions.</summary>
    Protected Function Boxes(ByVal act As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    If TypeName(Opened()) = "MessageBoxForm" Then captions.Add(Opened().Text) : Opened().Close()
                                End Sub
        closer.Start()
        act()
        closer.Dispose()
        Return captions
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
        File.Delete(Live)
    End Sub
End Class
