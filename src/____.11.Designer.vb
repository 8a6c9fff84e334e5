Partial Class 通勤経路
    Inherits System.Windows.Forms.Form

End Class
