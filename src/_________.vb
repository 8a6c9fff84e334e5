''' <summary>
''' Gates the 人事考課入力 form behind a password. Load fills the security table and clears the input,
''' then 実行 compares the typed text with パスワード確定コピーTextBox and opens 人事考課入力 only on a match.
''' </summary>
Public Class 人事考課パスワード

    Private Sub 人事考課パスワード_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T人事考課セキュリティTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T人事考課セキュリティ)
        パスワードTextBox.Text = ""
        会社情報.Show()
        ' 会社情報 is shown only to read its 全面表示 setting and is then closed; this form maximizes when
        ' that setting is checked.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()
        パスワードTextBox.Select()
    End Sub

    Private Sub 実行Button_Click(sender As Object, e As EventArgs) Handles 実行Button.Click
        Dim パスワード照合 As String ' テーブル設定パスワード
        パスワード照合 = パスワード確定コピーTextBox.Text ' セキュリテイー用TEXTのテーブル設定パスワードを入れる

        ' 入力パスワードが一致した場合
        If パスワードTextBox.Text = パスワード照合 Then
            Close() ' Form'人事考課パスワード'を閉じる
            人事考課入力.Show() ' Form'人事考課入力'へ
        Else
            ' Yes clears the box for another try, while No closes this form without opening
            ' 人事考課入力.
            If MsgBox("パスワードが間違いです、再度入力してください。", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical) = MsgBoxResult.Yes Then
                パスワードTextBox.Select()  ' パスワードTEXTBOXにフォーカスをセット
                パスワードTextBox.Text = ""  ' パスワードTEXTBOXをクリア
            Else
                MsgBox("  終了します。  ", MsgBoxStyle.Information)
                Close() ' Form'人事考課パスワード'を閉じる
            End If
        End If
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Close() ' Form'人事考課パスワード'を閉じる
    End Sub
End Class
