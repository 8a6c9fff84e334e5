''' <summary>
''' Fills T賞罰履歴マスター from the database and sends its edits back through one TableAdapter.
''' </summary>
Public Class 賞罰履歴

    Protected Overrides Sub 読込()
        Me.T賞罰履歴マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T賞罰履歴マスター)
    End Sub

    Protected Overrides Sub 書込()
        Me.T賞罰履歴マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T賞罰履歴マスター)
    End Sub
End Class
