''' <summary>
''' Menu form whose buttons each open another form without blocking: every Click handler calls Show
''' on that form's default instance, so the menu stays usable while the opened forms run as separate
''' windows, and the close button closes this menu.
''' </summary>
Public Class 臨時メニュー
    Private Sub 家族個人情報Button_Click(sender As Object, e As EventArgs) Handles 家族個人情報Button.Click

        '家族フォームへジャンプ
        家族.Show()
    End Sub

    Private Sub 資格免許Button_Click(sender As Object, e As EventArgs) Handles 資格免許Button.Click

        '資格免許フォームへジャンプ
        資格免許.Show()
    End Sub

    Private Sub 社内履歴Button_Click(sender As Object, e As EventArgs) Handles 社内履歴Button.Click
        '社内履歴へジャンプ
        社内履歴.Show()
    End Sub


    Private Sub 研修履歴Button_Click(sender As Object, e As EventArgs) Handles 研修履歴Button.Click
        '研修履歴へジャンプ
        研修履歴.Show()
    End Sub


    Private Sub 賞罰履歴Button_Click(sender As Object, e As EventArgs) Handles 賞罰履歴Button.Click
        '賞罰履歴へジャンプ
        賞罰履歴.Show()
    End Sub

    Private Sub 通勤経路Button_Click(sender As Object, e As EventArgs) Handles 通勤経路Button.Click

        '通勤経路へジャンプ
        通勤経路.Show()
    End Sub

    Private Sub 健康診断履歴Button_Click(sender As Object, e As EventArgs) Handles 健康診断履歴Button.Click
        '健康診断履歴へジャンプ
        健康診断履歴.Show()
    End Sub

    Private Sub 覚え書きButton_Click(sender As Object, e As EventArgs) Handles 覚え書きButton.Click

        '覚え書きへジャンプ
        覚え書き.Show()
    End Sub


    Private Sub 人事考課Button_Click(sender As Object, e As EventArgs) Handles 人事考課Button.Click
        '人事考課へジャンプ
        人事考課入力.Show()
    End Sub


    Private Sub 人事関連書類Button_Click(sender As Object, e As EventArgs) Handles 人事関連書類Button.Click

        '人事関連書類へジャンプ
        人事関連書類.Show()
    End Sub


    Private Sub 残業履歴Button_Click(sender As Object, e As EventArgs) Handles 残業履歴Button.Click

        '残業履歴へジャンプ
        残業履歴.Show()
    End Sub


    Private Sub 年次有給休暇Button_Click(sender As Object, e As EventArgs) Handles 年次有給休暇Button.Click

        '年次有給休暇へジャンプ
        年次有給休暇.Show()
    End Sub

    Private Sub 車両履歴Button_Click(sender As Object, e As EventArgs) Handles 車両履歴Button.Click

        '車両履歴へジャンプ
        車両履歴.Show()
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click

        '閉じる
        Me.Close()
    End Sub

    Private Sub コンボボックスButton_Click(sender As Object, e As EventArgs) Handles コンボボックスButton.Click

        'コンボボックスへジャンプ
        コンボボックス.Show()
    End Sub
End Class
