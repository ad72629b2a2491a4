Partial Class CarAdd
    Inherits System.Windows.Forms.Form

End Class
