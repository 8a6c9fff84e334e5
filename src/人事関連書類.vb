''' <summary>
''' One of the 明細画面 screens: 読込 fills T人事関連書類 and 書込 saves its changes.
''' </summary>
Public Class 人事関連書類

    Protected Overrides Sub 読込()
        Me.T人事関連書類TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T人事関連書類)
    End Sub

    Protected Overrides Sub 書込()
        Me.T人事関連書類TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T人事関連書類)
    End Sub
End Class
