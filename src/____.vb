''' <summary>
''' Loads the SITEN table into the typed dataset when the form opens, then shows, sorts and edits it
''' through SITENBindingSource. The add and delete buttons forward to the binding navigator's own
''' items, so changes stay in the dataset until a save handler ends the current edit and calls
''' SITENTableAdapter.Update.
''' </summary>
Public Class 支店編集

    Private Sub 支店編集_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SITENTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.SITEN)
        '会社情報を呼び込む
        会社情報.Show()
        ' 会社情報 is opened only to read this checkbox, which decides whether this form opens
        ' maximized.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/") + 1) '### 下段のレコード数表示
        件数TextBox.Text = String.Format("{0:##,###,###}", CLng(件数TextBox.Text))
        '### レコードの表示順序
        SITENBindingSource.Sort = "銀行コード ASC"

        '＜＜ヘルププロバイダ設定（１／２）＞＞
        HelpProvider1.SetShowHelp(Me, True)
        '＜＜ヘルププロバイダファイル設定（２／２）＞＞
        HelpProvider1.HelpNamespace = "http://manual.example/visualbasic_jinjisys_manual/index.html"
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        ' Commits the row being typed into the dataset first; without it Update would miss that
        ' row's last edit.
        Me.SITENBindingSource.EndEdit()
        Me.SITENTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.SITEN)
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information) '### ペイン表示（不要なら削除）
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click
        Me.BindingNavigatorAddNewItem.PerformClick()
    End Sub
    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click
        If MsgBox("      　　このデータを削除しますか？", MsgBoxStyle.YesNo) = vbNo Then Exit Sub
        ' Only a Yes answer gets here; the row leaves the database only on the next save.
        Me.BindingNavigatorDeleteItem.PerformClick()
    End Sub

    '### 当フォームのデータを保存（不要なら削除）　
    Private Sub SITENBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SITENBindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' Runs pending control validation before the edits are pushed into the dataset.
        Me.Validate()
        編集を終える(Me)
        Me.SITENBindingSource.EndEdit()
        Me.SITENTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet)
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub
End Class
