''' <summary>
''' One of the 明細画面 screens: 読込 fills T年次有給休暇 and 書込 saves its changes.
''' </summary>
Public Class 年次有給休暇

    Protected Overrides Sub 読込()
        Me.T年次有給休暇TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T年次有給休暇)
    End Sub

    Protected Overrides Sub 書込()
        Me.T年次有給休暇TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T年次有給休暇)
    End Sub
End Class
