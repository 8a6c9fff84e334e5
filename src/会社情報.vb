''' <summary>
''' The company row (T会社情報) that the other screens read: its full-screen setting, the
''' connection string for 銀行データ削除 and the product key that プロダクトキー stores.
''' </summary>
Public Class 会社情報

    Private Sub 会社情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T会社情報TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T会社情報)
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Validate()
        Me.T会社情報BindingSource.EndEdit()
        Me.T会社情報TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T会社情報)
    End Sub
End Class
