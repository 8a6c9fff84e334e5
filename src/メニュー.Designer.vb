<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メニュー
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.社員マスターButton = New System.Windows.Forms.Button()
        Me.社員マスター一覧表Button = New System.Windows.Forms.Button()
        Me.資格免許一覧表Button = New System.Windows.Forms.Button()
        Me.備考一覧表Button = New System.Windows.Forms.Button()
        Me.社員顔写真Button = New System.Windows.Forms.Button()
        Me.残業集計表Button = New System.Windows.Forms.Button()
        Me.年次有給休暇集計表Button = New System.Windows.Forms.Button()
        Me.文書管理Button = New System.Windows.Forms.Button()
        Me.メール一括送信Button = New System.Windows.Forms.Button()
        Me.車両履歴一覧表Button = New System.Windows.Forms.Button()
        Me.社員給与情報マスターButton = New System.Windows.Forms.Button()
        Me.社員給与マスターButton = New System.Windows.Forms.Button()
        Me.部署マスターButton = New System.Windows.Forms.Button()
        Me.役職マスターButton = New System.Windows.Forms.Button()
        Me.等級マスターButton = New System.Windows.Forms.Button()
        Me.最終学歴マスターButton = New System.Windows.Forms.Button()
        Me.資格免許マスターButton = New System.Windows.Forms.Button()
        Me.研修マスターButton = New System.Windows.Forms.Button()
        Me.賞罰マスターButton = New System.Windows.Forms.Button()
        Me.給与一覧表Button = New System.Windows.Forms.Button()
        Me.給与台帳Button = New System.Windows.Forms.Button()
        Me.人事考課一覧表Button = New System.Windows.Forms.Button()
        Me.車両マスターButton = New System.Windows.Forms.Button()
        Me.住所録印刷Button = New System.Windows.Forms.Button()
        Me.社員情報一覧表印刷Button = New System.Windows.Forms.Button()
        Me.会社情報Button = New System.Windows.Forms.Button()
        Me.健康診断予定日管理表Button = New System.Windows.Forms.Button()
        Me.銀行支店一覧Button = New System.Windows.Forms.Button()
        Me.駅名情報Button = New System.Windows.Forms.Button()
        Me.鉄道情報Button = New System.Windows.Forms.Button()
        Me.臨時メニューButton = New System.Windows.Forms.Button()
        Me.アクセス保護パスワードButton = New System.Windows.Forms.Button()
        Me.人事考課パスワードButton = New System.Windows.Forms.Button()
        Me.銀行データ削除Button = New System.Windows.Forms.Button()
        Me.プロダクトキーButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        '社員マスターButton
        '
        Me.社員マスターButton.ForeColor = System.Drawing.Color.Green
        Me.社員マスターButton.Location = New System.Drawing.Point(20, 20)
        Me.社員マスターButton.Name = "社員マスターButton"
        Me.社員マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.社員マスターButton.TabIndex = 0
        Me.社員マスターButton.Text = "社員マスター"
        Me.社員マスターButton.UseVisualStyleBackColor = True
        '
        '社員マスター一覧表Button
        '
        Me.社員マスター一覧表Button.ForeColor = System.Drawing.Color.Green
        Me.社員マスター一覧表Button.Location = New System.Drawing.Point(250, 20)
        Me.社員マスター一覧表Button.Name = "社員マスター一覧表Button"
        Me.社員マスター一覧表Button.Size = New System.Drawing.Size(220, 40)
        Me.社員マスター一覧表Button.TabIndex = 1
        Me.社員マスター一覧表Button.Text = "社員マスター一覧表"
        Me.社員マスター一覧表Button.UseVisualStyleBackColor = True
        '
        '資格免許一覧表Button
        '
        Me.資格免許一覧表Button.ForeColor = System.Drawing.Color.Green
        Me.資格免許一覧表Button.Location = New System.Drawing.Point(480, 20)
        Me.資格免許一覧表Button.Name = "資格免許一覧表Button"
        Me.資格免許一覧表Button.Size = New System.Drawing.Size(220, 40)
        Me.資格免許一覧表Button.TabIndex = 2
        Me.資格免許一覧表Button.Text = "資格免許一覧表"
        Me.資格免許一覧表Button.UseVisualStyleBackColor = True
        '
        '備考一覧表Button
        '
        Me.備考一覧表Button.ForeColor = System.Drawing.Color.Green
        Me.備考一覧表Button.Location = New System.Drawing.Point(710, 20)
        Me.備考一覧表Button.Name = "備考一覧表Button"
        Me.備考一覧表Button.Size = New System.Drawing.Size(220, 40)
        Me.備考一覧表Button.TabIndex = 3
        Me.備考一覧表Button.Text = "備考一覧表"
        Me.備考一覧表Button.UseVisualStyleBackColor = True
        '
        '社員顔写真Button
        '
        Me.社員顔写真Button.ForeColor = System.Drawing.Color.Green
        Me.社員顔写真Button.Location = New System.Drawing.Point(940, 20)
        Me.社員顔写真Button.Name = "社員顔写真Button"
        Me.社員顔写真Button.Size = New System.Drawing.Size(220, 40)
        Me.社員顔写真Button.TabIndex = 4
        Me.社員顔写真Button.Text = "社員顔写真"
        Me.社員顔写真Button.UseVisualStyleBackColor = True
        '
        '残業集計表Button
        '
        Me.残業集計表Button.ForeColor = System.Drawing.Color.Green
        Me.残業集計表Button.Location = New System.Drawing.Point(20, 70)
        Me.残業集計表Button.Name = "残業集計表Button"
        Me.残業集計表Button.Size = New System.Drawing.Size(220, 40)
        Me.残業集計表Button.TabIndex = 5
        Me.残業集計表Button.Text = "残業集計表"
        Me.残業集計表Button.UseVisualStyleBackColor = True
        '
        '年次有給休暇集計表Button
        '
        Me.年次有給休暇集計表Button.ForeColor = System.Drawing.Color.Green
        Me.年次有給休暇集計表Button.Location = New System.Drawing.Point(250, 70)
        Me.年次有給休暇集計表Button.Name = "年次有給休暇集計表Button"
        Me.年次有給休暇集計表Button.Size = New System.Drawing.Size(220, 40)
        Me.年次有給休暇集計表Button.TabIndex = 6
        Me.年次有給休暇集計表Button.Text = "年次有給休暇集計表"
        Me.年次有給休暇集計表Button.UseVisualStyleBackColor = True
        '
        '文書管理Button
        '
        Me.文書管理Button.ForeColor = System.Drawing.Color.Green
        Me.文書管理Button.Location = New System.Drawing.Point(480, 70)
        Me.文書管理Button.Name = "文書管理Button"
        Me.文書管理Button.Size = New System.Drawing.Size(220, 40)
        Me.文書管理Button.TabIndex = 7
        Me.文書管理Button.Text = "文書管理"
        Me.文書管理Button.UseVisualStyleBackColor = True
        '
        'メール一括送信Button
        '
        Me.メール一括送信Button.ForeColor = System.Drawing.Color.Green
        Me.メール一括送信Button.Location = New System.Drawing.Point(710, 70)
        Me.メール一括送信Button.Name = "メール一括送信Button"
        Me.メール一括送信Button.Size = New System.Drawing.Size(220, 40)
        Me.メール一括送信Button.TabIndex = 8
        Me.メール一括送信Button.Text = "メール一括送信"
        Me.メール一括送信Button.UseVisualStyleBackColor = True
        '
        '車両履歴一覧表Button
        '
        Me.車両履歴一覧表Button.ForeColor = System.Drawing.Color.Green
        Me.車両履歴一覧表Button.Location = New System.Drawing.Point(940, 70)
        Me.車両履歴一覧表Button.Name = "車両履歴一覧表Button"
        Me.車両履歴一覧表Button.Size = New System.Drawing.Size(220, 40)
        Me.車両履歴一覧表Button.TabIndex = 9
        Me.車両履歴一覧表Button.Text = "車両履歴一覧表"
        Me.車両履歴一覧表Button.UseVisualStyleBackColor = True
        '
        '社員給与情報マスターButton
        '
        Me.社員給与情報マスターButton.ForeColor = System.Drawing.Color.Green
        Me.社員給与情報マスターButton.Location = New System.Drawing.Point(20, 120)
        Me.社員給与情報マスターButton.Name = "社員給与情報マスターButton"
        Me.社員給与情報マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.社員給与情報マスターButton.TabIndex = 10
        Me.社員給与情報マスターButton.Text = "社員給与情報マスター"
        Me.社員給与情報マスターButton.UseVisualStyleBackColor = True
        '
        '社員給与マスターButton
        '
        Me.社員給与マスターButton.ForeColor = System.Drawing.Color.Green
        Me.社員給与マスターButton.Location = New System.Drawing.Point(250, 120)
        Me.社員給与マスターButton.Name = "社員給与マスターButton"
        Me.社員給与マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.社員給与マスターButton.TabIndex = 11
        Me.社員給与マスターButton.Text = "給与所得者の扶養控除等申告書"
        Me.社員給与マスターButton.UseVisualStyleBackColor = True
        '
        '部署マスターButton
        '
        Me.部署マスターButton.ForeColor = System.Drawing.Color.Green
        Me.部署マスターButton.Location = New System.Drawing.Point(480, 120)
        Me.部署マスターButton.Name = "部署マスターButton"
        Me.部署マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.部署マスターButton.TabIndex = 12
        Me.部署マスターButton.Text = "部署マスター"
        Me.部署マスターButton.UseVisualStyleBackColor = True
        '
        '役職マスターButton
        '
        Me.役職マスターButton.ForeColor = System.Drawing.Color.Green
        Me.役職マスターButton.Location = New System.Drawing.Point(710, 120)
        Me.役職マスターButton.Name = "役職マスターButton"
        Me.役職マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.役職マスターButton.TabIndex = 13
        Me.役職マスターButton.Text = "役職マスター"
        Me.役職マスターButton.UseVisualStyleBackColor = True
        '
        '等級マスターButton
        '
        Me.等級マスターButton.ForeColor = System.Drawing.Color.Green
        Me.等級マスターButton.Location = New System.Drawing.Point(940, 120)
        Me.等級マスターButton.Name = "等級マスターButton"
        Me.等級マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.等級マスターButton.TabIndex = 14
        Me.等級マスターButton.Text = "等級マスター"
        Me.等級マスターButton.UseVisualStyleBackColor = True
        '
        '最終学歴マスターButton
        '
        Me.最終学歴マスターButton.ForeColor = System.Drawing.Color.Green
        Me.最終学歴マスターButton.Location = New System.Drawing.Point(20, 170)
        Me.最終学歴マスターButton.Name = "最終学歴マスターButton"
        Me.最終学歴マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.最終学歴マスターButton.TabIndex = 15
        Me.最終学歴マスターButton.Text = "最終学歴マスター"
        Me.最終学歴マスターButton.UseVisualStyleBackColor = True
        '
        '資格免許マスターButton
        '
        Me.資格免許マスターButton.ForeColor = System.Drawing.Color.Green
        Me.資格免許マスターButton.Location = New System.Drawing.Point(250, 170)
        Me.資格免許マスターButton.Name = "資格免許マスターButton"
        Me.資格免許マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.資格免許マスターButton.TabIndex = 16
        Me.資格免許マスターButton.Text = "資格免許マスター"
        Me.資格免許マスターButton.UseVisualStyleBackColor = True
        '
        '研修マスターButton
        '
        Me.研修マスターButton.ForeColor = System.Drawing.Color.Green
        Me.研修マスターButton.Location = New System.Drawing.Point(480, 170)
        Me.研修マスターButton.Name = "研修マスターButton"
        Me.研修マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.研修マスターButton.TabIndex = 17
        Me.研修マスターButton.Text = "研修マスター"
        Me.研修マスターButton.UseVisualStyleBackColor = True
        '
        '賞罰マスターButton
        '
        Me.賞罰マスターButton.ForeColor = System.Drawing.Color.Green
        Me.賞罰マスターButton.Location = New System.Drawing.Point(710, 170)
        Me.賞罰マスターButton.Name = "賞罰マスターButton"
        Me.賞罰マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.賞罰マスターButton.TabIndex = 18
        Me.賞罰マスターButton.Text = "賞罰マスター"
        Me.賞罰マスターButton.UseVisualStyleBackColor = True
        '
        '給与一覧表Button
        '
        Me.給与一覧表Button.ForeColor = System.Drawing.Color.Green
        Me.給与一覧表Button.Location = New System.Drawing.Point(940, 170)
        Me.給与一覧表Button.Name = "給与一覧表Button"
        Me.給与一覧表Button.Size = New System.Drawing.Size(220, 40)
        Me.給与一覧表Button.TabIndex = 19
        Me.給与一覧表Button.Text = "給与一覧表"
        Me.給与一覧表Button.UseVisualStyleBackColor = True
        '
        '給与台帳Button
        '
        Me.給与台帳Button.ForeColor = System.Drawing.Color.Green
        Me.給与台帳Button.Location = New System.Drawing.Point(20, 220)
        Me.給与台帳Button.Name = "給与台帳Button"
        Me.給与台帳Button.Size = New System.Drawing.Size(220, 40)
        Me.給与台帳Button.TabIndex = 20
        Me.給与台帳Button.Text = "給与台帳"
        Me.給与台帳Button.UseVisualStyleBackColor = True
        '
        '人事考課一覧表Button
        '
        Me.人事考課一覧表Button.ForeColor = System.Drawing.Color.Green
        Me.人事考課一覧表Button.Location = New System.Drawing.Point(250, 220)
        Me.人事考課一覧表Button.Name = "人事考課一覧表Button"
        Me.人事考課一覧表Button.Size = New System.Drawing.Size(220, 40)
        Me.人事考課一覧表Button.TabIndex = 21
        Me.人事考課一覧表Button.Text = "人事考課一覧表"
        Me.人事考課一覧表Button.UseVisualStyleBackColor = True
        '
        '車両マスターButton
        '
        Me.車両マスターButton.ForeColor = System.Drawing.Color.Green
        Me.車両マスターButton.Location = New System.Drawing.Point(480, 220)
        Me.車両マスターButton.Name = "車両マスターButton"
        Me.車両マスターButton.Size = New System.Drawing.Size(220, 40)
        Me.車両マスターButton.TabIndex = 22
        Me.車両マスターButton.Text = "車両マスター"
        Me.車両マスターButton.UseVisualStyleBackColor = True
        '
        '住所録印刷Button
        '
        Me.住所録印刷Button.ForeColor = System.Drawing.Color.Green
        Me.住所録印刷Button.Location = New System.Drawing.Point(710, 220)
        Me.住所録印刷Button.Name = "住所録印刷Button"
        Me.住所録印刷Button.Size = New System.Drawing.Size(220, 40)
        Me.住所録印刷Button.TabIndex = 23
        Me.住所録印刷Button.Text = "住所録印刷"
        Me.住所録印刷Button.UseVisualStyleBackColor = True
        '
        '社員情報一覧表印刷Button
        '
        Me.社員情報一覧表印刷Button.ForeColor = System.Drawing.Color.Green
        Me.社員情報一覧表印刷Button.Location = New System.Drawing.Point(940, 220)
        Me.社員情報一覧表印刷Button.Name = "社員情報一覧表印刷Button"
        Me.社員情報一覧表印刷Button.Size = New System.Drawing.Size(220, 40)
        Me.社員情報一覧表印刷Button.TabIndex = 24
        Me.社員情報一覧表印刷Button.Text = "社員情報一覧表印刷"
        Me.社員情報一覧表印刷Button.UseVisualStyleBackColor = True
        '
        '会社情報Button
        '
        Me.会社情報Button.ForeColor = System.Drawing.Color.Green
        Me.会社情報Button.Location = New System.Drawing.Point(20, 270)
        Me.会社情報Button.Name = "会社情報Button"
        Me.会社情報Button.Size = New System.Drawing.Size(220, 40)
        Me.会社情報Button.TabIndex = 25
        Me.会社情報Button.Text = "会社情報"
        Me.会社情報Button.UseVisualStyleBackColor = True
        '
        '健康診断予定日管理表Button
        '
        Me.健康診断予定日管理表Button.ForeColor = System.Drawing.Color.Green
        Me.健康診断予定日管理表Button.Location = New System.Drawing.Point(250, 270)
        Me.健康診断予定日管理表Button.Name = "健康診断予定日管理表Button"
        Me.健康診断予定日管理表Button.Size = New System.Drawing.Size(220, 40)
        Me.健康診断予定日管理表Button.TabIndex = 26
        Me.健康診断予定日管理表Button.Text = "健康診断予定日管理表"
        Me.健康診断予定日管理表Button.UseVisualStyleBackColor = True
        '
        '銀行支店一覧Button
        '
        Me.銀行支店一覧Button.ForeColor = System.Drawing.Color.Green
        Me.銀行支店一覧Button.Location = New System.Drawing.Point(480, 270)
        Me.銀行支店一覧Button.Name = "銀行支店一覧Button"
        Me.銀行支店一覧Button.Size = New System.Drawing.Size(220, 40)
        Me.銀行支店一覧Button.TabIndex = 27
        Me.銀行支店一覧Button.Text = "銀行支店一覧"
        Me.銀行支店一覧Button.UseVisualStyleBackColor = True
        '
        '駅名情報Button
        '
        Me.駅名情報Button.ForeColor = System.Drawing.Color.Green
        Me.駅名情報Button.Location = New System.Drawing.Point(710, 270)
        Me.駅名情報Button.Name = "駅名情報Button"
        Me.駅名情報Button.Size = New System.Drawing.Size(220, 40)
        Me.駅名情報Button.TabIndex = 28
        Me.駅名情報Button.Text = "駅名情報"
        Me.駅名情報Button.UseVisualStyleBackColor = True
        '
        '鉄道情報Button
        '
        Me.鉄道情報Button.ForeColor = System.Drawing.Color.Green
        Me.鉄道情報Button.Location = New System.Drawing.Point(940, 270)
        Me.鉄道情報Button.Name = "鉄道情報Button"
        Me.鉄道情報Button.Size = New System.Drawing.Size(220, 40)
        Me.鉄道情報Button.TabIndex = 29
        Me.鉄道情報Button.Text = "鉄道情報"
        Me.鉄道情報Button.UseVisualStyleBackColor = True
        '
        '臨時メニューButton
        '
        Me.臨時メニューButton.ForeColor = System.Drawing.Color.Green
        Me.臨時メニューButton.Location = New System.Drawing.Point(20, 320)
        Me.臨時メニューButton.Name = "臨時メニューButton"
        Me.臨時メニューButton.Size = New System.Drawing.Size(220, 40)
        Me.臨時メニューButton.TabIndex = 30
        Me.臨時メニューButton.Text = "臨時メニュー"
        Me.臨時メニューButton.UseVisualStyleBackColor = True
        '
        'アクセス保護パスワードButton
        '
        Me.アクセス保護パスワードButton.ForeColor = System.Drawing.Color.Green
        Me.アクセス保護パスワードButton.Location = New System.Drawing.Point(250, 320)
        Me.アクセス保護パスワードButton.Name = "アクセス保護パスワードButton"
        Me.アクセス保護パスワードButton.Size = New System.Drawing.Size(220, 40)
        Me.アクセス保護パスワードButton.TabIndex = 31
        Me.アクセス保護パスワードButton.Text = "アクセス保護パスワード"
        Me.アクセス保護パスワードButton.UseVisualStyleBackColor = True
        '
        '人事考課パスワードButton
        '
        Me.人事考課パスワードButton.ForeColor = System.Drawing.Color.Green
        Me.人事考課パスワードButton.Location = New System.Drawing.Point(480, 320)
        Me.人事考課パスワードButton.Name = "人事考課パスワードButton"
        Me.人事考課パスワードButton.Size = New System.Drawing.Size(220, 40)
        Me.人事考課パスワードButton.TabIndex = 32
        Me.人事考課パスワードButton.Text = "人事考課パスワード"
        Me.人事考課パスワードButton.UseVisualStyleBackColor = True
        '
        '銀行データ削除Button
        '
        Me.銀行データ削除Button.ForeColor = System.Drawing.Color.Green
        Me.銀行データ削除Button.Location = New System.Drawing.Point(710, 320)
        Me.銀行データ削除Button.Name = "銀行データ削除Button"
        Me.銀行データ削除Button.Size = New System.Drawing.Size(220, 40)
        Me.銀行データ削除Button.TabIndex = 33
        Me.銀行データ削除Button.Text = "銀行データ削除"
        Me.銀行データ削除Button.UseVisualStyleBackColor = True
        '
        'プロダクトキーButton
        '
        Me.プロダクトキーButton.ForeColor = System.Drawing.Color.Green
        Me.プロダクトキーButton.Location = New System.Drawing.Point(940, 320)
        Me.プロダクトキーButton.Name = "プロダクトキーButton"
        Me.プロダクトキーButton.Size = New System.Drawing.Size(220, 40)
        Me.プロダクトキーButton.TabIndex = 34
        Me.プロダクトキーButton.Text = "プロダクトキー"
        Me.プロダクトキーButton.UseVisualStyleBackColor = True
        '
        'メニュー
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1190, 370)
        Me.Controls.Add(Me.プロダクトキーButton)
        Me.Controls.Add(Me.銀行データ削除Button)
        Me.Controls.Add(Me.人事考課パスワードButton)
        Me.Controls.Add(Me.アクセス保護パスワードButton)
        Me.Controls.Add(Me.臨時メニューButton)
        Me.Controls.Add(Me.鉄道情報Button)
        Me.Controls.Add(Me.駅名情報Button)
        Me.Controls.Add(Me.銀行支店一覧Button)
        Me.Controls.Add(Me.健康診断予定日管理表Button)
        Me.Controls.Add(Me.会社情報Button)
        Me.Controls.Add(Me.社員情報一覧表印刷Button)
        Me.Controls.Add(Me.住所録印刷Button)
        Me.Controls.Add(Me.車両マスターButton)
        Me.Controls.Add(Me.人事考課一覧表Button)
        Me.Controls.Add(Me.給与台帳Button)
        Me.Controls.Add(Me.給与一覧表Button)
        Me.Controls.Add(Me.賞罰マスターButton)
        Me.Controls.Add(Me.研修マスターButton)
        Me.Controls.Add(Me.資格免許マスターButton)
        Me.Controls.Add(Me.最終学歴マスターButton)
        Me.Controls.Add(Me.等級マスターButton)
        Me.Controls.Add(Me.役職マスターButton)
        Me.Controls.Add(Me.部署マスターButton)
        Me.Controls.Add(Me.社員給与マスターButton)
        Me.Controls.Add(Me.社員給与情報マスターButton)
        Me.Controls.Add(Me.車両履歴一覧表Button)
        Me.Controls.Add(Me.メール一括送信Button)
        Me.Controls.Add(Me.文書管理Button)
        Me.Controls.Add(Me.年次有給休暇集計表Button)
        Me.Controls.Add(Me.残業集計表Button)
        Me.Controls.Add(Me.社員顔写真Button)
        Me.Controls.Add(Me.備考一覧表Button)
        Me.Controls.Add(Me.資格免許一覧表Button)
        Me.Controls.Add(Me.社員マスター一覧表Button)
        Me.Controls.Add(Me.社員マスターButton)
        Me.Name = "メニュー"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "メニュー"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 社員マスターButton As System.Windows.Forms.Button
    Friend WithEvents 社員マスター一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 資格免許一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 備考一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 社員顔写真Button As System.Windows.Forms.Button
    Friend WithEvents 残業集計表Button As System.Windows.Forms.Button
    Friend WithEvents 年次有給休暇集計表Button As System.Windows.Forms.Button
    Friend WithEvents 文書管理Button As System.Windows.Forms.Button
    Friend WithEvents メール一括送信Button As System.Windows.Forms.Button
    Friend WithEvents 車両履歴一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 社員給与情報マスターButton As System.Windows.Forms.Button
    Friend WithEvents 社員給与マスターButton As System.Windows.Forms.Button
    Friend WithEvents 部署マスターButton As System.Windows.Forms.Button
    Friend WithEvents 役職マスターButton As System.Windows.Forms.Button
    Friend WithEvents 等級マスターButton As System.Windows.Forms.Button
    Friend WithEvents 最終学歴マスターButton As System.Windows.Forms.Button
    Friend WithEvents 資格免許マスターButton As System.Windows.Forms.Button
    Friend WithEvents 研修マスターButton As System.Windows.Forms.Button
    Friend WithEvents 賞罰マスターButton As System.Windows.Forms.Button
    Friend WithEvents 給与一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 給与台帳Button As System.Windows.Forms.Button
    Friend WithEvents 人事考課一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 車両マスターButton As System.Windows.Forms.Button
    Friend WithEvents 住所録印刷Button As System.Windows.Forms.Button
    Friend WithEvents 社員情報一覧表印刷Button As System.Windows.Forms.Button
    Friend WithEvents 会社情報Button As System.Windows.Forms.Button
    Friend WithEvents 健康診断予定日管理表Button As System.Windows.Forms.Button
    Friend WithEvents 銀行支店一覧Button As System.Windows.Forms.Button
    Friend WithEvents 駅名情報Button As System.Windows.Forms.Button
    Friend WithEvents 鉄道情報Button As System.Windows.Forms.Button
    Friend WithEvents 臨時メニューButton As System.Windows.Forms.Button
    Friend WithEvents アクセス保護パスワードButton As System.Windows.Forms.Button
    Friend WithEvents 人事考課パスワードButton As System.Windows.Forms.Button
    Friend WithEvents 銀行データ削除Button As System.Windows.Forms.Button
    Friend WithEvents プロダクトキーButton As System.Windows.Forms.Button
End Class
