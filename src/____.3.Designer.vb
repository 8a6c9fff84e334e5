Partial Class 社内履歴
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(社内履歴))
        Me.抽出Button = New System.Windows.Forms.Button()
        Me.抽出解除Button = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.社員情報Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.履歴登録 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.T等級マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.等級コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T等級マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.T役職マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.役職コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T役職マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T部署マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.部署コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T部署マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T社員マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.社員番号DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T社員マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.担当者履歴 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.社員番号TextBox2 = New System.Windows.Forms.TextBox()
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.選択行TextBox = New System.Windows.Forms.TextBox()
        Me.氏名TextBox2 = New System.Windows.Forms.TextBox()
        Me.Q社員マスターメイン５BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.社員番号ToolStripComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.氏名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.抽出TextBox = New System.Windows.Forms.TextBox()
        Me.抽出条件Label = New System.Windows.Forms.Label()
        Me.抽出ComboBox = New System.Windows.Forms.ComboBox()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.氏名TextBox = New System.Windows.Forms.TextBox()
        Me.等級名TextBox = New System.Windows.Forms.TextBox()
        Me.履歴登録Button = New System.Windows.Forms.Button()
        Me.役職名TextBox = New System.Windows.Forms.TextBox()
        Me.部署名TextBox = New System.Windows.Forms.TextBox()
        Me.年月日TextBox = New System.Windows.Forms.TextBox()
        Me.社員番号TextBox = New System.Windows.Forms.TextBox()
        Me.等級コードTextBox = New System.Windows.Forms.TextBox()
        Me.役職コードTextBox = New System.Windows.Forms.TextBox()
        Me.部署コードTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Q社内履歴一覧表DataGridView = New System.Windows.Forms.DataGridView()
        Me.明細コードDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.社員番号DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署コードDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職コードDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級コードDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q社内履歴一覧表BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T社内履歴マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.社員番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T社内履歴マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.タブインデックス = New System.Windows.Forms.TabControl()
        Me.Q社内履歴一覧表TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社内履歴一覧表TableAdapter()
        Me.TableAdapterManager = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T役職マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T役職マスターTableAdapter()
        Me.T社内履歴マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社内履歴マスターTableAdapter()
        Me.T等級マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T等級マスターTableAdapter()
        Me.T部署マスターTableAdapter1 = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T部署マスターTableAdapter1()
        Me.T社員マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員マスターTableAdapter()
        Me.Q社員マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.社員番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性別DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入社年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q社内履歴一覧表BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Q社内履歴一覧表BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Q社員マスターメイン５TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターメイン５TableAdapter()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.社員番号ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.社員番号ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Q社員マスターコンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターコンボTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.背景Label = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.部署マスターLinkLabel3 = New System.Windows.Forms.Label()
        Me.役職マスターLinkLabel3 = New System.Windows.Forms.Label()
        Me.等級マスターLinkLabel3 = New System.Windows.Forms.Label()
        Me.T抽出TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T抽出TableAdapter()
        Me.履歴登録.SuspendLayout()
        CType(Me.T等級マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T等級マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T役職マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T役職マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T部署マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T部署マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.担当者履歴.SuspendLayout()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターメイン５BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Q社内履歴一覧表DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社内履歴一覧表BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社内履歴マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社内履歴マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.タブインデックス.SuspendLayout()
        CType(Me.Q社員マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社内履歴一覧表BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q社内履歴一覧表BindingNavigator.SuspendLayout()
        Me.FillToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        '抽出Button
        '
        Me.抽出Button.ForeColor = System.Drawing.Color.Green
        Me.抽出Button.Location = New System.Drawing.Point(890, 6)
        Me.抽出Button.Name = "抽出Button"
        Me.抽出Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出Button.TabIndex = 919
        Me.抽出Button.Text = "抽出"
        Me.ToolTip1.SetToolTip(Me.抽出Button, "抽出")
        Me.抽出Button.UseVisualStyleBackColor = True
        '
        '抽出解除Button
        '
        Me.抽出解除Button.ForeColor = System.Drawing.Color.Green
        Me.抽出解除Button.Location = New System.Drawing.Point(986, 6)
        Me.抽出解除Button.Name = "抽出解除Button"
        Me.抽出解除Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出解除Button.TabIndex = 918
        Me.抽出解除Button.Text = "抽出解除"
        Me.ToolTip1.SetToolTip(Me.抽出解除Button, "抽出解除")
        Me.抽出解除Button.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(438, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 917
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Green
        Me.クリアButton.Location = New System.Drawing.Point(300, 12)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 916
        Me.クリアButton.Text = "クリア"
        Me.ToolTip1.SetToolTip(Me.クリアButton, "クリア")
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.ForeColor = System.Drawing.Color.Green
        Me.変更Button.Location = New System.Drawing.Point(396, 12)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 915
        Me.変更Button.Text = "変更"
        Me.ToolTip1.SetToolTip(Me.変更Button, "変更")
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Green
        Me.削除Button.Location = New System.Drawing.Point(492, 12)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 914
        Me.削除Button.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Green
        Me.新規登録Button.Location = New System.Drawing.Point(204, 12)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 913
        Me.新規登録Button.Text = "新規登録"
        Me.ToolTip1.SetToolTip(Me.新規登録Button, "新規登録")
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Green
        Me.保存Button.Location = New System.Drawing.Point(588, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 912
        Me.保存Button.Text = "保存"
        Me.ToolTip1.SetToolTip(Me.保存Button, "保存")
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Green
        Me.戻るButton.Location = New System.Drawing.Point(1155, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 911
        Me.戻るButton.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '社員情報Button
        '
        Me.社員情報Button.ForeColor = System.Drawing.Color.Green
        Me.社員情報Button.Location = New System.Drawing.Point(779, 12)
        Me.社員情報Button.Name = "社員情報Button"
        Me.社員情報Button.Size = New System.Drawing.Size(90, 30)
        Me.社員情報Button.TabIndex = 910
        Me.社員情報Button.Text = "社員情報"
        Me.ToolTip1.SetToolTip(Me.社員情報Button, "社員情報")
        Me.社員情報Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.ForeColor = System.Drawing.Color.Green
        Me.開くButton.Location = New System.Drawing.Point(108, 12)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 909
        Me.開くButton.Text = "開く"
        Me.ToolTip1.SetToolTip(Me.開くButton, "開く")
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Green
        Me.印刷Button.Location = New System.Drawing.Point(684, 12)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 908
        Me.印刷Button.Text = "印刷"
        Me.ToolTip1.SetToolTip(Me.印刷Button, "印刷")
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.ForeColor = System.Drawing.Color.Green
        Me.メニューButton.Location = New System.Drawing.Point(12, 12)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 907
        Me.メニューButton.Text = "終了"
        Me.ToolTip1.SetToolTip(Me.メニューButton, "終了")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '履歴登録
        '
        Me.履歴登録.AutoScroll = True
        Me.履歴登録.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.履歴登録.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.履歴登録.Controls.Add(Me.Button1)
        Me.履歴登録.Controls.Add(Me.T等級マスターDataGridView)
        Me.履歴登録.Controls.Add(Me.T役職マスターDataGridView)
        Me.履歴登録.Controls.Add(Me.T部署マスターDataGridView)
        Me.履歴登録.Controls.Add(Me.T社員マスターDataGridView)
        Me.履歴登録.Location = New System.Drawing.Point(4, 25)
        Me.履歴登録.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.履歴登録.Name = "履歴登録"
        Me.履歴登録.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.履歴登録.Size = New System.Drawing.Size(1213, 651)
        Me.履歴登録.TabIndex = 3
        Me.履歴登録.Text = "履歴登録"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(1093, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 30)
        Me.Button1.TabIndex = 912
        Me.Button1.Text = "戻る"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'T等級マスターDataGridView
        '
        Me.T等級マスターDataGridView.AllowUserToAddRows = False
        Me.T等級マスターDataGridView.AllowUserToDeleteRows = False
        Me.T等級マスターDataGridView.AutoGenerateColumns = False
        Me.T等級マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T等級マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.等級コードDataGridViewTextBoxColumn2, Me.等級名DataGridViewTextBoxColumn2})
        Me.T等級マスターDataGridView.DataSource = Me.T等級マスターBindingSource
        Me.T等級マスターDataGridView.Location = New System.Drawing.Point(903, 41)
        Me.T等級マスターDataGridView.Name = "T等級マスターDataGridView"
        Me.T等級マスターDataGridView.ReadOnly = True
        Me.T等級マスターDataGridView.RowHeadersWidth = 25
        Me.T等級マスターDataGridView.RowTemplate.Height = 24
        Me.T等級マスターDataGridView.Size = New System.Drawing.Size(280, 596)
        Me.T等級マスターDataGridView.TabIndex = 7
        '
        '等級コードDataGridViewTextBoxColumn2
        '
        Me.等級コードDataGridViewTextBoxColumn2.DataPropertyName = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn2.HeaderText = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.等級コードDataGridViewTextBoxColumn2.Name = "等級コードDataGridViewTextBoxColumn2"
        Me.等級コードDataGridViewTextBoxColumn2.ReadOnly = True
        Me.等級コードDataGridViewTextBoxColumn2.Width = 60
        '
        '等級名DataGridViewTextBoxColumn2
        '
        Me.等級名DataGridViewTextBoxColumn2.DataPropertyName = "等級名"
        Me.等級名DataGridViewTextBoxColumn2.HeaderText = "等級名"
        Me.等級名DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.等級名DataGridViewTextBoxColumn2.Name = "等級名DataGridViewTextBoxColumn2"
        Me.等級名DataGridViewTextBoxColumn2.ReadOnly = True
        Me.等級名DataGridViewTextBoxColumn2.Width = 125
        '
        'T等級マスターBindingSource
        '
        Me.T等級マスターBindingSource.DataMember = "T等級マスター"
        Me.T等級マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T役職マスターDataGridView
        '
        Me.T役職マスターDataGridView.AllowUserToAddRows = False
        Me.T役職マスターDataGridView.AllowUserToDeleteRows = False
        Me.T役職マスターDataGridView.AutoGenerateColumns = False
        Me.T役職マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T役職マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.役職コードDataGridViewTextBoxColumn2, Me.役職名DataGridViewTextBoxColumn2})
        Me.T役職マスターDataGridView.DataSource = Me.T役職マスターBindingSource
        Me.T役職マスターDataGridView.Location = New System.Drawing.Point(615, 41)
        Me.T役職マスターDataGridView.Name = "T役職マスターDataGridView"
        Me.T役職マスターDataGridView.ReadOnly = True
        Me.T役職マスターDataGridView.RowHeadersWidth = 25
        Me.T役職マスターDataGridView.RowTemplate.Height = 24
        Me.T役職マスターDataGridView.Size = New System.Drawing.Size(280, 596)
        Me.T役職マスターDataGridView.TabIndex = 6
        '
        '役職コードDataGridViewTextBoxColumn2
        '
        Me.役職コードDataGridViewTextBoxColumn2.DataPropertyName = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn2.HeaderText = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.役職コードDataGridViewTextBoxColumn2.Name = "役職コードDataGridViewTextBoxColumn2"
        Me.役職コードDataGridViewTextBoxColumn2.ReadOnly = True
        Me.役職コードDataGridViewTextBoxColumn2.Width = 60
        '
        '役職名DataGridViewTextBoxColumn2
        '
        Me.役職名DataGridViewTextBoxColumn2.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn2.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.役職名DataGridViewTextBoxColumn2.Name = "役職名DataGridViewTextBoxColumn2"
        Me.役職名DataGridViewTextBoxColumn2.ReadOnly = True
        Me.役職名DataGridViewTextBoxColumn2.Width = 125
        '
        'T役職マスターBindingSource
        '
        Me.T役職マスターBindingSource.DataMember = "T役職マスター"
        Me.T役職マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T部署マスターDataGridView
        '
        Me.T部署マスターDataGridView.AllowUserToAddRows = False
        Me.T部署マスターDataGridView.AllowUserToDeleteRows = False
        Me.T部署マスターDataGridView.AutoGenerateColumns = False
        Me.T部署マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T部署マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.部署コードDataGridViewTextBoxColumn2, Me.部署名DataGridViewTextBoxColumn2})
        Me.T部署マスターDataGridView.DataSource = Me.T部署マスターBindingSource
        Me.T部署マスターDataGridView.Location = New System.Drawing.Point(327, 41)
        Me.T部署マスターDataGridView.Name = "T部署マスターDataGridView"
        Me.T部署マスターDataGridView.ReadOnly = True
        Me.T部署マスターDataGridView.RowHeadersWidth = 25
        Me.T部署マスターDataGridView.RowTemplate.Height = 24
        Me.T部署マスターDataGridView.Size = New System.Drawing.Size(280, 596)
        Me.T部署マスターDataGridView.TabIndex = 5
        '
        '部署コードDataGridViewTextBoxColumn2
        '
        Me.部署コードDataGridViewTextBoxColumn2.DataPropertyName = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn2.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.部署コードDataGridViewTextBoxColumn2.Name = "部署コードDataGridViewTextBoxColumn2"
        Me.部署コードDataGridViewTextBoxColumn2.ReadOnly = True
        Me.部署コードDataGridViewTextBoxColumn2.Width = 60
        '
        '部署名DataGridViewTextBoxColumn2
        '
        Me.部署名DataGridViewTextBoxColumn2.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn2.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.部署名DataGridViewTextBoxColumn2.Name = "部署名DataGridViewTextBoxColumn2"
        Me.部署名DataGridViewTextBoxColumn2.ReadOnly = True
        Me.部署名DataGridViewTextBoxColumn2.Width = 125
        '
        'T部署マスターBindingSource
        '
        Me.T部署マスターBindingSource.DataMember = "T部署マスター"
        Me.T部署マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T社員マスターDataGridView
        '
        Me.T社員マスターDataGridView.AllowUserToAddRows = False
        Me.T社員マスターDataGridView.AllowUserToDeleteRows = False
        Me.T社員マスターDataGridView.AutoGenerateColumns = False
        Me.T社員マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T社員マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn2, Me.氏名DataGridViewTextBoxColumn2})
        Me.T社員マスターDataGridView.DataSource = Me.T社員マスターBindingSource
        Me.T社員マスターDataGridView.Location = New System.Drawing.Point(25, 41)
        Me.T社員マスターDataGridView.Name = "T社員マスターDataGridView"
        Me.T社員マスターDataGridView.ReadOnly = True
        Me.T社員マスターDataGridView.RowHeadersWidth = 25
        Me.T社員マスターDataGridView.RowTemplate.Height = 24
        Me.T社員マスターDataGridView.Size = New System.Drawing.Size(294, 596)
        Me.T社員マスターDataGridView.TabIndex = 4
        '
        '社員番号DataGridViewTextBoxColumn2
        '
        Me.社員番号DataGridViewTextBoxColumn2.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn2.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn2.Name = "社員番号DataGridViewTextBoxColumn2"
        Me.社員番号DataGridViewTextBoxColumn2.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn2.Width = 60
        '
        '氏名DataGridViewTextBoxColumn2
        '
        Me.氏名DataGridViewTextBoxColumn2.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn2.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.氏名DataGridViewTextBoxColumn2.Name = "氏名DataGridViewTextBoxColumn2"
        Me.氏名DataGridViewTextBoxColumn2.ReadOnly = True
        Me.氏名DataGridViewTextBoxColumn2.Width = 125
        '
        'T社員マスターBindingSource
        '
        Me.T社員マスターBindingSource.DataMember = "T社員マスター"
        Me.T社員マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '担当者履歴
        '
        Me.担当者履歴.AutoScroll = True
        Me.担当者履歴.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.担当者履歴.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.担当者履歴.Controls.Add(Me.Label2)
        Me.担当者履歴.Controls.Add(Me.社員番号TextBox2)
        Me.担当者履歴.Controls.Add(Me.選択行TextBox)
        Me.担当者履歴.Controls.Add(Me.氏名TextBox2)
        Me.担当者履歴.Controls.Add(Me.ToolStrip1)
        Me.担当者履歴.Controls.Add(Me.抽出TextBox)
        Me.担当者履歴.Controls.Add(Me.抽出Button)
        Me.担当者履歴.Controls.Add(Me.抽出条件Label)
        Me.担当者履歴.Controls.Add(Me.抽出解除Button)
        Me.担当者履歴.Controls.Add(Me.抽出ComboBox)
        Me.担当者履歴.Controls.Add(Me.MonthCalendar1)
        Me.担当者履歴.Controls.Add(Me.件数TextBox)
        Me.担当者履歴.Controls.Add(Me.氏名TextBox)
        Me.担当者履歴.Controls.Add(Me.等級名TextBox)
        Me.担当者履歴.Controls.Add(Me.履歴登録Button)
        Me.担当者履歴.Controls.Add(Me.役職名TextBox)
        Me.担当者履歴.Controls.Add(Me.部署名TextBox)
        Me.担当者履歴.Controls.Add(Me.年月日TextBox)
        Me.担当者履歴.Controls.Add(Me.社員番号TextBox)
        Me.担当者履歴.Controls.Add(Me.等級コードTextBox)
        Me.担当者履歴.Controls.Add(Me.役職コードTextBox)
        Me.担当者履歴.Controls.Add(Me.部署コードTextBox)
        Me.担当者履歴.Controls.Add(Me.Label1)
        Me.担当者履歴.Controls.Add(Me.Q社内履歴一覧表DataGridView)
        Me.担当者履歴.Controls.Add(Me.T社内履歴マスターDataGridView)
        Me.担当者履歴.ForeColor = System.Drawing.Color.Green
        Me.担当者履歴.Location = New System.Drawing.Point(4, 25)
        Me.担当者履歴.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者履歴.Name = "担当者履歴"
        Me.担当者履歴.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者履歴.Size = New System.Drawing.Size(1213, 651)
        Me.担当者履歴.TabIndex = 2
        Me.担当者履歴.Text = "社内履歴"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(183, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(355, 23)
        Me.Label2.TabIndex = 1031
        Me.Label2.Text = "履歴登録ボタンで登録してください。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '社員番号TextBox2
        '
        Me.社員番号TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.社員番号TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T抽出BindingSource, "社員番号抽出", True))
        Me.社員番号TextBox2.Location = New System.Drawing.Point(36, 620)
        Me.社員番号TextBox2.Name = "社員番号TextBox2"
        Me.社員番号TextBox2.Size = New System.Drawing.Size(75, 22)
        Me.社員番号TextBox2.TabIndex = 1029
        '
        'T抽出BindingSource
        '
        Me.T抽出BindingSource.DataMember = "T抽出"
        Me.T抽出BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '選択行TextBox
        '
        Me.選択行TextBox.Location = New System.Drawing.Point(1071, 620)
        Me.選択行TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.選択行TextBox.Name = "選択行TextBox"
        Me.選択行TextBox.Size = New System.Drawing.Size(100, 22)
        Me.選択行TextBox.TabIndex = 970
        '
        '氏名TextBox2
        '
        Me.氏名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターメイン５BindingSource, "氏名", True))
        Me.氏名TextBox2.Location = New System.Drawing.Point(117, 620)
        Me.氏名TextBox2.MaxLength = 10
        Me.氏名TextBox2.Name = "氏名TextBox2"
        Me.氏名TextBox2.Size = New System.Drawing.Size(263, 22)
        Me.氏名TextBox2.TabIndex = 969
        Me.氏名TextBox2.Tag = ""
        '
        'Q社員マスターメイン５BindingSource
        '
        Me.Q社員マスターメイン５BindingSource.DataMember = "Q社員マスターメイン５"
        Me.Q社員マスターメイン５BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.社員番号ToolStripComboBox, Me.ToolStripButton21, Me.氏名ToolStripTextBox})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 654)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1182, 31)
        Me.ToolStrip1.TabIndex = 968
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStrip1.Visible = False
        '
        '社員番号ToolStripComboBox
        '
        Me.社員番号ToolStripComboBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.社員番号ToolStripComboBox.Name = "社員番号ToolStripComboBox"
        Me.社員番号ToolStripComboBox.Size = New System.Drawing.Size(121, 31)
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(43, 28)
        Me.ToolStripButton21.Text = "検索"
        '
        '氏名ToolStripTextBox
        '
        Me.氏名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.氏名ToolStripTextBox.Name = "氏名ToolStripTextBox"
        Me.氏名ToolStripTextBox.Size = New System.Drawing.Size(150, 31)
        '
        '抽出TextBox
        '
        Me.抽出TextBox.Location = New System.Drawing.Point(757, 6)
        Me.抽出TextBox.Name = "抽出TextBox"
        Me.抽出TextBox.Size = New System.Drawing.Size(127, 22)
        Me.抽出TextBox.TabIndex = 967
        '
        '抽出条件Label
        '
        Me.抽出条件Label.AutoSize = True
        Me.抽出条件Label.ForeColor = System.Drawing.Color.Green
        Me.抽出条件Label.Location = New System.Drawing.Point(544, 9)
        Me.抽出条件Label.Name = "抽出条件Label"
        Me.抽出条件Label.Size = New System.Drawing.Size(75, 15)
        Me.抽出条件Label.TabIndex = 966
        Me.抽出条件Label.Text = "抽出条件："
        '
        '抽出ComboBox
        '
        Me.抽出ComboBox.FormattingEnabled = True
        Me.抽出ComboBox.Items.AddRange(New Object() {"社員番号", "氏名", "年月日", "部署コード", "部署名", "役職コード", "役職名", "等級コード", "等級名", "明細コード"})
        Me.抽出ComboBox.Location = New System.Drawing.Point(624, 6)
        Me.抽出ComboBox.MaxDropDownItems = 16
        Me.抽出ComboBox.Name = "抽出ComboBox"
        Me.抽出ComboBox.Size = New System.Drawing.Size(127, 23)
        Me.抽出ComboBox.TabIndex = 965
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(36, 68)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 926
        Me.MonthCalendar1.Visible = False
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(36, 40)
        Me.件数TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(40, 22)
        Me.件数TextBox.TabIndex = 846
        '
        '氏名TextBox
        '
        Me.氏名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名TextBox.Location = New System.Drawing.Point(371, 40)
        Me.氏名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.氏名TextBox.Name = "氏名TextBox"
        Me.氏名TextBox.Size = New System.Drawing.Size(135, 22)
        Me.氏名TextBox.TabIndex = 789
        Me.氏名TextBox.Tag = ""
        '
        '等級名TextBox
        '
        Me.等級名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.等級名TextBox.Location = New System.Drawing.Point(1038, 40)
        Me.等級名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.等級名TextBox.Name = "等級名TextBox"
        Me.等級名TextBox.Size = New System.Drawing.Size(133, 22)
        Me.等級名TextBox.TabIndex = 788
        Me.等級名TextBox.Tag = ""
        '
        '履歴登録Button
        '
        Me.履歴登録Button.ForeColor = System.Drawing.Color.Red
        Me.履歴登録Button.Location = New System.Drawing.Point(1080, 6)
        Me.履歴登録Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.履歴登録Button.Name = "履歴登録Button"
        Me.履歴登録Button.Size = New System.Drawing.Size(91, 30)
        Me.履歴登録Button.TabIndex = 794
        Me.履歴登録Button.Text = "履歴登録"
        Me.ToolTip1.SetToolTip(Me.履歴登録Button, "履歴登録")
        Me.履歴登録Button.UseVisualStyleBackColor = True
        '
        '役職名TextBox
        '
        Me.役職名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.役職名TextBox.Location = New System.Drawing.Point(815, 40)
        Me.役職名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.役職名TextBox.Name = "役職名TextBox"
        Me.役職名TextBox.Size = New System.Drawing.Size(135, 22)
        Me.役職名TextBox.TabIndex = 787
        Me.役職名TextBox.Tag = ""
        '
        '部署名TextBox
        '
        Me.部署名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.部署名TextBox.Location = New System.Drawing.Point(594, 40)
        Me.部署名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.部署名TextBox.Name = "部署名TextBox"
        Me.部署名TextBox.Size = New System.Drawing.Size(135, 22)
        Me.部署名TextBox.TabIndex = 786
        Me.部署名TextBox.Tag = ""
        '
        '年月日TextBox
        '
        Me.年月日TextBox.Location = New System.Drawing.Point(183, 40)
        Me.年月日TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.年月日TextBox.MaxLength = 10
        Me.年月日TextBox.Name = "年月日TextBox"
        Me.年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.年月日TextBox.TabIndex = 783
        Me.年月日TextBox.Tag = ""
        '
        '社員番号TextBox
        '
        Me.社員番号TextBox.Location = New System.Drawing.Point(287, 40)
        Me.社員番号TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.社員番号TextBox.Name = "社員番号TextBox"
        Me.社員番号TextBox.Size = New System.Drawing.Size(79, 22)
        Me.社員番号TextBox.TabIndex = 782
        Me.社員番号TextBox.Tag = "Location:218, 21"
        '
        '等級コードTextBox
        '
        Me.等級コードTextBox.Location = New System.Drawing.Point(955, 40)
        Me.等級コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.等級コードTextBox.Name = "等級コードTextBox"
        Me.等級コードTextBox.Size = New System.Drawing.Size(79, 22)
        Me.等級コードTextBox.TabIndex = 781
        Me.等級コードTextBox.Tag = "Location:619, 21"
        '
        '役職コードTextBox
        '
        Me.役職コードTextBox.Location = New System.Drawing.Point(733, 40)
        Me.役職コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.役職コードTextBox.Name = "役職コードTextBox"
        Me.役職コードTextBox.Size = New System.Drawing.Size(77, 22)
        Me.役職コードTextBox.TabIndex = 780
        Me.役職コードTextBox.Tag = "Location:486, 21"
        '
        '部署コードTextBox
        '
        Me.部署コードTextBox.Location = New System.Drawing.Point(510, 40)
        Me.部署コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.部署コードTextBox.Name = "部署コードTextBox"
        Me.部署コードTextBox.Size = New System.Drawing.Size(79, 22)
        Me.部署コードTextBox.TabIndex = 779
        Me.部署コードTextBox.Tag = "Location:353, 21"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(73, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 15)
        Me.Label1.TabIndex = 845
        Me.Label1.Text = "件"
        '
        'Q社内履歴一覧表DataGridView
        '
        Me.Q社内履歴一覧表DataGridView.AllowUserToAddRows = False
        Me.Q社内履歴一覧表DataGridView.AllowUserToDeleteRows = False
        Me.Q社内履歴一覧表DataGridView.AutoGenerateColumns = False
        Me.Q社内履歴一覧表DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q社内履歴一覧表DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn7, Me.年月日DataGridViewTextBoxColumn7, Me.社員番号DataGridViewTextBoxColumn7, Me.氏名DataGridViewTextBoxColumn7, Me.部署コードDataGridViewTextBoxColumn7, Me.部署名DataGridViewTextBoxColumn7, Me.役職コードDataGridViewTextBoxColumn7, Me.役職名DataGridViewTextBoxColumn7, Me.等級コードDataGridViewTextBoxColumn7, Me.等級名DataGridViewTextBoxColumn7, Me.備考DataGridViewTextBoxColumn7})
        Me.Q社内履歴一覧表DataGridView.DataSource = Me.Q社内履歴一覧表BindingSource
        Me.Q社内履歴一覧表DataGridView.Location = New System.Drawing.Point(36, 68)
        Me.Q社内履歴一覧表DataGridView.Name = "Q社内履歴一覧表DataGridView"
        Me.Q社内履歴一覧表DataGridView.ReadOnly = True
        Me.Q社内履歴一覧表DataGridView.RowHeadersWidth = 51
        Me.Q社内履歴一覧表DataGridView.RowTemplate.Height = 24
        Me.Q社内履歴一覧表DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Q社内履歴一覧表DataGridView.Size = New System.Drawing.Size(1135, 547)
        Me.Q社内履歴一覧表DataGridView.TabIndex = 926
        '
        '明細コードDataGridViewTextBoxColumn7
        '
        Me.明細コードDataGridViewTextBoxColumn7.DataPropertyName = "明細コード"
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.明細コードDataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle1
        Me.明細コードDataGridViewTextBoxColumn7.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn7.Name = "明細コードDataGridViewTextBoxColumn7"
        Me.明細コードDataGridViewTextBoxColumn7.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn7.Width = 60
        '
        '年月日DataGridViewTextBoxColumn7
        '
        Me.年月日DataGridViewTextBoxColumn7.DataPropertyName = "年月日"
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.年月日DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle2
        Me.年月日DataGridViewTextBoxColumn7.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.年月日DataGridViewTextBoxColumn7.Name = "年月日DataGridViewTextBoxColumn7"
        Me.年月日DataGridViewTextBoxColumn7.ReadOnly = True
        Me.年月日DataGridViewTextBoxColumn7.Width = 80
        '
        '社員番号DataGridViewTextBoxColumn7
        '
        Me.社員番号DataGridViewTextBoxColumn7.DataPropertyName = "社員番号"
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.社員番号DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle3
        Me.社員番号DataGridViewTextBoxColumn7.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn7.Name = "社員番号DataGridViewTextBoxColumn7"
        Me.社員番号DataGridViewTextBoxColumn7.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn7.Width = 60
        '
        '氏名DataGridViewTextBoxColumn7
        '
        Me.氏名DataGridViewTextBoxColumn7.DataPropertyName = "氏名"
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.氏名DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.氏名DataGridViewTextBoxColumn7.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.氏名DataGridViewTextBoxColumn7.Name = "氏名DataGridViewTextBoxColumn7"
        Me.氏名DataGridViewTextBoxColumn7.ReadOnly = True
        Me.氏名DataGridViewTextBoxColumn7.Width = 107
        '
        '部署コードDataGridViewTextBoxColumn7
        '
        Me.部署コードDataGridViewTextBoxColumn7.DataPropertyName = "部署コード"
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.部署コードDataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle5
        Me.部署コードDataGridViewTextBoxColumn7.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.部署コードDataGridViewTextBoxColumn7.Name = "部署コードDataGridViewTextBoxColumn7"
        Me.部署コードDataGridViewTextBoxColumn7.ReadOnly = True
        Me.部署コードDataGridViewTextBoxColumn7.Width = 60
        '
        '部署名DataGridViewTextBoxColumn7
        '
        Me.部署名DataGridViewTextBoxColumn7.DataPropertyName = "部署名"
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.部署名DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        Me.部署名DataGridViewTextBoxColumn7.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.部署名DataGridViewTextBoxColumn7.Name = "部署名DataGridViewTextBoxColumn7"
        Me.部署名DataGridViewTextBoxColumn7.ReadOnly = True
        Me.部署名DataGridViewTextBoxColumn7.Width = 107
        '
        '役職コードDataGridViewTextBoxColumn7
        '
        Me.役職コードDataGridViewTextBoxColumn7.DataPropertyName = "役職コード"
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.役職コードDataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.役職コードDataGridViewTextBoxColumn7.HeaderText = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.役職コードDataGridViewTextBoxColumn7.Name = "役職コードDataGridViewTextBoxColumn7"
        Me.役職コードDataGridViewTextBoxColumn7.ReadOnly = True
        Me.役職コードDataGridViewTextBoxColumn7.Width = 60
        '
        '役職名DataGridViewTextBoxColumn7
        '
        Me.役職名DataGridViewTextBoxColumn7.DataPropertyName = "役職名"
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.役職名DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle8
        Me.役職名DataGridViewTextBoxColumn7.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.役職名DataGridViewTextBoxColumn7.Name = "役職名DataGridViewTextBoxColumn7"
        Me.役職名DataGridViewTextBoxColumn7.ReadOnly = True
        Me.役職名DataGridViewTextBoxColumn7.Width = 107
        '
        '等級コードDataGridViewTextBoxColumn7
        '
        Me.等級コードDataGridViewTextBoxColumn7.DataPropertyName = "等級コード"
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.等級コードDataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle9
        Me.等級コードDataGridViewTextBoxColumn7.HeaderText = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.等級コードDataGridViewTextBoxColumn7.Name = "等級コードDataGridViewTextBoxColumn7"
        Me.等級コードDataGridViewTextBoxColumn7.ReadOnly = True
        Me.等級コードDataGridViewTextBoxColumn7.Width = 60
        '
        '等級名DataGridViewTextBoxColumn7
        '
        Me.等級名DataGridViewTextBoxColumn7.DataPropertyName = "等級名"
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.等級名DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle10
        Me.等級名DataGridViewTextBoxColumn7.HeaderText = "等級名"
        Me.等級名DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.等級名DataGridViewTextBoxColumn7.Name = "等級名DataGridViewTextBoxColumn7"
        Me.等級名DataGridViewTextBoxColumn7.ReadOnly = True
        Me.等級名DataGridViewTextBoxColumn7.Width = 80
        '
        '備考DataGridViewTextBoxColumn7
        '
        Me.備考DataGridViewTextBoxColumn7.DataPropertyName = "備考"
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.備考DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle11
        Me.備考DataGridViewTextBoxColumn7.HeaderText = "備考"
        Me.備考DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.備考DataGridViewTextBoxColumn7.Name = "備考DataGridViewTextBoxColumn7"
        Me.備考DataGridViewTextBoxColumn7.ReadOnly = True
        Me.備考DataGridViewTextBoxColumn7.Visible = False
        Me.備考DataGridViewTextBoxColumn7.Width = 200
        '
        'Q社内履歴一覧表BindingSource
        '
        Me.Q社内履歴一覧表BindingSource.DataMember = "Q社内履歴一覧表"
        Me.Q社内履歴一覧表BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T社内履歴マスターDataGridView
        '
        Me.T社内履歴マスターDataGridView.AllowUserToAddRows = False
        Me.T社内履歴マスターDataGridView.AutoGenerateColumns = False
        Me.T社内履歴マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T社内履歴マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn, Me.明細コードDataGridViewTextBoxColumn, Me.年月日DataGridViewTextBoxColumn, Me.部署コードDataGridViewTextBoxColumn, Me.役職コードDataGridViewTextBoxColumn, Me.等級コードDataGridViewTextBoxColumn, Me.備考DataGridViewTextBoxColumn})
        Me.T社内履歴マスターDataGridView.DataSource = Me.T社内履歴マスターBindingSource
        Me.T社内履歴マスターDataGridView.Location = New System.Drawing.Point(650, 68)
        Me.T社内履歴マスターDataGridView.Name = "T社内履歴マスターDataGridView"
        Me.T社内履歴マスターDataGridView.RowHeadersWidth = 51
        Me.T社内履歴マスターDataGridView.RowTemplate.Height = 24
        Me.T社内履歴マスターDataGridView.Size = New System.Drawing.Size(521, 547)
        Me.T社内履歴マスターDataGridView.TabIndex = 926
        '
        '社員番号DataGridViewTextBoxColumn
        '
        Me.社員番号DataGridViewTextBoxColumn.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn.Name = "社員番号DataGridViewTextBoxColumn"
        Me.社員番号DataGridViewTextBoxColumn.Width = 125
        '
        '明細コードDataGridViewTextBoxColumn
        '
        Me.明細コードDataGridViewTextBoxColumn.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn.Name = "明細コードDataGridViewTextBoxColumn"
        Me.明細コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn.Width = 125
        '
        '年月日DataGridViewTextBoxColumn
        '
        Me.年月日DataGridViewTextBoxColumn.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.年月日DataGridViewTextBoxColumn.Name = "年月日DataGridViewTextBoxColumn"
        Me.年月日DataGridViewTextBoxColumn.Width = 125
        '
        '部署コードDataGridViewTextBoxColumn
        '
        Me.部署コードDataGridViewTextBoxColumn.DataPropertyName = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署コードDataGridViewTextBoxColumn.Name = "部署コードDataGridViewTextBoxColumn"
        Me.部署コードDataGridViewTextBoxColumn.Width = 125
        '
        '役職コードDataGridViewTextBoxColumn
        '
        Me.役職コードDataGridViewTextBoxColumn.DataPropertyName = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn.HeaderText = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.役職コードDataGridViewTextBoxColumn.Name = "役職コードDataGridViewTextBoxColumn"
        Me.役職コードDataGridViewTextBoxColumn.Width = 125
        '
        '等級コードDataGridViewTextBoxColumn
        '
        Me.等級コードDataGridViewTextBoxColumn.DataPropertyName = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn.HeaderText = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.等級コードDataGridViewTextBoxColumn.Name = "等級コードDataGridViewTextBoxColumn"
        Me.等級コードDataGridViewTextBoxColumn.Width = 125
        '
        '備考DataGridViewTextBoxColumn
        '
        Me.備考DataGridViewTextBoxColumn.DataPropertyName = "備考"
        Me.備考DataGridViewTextBoxColumn.HeaderText = "備考"
        Me.備考DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.備考DataGridViewTextBoxColumn.Name = "備考DataGridViewTextBoxColumn"
        Me.備考DataGridViewTextBoxColumn.Width = 125
        '
        'T社内履歴マスターBindingSource
        '
        Me.T社内履歴マスターBindingSource.DataMember = "T社内履歴マスター"
        Me.T社内履歴マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員マスターコンボBindingSource
        '
        Me.Q社員マスターコンボBindingSource.DataMember = "Q社員マスターコンボ"
        Me.Q社員マスターコンボBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'タブインデックス
        '
        Me.タブインデックス.Controls.Add(Me.担当者履歴)
        Me.タブインデックス.Controls.Add(Me.履歴登録)
        Me.タブインデックス.Location = New System.Drawing.Point(28, 128)
        Me.タブインデックス.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.タブインデックス.Name = "タブインデックス"
        Me.タブインデックス.SelectedIndex = 0
        Me.タブインデックス.Size = New System.Drawing.Size(1221, 680)
        Me.タブインデックス.TabIndex = 920
        '
        'Q社内履歴一覧表TableAdapter
        '
        Me.Q社内履歴一覧表TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GINKOUTableAdapter = Nothing
        Me.TableAdapterManager.SITENTableAdapter = Nothing
        Me.TableAdapterManager.Tセキュリティアクセス保護TableAdapter = Nothing
        Me.TableAdapterManager.Tセキュリティ起動時TableAdapter = Nothing
        Me.TableAdapterManager.Tその他コンボTableAdapter = Nothing
        Me.TableAdapterManager.Tテーブル名TableAdapter = Nothing
        Me.TableAdapterManager.T人事考課TableAdapter = Nothing
        Me.TableAdapterManager.T人事考課セキュリティ２TableAdapter = Nothing
        Me.TableAdapterManager.T人事考課セキュリティTableAdapter = Nothing
        Me.TableAdapterManager.T人事関連書類TableAdapter = Nothing
        Me.TableAdapterManager.T会社情報TableAdapter = Nothing
        Me.TableAdapterManager.T健康診断履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T大学名TableAdapter = Nothing
        Me.TableAdapterManager.T家族個人情報マスターTableAdapter = Nothing
        Me.TableAdapterManager.T年月TableAdapter = Nothing
        Me.TableAdapterManager.T年次有給休暇TableAdapter = Nothing
        Me.TableAdapterManager.T役職マスターTableAdapter = Me.T役職マスターTableAdapter
        Me.TableAdapterManager.T手紙文TableAdapter = Nothing
        Me.TableAdapterManager.T抽出TableAdapter = Nothing
        Me.TableAdapterManager.T最終学歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T期日制限TableAdapter = Nothing
        Me.TableAdapterManager.T残業集計マスターTableAdapter = Nothing
        Me.TableAdapterManager.T研修マスターTableAdapter = Nothing
        Me.TableAdapterManager.T研修履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社内履歴マスターTableAdapter = Me.T社内履歴マスターTableAdapter
        Me.TableAdapterManager.T社員マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与情報マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与情報マスター累積TableAdapter = Nothing
        Me.TableAdapterManager.T等級マスターTableAdapter = Me.T等級マスターTableAdapter
        Me.TableAdapterManager.T覚え書きTableAdapter = Nothing
        Me.TableAdapterManager.T覚え書き項目TableAdapter = Nothing
        Me.TableAdapterManager.T資格免許マスターTableAdapter = Nothing
        Me.TableAdapterManager.T資格免許明細マスターTableAdapter = Nothing
        Me.TableAdapterManager.T賞罰マスターTableAdapter = Nothing
        Me.TableAdapterManager.T賞罰履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T車両マスターTableAdapter = Nothing
        Me.TableAdapterManager.T車両履歴TableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T通勤経路TableAdapter = Nothing
        Me.TableAdapterManager.T部署マスターTableAdapter1 = Me.T部署マスターTableAdapter1
        Me.TableAdapterManager.T鉄道TableAdapter = Nothing
        Me.TableAdapterManager.T駅名TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T役職マスターTableAdapter
        '
        Me.T役職マスターTableAdapter.ClearBeforeFill = True
        '
        'T社内履歴マスターTableAdapter
        '
        Me.T社内履歴マスターTableAdapter.ClearBeforeFill = True
        '
        'T等級マスターTableAdapter
        '
        Me.T等級マスターTableAdapter.ClearBeforeFill = True
        '
        'T部署マスターTableAdapter1
        '
        Me.T部署マスターTableAdapter1.ClearBeforeFill = True
        '
        'T社員マスターTableAdapter
        '
        Me.T社員マスターTableAdapter.ClearBeforeFill = True
        '
        'Q社員マスターDataGridView
        '
        Me.Q社員マスターDataGridView.AllowUserToAddRows = False
        Me.Q社員マスターDataGridView.AllowUserToDeleteRows = False
        Me.Q社員マスターDataGridView.AutoGenerateColumns = False
        Me.Q社員マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q社員マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn1, Me.氏名DataGridViewTextBoxColumn, Me.フリガナDataGridViewTextBoxColumn, Me.性別DataGridViewTextBoxColumn, Me.入社年月日DataGridViewTextBoxColumn, Me.部署名DataGridViewTextBoxColumn, Me.役職名DataGridViewTextBoxColumn, Me.等級名DataGridViewTextBoxColumn})
        Me.Q社員マスターDataGridView.DataSource = Me.Q社員マスターメイン５BindingSource
        Me.Q社員マスターDataGridView.Location = New System.Drawing.Point(32, 68)
        Me.Q社員マスターDataGridView.Name = "Q社員マスターDataGridView"
        Me.Q社員マスターDataGridView.ReadOnly = True
        Me.Q社員マスターDataGridView.RowHeadersWidth = 51
        Me.Q社員マスターDataGridView.RowTemplate.Height = 24
        Me.Q社員マスターDataGridView.Size = New System.Drawing.Size(1204, 55)
        Me.Q社員マスターDataGridView.TabIndex = 968
        '
        '社員番号DataGridViewTextBoxColumn1
        '
        Me.社員番号DataGridViewTextBoxColumn1.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn1.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn1.Name = "社員番号DataGridViewTextBoxColumn1"
        Me.社員番号DataGridViewTextBoxColumn1.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn1.Width = 80
        '
        '氏名DataGridViewTextBoxColumn
        '
        Me.氏名DataGridViewTextBoxColumn.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.氏名DataGridViewTextBoxColumn.Name = "氏名DataGridViewTextBoxColumn"
        Me.氏名DataGridViewTextBoxColumn.ReadOnly = True
        Me.氏名DataGridViewTextBoxColumn.Width = 125
        '
        'フリガナDataGridViewTextBoxColumn
        '
        Me.フリガナDataGridViewTextBoxColumn.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.フリガナDataGridViewTextBoxColumn.Name = "フリガナDataGridViewTextBoxColumn"
        Me.フリガナDataGridViewTextBoxColumn.ReadOnly = True
        Me.フリガナDataGridViewTextBoxColumn.Width = 125
        '
        '性別DataGridViewTextBoxColumn
        '
        Me.性別DataGridViewTextBoxColumn.DataPropertyName = "性別"
        Me.性別DataGridViewTextBoxColumn.HeaderText = "性別"
        Me.性別DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.性別DataGridViewTextBoxColumn.Name = "性別DataGridViewTextBoxColumn"
        Me.性別DataGridViewTextBoxColumn.ReadOnly = True
        Me.性別DataGridViewTextBoxColumn.Width = 60
        '
        '入社年月日DataGridViewTextBoxColumn
        '
        Me.入社年月日DataGridViewTextBoxColumn.DataPropertyName = "入社年月日"
        Me.入社年月日DataGridViewTextBoxColumn.HeaderText = "入社年月日"
        Me.入社年月日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入社年月日DataGridViewTextBoxColumn.Name = "入社年月日DataGridViewTextBoxColumn"
        Me.入社年月日DataGridViewTextBoxColumn.ReadOnly = True
        Me.入社年月日DataGridViewTextBoxColumn.Width = 90
        '
        '部署名DataGridViewTextBoxColumn
        '
        Me.部署名DataGridViewTextBoxColumn.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署名DataGridViewTextBoxColumn.Name = "部署名DataGridViewTextBoxColumn"
        Me.部署名DataGridViewTextBoxColumn.ReadOnly = True
        Me.部署名DataGridViewTextBoxColumn.Width = 123
        '
        '役職名DataGridViewTextBoxColumn
        '
        Me.役職名DataGridViewTextBoxColumn.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.役職名DataGridViewTextBoxColumn.Name = "役職名DataGridViewTextBoxColumn"
        Me.役職名DataGridViewTextBoxColumn.ReadOnly = True
        Me.役職名DataGridViewTextBoxColumn.Width = 123
        '
        '等級名DataGridViewTextBoxColumn
        '
        Me.等級名DataGridViewTextBoxColumn.DataPropertyName = "等級名"
        Me.等級名DataGridViewTextBoxColumn.HeaderText = "等級名"
        Me.等級名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.等級名DataGridViewTextBoxColumn.Name = "等級名DataGridViewTextBoxColumn"
        Me.等級名DataGridViewTextBoxColumn.ReadOnly = True
        Me.等級名DataGridViewTextBoxColumn.Width = 124
        '
        'Q社内履歴一覧表BindingNavigator
        '
        Me.Q社内履歴一覧表BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Q社内履歴一覧表BindingNavigator.BindingSource = Me.Q社内履歴一覧表BindingSource
        Me.Q社内履歴一覧表BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Q社内履歴一覧表BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Q社内履歴一覧表BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q社内履歴一覧表BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q社内履歴一覧表BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Q社内履歴一覧表BindingNavigatorSaveItem})
        Me.Q社内履歴一覧表BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.Q社内履歴一覧表BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Q社内履歴一覧表BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Q社内履歴一覧表BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Q社内履歴一覧表BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Q社内履歴一覧表BindingNavigator.Name = "Q社内履歴一覧表BindingNavigator"
        Me.Q社内履歴一覧表BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Q社内履歴一覧表BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.Q社内履歴一覧表BindingNavigator.TabIndex = 969
        Me.Q社内履歴一覧表BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        Me.BindingNavigatorAddNewItem.Visible = False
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
        Me.BindingNavigatorDeleteItem.Visible = False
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
        'Q社内履歴一覧表BindingNavigatorSaveItem
        '
        Me.Q社内履歴一覧表BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Q社内履歴一覧表BindingNavigatorSaveItem.Image = CType(resources.GetObject("Q社内履歴一覧表BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Q社内履歴一覧表BindingNavigatorSaveItem.Name = "Q社内履歴一覧表BindingNavigatorSaveItem"
        Me.Q社内履歴一覧表BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.Q社内履歴一覧表BindingNavigatorSaveItem.Text = "データの保存"
        Me.Q社内履歴一覧表BindingNavigatorSaveItem.Visible = False
        '
        'Q社員マスターメイン５TableAdapter
        '
        Me.Q社員マスターメイン５TableAdapter.ClearBeforeFill = True
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FillToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.社員番号ToolStripLabel, Me.社員番号ToolStripTextBox, Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 801)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(1282, 27)
        Me.FillToolStrip.TabIndex = 970
        Me.FillToolStrip.Text = "FillToolStrip"
        Me.FillToolStrip.Visible = False
        '
        '社員番号ToolStripLabel
        '
        Me.社員番号ToolStripLabel.Name = "社員番号ToolStripLabel"
        Me.社員番号ToolStripLabel.Size = New System.Drawing.Size(72, 24)
        Me.社員番号ToolStripLabel.Text = "社員番号:"
        '
        '社員番号ToolStripTextBox
        '
        Me.社員番号ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.社員番号ToolStripTextBox.Name = "社員番号ToolStripTextBox"
        Me.社員番号ToolStripTextBox.Size = New System.Drawing.Size(100, 27)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(32, 24)
        Me.FillToolStripButton.Text = "Fill"
        '
        'Q社員マスターコンボTableAdapter
        '
        Me.Q社員マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(396, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 30)
        Me.Button2.TabIndex = 1037
        Me.Button2.Text = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, "Button1")
        Me.Button2.UseVisualStyleBackColor = True
        '
        '背景Label
        '
        Me.背景Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.背景Label.Location = New System.Drawing.Point(191, 125)
        Me.背景Label.Name = "背景Label"
        Me.背景Label.Size = New System.Drawing.Size(1069, 23)
        Me.背景Label.TabIndex = 1009
        '
        '部署マスターLinkLabel3
        '
        Me.部署マスターLinkLabel3.AutoSize = True
        Me.部署マスターLinkLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.部署マスターLinkLabel3.ForeColor = System.Drawing.Color.Blue
        Me.部署マスターLinkLabel3.Location = New System.Drawing.Point(875, 20)
        Me.部署マスターLinkLabel3.Name = "部署マスターLinkLabel3"
        Me.部署マスターLinkLabel3.Size = New System.Drawing.Size(81, 15)
        Me.部署マスターLinkLabel3.TabIndex = 1029
        Me.部署マスターLinkLabel3.Text = "部署マスター"
        '
        '役職マスターLinkLabel3
        '
        Me.役職マスターLinkLabel3.AutoSize = True
        Me.役職マスターLinkLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.役職マスターLinkLabel3.ForeColor = System.Drawing.Color.Blue
        Me.役職マスターLinkLabel3.Location = New System.Drawing.Point(962, 20)
        Me.役職マスターLinkLabel3.Name = "役職マスターLinkLabel3"
        Me.役職マスターLinkLabel3.Size = New System.Drawing.Size(81, 15)
        Me.役職マスターLinkLabel3.TabIndex = 1030
        Me.役職マスターLinkLabel3.Text = "役職マスター"
        '
        '等級マスターLinkLabel3
        '
        Me.等級マスターLinkLabel3.AutoSize = True
        Me.等級マスターLinkLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.等級マスターLinkLabel3.ForeColor = System.Drawing.Color.Blue
        Me.等級マスターLinkLabel3.Location = New System.Drawing.Point(1049, 20)
        Me.等級マスターLinkLabel3.Name = "等級マスターLinkLabel3"
        Me.等級マスターLinkLabel3.Size = New System.Drawing.Size(81, 15)
        Me.等級マスターLinkLabel3.TabIndex = 1031
        Me.等級マスターLinkLabel3.Text = "等級マスター"
        '
        'T抽出TableAdapter
        '
        Me.T抽出TableAdapter.ClearBeforeFill = True
        '
        '社内履歴
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.等級マスターLinkLabel3)
        Me.Controls.Add(Me.背景Label)
        Me.Controls.Add(Me.役職マスターLinkLabel3)
        Me.Controls.Add(Me.部署マスターLinkLabel3)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Controls.Add(Me.タブインデックス)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.Q社員マスターDataGridView)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.社員情報Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.Q社内履歴一覧表BindingNavigator)
        Me.Controls.Add(Me.Button2)
        Me.Name = "社内履歴"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "社内履歴"
        Me.ToolTip1.SetToolTip(Me, "社内履歴")
        Me.履歴登録.ResumeLayout(False)
        CType(Me.T等級マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T等級マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T役職マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T役職マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T部署マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T部署マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.担当者履歴.ResumeLayout(False)
        Me.担当者履歴.PerformLayout()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターメイン５BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Q社内履歴一覧表DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社内履歴一覧表BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社内履歴マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社内履歴マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.タブインデックス.ResumeLayout(False)
        CType(Me.Q社員マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社内履歴一覧表BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q社内履歴一覧表BindingNavigator.ResumeLayout(False)
        Me.Q社内履歴一覧表BindingNavigator.PerformLayout()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
