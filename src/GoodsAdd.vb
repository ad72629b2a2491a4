Partial Public Class GoodsAdd
    Inherits System.Windows.Forms.Form

#Region "不限车型"

    ''' <summary>
    ''' Each handler appends the clicked item's own caption, so the inserted phrase always matches
    ''' the menu label and changing the label changes the text. Existing notes are kept because the
    ''' handler appends rather than replaces.
    ''' </summary>
    Private Sub 车型不限ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 车型不限ToolStripMenuItem.Click,
            轻货ToolStripMenuItem.Click, 重货ToolStripMenuItem.Click, 抛货ToolStripMenuItem.Click, 零担ToolStripMenuItem.Click,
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
            集装箱车ToolStripMenuItem.Click, 有车速联系ToolStripMenuItem.Click, 价格面议ToolStripMenuItem.Click, 价高急走ToolStripMenuItem.Click,
            价格好商量ToolStripMenuItem.Click, 求多部车ToolStripMenuItem.Click, 煤炭ToolStripMenuItem.Click, 焦炭ToolStripMenuItem.Click,
            玻璃ToolStripMenuItem.Click, 铁粉ToolStripMenuItem.Click, 硅铁ToolStripMenuItem.Click, 电石ToolStripMenuItem.Click,
            油漆ToolStripMenuItem.Click, 卷纸ToolStripMenuItem.Click, 毛发ToolStripMenuItem.Click, 桃ToolStripMenuItem.Click,
            梨ToolStripMenuItem.Click, 苹果ToolStripMenuItem.Click, 香蕉ToolStripMenuItem.Click, 菠萝ToolStripMenuItem.Click,
            桔子ToolStripMenuItem.Click, 甘蔗ToolStripMenuItem.Click, 葡萄ToolStripMenuItem.Click, 西瓜ToolStripMenuItem.Click,
            哈密瓜ToolStripMenuItem.Click, 牛ToolStripMenuItem.Click, 羊ToolStripMenuItem.Click, 猪ToolStripMenuItem.Click,
            马ToolStripMenuItem.Click, 小麦ToolStripMenuItem.Click, 大米ToolStripMenuItem.Click, 大豆ToolStripMenuItem.Click,
            玉米ToolStripMenuItem.Click, 其他豆类ToolStripMenuItem.Click, 白菜ToolStripMenuItem.Click, 萝卜ToolStripMenuItem.Click,
            土豆ToolStripMenuItem.Click, 无葱ToolStripMenuItem.Click, 大葱ToolStripMenuItem.Click, 大蒜ToolStripMenuItem.Click,
            豆角ToolStripMenuItem.Click, 青椒ToolStripMenuItem.Click, 黄瓜ToolStripMenuItem.Click, 番茄ToolStripMenuItem.Click
        ' No separator is added, so consecutive phrases run together. Clicking the same item twice
        ' inserts the phrase twice.
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    ''' <summary>
    ''' Appends its caption to 详细说明 exactly as the shared handler above does, with no separator, but
    ''' is wired on its own rather than through that Handles list.
    ''' </summary>
    Private Sub 吨位不限ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 吨位不限ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

#End Region

#Region "随车装，马上装"

    ''' <summary>
    ''' The loading phrases in this region go into TextBox2. Button1_Click later sends that box as
    ''' the goods description, so anything picked here is published word for word.
    ''' </summary>
    Private Sub 随车装ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 随车装ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    Private Sub 马上装车ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 马上装车ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    ''' <summary>
    ''' The caption is inserted as one fixed phrase with no trailing punctuation, so a following
    ''' phrase or key press starts immediately after it.
    ''' </summary>
    Private Sub 今天订货明早装车ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 今天订货明早装车ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    Private Sub 晚上也可装车ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 晚上也可装车ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

#End Region

#Region "装车付一半运费货到付清，货到就卸"

    ''' <summary>
    ''' Payment and unloading terms are appended the same way. Nothing stops a user from adding
    ''' conflicting terms, and both are sent.
    ''' </summary>
    Private Sub 装车付一半运费货到付清ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 装车付一半运费货到付清ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    Private Sub 货到就卸不压车ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 货到就卸不压车ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

#End Region

    ''' <summary>
    ''' Closes the form without calling the service, so any typed or selected input is discarded
    ''' with no confirmation.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Publishes the form in one pass. It turns each combo's displayed name into an id, joins the
    ''' ticked notes, and sends everything in a single GoodsAdd call. Success shows a message and
    ''' closes the form. Any exception inside the Try leaves the form open with its inputs intact,
    ''' so the user can press again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Created outside the Try, so an exception from the proxy constructor is not turned into
        ' the failure message below.
        Dim ws As New Jaltabex.WebService
        Try
            ' The endpoint is built by plain string concatenation, so WinSoft.Url must already end
            ' with a path separator for the relative service path to join correctly.
            ws.Url = WinSoft.Url & "Soft/WebService.asmx"
            ' Ids are looked up by the combo's displayed text. GoodsAdd_Load fills these combos
            ' from the same NameStr columns, so text and table rows stay in step.
            Dim scityid As String = WinSoft.NameId(WinSoft.City, ComboBox1.Text)
            Dim scitysubid As String = WinSoft.NameId(WinSoft.SubCity, ComboBox2.Text)
            Dim ecityid As String = WinSoft.NameId(WinSoft.City, ComboBox3.Text)
            Dim ecitysubid As String = WinSoft.NameId(WinSoft.SubCity, ComboBox4.Text)
            ' The numbering is crossed: ComboBox6 holds goods types and ComboBox5 holds packaging.
            ' This matches how GoodsAdd_Load fills them.
            Dim typeid As String = WinSoft.NameId(WinSoft.GoodsType, ComboBox6.Text)
            Dim packid As String = WinSoft.NameId(WinSoft.GoodsPack, ComboBox5.Text)
            ' The captions of the ticked 注意事项 boxes.
            Dim notes As String = ""
            ' The fixed array order sets the order of the joined captions, whatever order the
            ' boxes were ticked in. For example, ticking CheckBox4 and then CheckBox2 gives
            ' "caption2,caption4". Ticking none gives "".
            For Each box As CheckBox In New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4}
                If box.Checked Then
                    ' A comma goes in only once notes is non-empty, so there is no leading comma.
                    ' For example, "" becomes "A", then "A" becomes "A,B".
                    notes = notes & IIf(notes = "", "", ",") & box.Text
                End If
            Next
            ' The proxy takes the cities in its own order: StartCity, StopCity, StartSubCity, StopSubCity.
            ws.GoodsAdd(BaseModule.NewGUID(), "Add", "", "", Me.TextBox3.Text, Me.TextBox5.Text, typeid, Me.TextBox2.Text, WinSoft.RndUserID, Me.TextBox8.Text, Me.TextBox4.Text, Me.DateTimePicker1.Value.ToString("yyyy-MM-dd"), notes, "", Me.TextBox8.Text, Me.TextBox7.Text, "", Me.TextBox9.Text, packid, scityid, ecityid, scitysubid, ecitysubid)
            ' Reached only when the service call returned without throwing, so the form closes
            ' only after a successful send.
            MessageBox.Show("发布成功")
            Me.Close()
        Catch ex As Exception
            ' Every exception lands here with the same network message, including failures from
            ' the NameId lookups or the URL, not only connection errors.
            MessageBox.Show("网络连接失败,请与系统管理员联系!")
        End Try
    End Sub

    ''' <summary>
    ''' Each combo gets a placeholder at index 0, followed by the table rows, so item i+1 is row i.
    ''' Setting SelectedIndex on ComboBox1 and ComboBox3 raises SelectedIndexChanged, which runs
    ''' City_SelectedIndexChanged and fills the sub-city combos for the placeholder.
    ''' </summary>
    Private Sub GoodsAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("请选择城市")
        ComboBox3.Items.Add("请选择城市")
        ' Start and destination cities are filled from the same table in the same order, so both
        ' lists show identical choices.
        For i As Integer = 0 To WinSoft.City.Rows.Count - 1
            ComboBox1.Items.Add(WinSoft.City.Rows(i).Item("NameStr"))
            ComboBox3.Items.Add(WinSoft.City.Rows(i).Item("NameStr"))
        Next
        ComboBox1.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        ComboBox5.Items.Add("请选择")
        For i As Integer = 0 To WinSoft.GoodsPack.Rows.Count - 1
            ComboBox5.Items.Add(WinSoft.GoodsPack.Rows(i).Item("NameStr"))
        Next
        ComboBox5.SelectedIndex = 0
        ComboBox6.Items.Add("请选择")
        For i As Integer = 0 To WinSoft.GoodsType.Rows.Count - 1
            ComboBox6.Items.Add(WinSoft.GoodsType.Rows(i).Item("NameStr"))
        Next
        ComboBox6.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' One handler serves both city pickers and passes the changed combo with its partner.
    ''' ComboBox1 pairs with ComboBox2, and ComboBox3 pairs with ComboBox4.
    ''' </summary>
    Private Sub City_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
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
        ' Thirty keys, Button3 to Button32, share this handler. The caption is cast from a Button,
        ' so only buttons can be wired here.
        TextBox2.Text = TextBox2.Text & CType(sender, Button).Text
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' Appends a single space, the only separator the keyboard offers.
        TextBox2.Text = TextBox2.Text & " "
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Clears the whole description at once, including phrases inserted from menus, with no
        ' undo.
        TextBox2.Text = ""
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' The guard keeps Substring from getting a negative length on an empty box. "零担车" becomes
        ' "零担", and an empty box stays unchanged.
        If TextBox2.Text.Length > 0 Then
            TextBox2.Text = TextBox2.Text.Substring(0, TextBox2.Text.Length - 1)
        End If
    End Sub

    ''' <summary>
    ''' Each bracketed key opens its own menu below itself.
    ''' </summary>
    Private Sub MenuKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click, Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click
        ' The point (0, Height) is in the button's own coordinates, so the menu opens at its
        ' bottom-left corner. Each wired button must have a ContextMenuStrip assigned, or this
        ' line throws.
        Dim Key As Button = CType(sender, Button)
        Key.ContextMenuStrip.Show(Key, New Point(0, Key.Height))
    End Sub

#End Region

End Class
