''' <summary>
''' Checks BaseModule's database helpers, with each test starting from a new application folder made
''' by NewAppFolder. It covers statements, single-value reads and paged tables, failures reported by
''' a message box instead of an exception, and whether ConnectionTrue and Conn open a database. The
''' failure tests inspect the box text that AnswerBox gives back.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub StatementsReadersAndTables()
        NewAppFolder()
        Assert.Equal(ConnectionState.Open, BaseModule.Conn().State)
        For i As Integer = 1 To 5
            Assert.Equal(1, BaseModule.SQLExecuteNonReader("INSERT INTO Fav(ID, NameStr, DType) VALUES ('id" & i & "', '车源" & i & "', " & i & ")"))
        Next
        Assert.Equal("车源3", BaseModule.SQLExecuteReader("SELECT NameStr FROM Fav WHERE ID = 'id3'"))
        ' A missing row and a NULL column both read back as the text "0"; CreatedDate is the NULL
        ' case, since the inserts never set it.
        Assert.Equal("0", BaseModule.SQLExecuteReader("SELECT NameStr FROM Fav WHERE ID = 'none'"))
        Assert.Equal("0", BaseModule.SQLExecuteReader("SELECT CreatedDate FROM Fav WHERE ID = 'id1'"))
        Assert.Equal(5, BaseModule.SQLTable("SELECT * FROM Fav ORDER BY DType").Rows.Count)
        ' The rows are ordered by DType 1 to 5, so page 2 of size 2 skips two rows and gives the
        ' third and fourth, id3 and id4.
        Dim Page As DataTable = BaseModule.SQLTable("SELECT * FROM Fav ORDER BY DType", 2, 2)
        Assert.Equal(New Object() {"id3", "id4"}, Page.Rows.Cast(Of DataRow).Select(Function(r) r("ID")).ToArray)
        ' The readers above are closed, so they hold no lock on the shared connection.
        Assert.Null(AnswerBox(DialogResult.OK, Sub() BaseModule.SQLExecuteNonReader("DROP TABLE Fav")))
    End Sub

    <Fact>
    Public Sub FailingStatementShowsMessage()
        NewAppFolder()
        Dim Result As Integer = -1
        Dim Shown As String = AnswerBox(DialogResult.OK, Sub() Result = BaseModule.SQLExecuteNonReader("UPDATE Nowhere SET x = 1"))
        ' A failing statement returns 0, and its message starts with the error number and ends
        ' with the SQL on a new line.
        Assert.Equal(0, Result)
        Assert.StartsWith("错误号：", Shown)
        Assert.EndsWith(vbCrLf & "UPDATE Nowhere SET x = 1", Shown)
        Dim Text As String = Nothing
        Shown = AnswerBox(DialogResult.OK, Sub() Text = BaseModule.SQLExecuteReader("SELECT x FROM Nowhere"))
        Assert.Equal("0", Text)
        Assert.Contains("SELECT x FROM Nowhere", Shown)
    End Sub

    <Fact>
    Public Sub ConnectionTrueTellsWhetherItOpens()
        Dim Dir As String = NewAppFolder()
        Assert.True(BaseModule.ConnectionTrue("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Dir & "\data.mdb"))
        ' The connection opened by the first check stays open in WinSoft.ConnObj, so it is closed
        ' before trying a folder that doesn't exist.
        WinSoft.ConnObj.Close()
        Assert.False(BaseModule.ConnectionTrue("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Dir & "\no\such\folder\data.mdb"))
    End Sub

    <Fact>
    Public Sub ConnFailureShowsMessage()
        Dim Dir As String = NewAppFolder()
        File.WriteAllText(Dir & "/Config.ini", File.ReadAllText(Dir & "/Config.ini").Replace("data.mdb", "no/such/folder/data.mdb"))
        ' Conn starts as 0, so the Null check proves that Conn returned Nothing once Config.ini's
        ' database path pointed into a missing folder.
        Dim Conn As Object = 0
        Dim Shown As String = AnswerBox(DialogResult.OK, Sub() Conn = BaseModule.Conn())
        Assert.Null(Conn)
        Assert.StartsWith("数据库连接失败!", Shown)
    End Sub

End Class
