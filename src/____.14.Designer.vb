<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 駅名情報
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドして、コンポーネントの一覧をクリーンアップします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(駅名情報))
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.T駅名DataGridView = New System.Windows.Forms.DataGridView()
        Me.鉄道コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駅コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駅名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T駅名BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.T駅名BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T駅名BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.T駅名TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T駅名TableAdapter()
        Me.鉄道情報LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.T駅名DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T駅名BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T駅名BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T駅名BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(50, 62)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(61, 22)
        Me.件数TextBox.TabIndex = 834
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.ForeColor = System.Drawing.Color.Green
        Me.件Label.Location = New System.Drawing.Point(117, 65)
        Me.件Label.Name = "件Label"
        Me.件Label.Size = New System.Drawing.Size(22, 15)
        Me.件Label.TabIndex = 833
        Me.件Label.Text = "件"
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(363, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 832
        '
        'T駅名DataGridView
        '
        Me.T駅名DataGridView.AllowUserToAddRows = False
        Me.T駅名DataGridView.AutoGenerateColumns = False
        Me.T駅名DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T駅名DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.鉄道コードDataGridViewTextBoxColumn, Me.駅コードDataGridViewTextBoxColumn, Me.駅名DataGridViewTextBoxColumn, Me.フリガナDataGridViewTextBoxColumn})
        Me.T駅名DataGridView.DataSource = Me.T駅名BindingSource
        Me.T駅名DataGridView.Location = New System.Drawing.Point(50, 90)
        Me.T駅名DataGridView.Name = "T駅名DataGridView"
        Me.T駅名DataGridView.RowHeadersWidth = 51
        Me.T駅名DataGridView.RowTemplate.Height = 24
        Me.T駅名DataGridView.Size = New System.Drawing.Size(707, 690)
        Me.T駅名DataGridView.TabIndex = 830
        '
        '鉄道コードDataGridViewTextBoxColumn
        '
        Me.鉄道コードDataGridViewTextBoxColumn.DataPropertyName = "鉄道コード"
        Me.鉄道コードDataGridViewTextBoxColumn.HeaderText = "鉄道コード"
        Me.鉄道コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.鉄道コードDataGridViewTextBoxColumn.Name = "鉄道コードDataGridViewTextBoxColumn"
        Me.鉄道コードDataGridViewTextBoxColumn.Width = 80
        '
        '駅コードDataGridViewTextBoxColumn
        '
        Me.駅コードDataGridViewTextBoxColumn.DataPropertyName = "駅コード"
        Me.駅コードDataGridViewTextBoxColumn.HeaderText = "駅コード"
        Me.駅コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.駅コードDataGridViewTextBoxColumn.Name = "駅コードDataGridViewTextBoxColumn"
        Me.駅コードDataGridViewTextBoxColumn.Width = 80
        '
        '駅名DataGridViewTextBoxColumn
        '
        Me.駅名DataGridViewTextBoxColumn.DataPropertyName = "駅名"
        Me.駅名DataGridViewTextBoxColumn.HeaderText = "駅名"
        Me.駅名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.駅名DataGridViewTextBoxColumn.Name = "駅名DataGridViewTextBoxColumn"
        Me.駅名DataGridViewTextBoxColumn.Width = 150
        '
        'フリガナDataGridViewTextBoxColumn
        '
        Me.フリガナDataGridViewTextBoxColumn.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.フリガナDataGridViewTextBoxColumn.Name = "フリガナDataGridViewTextBoxColumn"
        Me.フリガナDataGridViewTextBoxColumn.Width = 150
        '
        'T駅名BindingSource
        '
        Me.T駅名BindingSource.DataMember = "T駅名"
        Me.T駅名BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Green
        Me.戻るButton.Location = New System.Drawing.Point(670, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 831
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Green
        Me.印刷Button.Location = New System.Drawing.Point(204, 12)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 829
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        Me.印刷Button.Visible = False
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Green
        Me.保存Button.Location = New System.Drawing.Point(108, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 828
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(12, 12)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 827
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'T駅名BindingNavigator
        '
        Me.T駅名BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T駅名BindingNavigator.BindingSource = Me.T駅名BindingSource
        Me.T駅名BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T駅名BindingNavigator.CountItemFormat = "/ {0}"
        Me.T駅名BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T駅名BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T駅名BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T駅名BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T駅名BindingNavigatorSaveItem})
        Me.T駅名BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.T駅名BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T駅名BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T駅名BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T駅名BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T駅名BindingNavigator.Name = "T駅名BindingNavigator"
        Me.T駅名BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T駅名BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.T駅名BindingNavigator.TabIndex = 826
        Me.T駅名BindingNavigator.Text = "BindingNavigator1"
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
        'T駅名BindingNavigatorSaveItem
        '
        Me.T駅名BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T駅名BindingNavigatorSaveItem.Image = CType(resources.GetObject("T駅名BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T駅名BindingNavigatorSaveItem.Name = "T駅名BindingNavigatorSaveItem"
        Me.T駅名BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T駅名BindingNavigatorSaveItem.Text = "データの保存"
        '
        'T駅名TableAdapter
        '
        Me.T駅名TableAdapter.ClearBeforeFill = True
        '
        '鉄道情報LinkLabel
        '
        Me.鉄道情報LinkLabel.AutoSize = True
        Me.鉄道情報LinkLabel.Location = New System.Drawing.Point(690, 65)
        Me.鉄道情報LinkLabel.Name = "鉄道情報LinkLabel"
        Me.鉄道情報LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.鉄道情報LinkLabel.TabIndex = 835
        Me.鉄道情報LinkLabel.TabStop = True
        Me.鉄道情報LinkLabel.Text = "鉄道情報"
        '
        '駅名情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.鉄道情報LinkLabel)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.T駅名DataGridView)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.T駅名BindingNavigator)
        Me.Name = "駅名情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "駅名情報"
        CType(Me.T駅名DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T駅名BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T駅名BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T駅名BindingNavigator.ResumeLayout(False)
        Me.T駅名BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 件数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 件Label As System.Windows.Forms.Label
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents T駅名DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 印刷Button As System.Windows.Forms.Button
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents 閉じるButton As System.Windows.Forms.Button
    Friend WithEvents T駅名BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents T駅名BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet
    Friend WithEvents T駅名BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T駅名TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T駅名TableAdapter
    Friend WithEvents 鉄道コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 駅コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 駅名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents フリガナDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 鉄道情報LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
