Imports LORNETOR.My

Public Class PublishTests

    ''' <summary>Main signed in as demo, its tables filled from Server.</summary>
    Private Shared Function SignedInMain() As Main
        Dim Form As Main = MyProject.Forms.Main
        Answering(New Object() {"demo", "demo123"}, Sub() Form.Show())
        Return Form
    End Function

    <Fact>
    Public Sub CarAddPublishesWhatWasEntered()
        Using Server As New StubServer
            Dim Main As Main = SignedInMain()
            Assert.Equal("张三", Main.CurrentNameStr.Text)
            Main.发布车源ToolStripMenuItem.PerformClick()
            Dim Form As CarAdd = MyProject.Forms.CarAdd
            Form.ComboBox1.SelectedItem = "上海"
            Assert.Equal(New Object() {"请选择区县", "浦东新区", "嘉定区"}, Form.ComboBox2.Items.Cast(Of Object).ToArray)
            Form.ComboBox2.SelectedItem = "嘉定区"
            Form.ComboBox3.SelectedItem = "郑州"
            Form.ComboBox4.SelectedItem = "金水区"
            Form.ComboBox5.SelectedItem = "平板车"
            Form.ComboBox6.SelectedIndex = 1
            Form.TextBox3.Text = "豫A12345"
            Form.TextBox2.Text = "回程车"
            Form.TextBox7.Text = "13800000000"
            Dim Shown = Answering(New Object() {DialogResult.OK}, Sub() Form.Button1.PerformClick())
            Assert.Equal("发布成功", Shown.Single)
            Dim Row As DataRow = Server.Listings().Rows.Cast(Of DataRow).Single
            Assert.Equal("1", Row("Kind"))
            Assert.Equal("demo", Row("MemberName"))
            Assert.Equal("上海嘉定区到郑州金水区", Row("NameStr"))
            Assert.Equal("豫A12345", Row("NumberStr"))
            Assert.Equal("回程车", Row("ContentDate"))
            Assert.Equal("13800000000", Row("TEl"))
            Assert.Equal("2", Row("Classification"))
            Assert.Equal("2", Row("CarType"))
            Assert.Equal(New Object() {"2", "202", "4", "401"}, New Object() {Row("StartCity"), Row("StartSubCity"), Row("StopCity"), Row("StopSubCity")})
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GoodsAddPublishesWhatWasEntered()
        Using Server As New StubServer
            Dim Main As Main = SignedInMain()
            Main.发布货源ToolStripMenuItem.PerformClick()
            Dim Form As GoodsAdd = MyProject.Forms.GoodsAdd
            Form.ComboBox1.SelectedItem = "北京"
            Form.ComboBox2.SelectedItem = "海淀区"
            Form.ComboBox3.SelectedItem = "广州"
            Form.ComboBox4.SelectedItem = "番禺区"
            Form.ComboBox5.SelectedItem = "木箱"
            Form.ComboBox6.SelectedItem = "设备"
            Form.TextBox3.Text = "机床"
            Form.TextBox4.Text = "5"
            Form.TextBox5.Text = "12"
            Form.TextBox9.Text = "20"
            Form.TextBox8.Text = "王五"
            Form.TextBox7.Text = "13900000000"
            Form.TextBox2.Text = "急走"
            Form.CheckBox2.Checked = True
            Form.CheckBox4.Checked = True
            Form.DateTimePicker1.Value = New Date(2027, 1, 31)
            Dim Shown = Answering(New Object() {DialogResult.OK}, Sub() Form.Button1.PerformClick())
            Assert.Equal("发布成功", Shown.Single)
            Assert.True(Form.IsDisposed)
            Dim Row As DataRow = Server.Listings().Rows.Cast(Of DataRow).Single
            Assert.Equal("2", Row("Kind"))
            Assert.Equal("demo", Row("MemberName"))
            Dim Expected As New Dictionary(Of String, String) From {
                {"NameStr", "机床"}, {"Quantity", "5"}, {"Weight", "12"}, {"Size", "20"}, {"RealName", "王五"}, {"Contact", "王五"},
                {"TEl", "13900000000"}, {"ContentDate", "急走"}, {"Notes", "防潮,危险品"}, {"ValidDate", "2027-01-31"},
                {"Classification", "3"}, {"Package", "2"}, {"StartCity", "1"}, {"StartSubCity", "102"}, {"StopCity", "3"}, {"StopSubCity", "302"},
                {"NumberStr", ""}, {"Remark", ""}, {"CompanyName", ""}, {"Phone", ""}, {"Action", "Add"}}
            For Each Pair In Expected
                Assert.Equal(Pair.Key & "=" & Pair.Value, Pair.Key & "=" & Row(Pair.Key))
            Next
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ServerDownShowsFailureAndStoresNothing()
        Dim Form As GoodsAdd
        Dim Listings As String
        Using Server As New StubServer
            SignedInMain().发布货源ToolStripMenuItem.PerformClick()
            Form = MyProject.Forms.GoodsAdd
            Listings = Server.ListingsFile
        End Using
        Dim Shown = Answering(New Object() {DialogResult.OK}, Sub() Form.Button1.PerformClick())
        Assert.Equal("网络连接失败,请与系统管理员联系!", Shown.Single)
        Assert.False(File.Exists(Listings))
        Assert.False(Form.IsDisposed)
        MyProject.Forms.Main.Close()
    End Sub

    <Fact>
    Public Sub KeypadComposesText()
        Using Form As New CarAdd
            Form.Show()
            Form.Button41.PerformClick()
            Assert.Equal("", Form.TextBox2.Text)
            For Each Key As Button In New Button() {Form.Button25, Form.Button5, Form.Button33, Form.Button12, Form.Button30, Form.Button18}
                Key.PerformClick()
            Next
            Assert.Equal("到2 9吨>", Form.TextBox2.Text)
            Form.Button41.PerformClick()
            Assert.Equal("到2 9吨", Form.TextBox2.Text)
            Form.冷藏车ToolStripMenuItem.PerformClick()
            Form.米ToolStripMenuItem3.PerformClick()
            Assert.Equal("到2 9吨冷藏车7-8米", Form.TextBox2.Text)
            Form.Button35.PerformClick()
            Assert.Equal("", Form.TextBox2.Text)
        End Using
        Using Form As New GoodsAdd
            Form.Show()
            Form.Button19.PerformClick()
            Form.轻货ToolStripMenuItem.PerformClick()
            Form.随车装ToolStripMenuItem.PerformClick()
            Assert.Equal("急轻货随车装", Form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BracketKeyOpensItsMenu()
        Using Form As New GoodsAdd
            Form.Show()
            Form.Button37.PerformClick()
            Assert.True(Form.ContextMenuStrip3.Visible)
            Form.ContextMenuStrip3.Close()
        End Using
    End Sub

End Class
