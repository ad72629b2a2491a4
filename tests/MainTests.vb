Imports LORNETOR.Jaltabex

Public Class MainTests

    Private Shared Function OpenMain(ByVal Replies() As Object, ByRef Shown As List(Of String)) As Main
        Dim Form As New Main
        Shown = Answering(Replies, Sub() Form.Show())
        Return Form
    End Function

    <Fact>
    Public Sub SignInShowsMemberAndLoadFillsTables()
        Using Server As New StubServer
            Dim Shown As List(Of String) = Nothing
            Using Form As Main = OpenMain(New Object() {"demo", "demo123"}, Shown)
                Assert.Equal(New String() {"请输入用户名", "请输入密码"}, Shown.ToArray)
                Assert.Equal("demo", WinSoft.UserName)
                Assert.Equal(BaseModule.Md5("demo123"), WinSoft.RndPassword)
                Assert.NotEqual("", WinSoft.RndUserID)
                Assert.Equal("张三", Form.CurrentNameStr.Text)
                Assert.Equal("VIP会员", Form.CurrentPotence.Text)
                Assert.NotEqual("", Form.CurrentTime.Text)
                Assert.Equal(4, WinSoft.City.Rows.Count)
                Assert.Equal(8, WinSoft.SubCity.Rows.Count)
                Assert.Equal("浦东新区", WinSoft.SubCity.Select("CityID='2'")(0)("NameStr"))
                Assert.Equal(4, WinSoft.CarStyle.Rows.Count)
                Assert.Equal(3, WinSoft.GoodsType.Rows.Count)
                Assert.Equal(3, WinSoft.GoodsPack.Rows.Count)

                ' Signing out clears the member; an empty name goes on unsigned.
                Shown = Answering(New Object() {""}, Sub() Form.注销用户ToolStripMenuItem.PerformClick())
                Assert.Equal(New String() {"请输入用户名"}, Shown.ToArray)
                Assert.Equal("", WinSoft.UserName & WinSoft.UserPassword & WinSoft.RndUserID & WinSoft.RndPassword)
                Assert.Equal("", Form.CurrentNameStr.Text & Form.CurrentPotence.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordGoesOnUnsigned()
        Using Server As New StubServer
            WinSoft.UserName = ""
            Dim Shown As List(Of String) = Nothing
            Using Form As Main = OpenMain(New Object() {"demo", "wrong", DialogResult.OK}, Shown)
                Assert.Equal("用户名或密码错误", Shown(2))
                Assert.Equal("", WinSoft.UserName)
                Assert.Equal("", Form.CurrentNameStr.Text)
                Assert.Equal(4, WinSoft.City.Rows.Count)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ServerDownGivesMessageAndOpenWindow()
        NewAppFolderFor(FreePort())
        Dim Shown As List(Of String) = Nothing
        Using Form As Main = OpenMain(New Object() {"demo", "demo123", DialogResult.OK}, Shown)
            Assert.Equal("网络连接失败,请与系统管理员联系!", Shown.Last)
            Assert.True(Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ListingMenusFillTheGrid()
        Using Server As New StubServer
            Dim ws As WebService = Server.Service()
            Dim Demo As String = ws.Login_Member("demo", "demo123")
            Dim Lisi As String = ws.Login_Member("lisi", "lisi456")
            ws.CarAdd("car1", "Add", "", "", "北京到上海", 1, "1", "", Demo, "", "", "", "", "", "", "1", "1", "", "2", "", "", "")
            ws.CarAdd("car2", "Add", "", "", "广州到郑州", 1, "1", "", Lisi, "", "", "", "", "", "", "1", "3", "", "4", "", "", "")
            ws.GoodsAdd("goods1", "Add", "", "", "钢材", "30", "1", "", Demo, "", "", "", "", "", "", "", "", "", "", "1", "2", "", "")
            Dim Shown As List(Of String) = Nothing
            Using Form As Main = OpenMain(New Object() {"demo", "demo123"}, Shown)
                Dim Ids = Function() Form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("ID").Value)).ToArray
                Form.车源信息ToolStripMenuItem.PerformClick()
                Assert.Equal(New String() {"car1", "car2"}, Ids())
                Form.货源信息ToolStripMenuItem.PerformClick()
                Assert.Equal(New String() {"goods1"}, Ids())
                Form.综合信息ToolStripMenuItem.PerformClick()
                Assert.Equal(3, Ids().Length)
                Form.物流公司ToolStripMenuItem.PerformClick()
                Assert.Equal(New String() {"c1", "c2"}, Ids())
                Form.已发车源管理ToolStripMenuItem.PerformClick()
                Assert.Equal(New String() {"car1"}, Ids())
                Form.已发货源管理ToolStripMenuItem.PerformClick()
                Assert.Equal(New String() {"goods1"}, Ids())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ServerRefusesUnknownOperation()
        Using Server As New StubServer
            Dim Ex = Assert.ThrowsAny(Of Web.Services.Protocols.SoapException)(Sub() Server.Service().GET_SoftVer())
            Assert.Contains("GET_SoftVer", Ex.Message)
        End Using
    End Sub

    <Fact>
    Public Sub HelpAndQueryMenusShowTheirText()
        NewAppFolderFor(FreePort())
        Using Form As New Main
            Answering(New Object() {""}, Sub() Form.Show())
            Assert.Equal("客服热线：400-000-0000（工作日 9:00-18:00）", AnswerBox(DialogResult.OK, Sub() Form.联系客服ToolStripMenuItem.PerformClick()))
            Assert.StartsWith("LORNETOR ", AnswerBox(DialogResult.OK, Sub() Form.关于软件ToolStripMenuItem.PerformClick()))
            ' Under Mono a page can't be handed to a browser: the failure is shown, not thrown.
            Assert.NotEmpty(AnswerBox(DialogResult.OK, Sub() Form.天气查询ToolStripMenuItem.PerformClick()))
        End Using
    End Sub

End Class
