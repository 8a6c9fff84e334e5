<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 人事考課パスワード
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
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.実行Button = New System.Windows.Forms.Button()
        Me.パスワードTextBox = New System.Windows.Forms.TextBox()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.パスワード確定コピーTextBox = New System.Windows.Forms.TextBox()
        Me.T人事考課セキュリティBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.T人事考課セキュリティTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T人事考課セキュリティTableAdapter()
        Me.人事考課パスワードGroupBox = New System.Windows.Forms.GroupBox()
        CType(Me.T人事考課セキュリティBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.人事考課パスワードGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        '実行Button
        '
        Me.実行Button.ForeColor = System.Drawing.Color.Red
        Me.実行Button.Location = New System.Drawing.Point(536, 413)
        Me.実行Button.Name = "実行Button"
        Me.実行Button.Size = New System.Drawing.Size(90, 30)
        Me.実行Button.TabIndex = 3
        Me.実行Button.Text = "入る"
        Me.実行Button.UseVisualStyleBackColor = True
        '
        'パスワードTextBox
        '
        Me.パスワードTextBox.Location = New System.Drawing.Point(602, 369)
        Me.パスワードTextBox.Name = "パスワードTextBox"
        Me.パスワードTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.パスワードTextBox.Size = New System.Drawing.Size(90, 22)
        Me.パスワードTextBox.TabIndex = 2
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Red
        Me.閉じるButton.Location = New System.Drawing.Point(658, 413)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 4
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'パスワード確定コピーTextBox
        '
        Me.パスワード確定コピーTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課セキュリティBindingSource, "パスワード確認", True))
        Me.パスワード確定コピーTextBox.Location = New System.Drawing.Point(67, 92)
        Me.パスワード確定コピーTextBox.Name = "パスワード確定コピーTextBox"
        Me.パスワード確定コピーTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.パスワード確定コピーTextBox.Size = New System.Drawing.Size(43, 22)
        Me.パスワード確定コピーTextBox.TabIndex = 5
        '
        'T人事考課セキュリティBindingSource
        '
        Me.T人事考課セキュリティBindingSource.DataMember = "T人事考課セキュリティ"
        Me.T人事考課セキュリティBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T人事考課セキュリティTableAdapter
        '
        Me.T人事考課セキュリティTableAdapter.ClearBeforeFill = True
        '
        '人事考課パスワードGroupBox
        '
        Me.人事考課パスワードGroupBox.Controls.Add(Me.パスワード確定コピーTextBox)
        Me.人事考課パスワードGroupBox.ForeColor = System.Drawing.Color.Green
        Me.人事考課パスワードGroupBox.Location = New System.Drawing.Point(495, 326)
        Me.人事考課パスワードGroupBox.Name = "人事考課パスワードGroupBox"
        Me.人事考課パスワードGroupBox.Size = New System.Drawing.Size(292, 161)
        Me.人事考課パスワードGroupBox.TabIndex = 6
        Me.人事考課パスワードGroupBox.TabStop = False
        Me.人事考課パスワードGroupBox.Text = "人事考課入力パスワード"
        '
        '人事考課パスワード
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.実行Button)
        Me.Controls.Add(Me.パスワードTextBox)
        Me.Controls.Add(Me.人事考課パスワードGroupBox)
        Me.Name = "人事考課パスワード"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "人事考課入力パスワード"
        CType(Me.T人事考課セキュリティBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.人事考課パスワードGroupBox.ResumeLayout(False)
        Me.人事考課パスワードGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 実行Button As System.Windows.Forms.Button
    Friend WithEvents パスワードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 閉じるButton As System.Windows.Forms.Button
    Friend WithEvents パスワード確定コピーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet
    Friend WithEvents T人事考課セキュリティBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T人事考課セキュリティTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T人事考課セキュリティTableAdapter
    Friend WithEvents 人事考課パスワードGroupBox As System.Windows.Forms.GroupBox
End Class
