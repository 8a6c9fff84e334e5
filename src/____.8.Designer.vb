Partial Class 給与台帳
    Inherits System.Windows.Forms.Form

End Class
