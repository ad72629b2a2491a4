Partial Public Class GoodsAdd
    Inherits System.Windows.Forms.Form

#Region "不限车型"

    ''' <summary>
    ''' Each handler appends the clicked item's own caption, so the inserted phrase always matches
    ''' the menu label and changing the label changes the text. Existing notes are kept because the
    ''' handler appends rather than replaces.
    ''' </summary>
    Private Sub 车型不限ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 车型不限ToolStripMenuItem.Click
        ' No separator is added, so consecutive phrases run together. Clicking the same item twice
        ' inserts the phrase twice.
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    Private Sub 吨位不限ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 吨位不限ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

#End Region

#Region "随车装，马上装"

    Private Sub 随车装ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 随车装ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    Private Sub 马上装车ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 马上装车ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    Private Sub 今天订货明早装车ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 今天订货明早装车ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    Private Sub 晚上也可装车ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 晚上也可装车ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

#End Region

#Region "装车付一半运费货到付清，货到就卸"

    Private Sub 装车付一半运费货到付清ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 装车付一半运费货到付清ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

    Private Sub 货到就卸不压车ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 货到就卸不压车ToolStripMenuItem.Click
        TextBox2.Text = TextBox2.Text & CType(sender, ToolStripMenuItem).Text
    End Sub

#End Region

End Class
