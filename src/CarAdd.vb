Partial Public Class CarAdd
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ws As New Jaltabex.WebService
        Try
            ' WinSoft.Url must end with a path separator, because the relative path is appended
            ' directly.
            ws.Url = WinSoft.Url & "Soft/WebService.asmx"
            Dim s As String = ""
            Dim c As Integer
            ' The route text joins origin city and sub-city, "到", then destination city and
            ' sub-city, for example "A" & "B" & "到" & "C" & "D".
            Dim t2 As String = ComboBox1.Text & ComboBox2.Text & "到" & ComboBox3.Text & ComboBox4.Text
            Dim u As String = WinSoft.RndUserID
            ' The 0-based index becomes a 1-based code, stored as a string through implicit
            ' conversion. Index 2 is sent as "3".
            Dim carbq As String = ComboBox6.SelectedIndex + 1
            Dim ss() As DataRow
            Dim scityid As String = ""
            Dim scitysubid As String = ""
            Dim ecityid As String = ""
            Dim ecitysubid As String = ""
            ' Single quotes are doubled so a name containing one still forms a valid
            ' DataTable.Select filter. If no row matches, such as for the placeholder entry, the
            ' id stays "" and is sent empty.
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


            ss = WinSoft.CarStyle.Select("NameStr='" & ComboBox5.Text.Replace("'", "''") & "'")
            If ss.Length > 0 Then
                s = ss(0).Item("id")
            End If
            ' Only the two states of RadioButton1 are sent: checked gives 1, otherwise 0.
            If Me.RadioButton1.Checked = True Then
                c = 1
            Else
                c = 0
            End If
            ' Arguments are positional and must keep the web method's parameter order. A new GUID
            ' is made on every click, so each press sends a separate listing.
            ws.CarAdd(BaseModule.NewGUID(), "Add", Me.TextBox3.Text, "", t2, c, s, Me.TextBox2.Text, u, Me.TextBox4.Text, Me.TextBox8.Text, Me.TextBox9.Text, Me.TextBox7.Text, Me.TextBox6.Text, Me.TextBox5.Text, carbq, scityid, scitysubid, ecityid, ecitysubid, "", Me.TextBox1.Text)
            MessageBox.Show("发布成功")
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("网络连接失败,请与系统管理员联系!")
        End Try
    End Sub

    Private Sub CarAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The placeholder takes index 0, so City row i appears at combo index i + 1.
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
        ' ComboBox6 must already hold items, or setting index 0 throws.
        ComboBox6.SelectedIndex = 0

    End Sub
End Class
