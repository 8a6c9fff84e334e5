<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 会社情報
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
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T会社情報TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.全面表示CheckBox = New System.Windows.Forms.CheckBox()
        Me.接続文字列Label = New System.Windows.Forms.Label()
        Me.接続文字列TextBox = New System.Windows.Forms.TextBox()
        Me.プロダクトキーLabel = New System.Windows.Forms.Label()
        Me.プロダクトキーTextBox = New System.Windows.Forms.TextBox()
        Me.保存Button = New System.Windows.Forms.Button()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        '全面表示CheckBox
        '
        Me.全面表示CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T会社情報BindingSource, "全面表示", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.全面表示CheckBox.Location = New System.Drawing.Point(130, 20)
        Me.全面表示CheckBox.Name = "全面表示CheckBox"
        Me.全面表示CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.全面表示CheckBox.TabIndex = 0
        Me.全面表示CheckBox.Text = "全面表示"
        Me.全面表示CheckBox.UseVisualStyleBackColor = True
        '
        '接続文字列Label
        '
        Me.接続文字列Label.AutoSize = True
        Me.接続文字列Label.Location = New System.Drawing.Point(20, 60)
        Me.接続文字列Label.Name = "接続文字列Label"
        Me.接続文字列Label.Size = New System.Drawing.Size(82, 15)
        Me.接続文字列Label.TabIndex = 1
        Me.接続文字列Label.Text = "接続文字列:"
        '
        '接続文字列TextBox
        '
        Me.接続文字列TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "接続文字列", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.接続文字列TextBox.Location = New System.Drawing.Point(130, 57)
        Me.接続文字列TextBox.Name = "接続文字列TextBox"
        Me.接続文字列TextBox.Size = New System.Drawing.Size(480, 22)
        Me.接続文字列TextBox.TabIndex = 2
        '
        'プロダクトキーLabel
        '
        Me.プロダクトキーLabel.AutoSize = True
        Me.プロダクトキーLabel.Location = New System.Drawing.Point(20, 95)
        Me.プロダクトキーLabel.Name = "プロダクトキーLabel"
        Me.プロダクトキーLabel.Size = New System.Drawing.Size(97, 15)
        Me.プロダクトキーLabel.TabIndex = 3
        Me.プロダクトキーLabel.Text = "プロダクトキー:"
        '
        'プロダクトキーTextBox
        '
        Me.プロダクトキーTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "プロダクトキー", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.プロダクトキーTextBox.Location = New System.Drawing.Point(130, 92)
        Me.プロダクトキーTextBox.Name = "プロダクトキーTextBox"
        Me.プロダクトキーTextBox.Size = New System.Drawing.Size(240, 22)
        Me.プロダクトキーTextBox.TabIndex = 4
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Red
        Me.保存Button.Location = New System.Drawing.Point(520, 135)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 5
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '会社情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 180)
        Me.Controls.Add(Me.全面表示CheckBox)
        Me.Controls.Add(Me.接続文字列Label)
        Me.Controls.Add(Me.接続文字列TextBox)
        Me.Controls.Add(Me.プロダクトキーLabel)
        Me.Controls.Add(Me.プロダクトキーTextBox)
        Me.Controls.Add(Me.保存Button)
        Me.Name = "会社情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "会社情報"
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet
    Friend WithEvents T会社情報BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T会社情報TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T会社情報TableAdapter
    Friend WithEvents 全面表示CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 接続文字列Label As System.Windows.Forms.Label
    Friend WithEvents 接続文字列TextBox As System.Windows.Forms.TextBox
    Friend WithEvents プロダクトキーLabel As System.Windows.Forms.Label
    Friend WithEvents プロダクトキーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 保存Button As System.Windows.Forms.Button
End Class
