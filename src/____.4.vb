''' <summary>
''' Lets the user browse and edit the T駅名 table on a bound form. Load fills the dataset table from
''' the database and shows the row count. Two save paths write the bound edits back through the
''' table adapter's Update. The toolbar save sends any error to 保存失敗; when 外部キーで断られた reports a
''' foreign-key refusal, it reloads the table from the database, dropping the pending changes.
''' </summary>
Public Class 駅名情報

    Private Sub T駅名BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T駅名BindingNavigatorSaveItem.Click

        Me.Cursor = Cursors.WaitCursor
        ' Any error from here on, including one from Update, jumps to 保存失敗, which also restores
        ' the cursor.
        On Error GoTo 保存失敗

        ' 編集を終える commits the cell being edited before EndEdit closes the current row, so Update
        ' sees it.
        Me.Validate()
        編集を終える(Me)
        Me.T駅名BindingSource.EndEdit()
        Me.T駅名TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T駅名)
        Me.Cursor = Cursors.Default

        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Exit Sub


保存失敗:

        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
        If 外部キーで断られた(Err.GetException()) Then
            MsgBox("他のテーブルにリレーションが設定されているため削除は出来ません。", MsgBoxStyle.Critical)
            Me.T駅名TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T駅名)
        Else
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
        Exit Sub

    End Sub

    Private Sub 駅名情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.T駅名TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T駅名)

        会社情報.Show()
        ' 会社情報 is shown only so its checkbox can be read, then closed.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        会社情報.Close()

        '件数の表示
        Me.件数TextBox.Text = Mid(Me.BindingNavigatorCountItem.Text, InStr(Me.BindingNavigatorCountItem.Text, "/") + 1)
        ' Example: count text "/ 1234" gives " 1234" after the slash, then CLng gives 1234, shown
        ' as "1,234"; a count of 0 formats to an empty string.
        Me.件数TextBox.Text = String.Format("{0:##,###,###}", CLng(Me.件数TextBox.Text))

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://help.example/manual/index.html"
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        ' This path has no Validate call and no error handler, so an Update exception is not
        ' caught here.
        Me.T駅名BindingSource.EndEdit()
        Me.T駅名TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T駅名)

        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 鉄道情報LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 鉄道情報LinkLabel.LinkClicked

        鉄道情報.Show()

    End Sub
End Class
