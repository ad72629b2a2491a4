Partial Class GoodsAdd
    Inherits System.Windows.Forms.Form

End Class
