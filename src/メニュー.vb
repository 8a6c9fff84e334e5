Public Class メニュー

End Class
