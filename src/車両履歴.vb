''' <summary>
''' Fills T車両履歴 from the database and sends its edits back through one TableAdapter.
''' </summary>
Public Class 車両履歴

    Protected Overrides Sub 読込()
        Me.T車両履歴TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T車両履歴)
    End Sub

    Protected Overrides Sub 書込()
        Me.T車両履歴TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T車両履歴)
    End Sub
End Class
