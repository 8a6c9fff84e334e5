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

End Module
