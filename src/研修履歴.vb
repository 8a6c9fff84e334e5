''' <summary>
''' One of the 明細画面 screens: 読込 fills T研修履歴マスター and 書込 saves its changes.
''' </summary>
Public Class 研修履歴

    Protected Overrides Sub 読込()
        Me.T研修履歴マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T研修履歴マスター)
    End Sub

    Protected Overrides Sub 書込()
        Me.T研修履歴マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T研修履歴マスター)
    End Sub
End Class
