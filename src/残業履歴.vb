''' <summary>
''' One of the 明細画面 screens: 読込 fills T残業集計マスター and 書込 saves its changes.
''' </summary>
Public Class 残業履歴

    Protected Overrides Sub 読込()
        Me.T残業集計マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T残業集計マスター)
    End Sub

    Protected Overrides Sub 書込()
        Me.T残業集計マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T残業集計マスター)
    End Sub
End Class
