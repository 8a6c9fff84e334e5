''' <summary>
''' Edits bank records held in the GINKOU table of the data set. Load fills that table through the
''' table adapter, applies a maximize setting taken from the 会社情報 form, shows the row count from the
''' navigator, and sets up help. Add and delete act on the binding source through the navigator
''' items, and changes reach the database only when one of the two save handlers calls the adapter's
''' Update.
''' </summary>
Public Class 銀行編集

    Private Sub 銀行編集_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '☆☆☆銀行のデータセット☆☆☆
        Me.GINKOUTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.GINKOU)

        '☆☆☆全面表示のチェック☆☆☆
        会社情報.Show()
        ' The 会社情報 form is shown only so its checkbox state can be read, and is closed right
        ' after.
        If 会社情報.全面表示CheckBox.Checked = True Then
            WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/") + 1)
        件数TextBox.Text = String.Format("{0:##,###,###}", CLng(件数TextBox.Text))

        'マニュアル表示　2023.5.9
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Cursor = Cursors.WaitCursor
        Try

            ' EndEdit commits the row still being edited into the table; without it, Update would
            ' miss that row.
            GINKOUBindingSource.EndEdit()
            Me.GINKOUTableAdapter.Update(__VisualBasic人事システム_SQLDataSet.GINKOU)
            キャプションLabel.Text = "保存しました。"

            '保存ダイアログ表示
            MsgBox("  保存しました。  ", MsgBoxStyle.Information)
            キャプションLabel.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Runs in Finally, so the cursor is restored even when Update throws.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click
        ' Adds a row through the navigator's own add item.
        BindingNavigatorAddNewItem.PerformClick()
    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click
        If MsgBox("      　　このデータを削除しますか？", MsgBoxStyle.YesNo) = vbNo Then
            '☆☆☆「No」が押された場合（「Yes」ボタンはデフォルト）は、処理を終了する☆☆☆
            Exit Sub
        Else
            ' Removes the current row from the binding source only. The database changes after a
            ' save.
            BindingNavigatorDeleteItem.PerformClick()
        End If
    End Sub

    Private Sub GINKOUBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles GINKOUBindingNavigatorSaveItem.Click
        Cursor = Cursors.WaitCursor
        Try
            ' 編集を終える ends the edit of the focused cell before the commit.
            Validate()
            編集を終える(Me)
            GINKOUBindingSource.EndEdit()
            ' Unlike the save button, this updates every table in the data set, not just GINKOU.
            Me.GINKOUTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet)
            MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

End Class
