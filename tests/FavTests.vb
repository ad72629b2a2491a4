Public Class FavTests

    <Fact>
    Public Sub AddFavAnsweredYesStoresRowAndMenuItem()
        NewAppFolder()
        Dim Before As Integer = LORNETOR.My.MyProject.Forms.Main.我收藏的物流公司ToolStripMenuItem.DropDownItems.Count
        Dim Text As String = AnswerBox(DialogResult.Yes, Sub() WinSoft.AddFav("a1b2c3d4", "顺达物流", 7))
        Assert.Equal("请问您是否要收藏", Text)
        Dim Rows As DataTable = BaseModule.SQLTable("SELECT ID, NameStr, CreatedDate, DType FROM Fav")
        Assert.Equal(1, Rows.Rows.Count)
        Assert.Equal("a1b2c3d4", Rows.Rows(0)("ID"))
        Assert.Equal("顺达物流", Rows.Rows(0)("NameStr"))
        Assert.Equal(7, CInt(Rows.Rows(0)("DType")))
        Assert.Equal(Today, CDate(Rows.Rows(0)("CreatedDate")).Date)
        Dim Items As ToolStripItemCollection = LORNETOR.My.MyProject.Forms.Main.我收藏的物流公司ToolStripMenuItem.DropDownItems
        Assert.Equal(Before + 1, Items.Count)
        Assert.Equal("顺达物流", Items(Items.Count - 1).Text)
        ' A favourite that can't be stored is told and gets no menu entry.
        BaseModule.SQLExecuteNonReader("DROP TABLE Fav")
        Dim Shown As List(Of String) = Answering(New Object() {DialogResult.Yes, DialogResult.OK}, Sub() WinSoft.AddFav("e5f6a7b8", "通达物流", 7))
        Assert.StartsWith("收藏失败!", Shown(1))
        Assert.Equal(Before + 1, Items.Count)
    End Sub

    <Fact>
    Public Sub AddFavAnsweredNoStoresNothing()
        NewAppFolder()
        Dim Before As Integer = LORNETOR.My.MyProject.Forms.Main.我收藏车源ToolStripMenuItem.DropDownItems.Count
        AnswerBox(DialogResult.No, Sub() WinSoft.AddFav("x", "y", 1))
        Assert.Equal(0, BaseModule.SQLTable("SELECT * FROM Fav").Rows.Count)
        Assert.Equal(Before, LORNETOR.My.MyProject.Forms.Main.我收藏车源ToolStripMenuItem.DropDownItems.Count)
    End Sub

End Class
