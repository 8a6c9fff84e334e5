Partial Class 家族
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(家族))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.抽出TextBox = New System.Windows.Forms.TextBox()
        Me.抽出条件Label = New System.Windows.Forms.Label()
        Me.抽出ComboBox = New System.Windows.Forms.ComboBox()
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
        Me.Q社員マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.Q家族個人情報マスターBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Q家族個人情報マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Q家族個人情報マスターBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Q社員マスターメインBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.選択行TextBox = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.社員番号ToolStripComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.氏名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Q家族個人情報マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q家族個人情報マスターTableAdapter()
        Me.TableAdapterManager = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T家族個人情報マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T家族個人情報マスターTableAdapter()
        Me.T家族個人情報マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターTableAdapter()
        Me.T家族個人情報マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.社員番号DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.続柄DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族氏名DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族氏名フリガナDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族生年月日DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.扶養義務の有無DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q社員マスターコンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターコンボTableAdapter()
        Me.Q社員マスターメインTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターメインTableAdapter()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.家族氏名フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.家族氏名TextBox = New System.Windows.Forms.TextBox()
        Me.氏名TextBox = New System.Windows.Forms.TextBox()
        Me.家族生年月日TextBox = New System.Windows.Forms.TextBox()
        Me.件数Label = New System.Windows.Forms.Label()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.社員番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.年月日TextBox = New System.Windows.Forms.TextBox()
        Me.扶養義務の有無ComboBox = New System.Windows.Forms.ComboBox()
        Me.年齢TextBox = New System.Windows.Forms.TextBox()
        Me.明細コードDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.扶養義務の有無DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族年齢DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族生年月日DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族氏名フリガナDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族氏名DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.続柄DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.社員氏名DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.社員番号DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q家族個人情報マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.氏名TextBox2 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.等級名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入社年月日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性別 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.社員番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q社員マスターDataGridView = New System.Windows.Forms.DataGridView()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.続柄ComboBox = New System.Windows.Forms.ComboBox()
        Me.Tその他コンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tその他コンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Tその他コンボTableAdapter()
        Me.コンボボックスLinkLabel3 = New System.Windows.Forms.Label()
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T抽出TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T抽出TableAdapter()
        Me.社員番号TextBox2 = New System.Windows.Forms.TextBox()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q家族個人情報マスターBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q家族個人情報マスターBindingNavigator.SuspendLayout()
        CType(Me.Q家族個人情報マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターメインBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.T家族個人情報マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T家族個人情報マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q家族個人情報マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '抽出TextBox
        '
        Me.抽出TextBox.Location = New System.Drawing.Point(1116, 61)
        Me.抽出TextBox.Name = "抽出TextBox"
        Me.抽出TextBox.Size = New System.Drawing.Size(127, 22)
        Me.抽出TextBox.TabIndex = 952
        '
        '抽出条件Label
        '
        Me.抽出条件Label.AutoSize = True
        Me.抽出条件Label.ForeColor = System.Drawing.Color.Green
        Me.抽出条件Label.Location = New System.Drawing.Point(903, 64)
        Me.抽出条件Label.Name = "抽出条件Label"
        Me.抽出条件Label.Size = New System.Drawing.Size(75, 15)
        Me.抽出条件Label.TabIndex = 951
        Me.抽出条件Label.Text = "抽出条件："
        '
        '抽出ComboBox
        '
        Me.抽出ComboBox.FormattingEnabled = True
        Me.抽出ComboBox.Items.AddRange(New Object() {"社員番号", "社員氏名", "年月日", "続柄", "家族氏名", "家族氏名フリガナ", "家族生年月日", "家族年齢", "扶養義務の有無"})
        Me.抽出ComboBox.Location = New System.Drawing.Point(983, 61)
        Me.抽出ComboBox.MaxDropDownItems = 16
        Me.抽出ComboBox.Name = "抽出ComboBox"
        Me.抽出ComboBox.Size = New System.Drawing.Size(127, 23)
        Me.抽出ComboBox.TabIndex = 950
        '
        '抽出Button
        '
        Me.抽出Button.ForeColor = System.Drawing.Color.Green
        Me.抽出Button.Location = New System.Drawing.Point(875, 12)
        Me.抽出Button.Name = "抽出Button"
        Me.抽出Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出Button.TabIndex = 949
        Me.抽出Button.Text = "抽出"
        Me.ToolTip1.SetToolTip(Me.抽出Button, "抽出")
        Me.抽出Button.UseVisualStyleBackColor = True
        '
        '抽出解除Button
        '
        Me.抽出解除Button.ForeColor = System.Drawing.Color.Green
        Me.抽出解除Button.Location = New System.Drawing.Point(971, 12)
        Me.抽出解除Button.Name = "抽出解除Button"
        Me.抽出解除Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出解除Button.TabIndex = 948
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
        Me.キャプションLabel.TabIndex = 947
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Green
        Me.クリアButton.Location = New System.Drawing.Point(300, 12)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 946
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
        Me.変更Button.TabIndex = 945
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
        Me.削除Button.TabIndex = 944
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
        Me.新規登録Button.TabIndex = 943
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
        Me.保存Button.TabIndex = 942
        Me.保存Button.Text = "保存"
        Me.ToolTip1.SetToolTip(Me.保存Button, "保存")
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Green
        Me.戻るButton.Location = New System.Drawing.Point(1067, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 9
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '社員情報Button
        '
        Me.社員情報Button.ForeColor = System.Drawing.Color.Green
        Me.社員情報Button.Location = New System.Drawing.Point(779, 12)
        Me.社員情報Button.Name = "社員情報Button"
        Me.社員情報Button.Size = New System.Drawing.Size(90, 30)
        Me.社員情報Button.TabIndex = 940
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
        Me.開くButton.TabIndex = 939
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
        Me.印刷Button.TabIndex = 938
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
        Me.メニューButton.TabIndex = 937
        Me.メニューButton.Text = "終了"
        Me.ToolTip1.SetToolTip(Me.メニューButton, "終了")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        'Q社員マスターコンボBindingSource
        '
        Me.Q社員マスターコンボBindingSource.DataMember = "Q社員マスターコンボ"
        Me.Q社員マスターコンボBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q家族個人情報マスターBindingNavigator
        '
        Me.Q家族個人情報マスターBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Q家族個人情報マスターBindingNavigator.BindingSource = Me.Q家族個人情報マスターBindingSource
        Me.Q家族個人情報マスターBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Q家族個人情報マスターBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Q家族個人情報マスターBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q家族個人情報マスターBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q家族個人情報マスターBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Q家族個人情報マスターBindingNavigatorSaveItem})
        Me.Q家族個人情報マスターBindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.Q家族個人情報マスターBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Q家族個人情報マスターBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Q家族個人情報マスターBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Q家族個人情報マスターBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Q家族個人情報マスターBindingNavigator.Name = "Q家族個人情報マスターBindingNavigator"
        Me.Q家族個人情報マスターBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Q家族個人情報マスターBindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.Q家族個人情報マスターBindingNavigator.TabIndex = 953
        Me.Q家族個人情報マスターBindingNavigator.Text = "BindingNavigator1"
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
        'Q家族個人情報マスターBindingSource
        '
        Me.Q家族個人情報マスターBindingSource.DataMember = "Q家族個人情報マスター"
        Me.Q家族個人情報マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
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
        'Q家族個人情報マスターBindingNavigatorSaveItem
        '
        Me.Q家族個人情報マスターBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Q家族個人情報マスターBindingNavigatorSaveItem.Image = CType(resources.GetObject("Q家族個人情報マスターBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Q家族個人情報マスターBindingNavigatorSaveItem.Name = "Q家族個人情報マスターBindingNavigatorSaveItem"
        Me.Q家族個人情報マスターBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.Q家族個人情報マスターBindingNavigatorSaveItem.Text = "データの保存"
        Me.Q家族個人情報マスターBindingNavigatorSaveItem.Visible = False
        '
        'Q社員マスターメインBindingSource
        '
        Me.Q社員マスターメインBindingSource.DataMember = "Q社員マスターメイン"
        Me.Q社員マスターメインBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員マスターBindingSource
        '
        Me.Q社員マスターBindingSource.DataMember = "Q社員マスター"
        Me.Q社員マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '選択行TextBox
        '
        Me.選択行TextBox.Location = New System.Drawing.Point(1144, 789)
        Me.選択行TextBox.MaxLength = 10
        Me.選択行TextBox.Name = "選択行TextBox"
        Me.選択行TextBox.Size = New System.Drawing.Size(99, 22)
        Me.選択行TextBox.TabIndex = 956
        Me.選択行TextBox.Tag = ""
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.社員番号ToolStripComboBox, Me.ToolStripButton21, Me.氏名ToolStripTextBox})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 791)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1282, 31)
        Me.ToolStrip1.TabIndex = 959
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
        'Q家族個人情報マスターTableAdapter
        '
        Me.Q家族個人情報マスターTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T家族個人情報マスターTableAdapter = Me.T家族個人情報マスターTableAdapter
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
        Me.TableAdapterManager.T通勤経路TableAdapter = Nothing
        Me.TableAdapterManager.T部署マスターTableAdapter1 = Nothing
        Me.TableAdapterManager.T鉄道TableAdapter = Nothing
        Me.TableAdapterManager.T駅名TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T家族個人情報マスターTableAdapter
        '
        Me.T家族個人情報マスターTableAdapter.ClearBeforeFill = True
        '
        'T家族個人情報マスターBindingSource
        '
        Me.T家族個人情報マスターBindingSource.DataMember = "T家族個人情報マスター"
        Me.T家族個人情報マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員マスターTableAdapter
        '
        Me.Q社員マスターTableAdapter.ClearBeforeFill = True
        '
        'T家族個人情報マスターDataGridView
        '
        Me.T家族個人情報マスターDataGridView.AllowUserToAddRows = False
        Me.T家族個人情報マスターDataGridView.AutoGenerateColumns = False
        Me.T家族個人情報マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T家族個人情報マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn2, Me.年月日DataGridViewTextBoxColumn2, Me.続柄DataGridViewTextBoxColumn2, Me.家族氏名DataGridViewTextBoxColumn2, Me.家族氏名フリガナDataGridViewTextBoxColumn2, Me.家族生年月日DataGridViewTextBoxColumn2, Me.扶養義務の有無DataGridViewTextBoxColumn2, Me.明細コードDataGridViewTextBoxColumn2})
        Me.T家族個人情報マスターDataGridView.DataSource = Me.T家族個人情報マスターBindingSource
        Me.T家族個人情報マスターDataGridView.Location = New System.Drawing.Point(701, 179)
        Me.T家族個人情報マスターDataGridView.Name = "T家族個人情報マスターDataGridView"
        Me.T家族個人情報マスターDataGridView.RowHeadersWidth = 51
        Me.T家族個人情報マスターDataGridView.RowTemplate.Height = 24
        Me.T家族個人情報マスターDataGridView.Size = New System.Drawing.Size(542, 604)
        Me.T家族個人情報マスターDataGridView.TabIndex = 959
        '
        '社員番号DataGridViewTextBoxColumn2
        '
        Me.社員番号DataGridViewTextBoxColumn2.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn2.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn2.Name = "社員番号DataGridViewTextBoxColumn2"
        Me.社員番号DataGridViewTextBoxColumn2.Width = 80
        '
        '年月日DataGridViewTextBoxColumn2
        '
        Me.年月日DataGridViewTextBoxColumn2.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn2.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.年月日DataGridViewTextBoxColumn2.Name = "年月日DataGridViewTextBoxColumn2"
        Me.年月日DataGridViewTextBoxColumn2.Width = 80
        '
        '続柄DataGridViewTextBoxColumn2
        '
        Me.続柄DataGridViewTextBoxColumn2.DataPropertyName = "続柄"
        Me.続柄DataGridViewTextBoxColumn2.HeaderText = "続柄"
        Me.続柄DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.続柄DataGridViewTextBoxColumn2.Name = "続柄DataGridViewTextBoxColumn2"
        Me.続柄DataGridViewTextBoxColumn2.Width = 80
        '
        '家族氏名DataGridViewTextBoxColumn2
        '
        Me.家族氏名DataGridViewTextBoxColumn2.DataPropertyName = "家族氏名"
        Me.家族氏名DataGridViewTextBoxColumn2.HeaderText = "家族氏名"
        Me.家族氏名DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.家族氏名DataGridViewTextBoxColumn2.Name = "家族氏名DataGridViewTextBoxColumn2"
        Me.家族氏名DataGridViewTextBoxColumn2.Width = 125
        '
        '家族氏名フリガナDataGridViewTextBoxColumn2
        '
        Me.家族氏名フリガナDataGridViewTextBoxColumn2.DataPropertyName = "家族氏名フリガナ"
        Me.家族氏名フリガナDataGridViewTextBoxColumn2.HeaderText = "家族氏名フリガナ"
        Me.家族氏名フリガナDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.家族氏名フリガナDataGridViewTextBoxColumn2.Name = "家族氏名フリガナDataGridViewTextBoxColumn2"
        Me.家族氏名フリガナDataGridViewTextBoxColumn2.Width = 125
        '
        '家族生年月日DataGridViewTextBoxColumn2
        '
        Me.家族生年月日DataGridViewTextBoxColumn2.DataPropertyName = "家族生年月日"
        Me.家族生年月日DataGridViewTextBoxColumn2.HeaderText = "生年月日"
        Me.家族生年月日DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.家族生年月日DataGridViewTextBoxColumn2.Name = "家族生年月日DataGridViewTextBoxColumn2"
        Me.家族生年月日DataGridViewTextBoxColumn2.Width = 80
        '
        '扶養義務の有無DataGridViewTextBoxColumn2
        '
        Me.扶養義務の有無DataGridViewTextBoxColumn2.DataPropertyName = "扶養義務の有無"
        Me.扶養義務の有無DataGridViewTextBoxColumn2.HeaderText = "扶養義務"
        Me.扶養義務の有無DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.扶養義務の有無DataGridViewTextBoxColumn2.Name = "扶養義務の有無DataGridViewTextBoxColumn2"
        Me.扶養義務の有無DataGridViewTextBoxColumn2.Width = 80
        '
        '明細コードDataGridViewTextBoxColumn2
        '
        Me.明細コードDataGridViewTextBoxColumn2.DataPropertyName = "明細コード"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.明細コードDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.明細コードDataGridViewTextBoxColumn2.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn2.Name = "明細コードDataGridViewTextBoxColumn2"
        Me.明細コードDataGridViewTextBoxColumn2.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn2.Width = 125
        '
        'Q社員マスターコンボTableAdapter
        '
        Me.Q社員マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q社員マスターメインTableAdapter
        '
        Me.Q社員マスターメインTableAdapter.ClearBeforeFill = True
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(430, 179)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.TabIndex = 962
        Me.MonthCalendar2.Visible = False
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(39, 179)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 961
        Me.MonthCalendar1.Visible = False
        '
        '家族氏名フリガナTextBox
        '
        Me.家族氏名フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.家族氏名フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスターBindingSource, "家族氏名フリガナ", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.家族氏名フリガナTextBox.Location = New System.Drawing.Point(734, 150)
        Me.家族氏名フリガナTextBox.Name = "家族氏名フリガナTextBox"
        Me.家族氏名フリガナTextBox.Size = New System.Drawing.Size(159, 22)
        Me.家族氏名フリガナTextBox.TabIndex = 5
        Me.家族氏名フリガナTextBox.Tag = ""
        '
        '家族氏名TextBox
        '
        Me.家族氏名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.家族氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスターBindingSource, "家族氏名", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.家族氏名TextBox.Location = New System.Drawing.Point(567, 150)
        Me.家族氏名TextBox.Name = "家族氏名TextBox"
        Me.家族氏名TextBox.Size = New System.Drawing.Size(159, 22)
        Me.家族氏名TextBox.TabIndex = 4
        Me.家族氏名TextBox.Tag = ""
        '
        '氏名TextBox
        '
        Me.氏名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターメインBindingSource, "氏名", True))
        Me.氏名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.氏名TextBox.Location = New System.Drawing.Point(216, 150)
        Me.氏名TextBox.MaxLength = 0
        Me.氏名TextBox.Name = "氏名TextBox"
        Me.氏名TextBox.Size = New System.Drawing.Size(156, 22)
        Me.氏名TextBox.TabIndex = 1
        Me.氏名TextBox.Tag = ""
        '
        '家族生年月日TextBox
        '
        Me.家族生年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスターBindingSource, "家族生年月日", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "d"))
        Me.家族生年月日TextBox.Location = New System.Drawing.Point(900, 150)
        Me.家族生年月日TextBox.MaxLength = 10
        Me.家族生年月日TextBox.Name = "家族生年月日TextBox"
        Me.家族生年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.家族生年月日TextBox.TabIndex = 6
        Me.家族生年月日TextBox.Tag = ""
        '
        '件数Label
        '
        Me.件数Label.AutoSize = True
        Me.件数Label.ForeColor = System.Drawing.Color.Green
        Me.件数Label.Location = New System.Drawing.Point(78, 157)
        Me.件数Label.Name = "件数Label"
        Me.件数Label.Size = New System.Drawing.Size(22, 15)
        Me.件数Label.TabIndex = 935
        Me.件数Label.Text = "件"
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(39, 151)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(40, 22)
        Me.件数TextBox.TabIndex = 936
        '
        '社員番号ComboBox
        '
        Me.社員番号ComboBox.DataSource = Me.Q社員マスターコンボBindingSource
        Me.社員番号ComboBox.DisplayMember = "社員番号"
        Me.社員番号ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.社員番号ComboBox.DropDownWidth = 200
        Me.社員番号ComboBox.FormattingEnabled = True
        Me.社員番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスターBindingSource, "社員番号", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.社員番号ComboBox.Location = New System.Drawing.Point(106, 150)
        Me.社員番号ComboBox.MaxDropDownItems = 32
        Me.社員番号ComboBox.Name = "社員番号ComboBox"
        Me.社員番号ComboBox.Size = New System.Drawing.Size(102, 23)
        Me.社員番号ComboBox.TabIndex = 0
        '
        '年月日TextBox
        '
        Me.年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスターBindingSource, "年月日", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "d"))
        Me.年月日TextBox.Location = New System.Drawing.Point(380, 150)
        Me.年月日TextBox.MaxLength = 10
        Me.年月日TextBox.Name = "年月日TextBox"
        Me.年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.年月日TextBox.TabIndex = 2
        Me.年月日TextBox.Tag = ""
        '
        '扶養義務の有無ComboBox
        '
        Me.扶養義務の有無ComboBox.DisplayMember = "社員番号"
        Me.扶養義務の有無ComboBox.DropDownWidth = 88
        Me.扶養義務の有無ComboBox.FormattingEnabled = True
        Me.扶養義務の有無ComboBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.扶養義務の有無ComboBox.Items.AddRange(New Object() {"有", "無"})
        Me.扶養義務の有無ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスターBindingSource, "扶養義務の有無", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.扶養義務の有無ComboBox.Location = New System.Drawing.Point(1086, 150)
        Me.扶養義務の有無ComboBox.MaxDropDownItems = 32
        Me.扶養義務の有無ComboBox.Name = "扶養義務の有無ComboBox"
        Me.扶養義務の有無ComboBox.Size = New System.Drawing.Size(157, 23)
        Me.扶養義務の有無ComboBox.TabIndex = 8
        '
        '年齢TextBox
        '
        Me.年齢TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.年齢TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスターBindingSource, "家族年齢", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.年齢TextBox.Location = New System.Drawing.Point(1008, 150)
        Me.年齢TextBox.MaxLength = 4
        Me.年齢TextBox.Name = "年齢TextBox"
        Me.年齢TextBox.Size = New System.Drawing.Size(69, 22)
        Me.年齢TextBox.TabIndex = 7
        Me.年齢TextBox.Tag = ""
        '
        '明細コードDataGridViewTextBoxColumn3
        '
        Me.明細コードDataGridViewTextBoxColumn3.DataPropertyName = "明細コード"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.明細コードDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.明細コードDataGridViewTextBoxColumn3.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn3.Name = "明細コードDataGridViewTextBoxColumn3"
        Me.明細コードDataGridViewTextBoxColumn3.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn3.Visible = False
        Me.明細コードDataGridViewTextBoxColumn3.Width = 80
        '
        '扶養義務の有無DataGridViewTextBoxColumn3
        '
        Me.扶養義務の有無DataGridViewTextBoxColumn3.DataPropertyName = "扶養義務の有無"
        Me.扶養義務の有無DataGridViewTextBoxColumn3.HeaderText = "扶養義務"
        Me.扶養義務の有無DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.扶養義務の有無DataGridViewTextBoxColumn3.Name = "扶養義務の有無DataGridViewTextBoxColumn3"
        Me.扶養義務の有無DataGridViewTextBoxColumn3.ReadOnly = True
        Me.扶養義務の有無DataGridViewTextBoxColumn3.Width = 98
        '
        '家族年齢DataGridViewTextBoxColumn3
        '
        Me.家族年齢DataGridViewTextBoxColumn3.DataPropertyName = "家族年齢"
        Me.家族年齢DataGridViewTextBoxColumn3.HeaderText = "年齢"
        Me.家族年齢DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.家族年齢DataGridViewTextBoxColumn3.Name = "家族年齢DataGridViewTextBoxColumn3"
        Me.家族年齢DataGridViewTextBoxColumn3.ReadOnly = True
        Me.家族年齢DataGridViewTextBoxColumn3.Width = 60
        '
        '家族生年月日DataGridViewTextBoxColumn3
        '
        Me.家族生年月日DataGridViewTextBoxColumn3.DataPropertyName = "家族生年月日"
        Me.家族生年月日DataGridViewTextBoxColumn3.HeaderText = "生年月日"
        Me.家族生年月日DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.家族生年月日DataGridViewTextBoxColumn3.Name = "家族生年月日DataGridViewTextBoxColumn3"
        Me.家族生年月日DataGridViewTextBoxColumn3.ReadOnly = True
        Me.家族生年月日DataGridViewTextBoxColumn3.Width = 80
        '
        '家族氏名フリガナDataGridViewTextBoxColumn3
        '
        Me.家族氏名フリガナDataGridViewTextBoxColumn3.DataPropertyName = "家族氏名フリガナ"
        Me.家族氏名フリガナDataGridViewTextBoxColumn3.HeaderText = "フリガナ"
        Me.家族氏名フリガナDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.家族氏名フリガナDataGridViewTextBoxColumn3.Name = "家族氏名フリガナDataGridViewTextBoxColumn3"
        Me.家族氏名フリガナDataGridViewTextBoxColumn3.ReadOnly = True
        Me.家族氏名フリガナDataGridViewTextBoxColumn3.Width = 125
        '
        '家族氏名DataGridViewTextBoxColumn3
        '
        Me.家族氏名DataGridViewTextBoxColumn3.DataPropertyName = "家族氏名"
        Me.家族氏名DataGridViewTextBoxColumn3.HeaderText = "氏名"
        Me.家族氏名DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.家族氏名DataGridViewTextBoxColumn3.Name = "家族氏名DataGridViewTextBoxColumn3"
        Me.家族氏名DataGridViewTextBoxColumn3.ReadOnly = True
        Me.家族氏名DataGridViewTextBoxColumn3.Width = 125
        '
        '続柄DataGridViewTextBoxColumn3
        '
        Me.続柄DataGridViewTextBoxColumn3.DataPropertyName = "続柄"
        Me.続柄DataGridViewTextBoxColumn3.HeaderText = "続柄"
        Me.続柄DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.続柄DataGridViewTextBoxColumn3.Name = "続柄DataGridViewTextBoxColumn3"
        Me.続柄DataGridViewTextBoxColumn3.ReadOnly = True
        Me.続柄DataGridViewTextBoxColumn3.Width = 60
        '
        '年月日DataGridViewTextBoxColumn3
        '
        Me.年月日DataGridViewTextBoxColumn3.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn3.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.年月日DataGridViewTextBoxColumn3.Name = "年月日DataGridViewTextBoxColumn3"
        Me.年月日DataGridViewTextBoxColumn3.ReadOnly = True
        Me.年月日DataGridViewTextBoxColumn3.Width = 80
        '
        '社員氏名DataGridViewTextBoxColumn3
        '
        Me.社員氏名DataGridViewTextBoxColumn3.DataPropertyName = "社員氏名"
        Me.社員氏名DataGridViewTextBoxColumn3.HeaderText = "社員氏名"
        Me.社員氏名DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.社員氏名DataGridViewTextBoxColumn3.Name = "社員氏名DataGridViewTextBoxColumn3"
        Me.社員氏名DataGridViewTextBoxColumn3.ReadOnly = True
        Me.社員氏名DataGridViewTextBoxColumn3.Width = 125
        '
        '社員番号DataGridViewTextBoxColumn3
        '
        Me.社員番号DataGridViewTextBoxColumn3.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn3.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn3.Name = "社員番号DataGridViewTextBoxColumn3"
        Me.社員番号DataGridViewTextBoxColumn3.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn3.Width = 80
        '
        'Q家族個人情報マスターDataGridView
        '
        Me.Q家族個人情報マスターDataGridView.AllowUserToAddRows = False
        Me.Q家族個人情報マスターDataGridView.AllowUserToDeleteRows = False
        Me.Q家族個人情報マスターDataGridView.AutoGenerateColumns = False
        Me.Q家族個人情報マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q家族個人情報マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn3, Me.社員氏名DataGridViewTextBoxColumn3, Me.年月日DataGridViewTextBoxColumn3, Me.続柄DataGridViewTextBoxColumn3, Me.家族氏名DataGridViewTextBoxColumn3, Me.家族氏名フリガナDataGridViewTextBoxColumn3, Me.家族生年月日DataGridViewTextBoxColumn3, Me.家族年齢DataGridViewTextBoxColumn3, Me.扶養義務の有無DataGridViewTextBoxColumn3, Me.明細コードDataGridViewTextBoxColumn3})
        Me.Q家族個人情報マスターDataGridView.DataSource = Me.Q家族個人情報マスターBindingSource
        Me.Q家族個人情報マスターDataGridView.Location = New System.Drawing.Point(39, 179)
        Me.Q家族個人情報マスターDataGridView.Name = "Q家族個人情報マスターDataGridView"
        Me.Q家族個人情報マスターDataGridView.ReadOnly = True
        Me.Q家族個人情報マスターDataGridView.RowHeadersWidth = 51
        Me.Q家族個人情報マスターDataGridView.RowTemplate.Height = 24
        Me.Q家族個人情報マスターDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Q家族個人情報マスターDataGridView.Size = New System.Drawing.Size(1204, 604)
        Me.Q家族個人情報マスターDataGridView.TabIndex = 959
        '
        '氏名TextBox2
        '
        Me.氏名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターメインBindingSource, "氏名", True))
        Me.氏名TextBox2.Location = New System.Drawing.Point(120, 789)
        Me.氏名TextBox2.MaxLength = 10
        Me.氏名TextBox2.Name = "氏名TextBox2"
        Me.氏名TextBox2.Size = New System.Drawing.Size(263, 22)
        Me.氏名TextBox2.TabIndex = 957
        Me.氏名TextBox2.Tag = ""
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(396, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 30)
        Me.Button1.TabIndex = 1029
        Me.Button1.Text = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, "Button1")
        Me.Button1.UseVisualStyleBackColor = True
        '
        '等級名
        '
        Me.等級名.DataPropertyName = "等級名"
        Me.等級名.HeaderText = "等級名"
        Me.等級名.MinimumWidth = 6
        Me.等級名.Name = "等級名"
        Me.等級名.ReadOnly = True
        Me.等級名.Width = 124
        '
        '役職名
        '
        Me.役職名.DataPropertyName = "役職名"
        Me.役職名.HeaderText = "役職名"
        Me.役職名.MinimumWidth = 6
        Me.役職名.Name = "役職名"
        Me.役職名.ReadOnly = True
        Me.役職名.Width = 123
        '
        '部署名
        '
        Me.部署名.DataPropertyName = "部署名"
        Me.部署名.HeaderText = "部署名"
        Me.部署名.MinimumWidth = 6
        Me.部署名.Name = "部署名"
        Me.部署名.ReadOnly = True
        Me.部署名.Width = 123
        '
        '入社年月日
        '
        Me.入社年月日.DataPropertyName = "入社年月日"
        Me.入社年月日.HeaderText = "入社年月日"
        Me.入社年月日.MinimumWidth = 6
        Me.入社年月日.Name = "入社年月日"
        Me.入社年月日.ReadOnly = True
        Me.入社年月日.Width = 90
        '
        '性別
        '
        Me.性別.DataPropertyName = "性別"
        Me.性別.HeaderText = "性別"
        Me.性別.MinimumWidth = 6
        Me.性別.Name = "性別"
        Me.性別.ReadOnly = True
        Me.性別.Width = 60
        '
        'フリガナ
        '
        Me.フリガナ.DataPropertyName = "フリガナ"
        Me.フリガナ.HeaderText = "フリガナ"
        Me.フリガナ.MinimumWidth = 6
        Me.フリガナ.Name = "フリガナ"
        Me.フリガナ.ReadOnly = True
        Me.フリガナ.Width = 125
        '
        '氏名
        '
        Me.氏名.DataPropertyName = "氏名"
        Me.氏名.HeaderText = "氏名"
        Me.氏名.MinimumWidth = 6
        Me.氏名.Name = "氏名"
        Me.氏名.ReadOnly = True
        Me.氏名.Width = 125
        '
        '社員番号
        '
        Me.社員番号.DataPropertyName = "社員番号"
        Me.社員番号.HeaderText = "社員番号"
        Me.社員番号.MinimumWidth = 6
        Me.社員番号.Name = "社員番号"
        Me.社員番号.ReadOnly = True
        Me.社員番号.Width = 80
        '
        'Q社員マスターDataGridView
        '
        Me.Q社員マスターDataGridView.AllowUserToAddRows = False
        Me.Q社員マスターDataGridView.AllowUserToDeleteRows = False
        Me.Q社員マスターDataGridView.AutoGenerateColumns = False
        Me.Q社員マスターDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q社員マスターDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号, Me.氏名, Me.フリガナ, Me.性別, Me.入社年月日, Me.部署名, Me.役職名, Me.等級名})
        Me.Q社員マスターDataGridView.DataSource = Me.Q社員マスターメインBindingSource
        Me.Q社員マスターDataGridView.Location = New System.Drawing.Point(39, 89)
        Me.Q社員マスターDataGridView.Name = "Q社員マスターDataGridView"
        Me.Q社員マスターDataGridView.ReadOnly = True
        Me.Q社員マスターDataGridView.RowHeadersWidth = 51
        Me.Q社員マスターDataGridView.RowTemplate.Height = 24
        Me.Q社員マスターDataGridView.Size = New System.Drawing.Size(1204, 55)
        Me.Q社員マスターDataGridView.TabIndex = 10
        '
        '続柄ComboBox
        '
        Me.続柄ComboBox.DataSource = Me.Tその他コンボBindingSource
        Me.続柄ComboBox.DisplayMember = "続柄"
        Me.続柄ComboBox.FormattingEnabled = True
        Me.続柄ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスターBindingSource, "続柄", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.続柄ComboBox.Location = New System.Drawing.Point(486, 150)
        Me.続柄ComboBox.MaxDropDownItems = 16
        Me.続柄ComboBox.Name = "続柄ComboBox"
        Me.続柄ComboBox.Size = New System.Drawing.Size(75, 23)
        Me.続柄ComboBox.TabIndex = 963
        '
        'Tその他コンボBindingSource
        '
        Me.Tその他コンボBindingSource.DataMember = "Tその他コンボ"
        Me.Tその他コンボBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Tその他コンボTableAdapter
        '
        Me.Tその他コンボTableAdapter.ClearBeforeFill = True
        '
        'コンボボックスLinkLabel3
        '
        Me.コンボボックスLinkLabel3.AutoSize = True
        Me.コンボボックスLinkLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.コンボボックスLinkLabel3.ForeColor = System.Drawing.Color.Blue
        Me.コンボボックスLinkLabel3.Location = New System.Drawing.Point(1163, 20)
        Me.コンボボックスLinkLabel3.Name = "コンボボックスLinkLabel3"
        Me.コンボボックスLinkLabel3.Size = New System.Drawing.Size(82, 15)
        Me.コンボボックスLinkLabel3.TabIndex = 1027
        Me.コンボボックスLinkLabel3.Text = "コンボボックス"
        '
        'T抽出BindingSource
        '
        Me.T抽出BindingSource.DataMember = "T抽出"
        Me.T抽出BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T抽出TableAdapter
        '
        Me.T抽出TableAdapter.ClearBeforeFill = True
        '
        '社員番号TextBox2
        '
        Me.社員番号TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.社員番号TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T抽出BindingSource, "社員番号抽出", True))
        Me.社員番号TextBox2.Location = New System.Drawing.Point(39, 789)
        Me.社員番号TextBox2.Name = "社員番号TextBox2"
        Me.社員番号TextBox2.Size = New System.Drawing.Size(75, 22)
        Me.社員番号TextBox2.TabIndex = 1028
        '
        '家族
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.社員番号TextBox2)
        Me.Controls.Add(Me.コンボボックスLinkLabel3)
        Me.Controls.Add(Me.続柄ComboBox)
        Me.Controls.Add(Me.MonthCalendar2)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.年齢TextBox)
        Me.Controls.Add(Me.Q家族個人情報マスターDataGridView)
        Me.Controls.Add(Me.扶養義務の有無ComboBox)
        Me.Controls.Add(Me.氏名TextBox2)
        Me.Controls.Add(Me.選択行TextBox)
        Me.Controls.Add(Me.年月日TextBox)
        Me.Controls.Add(Me.Q社員マスターDataGridView)
        Me.Controls.Add(Me.Q家族個人情報マスターBindingNavigator)
        Me.Controls.Add(Me.抽出TextBox)
        Me.Controls.Add(Me.抽出条件Label)
        Me.Controls.Add(Me.抽出ComboBox)
        Me.Controls.Add(Me.抽出Button)
        Me.Controls.Add(Me.抽出解除Button)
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
        Me.Controls.Add(Me.社員番号ComboBox)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件数Label)
        Me.Controls.Add(Me.家族生年月日TextBox)
        Me.Controls.Add(Me.氏名TextBox)
        Me.Controls.Add(Me.家族氏名TextBox)
        Me.Controls.Add(Me.家族氏名フリガナTextBox)
        Me.Controls.Add(Me.T家族個人情報マスターDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "家族"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "家族情報"
        Me.ToolTip1.SetToolTip(Me, "家族情報")
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q家族個人情報マスターBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q家族個人情報マスターBindingNavigator.ResumeLayout(False)
        Me.Q家族個人情報マスターBindingNavigator.PerformLayout()
        CType(Me.Q家族個人情報マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターメインBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.T家族個人情報マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T家族個人情報マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q家族個人情報マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
