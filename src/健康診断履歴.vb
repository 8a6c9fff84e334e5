''' <summary>
''' One of the 明細画面 screens: 読込 fills T健康診断履歴マスター and 書込 saves its changes.
''' </summary>
Public Class 健康診断履歴

    Protected Overrides Sub 読込()
        Me.T健康診断履歴マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T健康診断履歴マスター)
    End Sub

    Protected Overrides Sub 書込()
        Me.T健康診断履歴マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T健康診断履歴マスター)
    End Sub
End Class
