''' <summary>
''' Fills T覚え書き from the database and sends its edits back through one TableAdapter.
''' </summary>
Public Class 覚え書き

    Protected Overrides Sub 読込()
        Me.T覚え書きTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T覚え書き)
    End Sub

    Protected Overrides Sub 書込()
        Me.T覚え書きTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T覚え書き)
    End Sub
End Class
