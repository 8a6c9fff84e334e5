''' <summary>
''' The date boxes bound to a date column. An empty box stores Null, as under .NET: Mono's binding
''' parses an empty text into DateTime.MinValue, which the database refuses at the save.
''' </summary>
Friend Module 日付欄

    Friend Sub 空欄はNull(ParamArray 欄() As TextBox)
        For Each 箱 As TextBox In 欄
            AddHandler 箱.DataBindings("Text").Parse, AddressOf 空欄を変換
        Next
    End Sub

    Private Sub 空欄を変換(sender As Object, e As ConvertEventArgs)
        If CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub

End Module
