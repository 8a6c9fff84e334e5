<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class コンボボックス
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(コンボボックス))
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.Tその他コンボDataGridView = New System.Windows.Forms.DataGridView()
        Me.連番DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.続柄DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.健康診断内容DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.覚え書き項目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.人事考課DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.人事関連書類DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tその他コンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.Tその他コンボBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tその他コンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Tその他コンボTableAdapter()
        CType(Me.Tその他コンボDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tその他コンボBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tその他コンボBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(50, 62)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(61, 22)
        Me.件数TextBox.TabIndex = 836
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.ForeColor = System.Drawing.Color.Green
        Me.件Label.Location = New System.Drawing.Point(117, 65)
        Me.件Label.Name = "件Label"
        Me.件Label.Size = New System.Drawing.Size(22, 15)
        Me.件Label.TabIndex = 835
        Me.件Label.Text = "件"
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(363, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 834
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Green
        Me.保存Button.Location = New System.Drawing.Point(108, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 831
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(12, 12)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 830
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'Tその他コンボDataGridView
        '
        Me.Tその他コンボDataGridView.AllowUserToAddRows = False
        Me.Tその他コンボDataGridView.AutoGenerateColumns = False
        Me.Tその他コンボDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tその他コンボDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.連番DataGridViewTextBoxColumn, Me.続柄DataGridViewTextBoxColumn, Me.健康診断内容DataGridViewTextBoxColumn, Me.覚え書き項目DataGridViewTextBoxColumn, Me.人事考課DataGridViewTextBoxColumn, Me.人事関連書類DataGridViewTextBoxColumn})
        Me.Tその他コンボDataGridView.DataSource = Me.Tその他コンボBindingSource
        Me.Tその他コンボDataGridView.Location = New System.Drawing.Point(50, 90)
        Me.Tその他コンボDataGridView.Name = "Tその他コンボDataGridView"
        Me.Tその他コンボDataGridView.RowHeadersWidth = 51
        Me.Tその他コンボDataGridView.RowTemplate.Height = 24
        Me.Tその他コンボDataGridView.Size = New System.Drawing.Size(1000, 690)
        Me.Tその他コンボDataGridView.TabIndex = 829
        '
        '連番DataGridViewTextBoxColumn
        '
        Me.連番DataGridViewTextBoxColumn.DataPropertyName = "連番"
        Me.連番DataGridViewTextBoxColumn.HeaderText = "連番"
        Me.連番DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.連番DataGridViewTextBoxColumn.Name = "連番DataGridViewTextBoxColumn"
        Me.連番DataGridViewTextBoxColumn.ReadOnly = True
        Me.連番DataGridViewTextBoxColumn.Width = 60
        '
        '続柄DataGridViewTextBoxColumn
        '
        Me.続柄DataGridViewTextBoxColumn.DataPropertyName = "続柄"
        Me.続柄DataGridViewTextBoxColumn.HeaderText = "続柄"
        Me.続柄DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.続柄DataGridViewTextBoxColumn.Name = "続柄DataGridViewTextBoxColumn"
        Me.続柄DataGridViewTextBoxColumn.Width = 120
        '
        '健康診断内容DataGridViewTextBoxColumn
        '
        Me.健康診断内容DataGridViewTextBoxColumn.DataPropertyName = "健康診断内容"
        Me.健康診断内容DataGridViewTextBoxColumn.HeaderText = "健康診断内容"
        Me.健康診断内容DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.健康診断内容DataGridViewTextBoxColumn.Name = "健康診断内容DataGridViewTextBoxColumn"
        Me.健康診断内容DataGridViewTextBoxColumn.Width = 200
        '
        '覚え書き項目DataGridViewTextBoxColumn
        '
        Me.覚え書き項目DataGridViewTextBoxColumn.DataPropertyName = "覚え書き項目"
        Me.覚え書き項目DataGridViewTextBoxColumn.HeaderText = "覚え書き項目"
        Me.覚え書き項目DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.覚え書き項目DataGridViewTextBoxColumn.Name = "覚え書き項目DataGridViewTextBoxColumn"
        Me.覚え書き項目DataGridViewTextBoxColumn.Width = 200
        '
        '人事考課DataGridViewTextBoxColumn
        '
        Me.人事考課DataGridViewTextBoxColumn.DataPropertyName = "人事考課"
        Me.人事考課DataGridViewTextBoxColumn.HeaderText = "人事考課"
        Me.人事考課DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.人事考課DataGridViewTextBoxColumn.Name = "人事考課DataGridViewTextBoxColumn"
        Me.人事考課DataGridViewTextBoxColumn.Width = 120
        '
        '人事関連書類DataGridViewTextBoxColumn
        '
        Me.人事関連書類DataGridViewTextBoxColumn.DataPropertyName = "人事関連書類"
        Me.人事関連書類DataGridViewTextBoxColumn.HeaderText = "人事関連書類"
        Me.人事関連書類DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.人事関連書類DataGridViewTextBoxColumn.Name = "人事関連書類DataGridViewTextBoxColumn"
        Me.人事関連書類DataGridViewTextBoxColumn.Width = 200
        '
        'Tその他コンボBindingSource
        '
        Me.Tその他コンボBindingSource.DataMember = "Tその他コンボ"
        Me.Tその他コンボBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tその他コンボBindingNavigator
        '
        Me.Tその他コンボBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tその他コンボBindingNavigator.BindingSource = Me.Tその他コンボBindingSource
        Me.Tその他コンボBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Tその他コンボBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Tその他コンボBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tその他コンボBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Tその他コンボBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.Tその他コンボBindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.Tその他コンボBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Tその他コンボBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Tその他コンボBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Tその他コンボBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Tその他コンボBindingNavigator.Name = "Tその他コンボBindingNavigator"
        Me.Tその他コンボBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Tその他コンボBindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.Tその他コンボBindingNavigator.TabIndex = 828
        Me.Tその他コンボBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'Tその他コンボTableAdapter
        '
        Me.Tその他コンボTableAdapter.ClearBeforeFill = True
        '
        'コンボボックス
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.Tその他コンボDataGridView)
        Me.Controls.Add(Me.Tその他コンボBindingNavigator)
        Me.Name = "コンボボックス"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "コンボボックス"
        CType(Me.Tその他コンボDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tその他コンボBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tその他コンボBindingNavigator.ResumeLayout(False)
        Me.Tその他コンボBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents キャプションLabel As Label
    Friend WithEvents 保存Button As Button
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents Tその他コンボDataGridView As DataGridView
    Friend WithEvents Tその他コンボBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As __VisualBasic人事システム_SQLDataSet
    Friend WithEvents Tその他コンボBindingSource As BindingSource
    Friend WithEvents Tその他コンボTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.Tその他コンボTableAdapter
    Friend WithEvents 連番DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 続柄DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 健康診断内容DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 覚え書き項目DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 人事考課DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 人事関連書類DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
