''' <summary>
''' Checks the record, query and backup windows end to end against each test's own database file,
''' plus the ReplacePos helper. Rows are written through BtSave and read back through newly opened
''' windows, so each check passes through the real adapter and file.
''' </summary>
Public Class WindowTests
    Inherits OwnDatabase

    <Fact>
    Public Sub ReplacePosReplacesOneCharacterAtA1BasedPosition()
        ' Positions count from 1, so 2 picks the middle of abc; 1 and 3 check both ends.
        Assert.Equal("aXc", ReplacePos("abc", 2, "X"))
        Assert.Equal("Xbc", ReplacePos("abc", 1, "X"))
        Assert.Equal("abX", ReplacePos("abc", 3, "X"))
    End Sub

    <Fact>
    Public Sub RowsSavedThroughARecordWindowAreThereWhenItOpensAgain()
        Dim people As New People
        people.Show()
        ' Nothing leaves the key column for the database to fill.
        people.Table.Rows.Add(Nothing, "张三", "男", 30, "123")
        people.BtSave.PerformClick()
        ' The saved row has the key the database gave it, so it can be changed and saved again.
        people.Table.Rows(0)("年龄") = 31
        people.BtSave.PerformClick()
        people.Close()
        people = New People
        people.Show()
        ' SQLite integers come back as Long, hence 31L.
        Assert.Equal(31L, people.Table.Rows(0)("年龄"))
        people.Table.Rows(0).Delete()
        people.BtSave.PerformClick()
        people.Close()
        people = New People
        people.Show()
        ' Since each test starts from a new database, an empty table shows the delete reached the
        ' file.
        Assert.Empty(people.Table.Rows)
    End Sub

    <Fact>
    Public Sub QueryListsTheChargesOfThePatientsWhoseNameHoldsTheText()
        Dim charges As New FeiYong
        charges.Show()
        charges.Table.Rows.Add(Nothing, "张三", "挂号", 5, "2026-12-15")
        charges.Table.Rows.Add(Nothing, "李四", "药费", 12.5, "2026-12-15")
        charges.BtSave.PerformClick()
        Dim q As New Query
        q.Show()
        ' Only 张三 contains 张, so one row comes back; empty text turns the pattern into %% and
        ' matches both.
        q.TxtName.Text = "张"
        q.BtQuery.PerformClick()
        Assert.Equal({"张三"}, CType(q.DataGrid1.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("病人")))
        q.TxtName.Text = ""
        q.BtQuery.PerformClick()
        Assert.Equal(2, CType(q.DataGrid1.DataSource, DataTable).Rows.Count)
    End Sub

    <Fact>
    Public Sub BackupWritesTodaysCopyOfTheStartupFoldersDatabaseIntoTheChosenFolder()
        Dim b As New BeiFen
        b.Show()
        b.ComboBox1.Text = Directory.CreateDirectory("Backup").FullName
        b.BtBeiFen.PerformClick()
        ' The copy is named Hospital plus today's month-day-year without leading zeros, and must
        ' equal the live file byte for byte.
        Assert.Equal(File.ReadAllBytes(Live), File.ReadAllBytes("Backup/Hospital" & Format(Today, "M-d-yyyy") & ".MDB"))
    End Sub

    <Fact>
    Public Sub RestoreCopiesTheChosenFileOverTheStartupFoldersDatabase()
        Dim b As New BeiFen
        b.Show()
        ' With no file chosen, a message says so and the database stays.
        Dim before As Byte() = File.ReadAllBytes(Live)
        Assert.Equal({"还原"}, Boxes(Sub() b.Button2.PerformClick()))
        Assert.Equal(before, File.ReadAllBytes(Live))
        File.WriteAllText("chosen.MDB", "chosen")
        b.ComboBox2.Text = Path.GetFullPath("chosen.MDB")
        ' The file is copied over whatever its content, as the plain-text file shows.
        b.Button2.PerformClick()
        Assert.Equal("chosen", File.ReadAllText(Live))
    End Sub
End Class
