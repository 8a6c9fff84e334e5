Partial Class 社内履歴
    Inherits System.Windows.Forms.Form

End Class
