''' <summary>
''' Drives the main window through its menus, toolbar and SetEnable, each test on a fresh database
''' and main window from OwnDatabase. Governed reads the ten permission-controlled menu items as a
''' string of 1s and 0s, so menu state can be compared directly with a worker's permission string.
''' Message boxes are caught and closed through Boxes, and each newly opened window is reached
''' through Opened, which returns the form opened last.
''' </summary>
Public Class MainWindowTests
    Inherits OwnDatabase

    ''' <summary>The ten items SetEnable governs, in the order of the permission string.</summary>
    Function Governed() As String
        ' Position i of the result is 1 exactly when the i-th item is enabled; for example,
        ' enabling only Menu7 and Menu11 reads 1010000000.
        Return String.Concat({Main.Menu7, Main.Menu10, Main.Menu11, Main.Menu12, Main.Menu13, Main.Menu19, Main.Menu15, Main.Menu20, Main.Menu16, Main.Menu17}.Select(Function(m) If(m.Enabled, "1", "0")))
    End Function

    <Fact>
    Public Sub StartsWithOnlyTheUngovernedItemsEnabled()
        Assert.Equal("医院收费系统", Main.Text)
        ' Before any login every governed item is off.
        Assert.Equal("0000000000", Governed())
        ' Login, exit, calculator, help and about stay usable without a login.
        Assert.All({Main.Menu8, Main.Menu9, Main.Menu14, Main.Menu18, Main.Menu21}, Sub(m) Assert.True(m.Enabled))
        ' Ten toolbar buttons count as enabled even though the menu items that open the same
        ' windows are off.
        Assert.Equal(10, Main.ToolBar1.Buttons.Cast(Of ToolBarButton).Count(Function(b) b.Enabled))
    End Sub

    <Fact>
    Public Sub LoggingInEnablesTheItemsOfTheWorkersPermissionString()
        Dim workers As New Worker
        workers.Show()
        ' Values go in column order, so the third one is the permission string that login later
        ' hands to SetEnable.
        workers.Table.Rows.Add("li", "pw", "1010000101")
        ' Saving first puts the worker into the database file that Login queries.
        workers.BtSave.PerformClick()
        Main.Menu8.PerformClick()
        Dim login As Login = Opened()
        login.TxtName.Text = "li"
        login.TxtPass.Text = "pw"
        login.BtOK.PerformClick()
        Assert.Equal("1010000101", Governed())
        ' A successful login closes its window, which disposes it.
        Assert.True(login.IsDisposed)
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsToldAndEnablesNothing()
        Main.Menu8.PerformClick()
        Dim login As Login = Opened()
        login.TxtName.Text = "admin"
        login.TxtPass.Text = "wrong"
        ' Exactly one box, captioned 登陆, reports the failure.
        Assert.Equal({"登陆"}, Boxes(AddressOf login.BtOK.PerformClick))
        Assert.Equal("0000000000", Governed())
        Assert.False(login.IsDisposed)
    End Sub

    <Fact>
    Public Sub AShortPermissionStringEnablesItsItemsThenIsToldAbout()
        ' A string shorter than ten still enables the items it covers before its box is shown; the
        ' other seven stay off.
        Assert.Equal({"登陆"}, Boxes(Sub() Main.SetEnable("111")))
        Assert.Equal("1110000000", Governed())
    End Sub

    <Fact>
    Public Sub EachMenuItemAndToolbarButtonOpensItsWindowOnItsOwnTable()
        ' ToolBarButton has no click method, so the toolbar's protected OnButtonClick is invoked
        ' by reflection to raise ButtonClick as a real click would.
        Dim click = GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Enabling all ten governed items first puts the menus in the state a fully permitted
        ' worker sees.
        Main.SetEnable("1111111111")
        ' Each tuple pairs a menu item with the toolbar button that must open the same window,
        ' named after its table or form; the button numbers do not follow the menu order.
        For Each w In {Tuple.Create(Main.Menu7, Main.ToolBarButton1, "Worker"), Tuple.Create(Main.Menu10, Main.ToolBarButton2, "People"),
                       Tuple.Create(Main.Menu11, Main.ToolBarButton3, "Member"), Tuple.Create(Main.Menu12, Main.ToolBarButton4, "GuaHao"),
                       Tuple.Create(Main.Menu13, Main.ToolBarButton5, "FeiYong"), Tuple.Create(Main.Menu19, Main.ToolBarButton9, "IllHistory"),
                       Tuple.Create(Main.Menu15, Main.ToolBarButton6, "Doctor"), Tuple.Create(Main.Menu20, Main.ToolBarButton10, "YaoPing"),
                       Tuple.Create(Main.Menu16, Main.ToolBarButton7, "Query"), Tuple.Create(Main.Menu17, Main.ToolBarButton8, "BeiFen")}
            w.Item1.PerformClick()
            ' TypeName gives the form's class name, which for record windows equals the table
            ' name.
            Assert.Equal(w.Item3, TypeName(Opened()))
            click.Invoke(Main.ToolBar1, {New ToolBarButtonClickEventArgs(w.Item2)})
            Assert.Equal(w.Item3, TypeName(Opened()))
            If TypeOf Opened() Is RecordForm Then
                ' The schema must define each table on one line starting with CREATE TABLE, the
                ' name and a space; the space keeps one table name from matching a longer one.
                Dim table As String = File.ReadLines(Schema).First(Function(l) l.StartsWith("CREATE TABLE " & w.Item3 & " "))
                ' Column names are the first word of each comma-separated piece after the opening
                ' parenthesis, and must equal, in order, the columns the window filled.
                Assert.Equal(table.Split("("c)(1).Split(","c).Select(Function(c) c.Trim().Split(" "c)(0)), CType(Opened(), RecordForm).Table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
            End If
        Next
    End Sub

    <Fact>
    Public Sub HelpAndAboutOpenFromTheirMenus()
        Main.Menu18.PerformClick()
        Assert.IsType(Of 医院收费系统.Help)(Opened())
        Main.Menu21.PerformClick()
        Assert.Equal("医院收费系统", CType(Opened(), About).Label1.Text)
    End Sub

    <Fact>
    Public Sub CalculatorRunsWhatIsAtTheFixedPath()
        ' With no program at the fixed path, the click shows one box captioned 计算器.
        Assert.Equal({"计算器"}, Boxes(Sub() Main.Menu14.PerformClick()))
        ' Mono looks for the path as written, then runs it with slashes.
        Directory.CreateDirectory("E:/WINDOWS/system32")
        ' On Linux the backslash form is a single file name in the test folder and the slash form
        ' a file in the folder just made, so both spellings exist.
        For Each calc In {"E:\WINDOWS\system32\calc.exe", "E:/WINDOWS/system32/calc.exe"}
            ' Each file is a shell script that only creates the file ran in the current folder.
            File.WriteAllText(calc, "#!/bin/sh" & vbLf & "touch ran" & vbLf)
            ' Backslashes are doubled so argument parsing keeps them in the file name; WaitForExit
            ' makes the script executable before the click.
            Process.Start("chmod", "+x " & calc.Replace("\", "\\")).WaitForExit()
        Next
        Main.Menu14.PerformClick()
        ' The script runs as a separate process, so the test polls for its mark for up to five
        ' seconds.
        Assert.True(Threading.SpinWait.SpinUntil(Function() File.Exists("ran"), 5000))
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgramsWindows()
        ' A Worker window is opened first so that Exit has more than the main window to close.
        Main.Menu7.PerformClick()
        Main.Menu9.PerformClick()
        Assert.Empty(Application.OpenForms)
        ' Takes the quit message that Exit posts, which would end the next test's message box.
        Application.DoEvents()
    End Sub
End Class
