Partial Class 通勤経路
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(通勤経路))
        Me.Q社員マスターメイン２１DataGridView = New System.Windows.Forms.DataGridView()
        Me.社員番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性別DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入社年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q社員マスターメイン６BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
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
        Me.タブインデックス = New System.Windows.Forms.TabControl()
        Me.通勤経路タブ = New System.Windows.Forms.TabPage()
        Me.社員番号TextBox2 = New System.Windows.Forms.TextBox()
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.選択行TextBox = New System.Windows.Forms.TextBox()
        Me.氏名TextBox2 = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.社員番号ToolStripComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.氏名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.降車駅ComboBox = New System.Windows.Forms.ComboBox()
        Me.乗車駅ComboBox = New System.Windows.Forms.ComboBox()
        Me.抽出Button2 = New System.Windows.Forms.Button()
        Me.抽出解除Button2 = New System.Windows.Forms.Button()
        Me.鉄道Button2 = New System.Windows.Forms.Button()
        Me.抽出TextBox = New System.Windows.Forms.TextBox()
        Me.抽出条件Label = New System.Windows.Forms.Label()
        Me.抽出ComboBox = New System.Windows.Forms.ComboBox()
        Me.社員番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.Q社員マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.金額TextBox = New System.Windows.Forms.TextBox()
        Me.氏名TextBox = New System.Windows.Forms.TextBox()
        Me.年月日TextBox = New System.Windows.Forms.TextBox()
        Me.Q通勤経路DataGridView = New System.Windows.Forms.DataGridView()
        Me.社員番号DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.会社路線名DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.乗車駅DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.降車駅DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.金額DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q通勤経路BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.乗車駅名TextBox = New System.Windows.Forms.TextBox()
        Me.降車駅名TextBox = New System.Windows.Forms.TextBox()
        Me.鉄道名ComboBox = New System.Windows.Forms.ComboBox()
        Me.Q鉄道コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.鉄道コードComboBox = New System.Windows.Forms.ComboBox()
        Me.鉄道名TextBox = New System.Windows.Forms.TextBox()
        Me.T通勤経路DataGridView = New System.Windows.Forms.DataGridView()
        Me.社員番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.会社路線名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.乗車駅DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.降車駅DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T通勤経路BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.金額TextBox2 = New System.Windows.Forms.TextBox()
        Me.鉄道 = New System.Windows.Forms.TabPage()
        Me.駅名抽出DataGridView降車駅 = New System.Windows.Forms.DataGridView()
        Me.駅コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駅名DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鉄道コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鉄道名DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q駅名抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.戻るButton2 = New System.Windows.Forms.Button()
        Me.鉄道一覧LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.駅コードTextBox = New System.Windows.Forms.TextBox()
        Me.駅名TextBox = New System.Windows.Forms.TextBox()
        Me.鉄道TextBox = New System.Windows.Forms.TextBox()
        Me.鉄道コードTextBox = New System.Windows.Forms.TextBox()
        Me.駅抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.駅コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.駅コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.駅名抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.駅名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Q鉄道コンボボックスDataGridView = New System.Windows.Forms.DataGridView()
        Me.鉄道コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鉄道名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駅名抽出DataGridView乗車駅 = New System.Windows.Forms.DataGridView()
        Me.駅コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駅名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鉄道コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鉄道名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鉄道抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.鉄道コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.鉄道コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.鉄道名抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.鉄道名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Q通勤経路BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T通勤経路BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.T通勤経路TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T通勤経路TableAdapter()
        Me.TableAdapterManager = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q通勤経路TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q通勤経路TableAdapter()
        Me.Q社員マスターメイン６TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターメイン６TableAdapter()
        Me.Q駅名抽出TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q駅名抽出TableAdapter()
        Me.Q駅名コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q駅名コンボボックスTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q駅名コンボボックスTableAdapter()
        Me.Q鉄道コンボボックスTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q鉄道コンボボックスTableAdapter()
        Me.Q社員マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターTableAdapter()
        Me.Q社員マスターコンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターコンボTableAdapter()
        Me.駅前探検LinkLabel = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.背景Label = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.T抽出TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T抽出TableAdapter()
        CType(Me.Q社員マスターメイン２１DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターメイン６BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.タブインデックス.SuspendLayout()
        Me.通勤経路タブ.SuspendLayout()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q通勤経路DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q通勤経路BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q鉄道コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T通勤経路DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T通勤経路BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.鉄道.SuspendLayout()
        CType(Me.駅名抽出DataGridView降車駅, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q駅名抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.駅抽出ToolStrip.SuspendLayout()
        CType(Me.Q鉄道コンボボックスDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.駅名抽出DataGridView乗車駅, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.鉄道抽出ToolStrip.SuspendLayout()
        CType(Me.Q通勤経路BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q通勤経路BindingNavigator.SuspendLayout()
        CType(Me.Q駅名コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Q社員マスターメイン２１DataGridView
        '
        Me.Q社員マスターメイン２１DataGridView.AllowUserToAddRows = False
        Me.Q社員マスターメイン２１DataGridView.AllowUserToDeleteRows = False
        Me.Q社員マスターメイン２１DataGridView.AutoGenerateColumns = False
        Me.Q社員マスターメイン２１DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q社員マスターメイン２１DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn1, Me.氏名DataGridViewTextBoxColumn, Me.フリガナDataGridViewTextBoxColumn, Me.性別DataGridViewTextBoxColumn, Me.入社年月日DataGridViewTextBoxColumn, Me.部署名DataGridViewTextBoxColumn, Me.役職名DataGridViewTextBoxColumn, Me.等級名DataGridViewTextBoxColumn})
        Me.Q社員マスターメイン２１DataGridView.DataSource = Me.Q社員マスターメイン６BindingSource
        Me.Q社員マスターメイン２１DataGridView.Location = New System.Drawing.Point(32, 68)
        Me.Q社員マスターメイン２１DataGridView.Name = "Q社員マスターメイン２１DataGridView"
        Me.Q社員マスターメイン２１DataGridView.ReadOnly = True
        Me.Q社員マスターメイン２１DataGridView.RowHeadersWidth = 51
        Me.Q社員マスターメイン２１DataGridView.RowTemplate.Height = 24
        Me.Q社員マスターメイン２１DataGridView.Size = New System.Drawing.Size(1204, 55)
        Me.Q社員マスターメイン２１DataGridView.TabIndex = 900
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
        'Q社員マスターメイン６BindingSource
        '
        Me.Q社員マスターメイン６BindingSource.DataMember = "Q社員マスターメイン６"
        Me.Q社員マスターメイン６BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(438, 45)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 933
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Green
        Me.クリアButton.Location = New System.Drawing.Point(300, 12)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 932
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
        Me.変更Button.TabIndex = 931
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
        Me.削除Button.TabIndex = 930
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
        Me.新規登録Button.TabIndex = 929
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
        Me.保存Button.TabIndex = 928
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
        Me.戻るButton.TabIndex = 927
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
        Me.社員情報Button.TabIndex = 926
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
        Me.開くButton.TabIndex = 925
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
        Me.印刷Button.TabIndex = 924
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
        Me.メニューButton.TabIndex = 923
        Me.メニューButton.Text = "終了"
        Me.ToolTip1.SetToolTip(Me.メニューButton, "終了")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        'タブインデックス
        '
        Me.タブインデックス.Controls.Add(Me.通勤経路タブ)
        Me.タブインデックス.Controls.Add(Me.鉄道)
        Me.タブインデックス.Location = New System.Drawing.Point(28, 128)
        Me.タブインデックス.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.タブインデックス.Name = "タブインデックス"
        Me.タブインデックス.SelectedIndex = 0
        Me.タブインデックス.Size = New System.Drawing.Size(1221, 680)
        Me.タブインデックス.TabIndex = 939
        '
        '通勤経路タブ
        '
        Me.通勤経路タブ.AutoScroll = True
        Me.通勤経路タブ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.通勤経路タブ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.通勤経路タブ.Controls.Add(Me.社員番号TextBox2)
        Me.通勤経路タブ.Controls.Add(Me.MonthCalendar1)
        Me.通勤経路タブ.Controls.Add(Me.選択行TextBox)
        Me.通勤経路タブ.Controls.Add(Me.氏名TextBox2)
        Me.通勤経路タブ.Controls.Add(Me.ToolStrip1)
        Me.通勤経路タブ.Controls.Add(Me.降車駅ComboBox)
        Me.通勤経路タブ.Controls.Add(Me.乗車駅ComboBox)
        Me.通勤経路タブ.Controls.Add(Me.抽出Button2)
        Me.通勤経路タブ.Controls.Add(Me.抽出解除Button2)
        Me.通勤経路タブ.Controls.Add(Me.鉄道Button2)
        Me.通勤経路タブ.Controls.Add(Me.抽出TextBox)
        Me.通勤経路タブ.Controls.Add(Me.抽出条件Label)
        Me.通勤経路タブ.Controls.Add(Me.抽出ComboBox)
        Me.通勤経路タブ.Controls.Add(Me.社員番号ComboBox)
        Me.通勤経路タブ.Controls.Add(Me.件数TextBox)
        Me.通勤経路タブ.Controls.Add(Me.Label1)
        Me.通勤経路タブ.Controls.Add(Me.金額TextBox)
        Me.通勤経路タブ.Controls.Add(Me.氏名TextBox)
        Me.通勤経路タブ.Controls.Add(Me.年月日TextBox)
        Me.通勤経路タブ.Controls.Add(Me.Q通勤経路DataGridView)
        Me.通勤経路タブ.Controls.Add(Me.乗車駅名TextBox)
        Me.通勤経路タブ.Controls.Add(Me.降車駅名TextBox)
        Me.通勤経路タブ.Controls.Add(Me.鉄道名ComboBox)
        Me.通勤経路タブ.Controls.Add(Me.鉄道コードComboBox)
        Me.通勤経路タブ.Controls.Add(Me.鉄道名TextBox)
        Me.通勤経路タブ.Controls.Add(Me.T通勤経路DataGridView)
        Me.通勤経路タブ.Controls.Add(Me.金額TextBox2)
        Me.通勤経路タブ.Location = New System.Drawing.Point(4, 25)
        Me.通勤経路タブ.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.通勤経路タブ.Name = "通勤経路タブ"
        Me.通勤経路タブ.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.通勤経路タブ.Size = New System.Drawing.Size(1213, 651)
        Me.通勤経路タブ.TabIndex = 0
        Me.通勤経路タブ.Text = "通勤経路"
        '
        '社員番号TextBox2
        '
        Me.社員番号TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.社員番号TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T抽出BindingSource, "社員番号抽出", True))
        Me.社員番号TextBox2.Location = New System.Drawing.Point(37, 620)
        Me.社員番号TextBox2.Name = "社員番号TextBox2"
        Me.社員番号TextBox2.Size = New System.Drawing.Size(75, 22)
        Me.社員番号TextBox2.TabIndex = 1035
        '
        'T抽出BindingSource
        '
        Me.T抽出BindingSource.DataMember = "T抽出"
        Me.T抽出BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(36, 69)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 955
        Me.MonthCalendar1.Visible = False
        '
        '選択行TextBox
        '
        Me.選択行TextBox.Location = New System.Drawing.Point(1071, 620)
        Me.選択行TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.選択行TextBox.Name = "選択行TextBox"
        Me.選択行TextBox.Size = New System.Drawing.Size(100, 22)
        Me.選択行TextBox.TabIndex = 972
        '
        '氏名TextBox2
        '
        Me.氏名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターメイン６BindingSource, "氏名", True))
        Me.氏名TextBox2.Location = New System.Drawing.Point(118, 620)
        Me.氏名TextBox2.MaxLength = 10
        Me.氏名TextBox2.Name = "氏名TextBox2"
        Me.氏名TextBox2.Size = New System.Drawing.Size(263, 22)
        Me.氏名TextBox2.TabIndex = 971
        Me.氏名TextBox2.Tag = ""
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.社員番号ToolStripComboBox, Me.ToolStripButton21, Me.氏名ToolStripTextBox})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 658)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1182, 31)
        Me.ToolStrip1.TabIndex = 969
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
        '降車駅ComboBox
        '
        Me.降車駅ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.降車駅ComboBox.DropDownWidth = 250
        Me.降車駅ComboBox.FormattingEnabled = True
        Me.降車駅ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q通勤経路BindingSource, "降車駅", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.降車駅ComboBox.Location = New System.Drawing.Point(871, 41)
        Me.降車駅ComboBox.MaxDropDownItems = 32
        Me.降車駅ComboBox.Name = "降車駅ComboBox"
        Me.降車駅ComboBox.Size = New System.Drawing.Size(160, 23)
        Me.降車駅ComboBox.TabIndex = 964
        '
        '乗車駅ComboBox
        '
        Me.乗車駅ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.乗車駅ComboBox.DropDownWidth = 250
        Me.乗車駅ComboBox.FormattingEnabled = True
        Me.乗車駅ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q通勤経路BindingSource, "乗車駅", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.乗車駅ComboBox.Location = New System.Drawing.Point(705, 41)
        Me.乗車駅ComboBox.MaxDropDownItems = 32
        Me.乗車駅ComboBox.Name = "乗車駅ComboBox"
        Me.乗車駅ComboBox.Size = New System.Drawing.Size(160, 23)
        Me.乗車駅ComboBox.TabIndex = 963
        '
        '抽出Button2
        '
        Me.抽出Button2.ForeColor = System.Drawing.Color.Green
        Me.抽出Button2.Location = New System.Drawing.Point(890, 5)
        Me.抽出Button2.Name = "抽出Button2"
        Me.抽出Button2.Size = New System.Drawing.Size(90, 30)
        Me.抽出Button2.TabIndex = 954
        Me.抽出Button2.Text = "抽出"
        Me.抽出Button2.UseVisualStyleBackColor = True
        '
        '抽出解除Button2
        '
        Me.抽出解除Button2.ForeColor = System.Drawing.Color.Green
        Me.抽出解除Button2.Location = New System.Drawing.Point(986, 5)
        Me.抽出解除Button2.Name = "抽出解除Button2"
        Me.抽出解除Button2.Size = New System.Drawing.Size(90, 30)
        Me.抽出解除Button2.TabIndex = 953
        Me.抽出解除Button2.Text = "抽出解除"
        Me.抽出解除Button2.UseVisualStyleBackColor = True
        '
        '鉄道Button2
        '
        Me.鉄道Button2.ForeColor = System.Drawing.Color.Green
        Me.鉄道Button2.Location = New System.Drawing.Point(1080, 5)
        Me.鉄道Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.鉄道Button2.Name = "鉄道Button2"
        Me.鉄道Button2.Size = New System.Drawing.Size(91, 30)
        Me.鉄道Button2.TabIndex = 952
        Me.鉄道Button2.Text = "鉄道"
        Me.鉄道Button2.UseVisualStyleBackColor = True
        '
        '抽出TextBox
        '
        Me.抽出TextBox.Location = New System.Drawing.Point(757, 5)
        Me.抽出TextBox.Name = "抽出TextBox"
        Me.抽出TextBox.Size = New System.Drawing.Size(127, 22)
        Me.抽出TextBox.TabIndex = 951
        '
        '抽出条件Label
        '
        Me.抽出条件Label.AutoSize = True
        Me.抽出条件Label.ForeColor = System.Drawing.Color.Green
        Me.抽出条件Label.Location = New System.Drawing.Point(544, 8)
        Me.抽出条件Label.Name = "抽出条件Label"
        Me.抽出条件Label.Size = New System.Drawing.Size(75, 15)
        Me.抽出条件Label.TabIndex = 950
        Me.抽出条件Label.Text = "抽出条件："
        '
        '抽出ComboBox
        '
        Me.抽出ComboBox.FormattingEnabled = True
        Me.抽出ComboBox.Items.AddRange(New Object() {"社員番号", "氏名", "年月日", "会社路線名", "乗車駅", "降車駅", "金額"})
        Me.抽出ComboBox.Location = New System.Drawing.Point(624, 5)
        Me.抽出ComboBox.Name = "抽出ComboBox"
        Me.抽出ComboBox.Size = New System.Drawing.Size(127, 23)
        Me.抽出ComboBox.TabIndex = 949
        '
        '社員番号ComboBox
        '
        Me.社員番号ComboBox.DataSource = Me.Q社員マスターコンボBindingSource
        Me.社員番号ComboBox.DisplayMember = "社員番号"
        Me.社員番号ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.社員番号ComboBox.DropDownWidth = 250
        Me.社員番号ComboBox.FormattingEnabled = True
        Me.社員番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q通勤経路BindingSource, "社員番号", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.社員番号ComboBox.Location = New System.Drawing.Point(105, 41)
        Me.社員番号ComboBox.MaxDropDownItems = 32
        Me.社員番号ComboBox.Name = "社員番号ComboBox"
        Me.社員番号ComboBox.Size = New System.Drawing.Size(101, 23)
        Me.社員番号ComboBox.TabIndex = 0
        '
        'Q社員マスターコンボBindingSource
        '
        Me.Q社員マスターコンボBindingSource.DataMember = "Q社員マスターコンボ"
        Me.Q社員マスターコンボBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(37, 41)
        Me.件数TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(40, 22)
        Me.件数TextBox.TabIndex = 946
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(74, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 15)
        Me.Label1.TabIndex = 945
        Me.Label1.Text = "件"
        '
        '金額TextBox
        '
        Me.金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q通勤経路BindingSource, "金額", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.金額TextBox.Location = New System.Drawing.Point(1036, 40)
        Me.金額TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.金額TextBox.Name = "金額TextBox"
        Me.金額TextBox.Size = New System.Drawing.Size(135, 22)
        Me.金額TextBox.TabIndex = 939
        Me.金額TextBox.Tag = ""
        Me.金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '氏名TextBox
        '
        Me.氏名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターメイン６BindingSource, "氏名", True))
        Me.氏名TextBox.Location = New System.Drawing.Point(212, 41)
        Me.氏名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.氏名TextBox.MaxLength = 0
        Me.氏名TextBox.Name = "氏名TextBox"
        Me.氏名TextBox.Size = New System.Drawing.Size(161, 22)
        Me.氏名TextBox.TabIndex = 933
        Me.氏名TextBox.Tag = ""
        '
        '年月日TextBox
        '
        Me.年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q通勤経路BindingSource, "年月日", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "d"))
        Me.年月日TextBox.Location = New System.Drawing.Point(379, 41)
        Me.年月日TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.年月日TextBox.MaxLength = 10
        Me.年月日TextBox.Name = "年月日TextBox"
        Me.年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.年月日TextBox.TabIndex = 932
        Me.年月日TextBox.Tag = "Location:218, 21"
        '
        'Q通勤経路DataGridView
        '
        Me.Q通勤経路DataGridView.AllowUserToAddRows = False
        Me.Q通勤経路DataGridView.AllowUserToDeleteRows = False
        Me.Q通勤経路DataGridView.AutoGenerateColumns = False
        Me.Q通勤経路DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q通勤経路DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn8, Me.氏名DataGridViewTextBoxColumn8, Me.年月日DataGridViewTextBoxColumn8, Me.会社路線名DataGridViewTextBoxColumn8, Me.乗車駅DataGridViewTextBoxColumn8, Me.降車駅DataGridViewTextBoxColumn8, Me.金額DataGridViewTextBoxColumn8, Me.明細コードDataGridViewTextBoxColumn8})
        Me.Q通勤経路DataGridView.DataSource = Me.Q通勤経路BindingSource
        Me.Q通勤経路DataGridView.Location = New System.Drawing.Point(36, 69)
        Me.Q通勤経路DataGridView.Name = "Q通勤経路DataGridView"
        Me.Q通勤経路DataGridView.ReadOnly = True
        Me.Q通勤経路DataGridView.RowHeadersWidth = 51
        Me.Q通勤経路DataGridView.RowTemplate.Height = 24
        Me.Q通勤経路DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Q通勤経路DataGridView.Size = New System.Drawing.Size(1135, 546)
        Me.Q通勤経路DataGridView.TabIndex = 1
        '
        '社員番号DataGridViewTextBoxColumn8
        '
        Me.社員番号DataGridViewTextBoxColumn8.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn8.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn8.Name = "社員番号DataGridViewTextBoxColumn8"
        Me.社員番号DataGridViewTextBoxColumn8.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn8.Width = 80
        '
        '氏名DataGridViewTextBoxColumn8
        '
        Me.氏名DataGridViewTextBoxColumn8.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn8.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.氏名DataGridViewTextBoxColumn8.Name = "氏名DataGridViewTextBoxColumn8"
        Me.氏名DataGridViewTextBoxColumn8.ReadOnly = True
        Me.氏名DataGridViewTextBoxColumn8.Width = 125
        '
        '年月日DataGridViewTextBoxColumn8
        '
        Me.年月日DataGridViewTextBoxColumn8.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn8.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.年月日DataGridViewTextBoxColumn8.Name = "年月日DataGridViewTextBoxColumn8"
        Me.年月日DataGridViewTextBoxColumn8.ReadOnly = True
        Me.年月日DataGridViewTextBoxColumn8.Width = 80
        '
        '会社路線名DataGridViewTextBoxColumn8
        '
        Me.会社路線名DataGridViewTextBoxColumn8.DataPropertyName = "会社路線名"
        Me.会社路線名DataGridViewTextBoxColumn8.HeaderText = "会社路線名"
        Me.会社路線名DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.会社路線名DataGridViewTextBoxColumn8.Name = "会社路線名DataGridViewTextBoxColumn8"
        Me.会社路線名DataGridViewTextBoxColumn8.ReadOnly = True
        Me.会社路線名DataGridViewTextBoxColumn8.Width = 165
        '
        '乗車駅DataGridViewTextBoxColumn8
        '
        Me.乗車駅DataGridViewTextBoxColumn8.DataPropertyName = "乗車駅"
        Me.乗車駅DataGridViewTextBoxColumn8.HeaderText = "乗車駅"
        Me.乗車駅DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.乗車駅DataGridViewTextBoxColumn8.Name = "乗車駅DataGridViewTextBoxColumn8"
        Me.乗車駅DataGridViewTextBoxColumn8.ReadOnly = True
        Me.乗車駅DataGridViewTextBoxColumn8.Width = 125
        '
        '降車駅DataGridViewTextBoxColumn8
        '
        Me.降車駅DataGridViewTextBoxColumn8.DataPropertyName = "降車駅"
        Me.降車駅DataGridViewTextBoxColumn8.HeaderText = "降車駅"
        Me.降車駅DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.降車駅DataGridViewTextBoxColumn8.Name = "降車駅DataGridViewTextBoxColumn8"
        Me.降車駅DataGridViewTextBoxColumn8.ReadOnly = True
        Me.降車駅DataGridViewTextBoxColumn8.Width = 125
        '
        '金額DataGridViewTextBoxColumn8
        '
        Me.金額DataGridViewTextBoxColumn8.DataPropertyName = "金額"
        Me.金額DataGridViewTextBoxColumn8.HeaderText = "金額"
        Me.金額DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.金額DataGridViewTextBoxColumn8.Name = "金額DataGridViewTextBoxColumn8"
        Me.金額DataGridViewTextBoxColumn8.ReadOnly = True
        Me.金額DataGridViewTextBoxColumn8.Width = 80
        '
        '明細コードDataGridViewTextBoxColumn8
        '
        Me.明細コードDataGridViewTextBoxColumn8.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn8.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn8.Name = "明細コードDataGridViewTextBoxColumn8"
        Me.明細コードDataGridViewTextBoxColumn8.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn8.Visible = False
        Me.明細コードDataGridViewTextBoxColumn8.Width = 125
        '
        'Q通勤経路BindingSource
        '
        Me.Q通勤経路BindingSource.DataMember = "Q通勤経路"
        Me.Q通勤経路BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '乗車駅名TextBox
        '
        Me.乗車駅名TextBox.Location = New System.Drawing.Point(705, 41)
        Me.乗車駅名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.乗車駅名TextBox.Name = "乗車駅名TextBox"
        Me.乗車駅名TextBox.Size = New System.Drawing.Size(160, 22)
        Me.乗車駅名TextBox.TabIndex = 965
        Me.乗車駅名TextBox.Tag = "Location:218, 21"
        '
        '降車駅名TextBox
        '
        Me.降車駅名TextBox.Location = New System.Drawing.Point(871, 41)
        Me.降車駅名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.降車駅名TextBox.Name = "降車駅名TextBox"
        Me.降車駅名TextBox.Size = New System.Drawing.Size(160, 22)
        Me.降車駅名TextBox.TabIndex = 966
        Me.降車駅名TextBox.Tag = "Location:218, 21"
        '
        '鉄道名ComboBox
        '
        Me.鉄道名ComboBox.DataSource = Me.Q鉄道コンボボックスBindingSource
        Me.鉄道名ComboBox.DisplayMember = "鉄道名"
        Me.鉄道名ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.鉄道名ComboBox.DropDownWidth = 250
        Me.鉄道名ComboBox.FormattingEnabled = True
        Me.鉄道名ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q通勤経路BindingSource, "会社路線名", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.鉄道名ComboBox.Location = New System.Drawing.Point(485, 41)
        Me.鉄道名ComboBox.MaxDropDownItems = 32
        Me.鉄道名ComboBox.Name = "鉄道名ComboBox"
        Me.鉄道名ComboBox.Size = New System.Drawing.Size(214, 23)
        Me.鉄道名ComboBox.TabIndex = 967
        '
        'Q鉄道コンボボックスBindingSource
        '
        Me.Q鉄道コンボボックスBindingSource.DataMember = "Q鉄道コンボボックス"
        Me.Q鉄道コンボボックスBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '鉄道コードComboBox
        '
        Me.鉄道コードComboBox.DataSource = Me.Q鉄道コンボボックスBindingSource
        Me.鉄道コードComboBox.DisplayMember = "鉄道コード"
        Me.鉄道コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.鉄道コードComboBox.DropDownWidth = 250
        Me.鉄道コードComboBox.FormattingEnabled = True
        Me.鉄道コードComboBox.Location = New System.Drawing.Point(485, 41)
        Me.鉄道コードComboBox.MaxDropDownItems = 32
        Me.鉄道コードComboBox.Name = "鉄道コードComboBox"
        Me.鉄道コードComboBox.Size = New System.Drawing.Size(88, 23)
        Me.鉄道コードComboBox.TabIndex = 962
        '
        '鉄道名TextBox
        '
        Me.鉄道名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q鉄道コンボボックスBindingSource, "鉄道名", True))
        Me.鉄道名TextBox.Location = New System.Drawing.Point(485, 41)
        Me.鉄道名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.鉄道名TextBox.Name = "鉄道名TextBox"
        Me.鉄道名TextBox.Size = New System.Drawing.Size(214, 22)
        Me.鉄道名TextBox.TabIndex = 961
        Me.鉄道名TextBox.Tag = "Location:218, 21"
        '
        'T通勤経路DataGridView
        '
        Me.T通勤経路DataGridView.AllowUserToAddRows = False
        Me.T通勤経路DataGridView.AutoGenerateColumns = False
        Me.T通勤経路DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T通勤経路DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn, Me.明細コードDataGridViewTextBoxColumn, Me.年月日DataGridViewTextBoxColumn, Me.会社路線名DataGridViewTextBoxColumn, Me.乗車駅DataGridViewTextBoxColumn, Me.降車駅DataGridViewTextBoxColumn, Me.金額DataGridViewTextBoxColumn})
        Me.T通勤経路DataGridView.DataSource = Me.T通勤経路BindingSource
        Me.T通勤経路DataGridView.Location = New System.Drawing.Point(625, 70)
        Me.T通勤経路DataGridView.Name = "T通勤経路DataGridView"
        Me.T通勤経路DataGridView.RowHeadersWidth = 51
        Me.T通勤経路DataGridView.RowTemplate.Height = 24
        Me.T通勤経路DataGridView.Size = New System.Drawing.Size(546, 534)
        Me.T通勤経路DataGridView.TabIndex = 0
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
        '会社路線名DataGridViewTextBoxColumn
        '
        Me.会社路線名DataGridViewTextBoxColumn.DataPropertyName = "会社路線名"
        Me.会社路線名DataGridViewTextBoxColumn.HeaderText = "会社路線名"
        Me.会社路線名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.会社路線名DataGridViewTextBoxColumn.Name = "会社路線名DataGridViewTextBoxColumn"
        Me.会社路線名DataGridViewTextBoxColumn.Width = 125
        '
        '乗車駅DataGridViewTextBoxColumn
        '
        Me.乗車駅DataGridViewTextBoxColumn.DataPropertyName = "乗車駅"
        Me.乗車駅DataGridViewTextBoxColumn.HeaderText = "乗車駅"
        Me.乗車駅DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.乗車駅DataGridViewTextBoxColumn.Name = "乗車駅DataGridViewTextBoxColumn"
        Me.乗車駅DataGridViewTextBoxColumn.Width = 125
        '
        '降車駅DataGridViewTextBoxColumn
        '
        Me.降車駅DataGridViewTextBoxColumn.DataPropertyName = "降車駅"
        Me.降車駅DataGridViewTextBoxColumn.HeaderText = "降車駅"
        Me.降車駅DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.降車駅DataGridViewTextBoxColumn.Name = "降車駅DataGridViewTextBoxColumn"
        Me.降車駅DataGridViewTextBoxColumn.Width = 125
        '
        '金額DataGridViewTextBoxColumn
        '
        Me.金額DataGridViewTextBoxColumn.DataPropertyName = "金額"
        Me.金額DataGridViewTextBoxColumn.HeaderText = "金額"
        Me.金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.金額DataGridViewTextBoxColumn.Name = "金額DataGridViewTextBoxColumn"
        Me.金額DataGridViewTextBoxColumn.Width = 125
        '
        'T通勤経路BindingSource
        '
        Me.T通勤経路BindingSource.DataMember = "T通勤経路"
        Me.T通勤経路BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '金額TextBox2
        '
        Me.金額TextBox2.Location = New System.Drawing.Point(1036, 40)
        Me.金額TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.金額TextBox2.Name = "金額TextBox2"
        Me.金額TextBox2.Size = New System.Drawing.Size(135, 22)
        Me.金額TextBox2.TabIndex = 973
        Me.金額TextBox2.Tag = ""
        Me.金額TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '鉄道
        '
        Me.鉄道.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.鉄道.Controls.Add(Me.駅名抽出DataGridView降車駅)
        Me.鉄道.Controls.Add(Me.戻るButton2)
        Me.鉄道.Controls.Add(Me.鉄道一覧LinkLabel2)
        Me.鉄道.Controls.Add(Me.駅コードTextBox)
        Me.鉄道.Controls.Add(Me.駅名TextBox)
        Me.鉄道.Controls.Add(Me.鉄道TextBox)
        Me.鉄道.Controls.Add(Me.鉄道コードTextBox)
        Me.鉄道.Controls.Add(Me.駅抽出ToolStrip)
        Me.鉄道.Controls.Add(Me.Q鉄道コンボボックスDataGridView)
        Me.鉄道.Controls.Add(Me.駅名抽出DataGridView乗車駅)
        Me.鉄道.Controls.Add(Me.鉄道抽出ToolStrip)
        Me.鉄道.Location = New System.Drawing.Point(4, 25)
        Me.鉄道.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.鉄道.Name = "鉄道"
        Me.鉄道.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.鉄道.Size = New System.Drawing.Size(1213, 651)
        Me.鉄道.TabIndex = 13
        Me.鉄道.Text = "鉄道"
        '
        '駅名抽出DataGridView降車駅
        '
        Me.駅名抽出DataGridView降車駅.AllowUserToAddRows = False
        Me.駅名抽出DataGridView降車駅.AllowUserToDeleteRows = False
        Me.駅名抽出DataGridView降車駅.AllowUserToResizeColumns = False
        Me.駅名抽出DataGridView降車駅.AllowUserToResizeRows = False
        Me.駅名抽出DataGridView降車駅.AutoGenerateColumns = False
        Me.駅名抽出DataGridView降車駅.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.駅名抽出DataGridView降車駅.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.駅コードDataGridViewTextBoxColumn2, Me.駅名DataGridViewTextBoxColumn2, Me.フリガナDataGridViewTextBoxColumn3, Me.鉄道コードDataGridViewTextBoxColumn2, Me.鉄道名DataGridViewTextBoxColumn2})
        Me.駅名抽出DataGridView降車駅.DataSource = Me.Q駅名抽出BindingSource
        Me.駅名抽出DataGridView降車駅.Location = New System.Drawing.Point(19, 43)
        Me.駅名抽出DataGridView降車駅.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.駅名抽出DataGridView降車駅.Name = "駅名抽出DataGridView降車駅"
        Me.駅名抽出DataGridView降車駅.RowHeadersWidth = 51
        Me.駅名抽出DataGridView降車駅.RowTemplate.Height = 24
        Me.駅名抽出DataGridView降車駅.Size = New System.Drawing.Size(671, 582)
        Me.駅名抽出DataGridView降車駅.TabIndex = 929
        '
        '駅コードDataGridViewTextBoxColumn2
        '
        Me.駅コードDataGridViewTextBoxColumn2.DataPropertyName = "駅コード"
        Me.駅コードDataGridViewTextBoxColumn2.HeaderText = "駅コード"
        Me.駅コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.駅コードDataGridViewTextBoxColumn2.Name = "駅コードDataGridViewTextBoxColumn2"
        Me.駅コードDataGridViewTextBoxColumn2.Width = 50
        '
        '駅名DataGridViewTextBoxColumn2
        '
        Me.駅名DataGridViewTextBoxColumn2.DataPropertyName = "駅名"
        Me.駅名DataGridViewTextBoxColumn2.HeaderText = "駅名"
        Me.駅名DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.駅名DataGridViewTextBoxColumn2.Name = "駅名DataGridViewTextBoxColumn2"
        Me.駅名DataGridViewTextBoxColumn2.Width = 120
        '
        'フリガナDataGridViewTextBoxColumn3
        '
        Me.フリガナDataGridViewTextBoxColumn3.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn3.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.フリガナDataGridViewTextBoxColumn3.Name = "フリガナDataGridViewTextBoxColumn3"
        Me.フリガナDataGridViewTextBoxColumn3.Width = 120
        '
        '鉄道コードDataGridViewTextBoxColumn2
        '
        Me.鉄道コードDataGridViewTextBoxColumn2.DataPropertyName = "鉄道コード"
        Me.鉄道コードDataGridViewTextBoxColumn2.HeaderText = "鉄道コード"
        Me.鉄道コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.鉄道コードDataGridViewTextBoxColumn2.Name = "鉄道コードDataGridViewTextBoxColumn2"
        Me.鉄道コードDataGridViewTextBoxColumn2.Width = 50
        '
        '鉄道名DataGridViewTextBoxColumn2
        '
        Me.鉄道名DataGridViewTextBoxColumn2.DataPropertyName = "鉄道名"
        Me.鉄道名DataGridViewTextBoxColumn2.HeaderText = "鉄道名"
        Me.鉄道名DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.鉄道名DataGridViewTextBoxColumn2.Name = "鉄道名DataGridViewTextBoxColumn2"
        Me.鉄道名DataGridViewTextBoxColumn2.Width = 120
        '
        'Q駅名抽出BindingSource
        '
        Me.Q駅名抽出BindingSource.DataMember = "Q駅名抽出"
        Me.Q駅名抽出BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '戻るButton2
        '
        Me.戻るButton2.ForeColor = System.Drawing.Color.Green
        Me.戻るButton2.Location = New System.Drawing.Point(1096, 6)
        Me.戻るButton2.Name = "戻るButton2"
        Me.戻るButton2.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton2.TabIndex = 928
        Me.戻るButton2.Text = "戻る"
        Me.戻るButton2.UseVisualStyleBackColor = True
        '
        '鉄道一覧LinkLabel2
        '
        Me.鉄道一覧LinkLabel2.AutoSize = True
        Me.鉄道一覧LinkLabel2.Location = New System.Drawing.Point(1023, 14)
        Me.鉄道一覧LinkLabel2.Name = "鉄道一覧LinkLabel2"
        Me.鉄道一覧LinkLabel2.Size = New System.Drawing.Size(67, 15)
        Me.鉄道一覧LinkLabel2.TabIndex = 653
        Me.鉄道一覧LinkLabel2.TabStop = True
        Me.鉄道一覧LinkLabel2.Text = "鉄道一覧"
        '
        '駅コードTextBox
        '
        Me.駅コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.駅コードTextBox.Enabled = False
        Me.駅コードTextBox.Location = New System.Drawing.Point(19, 12)
        Me.駅コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.駅コードTextBox.Name = "駅コードTextBox"
        Me.駅コードTextBox.Size = New System.Drawing.Size(77, 22)
        Me.駅コードTextBox.TabIndex = 543
        Me.駅コードTextBox.Visible = False
        '
        '駅名TextBox
        '
        Me.駅名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.駅名TextBox.Enabled = False
        Me.駅名TextBox.Location = New System.Drawing.Point(101, 12)
        Me.駅名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.駅名TextBox.Name = "駅名TextBox"
        Me.駅名TextBox.Size = New System.Drawing.Size(183, 22)
        Me.駅名TextBox.TabIndex = 542
        Me.駅名TextBox.Visible = False
        '
        '鉄道TextBox
        '
        Me.鉄道TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.鉄道TextBox.Enabled = False
        Me.鉄道TextBox.Location = New System.Drawing.Point(719, 12)
        Me.鉄道TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.鉄道TextBox.Name = "鉄道TextBox"
        Me.鉄道TextBox.Size = New System.Drawing.Size(298, 22)
        Me.鉄道TextBox.TabIndex = 541
        '
        '鉄道コードTextBox
        '
        Me.鉄道コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.鉄道コードTextBox.Enabled = False
        Me.鉄道コードTextBox.Location = New System.Drawing.Point(636, 12)
        Me.鉄道コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.鉄道コードTextBox.Name = "鉄道コードTextBox"
        Me.鉄道コードTextBox.Size = New System.Drawing.Size(77, 22)
        Me.鉄道コードTextBox.TabIndex = 540
        Me.鉄道コードTextBox.Visible = False
        '
        '駅抽出ToolStrip
        '
        Me.駅抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.駅抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.駅抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.駅コードToolStripLabel, Me.駅コードToolStripTextBox, Me.駅名抽出ToolStripButton, Me.駅名ToolStripTextBox})
        Me.駅抽出ToolStrip.Location = New System.Drawing.Point(3, 613)
        Me.駅抽出ToolStrip.Name = "駅抽出ToolStrip"
        Me.駅抽出ToolStrip.Size = New System.Drawing.Size(1207, 27)
        Me.駅抽出ToolStrip.TabIndex = 2
        Me.駅抽出ToolStrip.Text = "駅抽出"
        Me.駅抽出ToolStrip.Visible = False
        '
        '駅コードToolStripLabel
        '
        Me.駅コードToolStripLabel.Name = "駅コードToolStripLabel"
        Me.駅コードToolStripLabel.Size = New System.Drawing.Size(73, 24)
        Me.駅コードToolStripLabel.Text = "駅コード:　"
        '
        '駅コードToolStripTextBox
        '
        Me.駅コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.駅コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.駅コードToolStripTextBox.Name = "駅コードToolStripTextBox"
        Me.駅コードToolStripTextBox.Size = New System.Drawing.Size(101, 27)
        '
        '駅名抽出ToolStripButton
        '
        Me.駅名抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.駅名抽出ToolStripButton.ImageTransparentColor = System.Drawing.Color.White
        Me.駅名抽出ToolStripButton.Name = "駅名抽出ToolStripButton"
        Me.駅名抽出ToolStripButton.Size = New System.Drawing.Size(43, 24)
        Me.駅名抽出ToolStripButton.Text = "検索"
        '
        '駅名ToolStripTextBox
        '
        Me.駅名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.駅名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.駅名ToolStripTextBox.Name = "駅名ToolStripTextBox"
        Me.駅名ToolStripTextBox.Size = New System.Drawing.Size(199, 27)
        '
        'Q鉄道コンボボックスDataGridView
        '
        Me.Q鉄道コンボボックスDataGridView.AllowUserToAddRows = False
        Me.Q鉄道コンボボックスDataGridView.AllowUserToDeleteRows = False
        Me.Q鉄道コンボボックスDataGridView.AllowUserToResizeColumns = False
        Me.Q鉄道コンボボックスDataGridView.AllowUserToResizeRows = False
        Me.Q鉄道コンボボックスDataGridView.AutoGenerateColumns = False
        Me.Q鉄道コンボボックスDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q鉄道コンボボックスDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.鉄道コードDataGridViewTextBoxColumn1, Me.鉄道名DataGridViewTextBoxColumn1, Me.フリガナDataGridViewTextBoxColumn2})
        Me.Q鉄道コンボボックスDataGridView.DataSource = Me.Q鉄道コンボボックスBindingSource
        Me.Q鉄道コンボボックスDataGridView.Location = New System.Drawing.Point(719, 43)
        Me.Q鉄道コンボボックスDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Q鉄道コンボボックスDataGridView.Name = "Q鉄道コンボボックスDataGridView"
        Me.Q鉄道コンボボックスDataGridView.RowHeadersWidth = 51
        Me.Q鉄道コンボボックスDataGridView.RowTemplate.Height = 24
        Me.Q鉄道コンボボックスDataGridView.Size = New System.Drawing.Size(467, 582)
        Me.Q鉄道コンボボックスDataGridView.TabIndex = 1
        '
        '鉄道コードDataGridViewTextBoxColumn1
        '
        Me.鉄道コードDataGridViewTextBoxColumn1.DataPropertyName = "鉄道コード"
        Me.鉄道コードDataGridViewTextBoxColumn1.HeaderText = "鉄道コード"
        Me.鉄道コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.鉄道コードDataGridViewTextBoxColumn1.Name = "鉄道コードDataGridViewTextBoxColumn1"
        Me.鉄道コードDataGridViewTextBoxColumn1.Width = 50
        '
        '鉄道名DataGridViewTextBoxColumn1
        '
        Me.鉄道名DataGridViewTextBoxColumn1.DataPropertyName = "鉄道名"
        Me.鉄道名DataGridViewTextBoxColumn1.HeaderText = "鉄道名"
        Me.鉄道名DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.鉄道名DataGridViewTextBoxColumn1.Name = "鉄道名DataGridViewTextBoxColumn1"
        Me.鉄道名DataGridViewTextBoxColumn1.Width = 120
        '
        'フリガナDataGridViewTextBoxColumn2
        '
        Me.フリガナDataGridViewTextBoxColumn2.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn2.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.フリガナDataGridViewTextBoxColumn2.Name = "フリガナDataGridViewTextBoxColumn2"
        Me.フリガナDataGridViewTextBoxColumn2.Width = 120
        '
        '駅名抽出DataGridView乗車駅
        '
        Me.駅名抽出DataGridView乗車駅.AllowUserToAddRows = False
        Me.駅名抽出DataGridView乗車駅.AllowUserToDeleteRows = False
        Me.駅名抽出DataGridView乗車駅.AllowUserToResizeColumns = False
        Me.駅名抽出DataGridView乗車駅.AllowUserToResizeRows = False
        Me.駅名抽出DataGridView乗車駅.AutoGenerateColumns = False
        Me.駅名抽出DataGridView乗車駅.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.駅名抽出DataGridView乗車駅.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.駅コードDataGridViewTextBoxColumn, Me.駅名DataGridViewTextBoxColumn, Me.フリガナDataGridViewTextBoxColumn1, Me.鉄道コードDataGridViewTextBoxColumn, Me.鉄道名DataGridViewTextBoxColumn})
        Me.駅名抽出DataGridView乗車駅.DataSource = Me.Q駅名抽出BindingSource
        Me.駅名抽出DataGridView乗車駅.Location = New System.Drawing.Point(19, 43)
        Me.駅名抽出DataGridView乗車駅.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.駅名抽出DataGridView乗車駅.Name = "駅名抽出DataGridView乗車駅"
        Me.駅名抽出DataGridView乗車駅.RowHeadersWidth = 51
        Me.駅名抽出DataGridView乗車駅.RowTemplate.Height = 24
        Me.駅名抽出DataGridView乗車駅.Size = New System.Drawing.Size(671, 582)
        Me.駅名抽出DataGridView乗車駅.TabIndex = 0
        '
        '駅コードDataGridViewTextBoxColumn
        '
        Me.駅コードDataGridViewTextBoxColumn.DataPropertyName = "駅コード"
        Me.駅コードDataGridViewTextBoxColumn.HeaderText = "駅コード"
        Me.駅コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.駅コードDataGridViewTextBoxColumn.Name = "駅コードDataGridViewTextBoxColumn"
        Me.駅コードDataGridViewTextBoxColumn.Width = 50
        '
        '駅名DataGridViewTextBoxColumn
        '
        Me.駅名DataGridViewTextBoxColumn.DataPropertyName = "駅名"
        Me.駅名DataGridViewTextBoxColumn.HeaderText = "駅名"
        Me.駅名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.駅名DataGridViewTextBoxColumn.Name = "駅名DataGridViewTextBoxColumn"
        Me.駅名DataGridViewTextBoxColumn.Width = 120
        '
        'フリガナDataGridViewTextBoxColumn1
        '
        Me.フリガナDataGridViewTextBoxColumn1.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn1.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.フリガナDataGridViewTextBoxColumn1.Name = "フリガナDataGridViewTextBoxColumn1"
        Me.フリガナDataGridViewTextBoxColumn1.Width = 120
        '
        '鉄道コードDataGridViewTextBoxColumn
        '
        Me.鉄道コードDataGridViewTextBoxColumn.DataPropertyName = "鉄道コード"
        Me.鉄道コードDataGridViewTextBoxColumn.HeaderText = "鉄道コード"
        Me.鉄道コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.鉄道コードDataGridViewTextBoxColumn.Name = "鉄道コードDataGridViewTextBoxColumn"
        Me.鉄道コードDataGridViewTextBoxColumn.Width = 50
        '
        '鉄道名DataGridViewTextBoxColumn
        '
        Me.鉄道名DataGridViewTextBoxColumn.DataPropertyName = "鉄道名"
        Me.鉄道名DataGridViewTextBoxColumn.HeaderText = "鉄道名"
        Me.鉄道名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.鉄道名DataGridViewTextBoxColumn.Name = "鉄道名DataGridViewTextBoxColumn"
        Me.鉄道名DataGridViewTextBoxColumn.Width = 120
        '
        '鉄道抽出ToolStrip
        '
        Me.鉄道抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.鉄道抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.鉄道抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.鉄道コードToolStripLabel, Me.鉄道コードToolStripTextBox, Me.鉄道名抽出ToolStripButton, Me.鉄道名ToolStripTextBox})
        Me.鉄道抽出ToolStrip.Location = New System.Drawing.Point(3, 640)
        Me.鉄道抽出ToolStrip.Name = "鉄道抽出ToolStrip"
        Me.鉄道抽出ToolStrip.Size = New System.Drawing.Size(1207, 27)
        Me.鉄道抽出ToolStrip.TabIndex = 3
        Me.鉄道抽出ToolStrip.Text = "鉄道抽出"
        Me.鉄道抽出ToolStrip.Visible = False
        '
        '鉄道コードToolStripLabel
        '
        Me.鉄道コードToolStripLabel.Name = "鉄道コードToolStripLabel"
        Me.鉄道コードToolStripLabel.Size = New System.Drawing.Size(73, 24)
        Me.鉄道コードToolStripLabel.Text = "鉄道コード:"
        '
        '鉄道コードToolStripTextBox
        '
        Me.鉄道コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.鉄道コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.鉄道コードToolStripTextBox.Name = "鉄道コードToolStripTextBox"
        Me.鉄道コードToolStripTextBox.Size = New System.Drawing.Size(101, 27)
        '
        '鉄道名抽出ToolStripButton
        '
        Me.鉄道名抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.鉄道名抽出ToolStripButton.ImageTransparentColor = System.Drawing.Color.White
        Me.鉄道名抽出ToolStripButton.Name = "鉄道名抽出ToolStripButton"
        Me.鉄道名抽出ToolStripButton.Size = New System.Drawing.Size(43, 24)
        Me.鉄道名抽出ToolStripButton.Text = "検索"
        '
        '鉄道名ToolStripTextBox
        '
        Me.鉄道名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.鉄道名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.鉄道名ToolStripTextBox.Name = "鉄道名ToolStripTextBox"
        Me.鉄道名ToolStripTextBox.Size = New System.Drawing.Size(199, 27)
        '
        'Q通勤経路BindingNavigator
        '
        Me.Q通勤経路BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Q通勤経路BindingNavigator.BindingSource = Me.Q通勤経路BindingSource
        Me.Q通勤経路BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Q通勤経路BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q通勤経路BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q通勤経路BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T通勤経路BindingNavigatorSaveItem})
        Me.Q通勤経路BindingNavigator.Location = New System.Drawing.Point(0, 830)
        Me.Q通勤経路BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Q通勤経路BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Q通勤経路BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Q通勤経路BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Q通勤経路BindingNavigator.Name = "Q通勤経路BindingNavigator"
        Me.Q通勤経路BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Q通勤経路BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.Q通勤経路BindingNavigator.TabIndex = 940
        Me.Q通勤経路BindingNavigator.Text = "BindingNavigator1"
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
        'T通勤経路BindingNavigatorSaveItem
        '
        Me.T通勤経路BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T通勤経路BindingNavigatorSaveItem.Image = CType(resources.GetObject("T通勤経路BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T通勤経路BindingNavigatorSaveItem.Name = "T通勤経路BindingNavigatorSaveItem"
        Me.T通勤経路BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T通勤経路BindingNavigatorSaveItem.Text = "データの保存"
        '
        'T通勤経路TableAdapter
        '
        Me.T通勤経路TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T役職マスターTableAdapter = Nothing
        Me.TableAdapterManager.T手紙文TableAdapter = Nothing
        Me.TableAdapterManager.T抽出TableAdapter = Nothing
        Me.TableAdapterManager.T最終学歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T期日制限TableAdapter = Nothing
        Me.TableAdapterManager.T残業集計マスターTableAdapter = Nothing
        Me.TableAdapterManager.T研修マスターTableAdapter = Nothing
        Me.TableAdapterManager.T研修履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社内履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与情報マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与情報マスター累積TableAdapter = Nothing
        Me.TableAdapterManager.T等級マスターTableAdapter = Nothing
        Me.TableAdapterManager.T覚え書きTableAdapter = Nothing
        Me.TableAdapterManager.T覚え書き項目TableAdapter = Nothing
        Me.TableAdapterManager.T資格免許マスターTableAdapter = Nothing
        Me.TableAdapterManager.T資格免許明細マスターTableAdapter = Nothing
        Me.TableAdapterManager.T賞罰マスターTableAdapter = Nothing
        Me.TableAdapterManager.T賞罰履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T車両マスターTableAdapter = Nothing
        Me.TableAdapterManager.T車両履歴TableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T通勤経路TableAdapter = Me.T通勤経路TableAdapter
        Me.TableAdapterManager.T部署マスターTableAdapter1 = Nothing
        Me.TableAdapterManager.T鉄道TableAdapter = Nothing
        Me.TableAdapterManager.T駅名TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Q通勤経路TableAdapter
        '
        Me.Q通勤経路TableAdapter.ClearBeforeFill = True
        '
        'Q社員マスターメイン６TableAdapter
        '
        Me.Q社員マスターメイン６TableAdapter.ClearBeforeFill = True
        '
        'Q駅名抽出TableAdapter
        '
        Me.Q駅名抽出TableAdapter.ClearBeforeFill = True
        '
        'Q駅名コンボボックスBindingSource
        '
        Me.Q駅名コンボボックスBindingSource.DataMember = "Q駅名コンボボックス"
        Me.Q駅名コンボボックスBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q駅名コンボボックスTableAdapter
        '
        Me.Q駅名コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q鉄道コンボボックスTableAdapter
        '
        Me.Q鉄道コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q社員マスターBindingSource
        '
        Me.Q社員マスターBindingSource.DataMember = "Q社員マスター"
        Me.Q社員マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員マスターTableAdapter
        '
        Me.Q社員マスターTableAdapter.ClearBeforeFill = True
        '
        'Q社員マスターコンボTableAdapter
        '
        Me.Q社員マスターコンボTableAdapter.ClearBeforeFill = True
        '
        '駅前探検LinkLabel
        '
        Me.駅前探検LinkLabel.AutoSize = True
        Me.駅前探検LinkLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.駅前探検LinkLabel.ForeColor = System.Drawing.Color.Blue
        Me.駅前探検LinkLabel.Location = New System.Drawing.Point(875, 20)
        Me.駅前探検LinkLabel.Name = "駅前探検LinkLabel"
        Me.駅前探検LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.駅前探検LinkLabel.TabIndex = 1007
        Me.駅前探検LinkLabel.Text = "駅前探検"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(396, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 30)
        Me.Button1.TabIndex = 1041
        Me.Button1.Text = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, "Button1")
        Me.Button1.UseVisualStyleBackColor = True
        '
        '背景Label
        '
        Me.背景Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.背景Label.Location = New System.Drawing.Point(167, 125)
        Me.背景Label.Name = "背景Label"
        Me.背景Label.Size = New System.Drawing.Size(1082, 23)
        Me.背景Label.TabIndex = 1008
        '
        'T抽出TableAdapter
        '
        Me.T抽出TableAdapter.ClearBeforeFill = True
        '
        '通勤経路
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 857)
        Me.Controls.Add(Me.背景Label)
        Me.Controls.Add(Me.駅前探検LinkLabel)
        Me.Controls.Add(Me.Q通勤経路BindingNavigator)
        Me.Controls.Add(Me.タブインデックス)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.社員情報Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.Q社員マスターメイン２１DataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Name = "通勤経路"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "通勤経路"
        Me.ToolTip1.SetToolTip(Me, "通勤経路")
        CType(Me.Q社員マスターメイン２１DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターメイン６BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.タブインデックス.ResumeLayout(False)
        Me.通勤経路タブ.ResumeLayout(False)
        Me.通勤経路タブ.PerformLayout()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q通勤経路DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q通勤経路BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q鉄道コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T通勤経路DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T通勤経路BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.鉄道.ResumeLayout(False)
        Me.鉄道.PerformLayout()
        CType(Me.駅名抽出DataGridView降車駅, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q駅名抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.駅抽出ToolStrip.ResumeLayout(False)
        Me.駅抽出ToolStrip.PerformLayout()
        CType(Me.Q鉄道コンボボックスDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.駅名抽出DataGridView乗車駅, System.ComponentModel.ISupportInitialize).EndInit()
        Me.鉄道抽出ToolStrip.ResumeLayout(False)
        Me.鉄道抽出ToolStrip.PerformLayout()
        CType(Me.Q通勤経路BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q通勤経路BindingNavigator.ResumeLayout(False)
        Me.Q通勤経路BindingNavigator.PerformLayout()
        CType(Me.Q駅名コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
