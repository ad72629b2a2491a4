Imports System.Xml

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The web service at the configured site. WinSoft.Url must end with a path separator.
    ''' </summary>
    Private Function Service() As Jaltabex.WebService
        Dim ws As New Jaltabex.WebService
        ws.Url = WinSoft.Url & "Soft/WebService.asmx"
        Return ws
    End Function

    ''' <summary>
    ''' The first table of a DataSet XML answer, or an empty table when it holds no rows.
    ''' </summary>
    Private Function ReadTable(ByVal Node As XmlNode) As DataTable
        Dim ds As New DataSet
        ' The node is read with an inferred schema, so the columns follow the elements in the
        ' answer. An answer with no row elements infers no table at all, and the check below turns
        ' that into an empty table, so callers can still bind and count rows.
        ds.ReadXml(New XmlNodeReader(Node))
        If ds.Tables.Count = 0 Then
            Return New DataTable
        End If
        Return ds.Tables(0)
    End Function

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WinSoft.ConnectionStr()
        CurrentTime.Text = Now.ToString
        CurrentMessage.Text = "正在连接服务器..."
        Try
            ' SignIn runs inside this Try, so a network error while signing in also reaches the
            ' catch and skips loading the lookup tables.
            SignIn()
            Dim ws As Jaltabex.WebService = Service()
            ' These results go into WinSoft's shared fields in this order; if one call throws, the
            ' tables after it are not refreshed.
            WinSoft.City = ReadTable(ws.GET_City())
            WinSoft.SubCity = ReadTable(ws.GET_SubCity())
            WinSoft.CarStyle = ReadTable(ws.GET_CarStyle())
            WinSoft.GoodsType = ReadTable(ws.GET_GoodsType())
            WinSoft.GoodsPack = ReadTable(ws.GET_GoodsPack())
            CurrentMessage.Text = "就绪"
        Catch ex As Exception
            CurrentMessage.Text = "网络连接失败"
            MessageBox.Show("网络连接失败,请与系统管理员联系!")
        End Try
    End Sub

    ''' <summary>
    ''' Asks the member's name and password. An empty name, or a wrong name or password, goes on
    ''' unsigned.
    ''' </summary>
    Private Sub SignIn()
        ' InputBox gives an empty string both for Cancel and for no input, so either one leaves
        ' the program unsigned without asking for a password.
        Dim NameStr As String = InputBox("请输入用户名", "会员登录")
        If NameStr = "" Then
            Exit Sub
        End If
        Dim Password As String = InputBox("请输入密码", "会员登录")
        Dim ws As Jaltabex.WebService = Service()
        ' An empty ID means the name or password was refused. The WinSoft fields are written only
        ' after a non-empty ID, so a failed attempt keeps whatever they held.
        Dim ID As String = ws.Login_Member(NameStr, Password)
        If ID = "" Then
            MessageBox.Show("用户名或密码错误")
            Exit Sub
        End If
        WinSoft.UserName = NameStr
        WinSoft.UserPassword = Password
        WinSoft.RndUserID = ID
        WinSoft.RndPassword = BaseModule.Md5(Password)
        ' RndUserID and RndPassword must be set before these two calls, which send the session ID
        ' and the Md5 text instead of the plain password.
        CurrentNameStr.Text = ws.Get_MemberNameStr(WinSoft.RndUserID, WinSoft.RndPassword)
        CurrentPotence.Text = ws.Get_MemberPotence(WinSoft.RndUserID, WinSoft.RndPassword)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        CurrentTime.Text = Now.ToString
    End Sub

    ''' <summary>
    ''' Shows the listings of one kind (0 all, 1 车源, 2 货源, 7 物流公司), only member SqlShop's
    ''' when it isn't empty.
    ''' </summary>
    Private Sub ShowList(ByVal Action As Integer, ByVal SqlShop As String)
        CurrentMessage.Text = "正在读取信息..."
        Try
            Dim List As DataTable = ReadTable(Service().GET_CarList(Action, SqlShop, 0, 0))
            DataGridView1.DataSource = List
            ' DataGridViewInit runs after binding because it sets full-row single selection and
            ' selects the first bound row, or none when the table is empty.
            WinSoft.DataGridViewInit(DataGridView1)
            ' An answer with no rows still reaches here through ReadTable's empty table, giving "共
            ' 0 条信息".
            CurrentMessage.Text = "共 " & List.Rows.Count & " 条信息"
        Catch ex As Exception
            CurrentMessage.Text = "网络连接失败"
            MessageBox.Show("网络连接失败,请与系统管理员联系!")
        End Try
    End Sub

    ''' <summary>
    ''' The signed-in member's own listings of one kind.
    ''' </summary>
    Private Sub ShowOwn(ByVal Action As Integer)
        ' UserName is non-empty only after a successful SignIn, and 注销用户 clears it, so it tells
        ' whether someone is signed in.
        If WinSoft.UserName = "" Then
            MessageBox.Show("请先登录")
        Else
            ShowList(Action, WinSoft.UserName)
        End If
    End Sub

    Private Sub 综合信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 综合信息ToolStripMenuItem.Click
        ShowList(0, "")
    End Sub

    Private Sub 车源信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 车源信息ToolStripMenuItem.Click
        ShowList(1, "")
    End Sub

    Private Sub 货源信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 货源信息ToolStripMenuItem.Click
        ShowList(2, "")
    End Sub

    Private Sub 物流公司ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 物流公司ToolStripMenuItem.Click
        ShowList(7, "")
    End Sub

    Private Sub 已发车源管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 已发车源管理ToolStripMenuItem.Click
        ShowOwn(1)
    End Sub

    Private Sub 已发货源管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 已发货源管理ToolStripMenuItem.Click
        ShowOwn(2)
    End Sub

    Private Sub 发布货源ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 发布货源ToolStripMenuItem.Click
        GoodsAdd.Show()
    End Sub

    Private Sub 发布车源ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 发布车源ToolStripMenuItem.Click
        CarAdd.Show()
    End Sub

    Private Sub 注销用户ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 注销用户ToolStripMenuItem.Click
        ' The member state is cleared before asking again, so a cancelled or refused new sign-in
        ' leaves the program signed out rather than signed in as the previous member.
        WinSoft.UserName = ""
        WinSoft.UserPassword = ""
        WinSoft.RndUserID = ""
        WinSoft.RndPassword = ""
        CurrentNameStr.Text = ""
        CurrentPotence.Text = ""
        Try
            SignIn()
        Catch ex As Exception
            MessageBox.Show("网络连接失败,请与系统管理员联系!")
        End Try
    End Sub

    Private Sub 退出系统ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出系统ToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts a program or opens a page in the browser; a failure is shown, not thrown.
    ''' </summary>
    Private Sub Open(ByVal FileName As String)
        Try
            ' Both a program name such as calc.exe and a page address come through here. Any
            ' exception from starting it is shown with FileName as the caption instead of reaching
            ' the menu handler.
            System.Diagnostics.Process.Start(FileName)
        Catch ex As Exception
            MessageBox.Show(ex.Message, FileName)
        End Try
    End Sub

    Private Sub 计算器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 计算器ToolStripMenuItem.Click
        Open("calc.exe")
    End Sub

    Private Sub 计事本ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 计事本ToolStripMenuItem.Click
        Open("notepad.exe")
    End Sub

    ''' <summary>
    ''' Each query opens its page on the configured site.
    ''' </summary>
    Private Sub 查询ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 电子地图ToolStripMenuItem.Click, 天气查询ToolStripMenuItem.Click, 手机号查询ToolStripMenuItem.Click, 违章积分查询ToolStripMenuItem.Click, 城市线路查询ToolStripMenuItem.Click, 高速公路查询ToolStripMenuItem.Click, 路况信息查询ToolStripMenuItem.Click
        Dim Page As String = ""
        ' Select Case True runs the first Case whose test is True, which is the item that raised
        ' Click. Each item in the Handles list has its own case, so Page is always set; 天气查询, for
        ' example, opens WinSoft.Url & "Tools/Weather.aspx".
        Select Case True
            Case sender Is 电子地图ToolStripMenuItem
                Page = "Map.aspx"
            Case sender Is 天气查询ToolStripMenuItem
                Page = "Weather.aspx"
            Case sender Is 手机号查询ToolStripMenuItem
                Page = "Mobile.aspx"
            Case sender Is 违章积分查询ToolStripMenuItem
                Page = "Violation.aspx"
            Case sender Is 城市线路查询ToolStripMenuItem
                Page = "CityLine.aspx"
            Case sender Is 高速公路查询ToolStripMenuItem
                Page = "Highway.aspx"
            Case sender Is 路况信息查询ToolStripMenuItem
                Page = "RoadInfo.aspx"
        End Select
        Open(WinSoft.Url & "Tools/" & Page)
    End Sub

    Private Sub 联系客服ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 联系客服ToolStripMenuItem.Click
        MessageBox.Show(WinSoft.Salesman, "联系客服")
    End Sub

    Private Sub 关于软件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于软件ToolStripMenuItem.Click
        MessageBox.Show(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString, "关于软件")
    End Sub

End Class
