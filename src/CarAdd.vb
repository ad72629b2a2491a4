' Form for publishing a vehicle listing to a web service. On load it fills the start and end city
' lists and the vehicle style list from the WinSoft tables. Choosing a city refills the matching
' sub-city list through WinSoft.SubCityFill. On submit, Button1 turns the chosen names into ids
' with DataTable lookups, builds a route string and sends everything to the service's CarAdd in
' one call. An on-screen keyboard and phrase menus let the user build the text in TextBox2 without
' a physical keyboard, always appending at the end of that text.
Partial Public Class CarAdd
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ws As New Jaltabex.WebService
        Try
            ' The service address is set before any lookup, so every call in this handler goes to
            ' the Soft/WebService.asmx path under WinSoft.Url.
            ws.Url = WinSoft.Url & "Soft/WebService.asmx"
            Dim styleid As String = ""
            Dim state As Integer
            ' The route is start city + start sub-city, then "到", then end city + end sub-city.
            ' For example, "A", "B", "C" and "D" give "AB到CD". An empty sub-city box contributes
            ' nothing.
            Dim route As String = ComboBox1.Text & ComboBox2.Text & "到" & ComboBox3.Text & ComboBox4.Text
            ' The value is the one-based position of the ComboBox6 choice, turned into a string.
            ' Index 0 gives "1", and no selection (-1) gives "0".
            Dim carbq As String = ComboBox6.SelectedIndex + 1
            Dim ss() As DataRow
            Dim scityid As String = ""
            Dim scitysubid As String = ""
            Dim ecityid As String = ""
            Dim ecitysubid As String = ""
            ' Each lookup doubles single quotes because DataTable.Select filters use quoted string
            ' literals. Only the first matching row is used. When no row matches, the id stays an
            ' empty string and is still sent.
            ss = WinSoft.City.Select("NameStr='" & ComboBox1.Text.Replace("'", "''") & "'")
            If ss.Length > 0 Then
                scityid = ss(0).Item("id")
            End If
            ss = WinSoft.SubCity.Select("NameStr='" & ComboBox2.Text.Replace("'", "''") & "'")
            If ss.Length > 0 Then
                scitysubid = ss(0).Item("id")
            End If
            ss = WinSoft.City.Select("NameStr='" & ComboBox3.Text.Replace("'", "''") & "'")
            If ss.Length > 0 Then
                ecityid = ss(0).Item("id")
            End If
            ss = WinSoft.SubCity.Select("NameStr='" & ComboBox4.Text.Replace("'", "''") & "'")
            If ss.Length > 0 Then
                ecitysubid = ss(0).Item("id")
            End If


            ' The style id follows the same rule: an unmatched name, such as the placeholder,
            ' leaves styleid empty.
            ss = WinSoft.CarStyle.Select("NameStr='" & ComboBox5.Text.Replace("'", "''") & "'")
            If ss.Length > 0 Then
                styleid = ss(0).Item("id")
            End If
            ' The state flag is 1 when RadioButton1 is checked and 0 for any other choice.
            If Me.RadioButton1.Checked = True Then
                state = 1
            Else
                state = 0
            End If
            ' Each submission gets a fresh GUID and the "Add" action. The arguments are
            ' positional, so their order must match the service's CarAdd parameter list exactly.
            ws.CarAdd(BaseModule.NewGUID(), "Add", Me.TextBox3.Text, "", route, state, styleid, Me.TextBox2.Text, WinSoft.RndUserID, Me.TextBox4.Text, Me.TextBox8.Text, Me.TextBox9.Text, Me.TextBox7.Text, Me.TextBox6.Text, Me.TextBox5.Text, carbq, scityid, scitysubid, ecityid, ecitysubid, "", Me.TextBox1.Text)
            ' The confirmation and close are reached only if CarAdd returned without throwing.
            MessageBox.Show("发布成功")
            Me.Close()
        Catch ex As Exception
            ' Any exception in the Try block, including a failed lookup or conversion, shows the
            ' same network-failure message. The form stays open with its inputs intact.
            MessageBox.Show("网络连接失败,请与系统管理员联系!")
        End Try
    End Sub

    ''' <summary>
    ''' A placeholder goes at index 0 of each list, followed by the names in table row order.
    ''' Setting SelectedIndex to 0 on ComboBox1 and ComboBox3 raises SelectedIndexChanged, so the
    ''' sub-city lists are filled during load.
    ''' </summary>
    Private Sub CarAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("请选择城市")

        ComboBox3.Items.Add("请选择城市")
        For i As Integer = 0 To WinSoft.City.Rows.Count - 1
            ComboBox1.Items.Add(WinSoft.City.Rows(i).Item("NameStr"))

            ComboBox3.Items.Add(WinSoft.City.Rows(i).Item("NameStr"))
        Next
        ComboBox1.SelectedIndex = 0

        ComboBox3.SelectedIndex = 0
        ComboBox5.Items.Add("请选择")
        For i As Integer = 0 To WinSoft.CarStyle.Rows.Count - 1
            ComboBox5.Items.Add(WinSoft.CarStyle.Rows(i).Item("NameStr"))
        Next
        ComboBox5.SelectedIndex = 0
        ' ComboBox6 gets no items here, so index 0 relies on items the form already holds.
        ComboBox6.SelectedIndex = 0

    End Sub
    Private Sub City_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        ' One handler serves both city boxes: the start city fills ComboBox2 and the end city
        ' fills ComboBox4.
        WinSoft.SubCityFill(sender, If(sender Is ComboBox1, ComboBox2, ComboBox4))
    End Sub

#Region "键盘"

    ''' <summary>
    ''' Each character key appends its caption to 详细说明.
    ''' </summary>
    Private Sub Key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click,
            Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click,
            Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click,
            Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click,
            Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click
        ' Captions are always added at the end of the text, whatever the caret position.
        TextBox2.Text = TextBox2.Text & CType(sender, Button).Text
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        TextBox2.Text = TextBox2.Text & " "
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        TextBox2.Text = ""
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        If TextBox2.Text.Length > 0 Then
            ' The length check keeps Substring from receiving a negative length when the text is
            ' empty.
            TextBox2.Text = TextBox2.Text.Substring(0, TextBox2.Text.Length - 1)
        End If
    End Sub

    ''' <summary>
    ''' Each bracketed key opens its own menu below itself.
    ''' </summary>
    Private Sub MenuKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click, Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click
        Dim Key As Button = CType(sender, Button)
        ' The menu opens at offset (0, Height), which is the key's lower-left corner. Every key
        ' wired here must have a ContextMenuStrip, or the call fails on Nothing.
        Key.ContextMenuStrip.Show(Key, New Point(0, Key.Height))
    End Sub

#End Region

    ''' <summary>
    ''' Each phrase item appends its caption to 详细说明.
    ''' </summary>
    Private Sub Phrase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 轻货ToolStripMenuItem.Click, 重货ToolStripMenuItem.Click, 抛货ToolStripMenuItem.Click, 零担ToolStripMenuItem.Click,
            设备ToolStripMenuItem.Click, 事故车ToolStripMenuItem.Click, 原料ToolStripMenuItem.Click, 饲料ToolStripMenuItem.Click,
            配件ToolStripMenuItem.Click, 矿产ToolStripMenuItem.Click, 仪器ToolStripMenuItem.Click, 电器ToolStripMenuItem.Click,
            家具ToolStripMenuItem.Click, 建材ToolStripMenuItem.Click, 钢材ToolStripMenuItem.Click, 木材ToolStripMenuItem.Click,
            铸件ToolStripMenuItem.Click, 药材ToolStripMenuItem.Click, 医药ToolStripMenuItem.Click, 食品ToolStripMenuItem.Click,
            农产品ToolStripMenuItem.Click, 畜产品ToolStripMenuItem.Click, 米以下ToolStripMenuItem.Click, 米ToolStripMenuItem.Click,
            米ToolStripMenuItem1.Click, 米ToolStripMenuItem2.Click, 米ToolStripMenuItem3.Click, 米ToolStripMenuItem4.Click,
            米ToolStripMenuItem5.Click, 米ToolStripMenuItem6.Click, 米ToolStripMenuItem7.Click, 米ToolStripMenuItem8.Click,
            米ToolStripMenuItem9.Click, 米以上ToolStripMenuItem.Click, 挂车ToolStripMenuItem.Click, 半挂车ToolStripMenuItem.Click,
            单桥车ToolStripMenuItem.Click, 双桥车ToolStripMenuItem.Click, 高栏车ToolStripMenuItem.Click, 平板车ToolStripMenuItem.Click,
            保温车ToolStripMenuItem.Click, 冷藏车ToolStripMenuItem.Click, 棉被车ToolStripMenuItem.Click, 小货车ToolStripMenuItem.Click,
            大货车ToolStripMenuItem.Click, 封闭车ToolStripMenuItem.Click, 半封闭车ToolStripMenuItem.Click, 自卸车ToolStripMenuItem.Click,
            起重车ToolStripMenuItem.Click, 避震车ToolStripMenuItem.Click, 大篷车ToolStripMenuItem.Click, 罐车ToolStripMenuItem.Click,
            集装箱车ToolStripMenuItem.Click, 价格面议ToolStripMenuItem.Click, 价格好商量ToolStripMenuItem.Click, 随时发车ToolStripMenuItem.Click,
            下雨也能装ToolStripMenuItem.Click, 晚上也能装ToolStripMenuItem.Click, 有货速联系ToolStripMenuItem.Click, 煤炭ToolStripMenuItem.Click,
            焦炭ToolStripMenuItem.Click, 玻璃ToolStripMenuItem.Click, 铁粉ToolStripMenuItem.Click, 硅铁ToolStripMenuItem.Click,
            电石ToolStripMenuItem.Click, 油漆ToolStripMenuItem.Click, 卷纸ToolStripMenuItem.Click, 毛发ToolStripMenuItem.Click,
            桃ToolStripMenuItem.Click, 梨ToolStripMenuItem.Click, 苹果ToolStripMenuItem.Click, 香蕉ToolStripMenuItem.Click,
            菠萝ToolStripMenuItem.Click, 桔子ToolStripMenuItem.Click, 甘蔗ToolStripMenuItem.Click, 葡萄ToolStripMenuItem.Click,
            西瓜ToolStripMenuItem.Click, 哈密瓜ToolStripMenuItem.Click, 牛ToolStripMenuItem.Click, 羊ToolStripMenuItem.Click,
            猪ToolStripMenuItem.Click, 马ToolStripMenuItem.Click, 小麦ToolStripMenuItem.Click, 大米ToolStripMenuItem.Click,
            大豆ToolStripMenuItem.Click, 玉米ToolStripMenuItem.Click, 其他豆类ToolStripMenuItem.Click, 白菜ToolStripMenuItem.Click,
            萝卜ToolStripMenuItem.Click, 土豆ToolStripMenuItem.Click, 无葱ToolStripMenuItem.Click, 大葱ToolStripMenuItem.Click,
            大蒜ToolStripMenuItem.Click, 豆角ToolStripMenuItem.Click, 青椒ToolStripMenuItem.Click, 黄瓜ToolStripMenuItem.Click,
            番茄ToolStripMenuItem.Click
        ' Phrases are joined with no separator, so picking "轻货" and then "重货" gives "轻货重货". The
        ' space key (Button33) supplies spacing.
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

End Class
