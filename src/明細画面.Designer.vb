<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 明細画面
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.明細DataGridView = New System.Windows.Forms.DataGridView()
        Me.明細BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.明細BindingNavigator = New System.Windows.Forms.BindingNavigator(True)
        CType(Me.明細DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.明細BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(220, 17)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 3
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Green
        Me.保存Button.Location = New System.Drawing.Point(108, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 1
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(12, 12)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 0
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        '明細DataGridView
        '
        Me.明細DataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.明細DataGridView.AllowUserToAddRows = False
        Me.明細DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.明細DataGridView.DataSource = Me.明細BindingSource
        Me.明細DataGridView.Location = New System.Drawing.Point(12, 50)
        Me.明細DataGridView.Name = "明細DataGridView"
        Me.明細DataGridView.RowHeadersWidth = 51
        Me.明細DataGridView.RowTemplate.Height = 24
        Me.明細DataGridView.Size = New System.Drawing.Size(858, 500)
        Me.明細DataGridView.TabIndex = 2
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '明細BindingNavigator
        '
        Me.明細BindingNavigator.BindingSource = Me.明細BindingSource
        Me.明細BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.明細BindingNavigator.Location = New System.Drawing.Point(0, 563)
        Me.明細BindingNavigator.Name = "明細BindingNavigator"
        Me.明細BindingNavigator.Size = New System.Drawing.Size(882, 27)
        Me.明細BindingNavigator.TabIndex = 4
        '
        '明細画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(882, 590)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.明細DataGridView)
        Me.Controls.Add(Me.明細BindingNavigator)
        Me.Name = "明細画面"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.明細DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.明細BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents キャプションLabel As Label
    Friend WithEvents 保存Button As Button
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents 明細DataGridView As DataGridView
    Friend WithEvents 明細BindingSource As BindingSource
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As __VisualBasic人事システム_SQLDataSet
    Friend WithEvents 明細BindingNavigator As BindingNavigator
End Class
