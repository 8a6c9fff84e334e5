''' <summary>
''' The type of 家族.IME変換 (the IME conversion helper of the family screen). Nothing creates it
''' or calls any member of it, so it holds none.
''' </summary>
Public Class Imecomp
End Class
