<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 臨時メニュー
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.家族個人情報Button = New System.Windows.Forms.Button()
        Me.資格免許Button = New System.Windows.Forms.Button()
        Me.社内履歴Button = New System.Windows.Forms.Button()
        Me.通勤経路Button = New System.Windows.Forms.Button()
        Me.賞罰履歴Button = New System.Windows.Forms.Button()
        Me.研修履歴Button = New System.Windows.Forms.Button()
        Me.人事考課Button = New System.Windows.Forms.Button()
        Me.健康診断履歴Button = New System.Windows.Forms.Button()
        Me.覚え書きButton = New System.Windows.Forms.Button()
        Me.人事関連書類Button = New System.Windows.Forms.Button()
        Me.残業履歴Button = New System.Windows.Forms.Button()
        Me.年次有給休暇Button = New System.Windows.Forms.Button()
        Me.車両履歴Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.コンボボックスButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        '家族個人情報Button
        '
        Me.家族個人情報Button.ForeColor = System.Drawing.Color.Red
        Me.家族個人情報Button.Location = New System.Drawing.Point(40, 43)
        Me.家族個人情報Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.家族個人情報Button.Name = "家族個人情報Button"
        Me.家族個人情報Button.Size = New System.Drawing.Size(230, 39)
        Me.家族個人情報Button.TabIndex = 49
        Me.家族個人情報Button.Text = "家族個人情報"
        Me.家族個人情報Button.UseVisualStyleBackColor = True
        '
        '資格免許Button
        '
        Me.資格免許Button.ForeColor = System.Drawing.Color.Red
        Me.資格免許Button.Location = New System.Drawing.Point(285, 43)
        Me.資格免許Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.資格免許Button.Name = "資格免許Button"
        Me.資格免許Button.Size = New System.Drawing.Size(230, 39)
        Me.資格免許Button.TabIndex = 50
        Me.資格免許Button.Text = "資格免許"
        Me.資格免許Button.UseVisualStyleBackColor = True
        '
        '社内履歴Button
        '
        Me.社内履歴Button.ForeColor = System.Drawing.Color.Green
        Me.社内履歴Button.Location = New System.Drawing.Point(532, 43)
        Me.社内履歴Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.社内履歴Button.Name = "社内履歴Button"
        Me.社内履歴Button.Size = New System.Drawing.Size(230, 39)
        Me.社内履歴Button.TabIndex = 51
        Me.社内履歴Button.Text = "社内履歴"
        Me.社内履歴Button.UseVisualStyleBackColor = True
        '
        '通勤経路Button
        '
        Me.通勤経路Button.ForeColor = System.Drawing.Color.Red
        Me.通勤経路Button.Location = New System.Drawing.Point(532, 111)
        Me.通勤経路Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.通勤経路Button.Name = "通勤経路Button"
        Me.通勤経路Button.Size = New System.Drawing.Size(230, 39)
        Me.通勤経路Button.TabIndex = 54
        Me.通勤経路Button.Text = "通勤経路"
        Me.通勤経路Button.UseVisualStyleBackColor = True
        '
        '賞罰履歴Button
        '
        Me.賞罰履歴Button.ForeColor = System.Drawing.Color.Green
        Me.賞罰履歴Button.Location = New System.Drawing.Point(285, 111)
        Me.賞罰履歴Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.賞罰履歴Button.Name = "賞罰履歴Button"
        Me.賞罰履歴Button.Size = New System.Drawing.Size(230, 39)
        Me.賞罰履歴Button.TabIndex = 53
        Me.賞罰履歴Button.Text = "賞罰履歴"
        Me.賞罰履歴Button.UseVisualStyleBackColor = True
        '
        '研修履歴Button
        '
        Me.研修履歴Button.ForeColor = System.Drawing.Color.Green
        Me.研修履歴Button.Location = New System.Drawing.Point(40, 111)
        Me.研修履歴Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.研修履歴Button.Name = "研修履歴Button"
        Me.研修履歴Button.Size = New System.Drawing.Size(230, 39)
        Me.研修履歴Button.TabIndex = 52
        Me.研修履歴Button.Text = "研修履歴"
        Me.研修履歴Button.UseVisualStyleBackColor = True
        '
        '人事考課Button
        '
        Me.人事考課Button.ForeColor = System.Drawing.Color.Green
        Me.人事考課Button.Location = New System.Drawing.Point(40, 323)
        Me.人事考課Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.人事考課Button.Name = "人事考課Button"
        Me.人事考課Button.Size = New System.Drawing.Size(230, 39)
        Me.人事考課Button.TabIndex = 57
        Me.人事考課Button.Text = "人事考課"
        Me.人事考課Button.UseVisualStyleBackColor = True
        '
        '健康診断履歴Button
        '
        Me.健康診断履歴Button.ForeColor = System.Drawing.Color.Red
        Me.健康診断履歴Button.Location = New System.Drawing.Point(40, 179)
        Me.健康診断履歴Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.健康診断履歴Button.Name = "健康診断履歴Button"
        Me.健康診断履歴Button.Size = New System.Drawing.Size(230, 39)
        Me.健康診断履歴Button.TabIndex = 56
        Me.健康診断履歴Button.Text = "健康診断履歴"
        Me.健康診断履歴Button.UseVisualStyleBackColor = True
        '
        '覚え書きButton
        '
        Me.覚え書きButton.ForeColor = System.Drawing.Color.Red
        Me.覚え書きButton.Location = New System.Drawing.Point(40, 250)
        Me.覚え書きButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.覚え書きButton.Name = "覚え書きButton"
        Me.覚え書きButton.Size = New System.Drawing.Size(230, 39)
        Me.覚え書きButton.TabIndex = 55
        Me.覚え書きButton.Text = "覚え書き"
        Me.覚え書きButton.UseVisualStyleBackColor = True
        '
        '人事関連書類Button
        '
        Me.人事関連書類Button.ForeColor = System.Drawing.Color.Red
        Me.人事関連書類Button.Location = New System.Drawing.Point(285, 323)
        Me.人事関連書類Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.人事関連書類Button.Name = "人事関連書類Button"
        Me.人事関連書類Button.Size = New System.Drawing.Size(230, 39)
        Me.人事関連書類Button.TabIndex = 58
        Me.人事関連書類Button.Text = "人事関連書類"
        Me.人事関連書類Button.UseVisualStyleBackColor = True
        '
        '残業履歴Button
        '
        Me.残業履歴Button.ForeColor = System.Drawing.Color.Red
        Me.残業履歴Button.Location = New System.Drawing.Point(40, 396)
        Me.残業履歴Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.残業履歴Button.Name = "残業履歴Button"
        Me.残業履歴Button.Size = New System.Drawing.Size(230, 39)
        Me.残業履歴Button.TabIndex = 59
        Me.残業履歴Button.Text = "残業履歴"
        Me.残業履歴Button.UseVisualStyleBackColor = True
        '
        '年次有給休暇Button
        '
        Me.年次有給休暇Button.ForeColor = System.Drawing.Color.Red
        Me.年次有給休暇Button.Location = New System.Drawing.Point(40, 468)
        Me.年次有給休暇Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.年次有給休暇Button.Name = "年次有給休暇Button"
        Me.年次有給休暇Button.Size = New System.Drawing.Size(230, 39)
        Me.年次有給休暇Button.TabIndex = 60
        Me.年次有給休暇Button.Text = "年次有給休暇"
        Me.年次有給休暇Button.UseVisualStyleBackColor = True
        '
        '車両履歴Button
        '
        Me.車両履歴Button.ForeColor = System.Drawing.Color.Red
        Me.車両履歴Button.Location = New System.Drawing.Point(40, 539)
        Me.車両履歴Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.車両履歴Button.Name = "車両履歴Button"
        Me.車両履歴Button.Size = New System.Drawing.Size(230, 39)
        Me.車両履歴Button.TabIndex = 61
        Me.車両履歴Button.Text = "車両履歴"
        Me.車両履歴Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(532, 539)
        Me.閉じるButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(230, 39)
        Me.閉じるButton.TabIndex = 62
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'コンボボックスButton
        '
        Me.コンボボックスButton.ForeColor = System.Drawing.Color.Green
        Me.コンボボックスButton.Location = New System.Drawing.Point(532, 468)
        Me.コンボボックスButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.コンボボックスButton.Name = "コンボボックスButton"
        Me.コンボボックスButton.Size = New System.Drawing.Size(230, 39)
        Me.コンボボックスButton.TabIndex = 63
        Me.コンボボックスButton.Text = "コンボボックス"
        Me.コンボボックスButton.UseVisualStyleBackColor = True
        '
        '臨時メニュー
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(800, 631)
        Me.Controls.Add(Me.コンボボックスButton)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.車両履歴Button)
        Me.Controls.Add(Me.年次有給休暇Button)
        Me.Controls.Add(Me.残業履歴Button)
        Me.Controls.Add(Me.人事関連書類Button)
        Me.Controls.Add(Me.人事考課Button)
        Me.Controls.Add(Me.健康診断履歴Button)
        Me.Controls.Add(Me.覚え書きButton)
        Me.Controls.Add(Me.通勤経路Button)
        Me.Controls.Add(Me.賞罰履歴Button)
        Me.Controls.Add(Me.研修履歴Button)
        Me.Controls.Add(Me.社内履歴Button)
        Me.Controls.Add(Me.資格免許Button)
        Me.Controls.Add(Me.家族個人情報Button)
        Me.Name = "臨時メニュー"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "臨時メニュー"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents 家族個人情報Button As Button
    Friend WithEvents 資格免許Button As Button
    Friend WithEvents 社内履歴Button As Button
    Friend WithEvents 通勤経路Button As Button
    Friend WithEvents 賞罰履歴Button As Button
    Friend WithEvents 研修履歴Button As Button
    Friend WithEvents 人事考課Button As Button
    Friend WithEvents 健康診断履歴Button As Button
    Friend WithEvents 覚え書きButton As Button
    Friend WithEvents 人事関連書類Button As Button
    Friend WithEvents 残業履歴Button As Button
    Friend WithEvents 年次有給休暇Button As Button
    Friend WithEvents 車両履歴Button As Button
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents コンボボックスButton As Button
End Class
