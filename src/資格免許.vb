''' <summary>
''' Fills T資格免許明細マスター from the database and sends its edits back through one TableAdapter.
''' </summary>
Public Class 資格免許

    Protected Overrides Sub 読込()
        Me.T資格免許明細マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T資格免許明細マスター)
    End Sub

    Protected Overrides Sub 書込()
        Me.T資格免許明細マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T資格免許明細マスター)
    End Sub
End Class
