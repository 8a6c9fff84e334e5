''' <summary>
''' Declares the 履歴書画像 form class, which adds no members or handlers.
''' </summary>
Public Class 履歴書画像

End Class
