''' <summary>
''' Lets the user lock or unlock the main menu. Each check box handler sets Enabled on the same set
''' of buttons on the default メニュー form instance, False for 保護する and True for 保護を解除する, then closes
''' this form. The handlers read no Checked value and keep no state of their own, so the menu
''' buttons' Enabled values are the only record of whether protection is on.
''' </summary>
Public Class 保護
    ''' <summary>
    ''' Closes the form without touching any menu button.
    ''' </summary>
    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when the box is checked and when it is unchecked, and Checked is never
    ''' tested here, so either change disables every listed button.
    ''' </summary>
    Private Sub 保護するCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 保護するCheckBox.CheckedChanged
        メニュー.社員マスターButton.Enabled = False    ' 社員マスター
        メニュー.社員マスター一覧表Button.Enabled = False    ' 社員マスター一覧表
        メニュー.資格免許一覧表Button.Enabled = False    ' 資格免許一覧表
        メニュー.備考一覧表Button.Enabled = False    ' 備考一覧表
        メニュー.社員顔写真Button.Enabled = False    ' 社員顔写真
        メニュー.残業集計表Button.Enabled = False    ' 残業集計表
        メニュー.年次有給休暇集計表Button.Enabled = False    ' 年次有給休暇集計表
        メニュー.文書管理Button.Enabled = False    ' 文書管理
        メニュー.メール一括送信Button.Enabled = False    ' メール一括送信
        メニュー.車両履歴一覧表Button.Enabled = False    ' 車両履歴一覧表
        メニュー.社員給与情報マスターButton.Enabled = False    ' 社員給与情報マスター
        メニュー.社員給与情報マスターButton.Enabled = False    ' 社員給与情報マスター
        メニュー.社員給与マスターButton.Enabled = False    ' 給与所得者の扶養控除等申告書
        メニュー.部署マスターButton.Enabled = False    ' 部署マスター
        メニュー.役職マスターButton.Enabled = False    ' 役職マスター
        メニュー.等級マスターButton.Enabled = False    ' 等級マスター
        メニュー.最終学歴マスターButton.Enabled = False    ' 最終学歴マスター
        メニュー.資格免許マスターButton.Enabled = False    ' 資格免許マスター
        メニュー.研修マスターButton.Enabled = False    ' 研修マスター
        メニュー.賞罰マスターButton.Enabled = False    ' 賞罰マスター
        メニュー.給与一覧表Button.Enabled = False    ' 給与一覧表
        メニュー.給与台帳Button.Enabled = False    ' 給与台帳
        メニュー.人事考課一覧表Button.Enabled = False    ' 人事考課一覧表
        メニュー.車両マスターButton.Enabled = False    ' 車両マスター
        メニュー.住所録印刷Button.Enabled = False    ' 住所録印刷
        メニュー.社員情報一覧表印刷Button.Enabled = False    ' 社員情報一覧表印刷
        メニュー.会社情報Button.Enabled = False    ' 会社情報
        メニュー.健康診断予定日管理表Button.Enabled = False    ' 健康診断予定日管理表
        メニュー.銀行支店一覧Button.Enabled = False    ' 銀行支店一覧
        メニュー.駅名情報Button.Enabled = False    ' 駅名情報
        メニュー.鉄道情報Button.Enabled = False    ' 鉄道情報

        ' Closing right after the change means each opening of this form applies one action only,
        ' and the user cannot toggle back and forth here.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enables the same buttons that 保護するCheckBox disables. A button added to one list must also be
    ''' added to the other, or it stays locked or unlocked after the opposite action.
    ''' </summary>
    Private Sub 保護を解除するCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 保護を解除するCheckBox.CheckedChanged

        メニュー.社員マスターButton.Enabled = True    ' 社員マスター
        メニュー.社員マスター一覧表Button.Enabled = True    ' 社員マスター一覧表
        メニュー.資格免許一覧表Button.Enabled = True    ' 資格免許一覧表
        メニュー.備考一覧表Button.Enabled = True    ' 備考一覧表
        メニュー.社員顔写真Button.Enabled = True    ' 社員顔写真
        メニュー.残業集計表Button.Enabled = True    ' 残業集計表
        メニュー.年次有給休暇集計表Button.Enabled = True    ' 年次有給休暇集計表
        メニュー.文書管理Button.Enabled = True    ' 文書管理
        メニュー.メール一括送信Button.Enabled = True    ' メール一括送信
        メニュー.車両履歴一覧表Button.Enabled = True    ' 車両履歴一覧表
        メニュー.社員給与情報マスターButton.Enabled = True    ' 社員給与情報マスター
        メニュー.社員給与情報マスターButton.Enabled = True    ' 社員給与情報マスター
        メニュー.社員給与マスターButton.Enabled = True    ' 給与所得者の扶養控除等申告書
        メニュー.部署マスターButton.Enabled = True    ' 部署マスター
        メニュー.役職マスターButton.Enabled = True    ' 役職マスター
        メニュー.等級マスターButton.Enabled = True    ' 等級マスター
        メニュー.最終学歴マスターButton.Enabled = True    ' 最終学歴マスター
        メニュー.資格免許マスターButton.Enabled = True    ' 資格免許マスター
        メニュー.研修マスターButton.Enabled = True    ' 研修マスター
        メニュー.賞罰マスターButton.Enabled = True    ' 賞罰マスター
        メニュー.給与一覧表Button.Enabled = True    ' 給与一覧表
        メニュー.給与台帳Button.Enabled = True    ' 給与台帳
        メニュー.人事考課一覧表Button.Enabled = True    ' 人事考課一覧表
        メニュー.車両マスターButton.Enabled = True    ' 車両マスター
        メニュー.住所録印刷Button.Enabled = True    ' 住所録印刷
        メニュー.社員情報一覧表印刷Button.Enabled = True    ' 社員情報一覧表印刷
        メニュー.会社情報Button.Enabled = True    ' 会社情報
        メニュー.健康診断予定日管理表Button.Enabled = True    ' 健康診断予定日管理表
        メニュー.銀行支店一覧Button.Enabled = True    ' 銀行支店一覧
        メニュー.駅名情報Button.Enabled = True    ' 駅名情報
        メニュー.鉄道情報Button.Enabled = True    ' 鉄道情報

        ' Closes as soon as the buttons are re-enabled, matching the 保護する path.
        Me.Close()
    End Sub
End Class
