''' <summary>
''' Opens the program's screens, one button each. Each handler only calls Show on that form's
''' default instance, so a form that is already open is reused rather than opened twice. A form that
''' was closed is created anew on the next click.
''' </summary>
Public Class メニュー

    Private Sub 社員給与マスターButton_Click(sender As Object, e As EventArgs) Handles 社員給与マスターButton.Click
        '社員給与マスターへジャンプ
        社員給与マスター.Show()
    End Sub

    ''' <summary>
    ''' The screens that read the full-screen setting also Show and then Close this same default
    ''' instance while they load. A 会社情報 window opened here is therefore closed whenever such a
    ''' screen opens.
    ''' </summary>
    Private Sub 会社情報Button_Click(sender As Object, e As EventArgs) Handles 会社情報Button.Click
        '会社情報へジャンプ
        会社情報.Show()
    End Sub

    Private Sub 銀行支店一覧Button_Click(sender As Object, e As EventArgs) Handles 銀行支店一覧Button.Click
        '銀行支店一覧へジャンプ
        銀行支店一覧.Show()
    End Sub

    Private Sub 駅名情報Button_Click(sender As Object, e As EventArgs) Handles 駅名情報Button.Click
        '駅名情報へジャンプ
        駅名情報.Show()
    End Sub

    Private Sub 鉄道情報Button_Click(sender As Object, e As EventArgs) Handles 鉄道情報Button.Click
        '鉄道情報へジャンプ
        鉄道情報.Show()
    End Sub

    Private Sub アクセス保護パスワードButton_Click(sender As Object, e As EventArgs) Handles アクセス保護パスワードButton.Click
        'アクセス保護パスワードへジャンプ
        アクセス保護パスワード.Show()
    End Sub

    Private Sub 人事考課パスワードButton_Click(sender As Object, e As EventArgs) Handles 人事考課パスワードButton.Click
        '人事考課パスワードへジャンプ
        人事考課パスワード.Show()
    End Sub

    Private Sub 銀行データ削除Button_Click(sender As Object, e As EventArgs) Handles 銀行データ削除Button.Click
        '銀行データ削除へジャンプ
        銀行データ削除.Show()
    End Sub

    Private Sub プロダクトキーButton_Click(sender As Object, e As EventArgs) Handles プロダクトキーButton.Click
        'プロダクトキーへジャンプ
        プロダクトキー.Show()
    End Sub
    Private Sub 部署マスターButton_Click(sender As Object, e As EventArgs) Handles 部署マスターButton.Click
        '部署マスターへジャンプ
        部署マスター.Show()
    End Sub

    Private Sub 給与台帳Button_Click(sender As Object, e As EventArgs) Handles 給与台帳Button.Click
        '給与台帳へジャンプ
        給与台帳.Show()
    End Sub

    ''' <summary>
    ''' 臨時メニュー leads on to the record screens that share 明細画面.
    ''' </summary>
    Private Sub 臨時メニューButton_Click(sender As Object, e As EventArgs) Handles 臨時メニューButton.Click
        '臨時メニューへジャンプ
        臨時メニュー.Show()
    End Sub
    Private Sub 社員給与情報マスターButton_Click(sender As Object, e As EventArgs) Handles 社員給与情報マスターButton.Click
        '社員給与情報マスターへジャンプ
        社員給与情報マスター.Show()
    End Sub
End Class
