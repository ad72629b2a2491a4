Public Class SettingsTests

    <Fact>
    Public Sub ConnectionStrReadsConfigIni()
        Dim Dir As String = NewAppFolder()
        Dim Str As String = WinSoft.ConnectionStr()
        Assert.Equal("http://localhost:8080/", WinSoft.Url)
        Assert.Equal(2, WinSoft.DataBase)
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;User ID=0;Password=0;Data Source=" & Dir & "\data.mdb", Str)
        ' Keys that Config.ini leaves out give their defaults.
        Assert.Equal("127.0.0.1", WinSoft.IP)
        Assert.Equal("80", WinSoft.Port)
        Assert.Equal("PageColor2.ssk", WinSoft.SkinFile)
    End Sub

    <Fact>
    Public Sub MissingFileGivesDefaultsAndKeepsReading()
        NewAppFolder("")
        File.Delete(WinSoft.AppPath & "Config.ini")
        ' DataBase defaults to 0, which builds no connection string, so the next call reads again.
        Assert.Equal("", WinSoft.ConnectionStr())
        Assert.Equal("http://localhost:80/", WinSoft.Url)
        File.WriteAllText(WinSoft.AppPath & "Config.ini", "[System]" & vbCrLf & "DataBase=3" & vbCrLf & "ServerBase=x.accdb")
        Assert.Equal("Provider=Microsoft.ACE.OLEDB.12.0;User ID=0;Password=0;Data Source=x.accdb", WinSoft.ConnectionStr())
    End Sub

    <Fact>
    Public Sub IniValueIsCutToSize()
        Dim Dir As String = NewAppFolder("[a]" & vbCrLf & "k = 123456 " & vbCrLf & "[b]" & vbCrLf & "k=x")
        Dim Buf As New System.Text.StringBuilder(256)
        Assert.Equal(3, IniEdit.GetPrivateProfileString("A", "K", "d", Buf, 4, Dir & "/Config.ini"))
        Assert.Equal("123", Buf.ToString)
        IniEdit.GetPrivateProfileString("c", "k", "d", Buf, 256, Dir & "/Config.ini")
        Assert.Equal("d", Buf.ToString)
    End Sub

End Class
