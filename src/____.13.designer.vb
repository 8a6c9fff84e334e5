<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 銀行編集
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(銀行編集))
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.GINKOUDataGridView = New System.Windows.Forms.DataGridView()
        Me.銀行コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名カナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GINKOUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.GINKOUBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.GINKOUBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.GINKOUTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUTableAdapter()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.GINKOUDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GINKOUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GINKOUBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GINKOUBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(50, 62)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(61, 22)
        Me.件数TextBox.TabIndex = 833
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.ForeColor = System.Drawing.Color.Green
        Me.件Label.Location = New System.Drawing.Point(117, 65)
        Me.件Label.Name = "件Label"
        Me.件Label.Size = New System.Drawing.Size(22, 15)
        Me.件Label.TabIndex = 832
        Me.件Label.Text = "件"
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Green
        Me.戻るButton.Location = New System.Drawing.Point(546, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 831
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(363, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 830
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Green
        Me.新規登録Button.Location = New System.Drawing.Point(204, 12)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 829
        Me.新規登録Button.Text = "新規登録"
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Green
        Me.削除Button.Location = New System.Drawing.Point(300, 12)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 828
        Me.削除Button.Text = "削除"
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Green
        Me.保存Button.Location = New System.Drawing.Point(108, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 827
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(12, 12)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 826
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'GINKOUDataGridView
        '
        Me.GINKOUDataGridView.AllowUserToAddRows = False
        Me.GINKOUDataGridView.AutoGenerateColumns = False
        Me.GINKOUDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GINKOUDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.銀行コードDataGridViewTextBoxColumn, Me.銀行名DataGridViewTextBoxColumn, Me.銀行名カナDataGridViewTextBoxColumn})
        Me.GINKOUDataGridView.DataSource = Me.GINKOUBindingSource
        Me.GINKOUDataGridView.Location = New System.Drawing.Point(50, 90)
        Me.GINKOUDataGridView.Name = "GINKOUDataGridView"
        Me.GINKOUDataGridView.RowHeadersWidth = 51
        Me.GINKOUDataGridView.RowTemplate.Height = 24
        Me.GINKOUDataGridView.Size = New System.Drawing.Size(586, 690)
        Me.GINKOUDataGridView.TabIndex = 825
        '
        '銀行コードDataGridViewTextBoxColumn
        '
        Me.銀行コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行コードDataGridViewTextBoxColumn.Name = "銀行コードDataGridViewTextBoxColumn"
        Me.銀行コードDataGridViewTextBoxColumn.Width = 80
        '
        '銀行名DataGridViewTextBoxColumn
        '
        Me.銀行名DataGridViewTextBoxColumn.DataPropertyName = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.HeaderText = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行名DataGridViewTextBoxColumn.Name = "銀行名DataGridViewTextBoxColumn"
        Me.銀行名DataGridViewTextBoxColumn.Width = 150
        '
        '銀行名カナDataGridViewTextBoxColumn
        '
        Me.銀行名カナDataGridViewTextBoxColumn.DataPropertyName = "銀行名カナ"
        Me.銀行名カナDataGridViewTextBoxColumn.HeaderText = "銀行名カナ"
        Me.銀行名カナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行名カナDataGridViewTextBoxColumn.Name = "銀行名カナDataGridViewTextBoxColumn"
        Me.銀行名カナDataGridViewTextBoxColumn.Width = 140
        '
        'GINKOUBindingSource
        '
        Me.GINKOUBindingSource.DataMember = "GINKOU"
        Me.GINKOUBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GINKOUBindingNavigator
        '
        Me.GINKOUBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.GINKOUBindingNavigator.BindingSource = Me.GINKOUBindingSource
        Me.GINKOUBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.GINKOUBindingNavigator.CountItemFormat = "/ {0}"
        Me.GINKOUBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.GINKOUBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GINKOUBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GINKOUBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.GINKOUBindingNavigatorSaveItem})
        Me.GINKOUBindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.GINKOUBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.GINKOUBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.GINKOUBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.GINKOUBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.GINKOUBindingNavigator.Name = "GINKOUBindingNavigator"
        Me.GINKOUBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.GINKOUBindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.GINKOUBindingNavigator.TabIndex = 824
        Me.GINKOUBindingNavigator.Text = "BindingNavigator1"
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
        'GINKOUBindingNavigatorSaveItem
        '
        Me.GINKOUBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GINKOUBindingNavigatorSaveItem.Image = CType(resources.GetObject("GINKOUBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.GINKOUBindingNavigatorSaveItem.Name = "GINKOUBindingNavigatorSaveItem"
        Me.GINKOUBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.GINKOUBindingNavigatorSaveItem.Text = "データの保存"
        '
        'GINKOUTableAdapter
        '
        Me.GINKOUTableAdapter.ClearBeforeFill = True
        '
        '銀行編集
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.GINKOUDataGridView)
        Me.Controls.Add(Me.GINKOUBindingNavigator)
        Me.Name = "銀行編集"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "銀行編集"
        CType(Me.GINKOUDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GINKOUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GINKOUBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GINKOUBindingNavigator.ResumeLayout(False)
        Me.GINKOUBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents 戻るButton As Button
    Friend WithEvents キャプションLabel As Label
    Friend WithEvents 新規登録Button As Button
    Friend WithEvents 削除Button As Button
    Friend WithEvents 保存Button As Button
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents GINKOUDataGridView As DataGridView
    Friend WithEvents GINKOUBindingNavigator As BindingNavigator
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
    Friend WithEvents GINKOUBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As __VisualBasic人事システム_SQLDataSet
    Friend WithEvents GINKOUBindingSource As BindingSource
    Friend WithEvents GINKOUTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUTableAdapter
    Friend WithEvents 銀行コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行名カナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HelpProvider1 As HelpProvider
End Class
