''' <summary>
''' The part that the nine record screens opened from 臨時メニュー share (資格免許, 研修履歴, 賞罰履歴,
''' 健康診断履歴, 覚え書き, 人事関連書類, 残業履歴, 年次有給休暇, 車両履歴): each lists every row of its
''' table in the grid and saves it back through the table's adapter, as 鉄道情報 does for T鉄道.
''' Each screen names its table (the BindingSource's DataMember) and its adapter's Fill and Update.
''' A row is added with the navigator's 新規追加: the grid has no new-row line, since under Mono that line
''' takes the first rows read in for a row being added, and a click on it starts two new rows at once.
''' </summary>
Public MustInherit Class 明細画面

    Protected MustOverride Sub 読込()

    Protected MustOverride Sub 書込()

    Private Sub 明細画面_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        読込()

        会社情報.Show()
        ' The company form is opened only to read its full-screen setting, then closed.
        If 会社情報.全面表示CheckBox.Checked Then
            WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Me.Validate()
            編集を終える(Me)
            Me.明細BindingSource.EndEdit()
            書込()
            Me.Cursor = Cursors.Default
            キャプションLabel.Text = "保存しました。"
            MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        Catch ex As Exception When 外部キーで断られた(ex)
            MsgBox("他のテーブルにリレーションが設定されているため削除は出来ません。", MsgBoxStyle.Critical)
            Me.Cursor = Cursors.Default
            読込()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Me.Cursor = Cursors.Default
        End Try
        キャプションLabel.Text = ""
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub
End Class
