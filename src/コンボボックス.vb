''' <summary>
''' Keeps Tその他コンボ, the table whose columns (続柄, 健康診断内容, 覚え書き項目, 人事考課,
''' 人事関連書類) feed the screens' choice lists. Rows are added, edited and deleted in the grid and
''' its navigator, and reach the database on 保存.
''' </summary>
Public Class コンボボックス

    Private Sub コンボボックス_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Tその他コンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Tその他コンボ)

        会社情報.Show()
        ' 会社情報 is opened only to read its full-screen setting, then closed again.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = String.Format("{0:##,###,###}", Tその他コンボBindingSource.Count)

    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        ' 編集を終える and EndEdit push the cell being edited into its row before Update.
        Me.Validate()
        編集を終える(Me)
        Me.Tその他コンボBindingSource.EndEdit()
        Me.Tその他コンボTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.Tその他コンボ)
        件数TextBox.Text = String.Format("{0:##,###,###}", Tその他コンボBindingSource.Count)
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
    End Sub

End Class
