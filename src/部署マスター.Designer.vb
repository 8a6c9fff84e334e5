<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 部署マスター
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(部署マスター))
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.T部署マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.部署コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署住所１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署住所２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署電話番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T部署マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.T部署マスターBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T部署マスターBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.T部署マスターTableAdapter1 = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T部署マスターTableAdapter1()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.T部署マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T部署マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T部署マスターBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T部署マスターBindingNavigator.SuspendLayout()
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
        'T部署マスターDataGridView
        '
        Me.T部署マスターDataGridView.AllowUserToAddRows = False
        Me.T部署マスターDataGridView.AutoGenerateColumns = False
        Me.T部署マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T部署マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.部署コードDataGridViewTextBoxColumn, Me.部署名DataGridViewTextBoxColumn, Me.部署郵便番号DataGridViewTextBoxColumn, Me.部署住所１DataGridViewTextBoxColumn, Me.部署住所２DataGridViewTextBoxColumn, Me.部署電話番号DataGridViewTextBoxColumn})
        Me.T部署マスターDataGridView.DataSource = Me.T部署マスターBindingSource
        Me.T部署マスターDataGridView.Location = New System.Drawing.Point(50, 90)
        Me.T部署マスターDataGridView.Name = "T部署マスターDataGridView"
        Me.T部署マスターDataGridView.RowHeadersWidth = 51
        Me.T部署マスターDataGridView.RowTemplate.Height = 24
        Me.T部署マスターDataGridView.Size = New System.Drawing.Size(1000, 690)
        Me.T部署マスターDataGridView.TabIndex = 829
        '
        '部署コードDataGridViewTextBoxColumn
        '
        Me.部署コードDataGridViewTextBoxColumn.DataPropertyName = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署コードDataGridViewTextBoxColumn.Name = "部署コードDataGridViewTextBoxColumn"
        Me.部署コードDataGridViewTextBoxColumn.Width = 80
        '
        '部署名DataGridViewTextBoxColumn
        '
        Me.部署名DataGridViewTextBoxColumn.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署名DataGridViewTextBoxColumn.Name = "部署名DataGridViewTextBoxColumn"
        Me.部署名DataGridViewTextBoxColumn.Width = 160
        '
        '部署郵便番号DataGridViewTextBoxColumn
        '
        Me.部署郵便番号DataGridViewTextBoxColumn.DataPropertyName = "部署郵便番号"
        Me.部署郵便番号DataGridViewTextBoxColumn.HeaderText = "部署郵便番号"
        Me.部署郵便番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署郵便番号DataGridViewTextBoxColumn.Name = "部署郵便番号DataGridViewTextBoxColumn"
        Me.部署郵便番号DataGridViewTextBoxColumn.Width = 100
        '
        '部署住所１DataGridViewTextBoxColumn
        '
        Me.部署住所１DataGridViewTextBoxColumn.DataPropertyName = "部署住所１"
        Me.部署住所１DataGridViewTextBoxColumn.HeaderText = "部署住所１"
        Me.部署住所１DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署住所１DataGridViewTextBoxColumn.Name = "部署住所１DataGridViewTextBoxColumn"
        Me.部署住所１DataGridViewTextBoxColumn.Width = 220
        '
        '部署住所２DataGridViewTextBoxColumn
        '
        Me.部署住所２DataGridViewTextBoxColumn.DataPropertyName = "部署住所２"
        Me.部署住所２DataGridViewTextBoxColumn.HeaderText = "部署住所２"
        Me.部署住所２DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署住所２DataGridViewTextBoxColumn.Name = "部署住所２DataGridViewTextBoxColumn"
        Me.部署住所２DataGridViewTextBoxColumn.Width = 220
        '
        '部署電話番号DataGridViewTextBoxColumn
        '
        Me.部署電話番号DataGridViewTextBoxColumn.DataPropertyName = "部署電話番号"
        Me.部署電話番号DataGridViewTextBoxColumn.HeaderText = "部署電話番号"
        Me.部署電話番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署電話番号DataGridViewTextBoxColumn.Name = "部署電話番号DataGridViewTextBoxColumn"
        Me.部署電話番号DataGridViewTextBoxColumn.Width = 120
        '
        'T部署マスターBindingSource
        '
        Me.T部署マスターBindingSource.DataMember = "T部署マスター"
        Me.T部署マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T部署マスターBindingNavigator
        '
        Me.T部署マスターBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T部署マスターBindingNavigator.BindingSource = Me.T部署マスターBindingSource
        Me.T部署マスターBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T部署マスターBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T部署マスターBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T部署マスターBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T部署マスターBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T部署マスターBindingNavigatorSaveItem})
        Me.T部署マスターBindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.T部署マスターBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T部署マスターBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T部署マスターBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T部署マスターBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T部署マスターBindingNavigator.Name = "T部署マスターBindingNavigator"
        Me.T部署マスターBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T部署マスターBindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.T部署マスターBindingNavigator.TabIndex = 828
        Me.T部署マスターBindingNavigator.Text = "BindingNavigator1"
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
        'T部署マスターBindingNavigatorSaveItem
        '
        Me.T部署マスターBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T部署マスターBindingNavigatorSaveItem.Image = CType(resources.GetObject("T部署マスターBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T部署マスターBindingNavigatorSaveItem.Name = "T部署マスターBindingNavigatorSaveItem"
        Me.T部署マスターBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T部署マスターBindingNavigatorSaveItem.Text = "データの保存"
        '
        'T部署マスターTableAdapter1
        '
        Me.T部署マスターTableAdapter1.ClearBeforeFill = True
        '
        '部署マスター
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
        Me.Controls.Add(Me.T部署マスターDataGridView)
        Me.Controls.Add(Me.T部署マスターBindingNavigator)
        Me.Name = "部署マスター"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "部署マスター"
        CType(Me.T部署マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T部署マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T部署マスターBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T部署マスターBindingNavigator.ResumeLayout(False)
        Me.T部署マスターBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents キャプションLabel As Label
    Friend WithEvents 保存Button As Button
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents T部署マスターDataGridView As DataGridView
    Friend WithEvents T部署マスターBindingNavigator As BindingNavigator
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
    Friend WithEvents T部署マスターBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As __VisualBasic人事システム_SQLDataSet
    Friend WithEvents T部署マスターBindingSource As BindingSource
    Friend WithEvents T部署マスターTableAdapter1 As __VisualBasic人事システム_SQLDataSetTableAdapters.T部署マスターTableAdapter1
    Friend WithEvents 部署コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 部署名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 部署郵便番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 部署住所１DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 部署住所２DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 部署電話番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HelpProvider1 As HelpProvider
End Class
