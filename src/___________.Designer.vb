<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class アクセス保護パスワード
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
        Me.アクセスButton = New System.Windows.Forms.Button()
        Me.パスワードTextBox = New System.Windows.Forms.TextBox()
        Me.アクセス保護パスワードGroupBox = New System.Windows.Forms.GroupBox()
        Me.VisualBasic人事システムLabel = New System.Windows.Forms.Label()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.パスワード確定コピーTextBox = New System.Windows.Forms.TextBox()
        Me.Tセキュリティアクセス保護BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.Tセキュリティアクセス保護TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Tセキュリティアクセス保護TableAdapter()
        Me.アクセス保護パスワードGroupBox.SuspendLayout()
        CType(Me.Tセキュリティアクセス保護BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'アクセスButton
        '
        Me.アクセスButton.ForeColor = System.Drawing.Color.Green
        Me.アクセスButton.Location = New System.Drawing.Point(124, 122)
        Me.アクセスButton.Name = "アクセスButton"
        Me.アクセスButton.Size = New System.Drawing.Size(90, 30)
        Me.アクセスButton.TabIndex = 1
        Me.アクセスButton.Text = "アクセス"
        Me.アクセスButton.UseVisualStyleBackColor = True
        '
        'パスワードTextBox
        '
        Me.パスワードTextBox.Location = New System.Drawing.Point(124, 69)
        Me.パスワードTextBox.Name = "パスワードTextBox"
        Me.パスワードTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.パスワードTextBox.Size = New System.Drawing.Size(90, 22)
        Me.パスワードTextBox.TabIndex = 0
        '
        'アクセス保護パスワードGroupBox
        '
        Me.アクセス保護パスワードGroupBox.Controls.Add(Me.アクセスButton)
        Me.アクセス保護パスワードGroupBox.Controls.Add(Me.パスワードTextBox)
        Me.アクセス保護パスワードGroupBox.ForeColor = System.Drawing.Color.Green
        Me.アクセス保護パスワードGroupBox.Location = New System.Drawing.Point(474, 293)
        Me.アクセス保護パスワードGroupBox.Name = "アクセス保護パスワードGroupBox"
        Me.アクセス保護パスワードGroupBox.Size = New System.Drawing.Size(331, 198)
        Me.アクセス保護パスワードGroupBox.TabIndex = 1
        Me.アクセス保護パスワードGroupBox.TabStop = False
        Me.アクセス保護パスワードGroupBox.Text = "アクセス保護パスワード"
        '
        'VisualBasic人事システムLabel
        '
        Me.VisualBasic人事システムLabel.Font = New System.Drawing.Font("ＭＳ 明朝", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.VisualBasic人事システムLabel.ForeColor = System.Drawing.Color.Green
        Me.VisualBasic人事システムLabel.Location = New System.Drawing.Point(183, 11)
        Me.VisualBasic人事システムLabel.Name = "VisualBasic人事システムLabel"
        Me.VisualBasic人事システムLabel.Size = New System.Drawing.Size(918, 81)
        Me.VisualBasic人事システムLabel.TabIndex = 2
        Me.VisualBasic人事システムLabel.Text = "VisualBasic人事システム"
        Me.VisualBasic人事システムLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(12, 12)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 2
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'パスワード確定コピーTextBox
        '
        Me.パスワード確定コピーTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tセキュリティアクセス保護BindingSource, "パスワード確認", True))
        Me.パスワード確定コピーTextBox.Location = New System.Drawing.Point(41, 17)
        Me.パスワード確定コピーTextBox.Name = "パスワード確定コピーTextBox"
        Me.パスワード確定コピーTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.パスワード確定コピーTextBox.Size = New System.Drawing.Size(39, 22)
        Me.パスワード確定コピーTextBox.TabIndex = 6
        Me.パスワード確定コピーTextBox.TabStop = False
        Me.パスワード確定コピーTextBox.Visible = False
        '
        'Tセキュリティアクセス保護BindingSource
        '
        Me.Tセキュリティアクセス保護BindingSource.DataMember = "Tセキュリティアクセス保護"
        Me.Tセキュリティアクセス保護BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tセキュリティアクセス保護TableAdapter
        '
        Me.Tセキュリティアクセス保護TableAdapter.ClearBeforeFill = True
        '
        'アクセス保護パスワード
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.VisualBasic人事システムLabel)
        Me.Controls.Add(Me.アクセス保護パスワードGroupBox)
        Me.Controls.Add(Me.パスワード確定コピーTextBox)
        Me.Name = "アクセス保護パスワード"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "アクセス保護パスワード"
        Me.アクセス保護パスワードGroupBox.ResumeLayout(False)
        Me.アクセス保護パスワードGroupBox.PerformLayout()
        CType(Me.Tセキュリティアクセス保護BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents アクセスButton As Button
    Friend WithEvents パスワードTextBox As TextBox
    Friend WithEvents アクセス保護パスワードGroupBox As GroupBox
    Friend WithEvents VisualBasic人事システムLabel As Label
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents パスワード確定コピーTextBox As TextBox
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As __VisualBasic人事システム_SQLDataSet
    Friend WithEvents Tセキュリティアクセス保護BindingSource As BindingSource
    Friend WithEvents Tセキュリティアクセス保護TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.Tセキュリティアクセス保護TableAdapter
End Class
