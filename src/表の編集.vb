''' <summary>
''' Ends the edit of the cell being typed in each grid of a form, so that the save that follows takes its
''' value. The save handlers call it after Me.Validate(), which under Mono does nothing; a click on a
''' navigator's item takes no focus, so nothing else ends the edit.
''' </summary>
Friend Module 表の編集

    Friend Sub 編集を終える(ByVal parent As Control)

        For Each c As Control In parent.Controls
            If TypeOf c Is DataGridView Then CType(c, DataGridView).EndEdit()
            編集を終える(c)
        Next

    End Sub

    ''' <summary>
    ''' True where the database refused the save for a FOREIGN KEY (SQL Server's error 547): a row
    ''' that another table's rows still use, or a code that its table does not hold.
    ''' </summary>
    Friend Function 外部キーで断られた(ByVal ex As Exception) As Boolean

        Return TypeOf ex Is SqlClient.SqlException AndAlso CType(ex, SqlClient.SqlException).Number = 547

    End Function

End Module
