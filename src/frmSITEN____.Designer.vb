<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 銀行支店一覧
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
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(銀行支店一覧))
        戻るButton = New Button()
        件数TextBox = New TextBox()
        件Label = New Label()
        BindingNavigator = New BindingNavigator(components)
        SITENクエリBindingSource = New BindingSource(components)
        __VisualBasic人事システム_SQLDataSet = New __VisualBasic人事システム_SQLDataSet()
        BindingNavigatorCountItem = New ToolStripLabel()
        BindingNavigatorMoveFirstItem1 = New ToolStripButton()
        BindingNavigatorMovePreviousItem1 = New ToolStripButton()
        BindingNavigatorSeparator3 = New ToolStripSeparator()
        BindingNavigatorPositionItem = New ToolStripTextBox()
        BindingNavigatorSeparator4 = New ToolStripSeparator()
        BindingNavigatorMoveNextItem1 = New ToolStripButton()
        BindingNavigatorMoveLastItem1 = New ToolStripButton()
        BindingNavigatorSeparator5 = New ToolStripSeparator()
        支店編集LinkLabel = New LinkLabel()
        銀行編集LinkLabel = New LinkLabel()
        閉じるButton = New Button()
        QSITENコンボボックスDataGridView = New DataGridView()
        支店コードDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        支店名DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        支店名カナDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        銀行コードDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        銀行名DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        銀行名カナDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        銀行コード支店名DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        銀行コード支店コードDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        SITENクエリTableAdapter = New __VisualBasic人事システム_SQLDataSetTableAdapters.SITENクエリTableAdapter()
        HelpProvider1 = New HelpProvider()
        最新データLinkLabel = New LinkLabel()
        CType(BindingNavigator, ComponentModel.ISupportInitialize).BeginInit()
        BindingNavigator.SuspendLayout()
        CType(SITENクエリBindingSource, ComponentModel.ISupportInitialize).BeginInit()
        CType(__VisualBasic人事システム_SQLDataSet, ComponentModel.ISupportInitialize).BeginInit()
        CType(QSITENコンボボックスDataGridView, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' 戻るButton
        ' 
        戻るButton.ForeColor = Color.Green
        戻るButton.Location = New Point(1054, 12)
        戻るButton.Name = "戻るButton"
        戻るButton.Size = New Size(90, 30)
        戻るButton.TabIndex = 832
        戻るButton.Text = "戻る"
        戻るButton.UseVisualStyleBackColor = True
        ' 
        ' 件数TextBox
        ' 
        件数TextBox.Location = New Point(50, 62)
        件数TextBox.Name = "件数TextBox"
        件数TextBox.Size = New Size(61, 22)
        件数TextBox.TabIndex = 831
        ' 
        ' 件Label
        ' 
        件Label.AutoSize = True
        件Label.ForeColor = Color.Green
        件Label.Location = New Point(117, 65)
        件Label.Name = "件Label"
        件Label.Size = New Size(22, 15)
        件Label.TabIndex = 830
        件Label.Text = "件"
        ' 
        ' BindingNavigator
        ' 
        BindingNavigator.AddNewItem = Nothing
        BindingNavigator.BindingSource = SITENクエリBindingSource
        BindingNavigator.CountItem = BindingNavigatorCountItem
        BindingNavigator.CountItemFormat = "/ {0}"
        BindingNavigator.DeleteItem = Nothing
        BindingNavigator.Dock = DockStyle.Bottom
        BindingNavigator.ImageScalingSize = New Size(20, 20)
        BindingNavigator.Items.AddRange(New ToolStripItem() {BindingNavigatorMoveFirstItem1, BindingNavigatorMovePreviousItem1, BindingNavigatorSeparator3, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator4, BindingNavigatorMoveNextItem1, BindingNavigatorMoveLastItem1, BindingNavigatorSeparator5})
        BindingNavigator.Location = New Point(0, 826)
        BindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem1
        BindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem1
        BindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem1
        BindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem1
        BindingNavigator.Name = "BindingNavigator"
        BindingNavigator.PositionItem = BindingNavigatorPositionItem
        BindingNavigator.Size = New Size(1282, 27)
        BindingNavigator.TabIndex = 829
        BindingNavigator.Text = "BindingNavigator1"
        ' 
        ' SITENクエリBindingSource
        ' 
        SITENクエリBindingSource.DataMember = "SITENクエリ"
        SITENクエリBindingSource.DataSource = __VisualBasic人事システム_SQLDataSet
        ' 
        ' __VisualBasic人事システム_SQLDataSet
        ' 
        __VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        __VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' 
        ' BindingNavigatorCountItem
        ' 
        BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        BindingNavigatorCountItem.Size = New Size(37, 24)
        BindingNavigatorCountItem.Text = "/ {0}"
        BindingNavigatorCountItem.ToolTipText = "項目の総数"
        ' 
        ' BindingNavigatorMoveFirstItem1
        ' 
        BindingNavigatorMoveFirstItem1.DisplayStyle = ToolStripItemDisplayStyle.Image
        BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), Image)
        BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        BindingNavigatorMoveFirstItem1.Size = New Size(29, 24)
        BindingNavigatorMoveFirstItem1.Text = "最初に移動"
        ' 
        ' BindingNavigatorMovePreviousItem1
        ' 
        BindingNavigatorMovePreviousItem1.DisplayStyle = ToolStripItemDisplayStyle.Image
        BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), Image)
        BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        BindingNavigatorMovePreviousItem1.Size = New Size(29, 24)
        BindingNavigatorMovePreviousItem1.Text = "前に戻る"
        ' 
        ' BindingNavigatorSeparator3
        ' 
        BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        BindingNavigatorSeparator3.Size = New Size(6, 27)
        ' 
        ' BindingNavigatorPositionItem
        ' 
        BindingNavigatorPositionItem.AccessibleName = "位置"
        BindingNavigatorPositionItem.AutoSize = False
        BindingNavigatorPositionItem.Font = New Font("Yu Gothic UI", 9F)
        BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        BindingNavigatorPositionItem.Size = New Size(50, 27)
        BindingNavigatorPositionItem.Text = "0"
        BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        ' 
        ' BindingNavigatorSeparator4
        ' 
        BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        BindingNavigatorSeparator4.Size = New Size(6, 27)
        ' 
        ' BindingNavigatorMoveNextItem1
        ' 
        BindingNavigatorMoveNextItem1.DisplayStyle = ToolStripItemDisplayStyle.Image
        BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), Image)
        BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        BindingNavigatorMoveNextItem1.Size = New Size(29, 24)
        BindingNavigatorMoveNextItem1.Text = "次に移動"
        ' 
        ' BindingNavigatorMoveLastItem1
        ' 
        BindingNavigatorMoveLastItem1.DisplayStyle = ToolStripItemDisplayStyle.Image
        BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), Image)
        BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        BindingNavigatorMoveLastItem1.Size = New Size(29, 24)
        BindingNavigatorMoveLastItem1.Text = "最後に移動"
        ' 
        ' BindingNavigatorSeparator5
        ' 
        BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        BindingNavigatorSeparator5.Size = New Size(6, 27)
        ' 
        ' 支店編集LinkLabel
        ' 
        支店編集LinkLabel.AutoSize = True
        支店編集LinkLabel.Location = New Point(991, 65)
        支店編集LinkLabel.Name = "支店編集LinkLabel"
        支店編集LinkLabel.Size = New Size(67, 15)
        支店編集LinkLabel.TabIndex = 828
        支店編集LinkLabel.TabStop = True
        支店編集LinkLabel.Text = "支店編集"
        ' 
        ' 銀行編集LinkLabel
        ' 
        銀行編集LinkLabel.AutoSize = True
        銀行編集LinkLabel.Location = New Point(909, 65)
        銀行編集LinkLabel.Name = "銀行編集LinkLabel"
        銀行編集LinkLabel.Size = New Size(67, 15)
        銀行編集LinkLabel.TabIndex = 827
        銀行編集LinkLabel.TabStop = True
        銀行編集LinkLabel.Text = "銀行編集"
        ' 
        ' 閉じるButton
        ' 
        閉じるButton.ForeColor = Color.Green
        閉じるButton.Location = New Point(12, 12)
        閉じるButton.Name = "閉じるButton"
        閉じるButton.Size = New Size(90, 30)
        閉じるButton.TabIndex = 826
        閉じるButton.Text = "閉じる"
        閉じるButton.UseVisualStyleBackColor = True
        ' 
        ' QSITENコンボボックスDataGridView
        ' 
        QSITENコンボボックスDataGridView.AllowUserToAddRows = False
        QSITENコンボボックスDataGridView.AllowUserToDeleteRows = False
        QSITENコンボボックスDataGridView.AllowUserToResizeColumns = False
        QSITENコンボボックスDataGridView.AllowUserToResizeRows = False
        QSITENコンボボックスDataGridView.AutoGenerateColumns = False
        QSITENコンボボックスDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        QSITENコンボボックスDataGridView.Columns.AddRange(New DataGridViewColumn() {支店コードDataGridViewTextBoxColumn, 支店名DataGridViewTextBoxColumn, 支店名カナDataGridViewTextBoxColumn, 銀行コードDataGridViewTextBoxColumn, 銀行名DataGridViewTextBoxColumn, 銀行名カナDataGridViewTextBoxColumn, 銀行コード支店名DataGridViewTextBoxColumn, 銀行コード支店コードDataGridViewTextBoxColumn})
        QSITENコンボボックスDataGridView.DataSource = SITENクエリBindingSource
        QSITENコンボボックスDataGridView.Location = New Point(50, 90)
        QSITENコンボボックスDataGridView.Name = "QSITENコンボボックスDataGridView"
        QSITENコンボボックスDataGridView.RowHeadersWidth = 51
        QSITENコンボボックスDataGridView.RowTemplate.Height = 24
        QSITENコンボボックスDataGridView.Size = New Size(1094, 690)
        QSITENコンボボックスDataGridView.TabIndex = 825
        ' 
        ' 支店コードDataGridViewTextBoxColumn
        ' 
        支店コードDataGridViewTextBoxColumn.DataPropertyName = "支店コード"
        支店コードDataGridViewTextBoxColumn.HeaderText = "支店コード"
        支店コードDataGridViewTextBoxColumn.MinimumWidth = 6
        支店コードDataGridViewTextBoxColumn.Name = "支店コードDataGridViewTextBoxColumn"
        支店コードDataGridViewTextBoxColumn.ReadOnly = True
        支店コードDataGridViewTextBoxColumn.Width = 80
        ' 
        ' 支店名DataGridViewTextBoxColumn
        ' 
        支店名DataGridViewTextBoxColumn.DataPropertyName = "支店名"
        支店名DataGridViewTextBoxColumn.HeaderText = "支店名"
        支店名DataGridViewTextBoxColumn.MinimumWidth = 6
        支店名DataGridViewTextBoxColumn.Name = "支店名DataGridViewTextBoxColumn"
        支店名DataGridViewTextBoxColumn.Width = 150
        ' 
        ' 支店名カナDataGridViewTextBoxColumn
        ' 
        支店名カナDataGridViewTextBoxColumn.DataPropertyName = "支店名カナ"
        支店名カナDataGridViewTextBoxColumn.HeaderText = "支店名カナ"
        支店名カナDataGridViewTextBoxColumn.MinimumWidth = 6
        支店名カナDataGridViewTextBoxColumn.Name = "支店名カナDataGridViewTextBoxColumn"
        支店名カナDataGridViewTextBoxColumn.Width = 150
        ' 
        ' 銀行コードDataGridViewTextBoxColumn
        ' 
        銀行コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード"
        銀行コードDataGridViewTextBoxColumn.HeaderText = "銀行コード"
        銀行コードDataGridViewTextBoxColumn.MinimumWidth = 6
        銀行コードDataGridViewTextBoxColumn.Name = "銀行コードDataGridViewTextBoxColumn"
        銀行コードDataGridViewTextBoxColumn.ReadOnly = True
        銀行コードDataGridViewTextBoxColumn.Width = 80
        ' 
        ' 銀行名DataGridViewTextBoxColumn
        ' 
        銀行名DataGridViewTextBoxColumn.DataPropertyName = "銀行名"
        銀行名DataGridViewTextBoxColumn.HeaderText = "銀行名"
        銀行名DataGridViewTextBoxColumn.MinimumWidth = 6
        銀行名DataGridViewTextBoxColumn.Name = "銀行名DataGridViewTextBoxColumn"
        銀行名DataGridViewTextBoxColumn.Width = 150
        ' 
        ' 銀行名カナDataGridViewTextBoxColumn
        ' 
        銀行名カナDataGridViewTextBoxColumn.DataPropertyName = "銀行名カナ"
        銀行名カナDataGridViewTextBoxColumn.HeaderText = "銀行名カナ"
        銀行名カナDataGridViewTextBoxColumn.MinimumWidth = 6
        銀行名カナDataGridViewTextBoxColumn.Name = "銀行名カナDataGridViewTextBoxColumn"
        銀行名カナDataGridViewTextBoxColumn.Width = 140
        ' 
        ' 銀行コード支店名DataGridViewTextBoxColumn
        ' 
        銀行コード支店名DataGridViewTextBoxColumn.DataPropertyName = "銀行コード_支店名"
        銀行コード支店名DataGridViewTextBoxColumn.HeaderText = "銀行コード_支店名"
        銀行コード支店名DataGridViewTextBoxColumn.MinimumWidth = 6
        銀行コード支店名DataGridViewTextBoxColumn.Name = "銀行コード支店名DataGridViewTextBoxColumn"
        銀行コード支店名DataGridViewTextBoxColumn.ReadOnly = True
        銀行コード支店名DataGridViewTextBoxColumn.Visible = False
        銀行コード支店名DataGridViewTextBoxColumn.Width = 125
        ' 
        ' 銀行コード支店コードDataGridViewTextBoxColumn
        ' 
        銀行コード支店コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード_支店コード"
        銀行コード支店コードDataGridViewTextBoxColumn.HeaderText = "銀行コード_支店コード"
        銀行コード支店コードDataGridViewTextBoxColumn.MinimumWidth = 6
        銀行コード支店コードDataGridViewTextBoxColumn.Name = "銀行コード支店コードDataGridViewTextBoxColumn"
        銀行コード支店コードDataGridViewTextBoxColumn.ReadOnly = True
        銀行コード支店コードDataGridViewTextBoxColumn.Visible = False
        銀行コード支店コードDataGridViewTextBoxColumn.Width = 125
        ' 
        ' SITENクエリTableAdapter
        ' 
        SITENクエリTableAdapter.ClearBeforeFill = True
        ' 
        ' 最新データLinkLabel
        ' 
        最新データLinkLabel.AutoSize = True
        最新データLinkLabel.Location = New Point(1073, 65)
        最新データLinkLabel.Name = "最新データLinkLabel"
        最新データLinkLabel.Size = New Size(71, 15)
        最新データLinkLabel.TabIndex = 1187
        最新データLinkLabel.TabStop = True
        最新データLinkLabel.Text = "最新データ"
        ' 
        ' 銀行支店一覧
        ' 
        AutoScaleDimensions = New SizeF(8F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(192))
        ClientSize = New Size(1282, 853)
        Controls.Add(最新データLinkLabel)
        Controls.Add(戻るButton)
        Controls.Add(件数TextBox)
        Controls.Add(件Label)
        Controls.Add(BindingNavigator)
        Controls.Add(支店編集LinkLabel)
        Controls.Add(銀行編集LinkLabel)
        Controls.Add(閉じるButton)
        Controls.Add(QSITENコンボボックスDataGridView)
        Name = "銀行支店一覧"
        StartPosition = FormStartPosition.CenterScreen
        Text = "銀行支店一覧"
        CType(BindingNavigator, ComponentModel.ISupportInitialize).EndInit()
        BindingNavigator.ResumeLayout(False)
        BindingNavigator.PerformLayout()
        CType(SITENクエリBindingSource, ComponentModel.ISupportInitialize).EndInit()
        CType(__VisualBasic人事システム_SQLDataSet, ComponentModel.ISupportInitialize).EndInit()
        CType(QSITENコンボボックスDataGridView, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents 戻るButton As Button
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents BindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As ToolStripSeparator
    Friend WithEvents 支店編集LinkLabel As LinkLabel
    Friend WithEvents 銀行編集LinkLabel As LinkLabel
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents QSITENコンボボックスDataGridView As DataGridView
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As __VisualBasic人事システム_SQLDataSet
    Friend WithEvents SITENクエリBindingSource As BindingSource
    Friend WithEvents SITENクエリTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.SITENクエリTableAdapter
    Friend WithEvents 支店コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 支店名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 支店名カナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行名カナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行コード支店名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 銀行コード支店コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents 最新データLinkLabel As LinkLabel
End Class
