Partial Class 給与台帳
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(給与台帳))
        Me.Q給与台帳BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Q給与台帳BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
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
        Me.Q給与台帳BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.T社員給与情報マスター累積DataGridView = New System.Windows.Forms.DataGridView()
        Me.チェックDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.社員番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年度DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月分DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.基本給DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当２金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当３DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当３金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当４DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当４金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当５DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当５金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当６DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当６金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当７DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当７金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当８DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当８金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当９DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当９金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１０DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１０金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１１金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１２金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１３DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１３金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１４DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１４金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１５DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１５金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１６DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１６金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１７DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１７金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１８DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１８金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１９DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１９金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当２０DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当２０金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除２金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除３DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除３金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除４DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除４金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除５DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除５金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除６DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除６金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除７DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除７金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除８DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除８金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除９DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除９金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１０DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１０金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１１金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１２金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１３DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１３金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１４DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１４金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１５DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１５金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１６DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１６金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１７DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１７金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１８DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１８金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１９DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１９金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除２０DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除２０金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入力日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T社員給与情報マスター累積BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件数Label = New System.Windows.Forms.Label()
        Me.抽出Button = New System.Windows.Forms.Button()
        Me.抽出解除Button = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.社員情報Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.Q給与台帳DataGridView = New System.Windows.Forms.DataGridView()
        Me.チェックDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.社員番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年度DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月分DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.基本給DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.基本給金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当２DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当２金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当３DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当３金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当４DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当４金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当５DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当５金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当６DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当６金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当７DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当７金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当８DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当８金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当９DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当９金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１０DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１０金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１１DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１１金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１２DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１２金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１３DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１３金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１４DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１４金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１５DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１５金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１６DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１６金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１７DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１７金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１８DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１８金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１９DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当１９金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当２０DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手当２０金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除２DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除２金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除３DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除３金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除４DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除４金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除５DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除５金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除６DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除６金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除７DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除７金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除８DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除８金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除９DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除９金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１０DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１０金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１１DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１１金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１２DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１２金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１３DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１３金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１４DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１４金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１５DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１５金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１６DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１６金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１７DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１７金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１８DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１８金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１９DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除１９金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除２０DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.控除２０金額DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.本籍DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年初居住地DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入力日DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.削除Button = New System.Windows.Forms.Button()
        Me.給与Button = New System.Windows.Forms.Button()
        Me.Q給与台帳TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q給与台帳TableAdapter()
        Me.TableAdapterManager = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T社員給与情報マスター累積TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与情報マスター累積TableAdapter()
        Me.T社員給与情報マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T社員給与情報マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与情報マスターTableAdapter()
        Me.年度ComboBox = New System.Windows.Forms.ComboBox()
        Me.Q給与台帳年度BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.社員番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.Q社員マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.氏名TextBox = New System.Windows.Forms.TextBox()
        Me.月分ComboBox = New System.Windows.Forms.ComboBox()
        Me.Q給与台帳月分BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員マスターコンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターコンボTableAdapter()
        Me.Q給与台帳年度TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q給与台帳年度TableAdapter()
        Me.Q給与台帳月分TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q給与台帳月分TableAdapter()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.抽出条件Label = New System.Windows.Forms.Label()
        CType(Me.Q給与台帳BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q給与台帳BindingNavigator.SuspendLayout()
        CType(Me.Q給与台帳BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員給与情報マスター累積DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員給与情報マスター累積BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q給与台帳DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員給与情報マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q給与台帳年度BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q給与台帳月分BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Q給与台帳BindingNavigator
        '
        Me.Q給与台帳BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Q給与台帳BindingNavigator.BindingSource = Me.Q給与台帳BindingSource
        Me.Q給与台帳BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Q給与台帳BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Q給与台帳BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q給与台帳BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q給与台帳BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Q給与台帳BindingNavigatorSaveItem})
        Me.Q給与台帳BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.Q給与台帳BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Q給与台帳BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Q給与台帳BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Q給与台帳BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Q給与台帳BindingNavigator.Name = "Q給与台帳BindingNavigator"
        Me.Q給与台帳BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Q給与台帳BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.Q給与台帳BindingNavigator.TabIndex = 0
        Me.Q給与台帳BindingNavigator.Text = "BindingNavigator1"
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
        'Q給与台帳BindingSource
        '
        Me.Q給与台帳BindingSource.DataMember = "Q給与台帳"
        Me.Q給与台帳BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Q給与台帳BindingNavigatorSaveItem
        '
        Me.Q給与台帳BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Q給与台帳BindingNavigatorSaveItem.Enabled = False
        Me.Q給与台帳BindingNavigatorSaveItem.Image = CType(resources.GetObject("Q給与台帳BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Q給与台帳BindingNavigatorSaveItem.Name = "Q給与台帳BindingNavigatorSaveItem"
        Me.Q給与台帳BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.Q給与台帳BindingNavigatorSaveItem.Text = "データの保存"
        Me.Q給与台帳BindingNavigatorSaveItem.Visible = False
        '
        'T社員給与情報マスター累積DataGridView
        '
        Me.T社員給与情報マスター累積DataGridView.AllowUserToAddRows = False
        Me.T社員給与情報マスター累積DataGridView.AutoGenerateColumns = False
        Me.T社員給与情報マスター累積DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T社員給与情報マスター累積DataGridView.ColumnHeadersHeight = 29
        Me.T社員給与情報マスター累積DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.チェックDataGridViewCheckBoxColumn, Me.社員番号DataGridViewTextBoxColumn, Me.年度DataGridViewTextBoxColumn, Me.月分DataGridViewTextBoxColumn, Me.基本給DataGridViewTextBoxColumn, Me.手当１DataGridViewTextBoxColumn, Me.手当１金額DataGridViewTextBoxColumn, Me.手当２DataGridViewTextBoxColumn, Me.手当２金額DataGridViewTextBoxColumn, Me.手当３DataGridViewTextBoxColumn, Me.手当３金額DataGridViewTextBoxColumn, Me.手当４DataGridViewTextBoxColumn, Me.手当４金額DataGridViewTextBoxColumn, Me.手当５DataGridViewTextBoxColumn, Me.手当５金額DataGridViewTextBoxColumn, Me.手当６DataGridViewTextBoxColumn, Me.手当６金額DataGridViewTextBoxColumn, Me.手当７DataGridViewTextBoxColumn, Me.手当７金額DataGridViewTextBoxColumn, Me.手当８DataGridViewTextBoxColumn, Me.手当８金額DataGridViewTextBoxColumn, Me.手当９DataGridViewTextBoxColumn, Me.手当９金額DataGridViewTextBoxColumn, Me.手当１０DataGridViewTextBoxColumn, Me.手当１０金額DataGridViewTextBoxColumn, Me.手当１１DataGridViewTextBoxColumn, Me.手当１１金額DataGridViewTextBoxColumn, Me.手当１２DataGridViewTextBoxColumn, Me.手当１２金額DataGridViewTextBoxColumn, Me.手当１３DataGridViewTextBoxColumn, Me.手当１３金額DataGridViewTextBoxColumn, Me.手当１４DataGridViewTextBoxColumn, Me.手当１４金額DataGridViewTextBoxColumn, Me.手当１５DataGridViewTextBoxColumn, Me.手当１５金額DataGridViewTextBoxColumn, Me.手当１６DataGridViewTextBoxColumn, Me.手当１６金額DataGridViewTextBoxColumn, Me.手当１７DataGridViewTextBoxColumn, Me.手当１７金額DataGridViewTextBoxColumn, Me.手当１８DataGridViewTextBoxColumn, Me.手当１８金額DataGridViewTextBoxColumn, Me.手当１９DataGridViewTextBoxColumn, Me.手当１９金額DataGridViewTextBoxColumn, Me.手当２０DataGridViewTextBoxColumn, Me.手当２０金額DataGridViewTextBoxColumn, Me.控除１DataGridViewTextBoxColumn, Me.控除１金額DataGridViewTextBoxColumn, Me.控除２DataGridViewTextBoxColumn, Me.控除２金額DataGridViewTextBoxColumn, Me.控除３DataGridViewTextBoxColumn, Me.控除３金額DataGridViewTextBoxColumn, Me.控除４DataGridViewTextBoxColumn, Me.控除４金額DataGridViewTextBoxColumn, Me.控除５DataGridViewTextBoxColumn, Me.控除５金額DataGridViewTextBoxColumn, Me.控除６DataGridViewTextBoxColumn, Me.控除６金額DataGridViewTextBoxColumn, Me.控除７DataGridViewTextBoxColumn, Me.控除７金額DataGridViewTextBoxColumn, Me.控除８DataGridViewTextBoxColumn, Me.控除８金額DataGridViewTextBoxColumn, Me.控除９DataGridViewTextBoxColumn, Me.控除９金額DataGridViewTextBoxColumn, Me.控除１０DataGridViewTextBoxColumn, Me.控除１０金額DataGridViewTextBoxColumn, Me.控除１１DataGridViewTextBoxColumn, Me.控除１１金額DataGridViewTextBoxColumn, Me.控除１２DataGridViewTextBoxColumn, Me.控除１２金額DataGridViewTextBoxColumn, Me.控除１３DataGridViewTextBoxColumn, Me.控除１３金額DataGridViewTextBoxColumn, Me.控除１４DataGridViewTextBoxColumn, Me.控除１４金額DataGridViewTextBoxColumn, Me.控除１５DataGridViewTextBoxColumn, Me.控除１５金額DataGridViewTextBoxColumn, Me.控除１６DataGridViewTextBoxColumn, Me.控除１６金額DataGridViewTextBoxColumn, Me.控除１７DataGridViewTextBoxColumn, Me.控除１７金額DataGridViewTextBoxColumn, Me.控除１８DataGridViewTextBoxColumn, Me.控除１８金額DataGridViewTextBoxColumn, Me.控除１９DataGridViewTextBoxColumn, Me.控除１９金額DataGridViewTextBoxColumn, Me.控除２０DataGridViewTextBoxColumn, Me.控除２０金額DataGridViewTextBoxColumn, Me.銀行コードDataGridViewTextBoxColumn, Me.支店コードDataGridViewTextBoxColumn, Me.明細コードDataGridViewTextBoxColumn, Me.入力日DataGridViewTextBoxColumn})
        Me.T社員給与情報マスター累積DataGridView.DataSource = Me.T社員給与情報マスター累積BindingSource
        Me.T社員給与情報マスター累積DataGridView.Location = New System.Drawing.Point(42, 85)
        Me.T社員給与情報マスター累積DataGridView.Name = "T社員給与情報マスター累積DataGridView"
        Me.T社員給与情報マスター累積DataGridView.RowHeadersWidth = 51
        Me.T社員給与情報マスター累積DataGridView.RowTemplate.Height = 24
        Me.T社員給与情報マスター累積DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.T社員給与情報マスター累積DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T社員給与情報マスター累積DataGridView.Size = New System.Drawing.Size(229, 682)
        Me.T社員給与情報マスター累積DataGridView.TabIndex = 1
        '
        'チェックDataGridViewCheckBoxColumn
        '
        Me.チェックDataGridViewCheckBoxColumn.DataPropertyName = "チェック"
        Me.チェックDataGridViewCheckBoxColumn.HeaderText = "チェック"
        Me.チェックDataGridViewCheckBoxColumn.MinimumWidth = 6
        Me.チェックDataGridViewCheckBoxColumn.Name = "チェックDataGridViewCheckBoxColumn"
        Me.チェックDataGridViewCheckBoxColumn.Width = 40
        '
        '社員番号DataGridViewTextBoxColumn
        '
        Me.社員番号DataGridViewTextBoxColumn.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn.Name = "社員番号DataGridViewTextBoxColumn"
        Me.社員番号DataGridViewTextBoxColumn.Width = 80
        '
        '年度DataGridViewTextBoxColumn
        '
        Me.年度DataGridViewTextBoxColumn.DataPropertyName = "年度"
        Me.年度DataGridViewTextBoxColumn.HeaderText = "年度"
        Me.年度DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.年度DataGridViewTextBoxColumn.Name = "年度DataGridViewTextBoxColumn"
        Me.年度DataGridViewTextBoxColumn.Width = 60
        '
        '月分DataGridViewTextBoxColumn
        '
        Me.月分DataGridViewTextBoxColumn.DataPropertyName = "月分"
        Me.月分DataGridViewTextBoxColumn.HeaderText = "月分"
        Me.月分DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.月分DataGridViewTextBoxColumn.Name = "月分DataGridViewTextBoxColumn"
        Me.月分DataGridViewTextBoxColumn.Width = 125
        '
        '基本給DataGridViewTextBoxColumn
        '
        Me.基本給DataGridViewTextBoxColumn.DataPropertyName = "基本給"
        Me.基本給DataGridViewTextBoxColumn.HeaderText = "基本給"
        Me.基本給DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.基本給DataGridViewTextBoxColumn.Name = "基本給DataGridViewTextBoxColumn"
        Me.基本給DataGridViewTextBoxColumn.Width = 60
        '
        '手当１DataGridViewTextBoxColumn
        '
        Me.手当１DataGridViewTextBoxColumn.DataPropertyName = "手当１"
        Me.手当１DataGridViewTextBoxColumn.HeaderText = "手当１"
        Me.手当１DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１DataGridViewTextBoxColumn.Name = "手当１DataGridViewTextBoxColumn"
        Me.手当１DataGridViewTextBoxColumn.Width = 125
        '
        '手当１金額DataGridViewTextBoxColumn
        '
        Me.手当１金額DataGridViewTextBoxColumn.DataPropertyName = "手当１金額"
        Me.手当１金額DataGridViewTextBoxColumn.HeaderText = "手当１金額"
        Me.手当１金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１金額DataGridViewTextBoxColumn.Name = "手当１金額DataGridViewTextBoxColumn"
        Me.手当１金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当２DataGridViewTextBoxColumn
        '
        Me.手当２DataGridViewTextBoxColumn.DataPropertyName = "手当２"
        Me.手当２DataGridViewTextBoxColumn.HeaderText = "手当２"
        Me.手当２DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当２DataGridViewTextBoxColumn.Name = "手当２DataGridViewTextBoxColumn"
        Me.手当２DataGridViewTextBoxColumn.Width = 125
        '
        '手当２金額DataGridViewTextBoxColumn
        '
        Me.手当２金額DataGridViewTextBoxColumn.DataPropertyName = "手当２金額"
        Me.手当２金額DataGridViewTextBoxColumn.HeaderText = "手当２金額"
        Me.手当２金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当２金額DataGridViewTextBoxColumn.Name = "手当２金額DataGridViewTextBoxColumn"
        Me.手当２金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当３DataGridViewTextBoxColumn
        '
        Me.手当３DataGridViewTextBoxColumn.DataPropertyName = "手当３"
        Me.手当３DataGridViewTextBoxColumn.HeaderText = "手当３"
        Me.手当３DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当３DataGridViewTextBoxColumn.Name = "手当３DataGridViewTextBoxColumn"
        Me.手当３DataGridViewTextBoxColumn.Width = 125
        '
        '手当３金額DataGridViewTextBoxColumn
        '
        Me.手当３金額DataGridViewTextBoxColumn.DataPropertyName = "手当３金額"
        Me.手当３金額DataGridViewTextBoxColumn.HeaderText = "手当３金額"
        Me.手当３金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当３金額DataGridViewTextBoxColumn.Name = "手当３金額DataGridViewTextBoxColumn"
        Me.手当３金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当４DataGridViewTextBoxColumn
        '
        Me.手当４DataGridViewTextBoxColumn.DataPropertyName = "手当４"
        Me.手当４DataGridViewTextBoxColumn.HeaderText = "手当４"
        Me.手当４DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当４DataGridViewTextBoxColumn.Name = "手当４DataGridViewTextBoxColumn"
        Me.手当４DataGridViewTextBoxColumn.Width = 125
        '
        '手当４金額DataGridViewTextBoxColumn
        '
        Me.手当４金額DataGridViewTextBoxColumn.DataPropertyName = "手当４金額"
        Me.手当４金額DataGridViewTextBoxColumn.HeaderText = "手当４金額"
        Me.手当４金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当４金額DataGridViewTextBoxColumn.Name = "手当４金額DataGridViewTextBoxColumn"
        Me.手当４金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当５DataGridViewTextBoxColumn
        '
        Me.手当５DataGridViewTextBoxColumn.DataPropertyName = "手当５"
        Me.手当５DataGridViewTextBoxColumn.HeaderText = "手当５"
        Me.手当５DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当５DataGridViewTextBoxColumn.Name = "手当５DataGridViewTextBoxColumn"
        Me.手当５DataGridViewTextBoxColumn.Width = 125
        '
        '手当５金額DataGridViewTextBoxColumn
        '
        Me.手当５金額DataGridViewTextBoxColumn.DataPropertyName = "手当５金額"
        Me.手当５金額DataGridViewTextBoxColumn.HeaderText = "手当５金額"
        Me.手当５金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当５金額DataGridViewTextBoxColumn.Name = "手当５金額DataGridViewTextBoxColumn"
        Me.手当５金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当６DataGridViewTextBoxColumn
        '
        Me.手当６DataGridViewTextBoxColumn.DataPropertyName = "手当６"
        Me.手当６DataGridViewTextBoxColumn.HeaderText = "手当６"
        Me.手当６DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当６DataGridViewTextBoxColumn.Name = "手当６DataGridViewTextBoxColumn"
        Me.手当６DataGridViewTextBoxColumn.Width = 125
        '
        '手当６金額DataGridViewTextBoxColumn
        '
        Me.手当６金額DataGridViewTextBoxColumn.DataPropertyName = "手当６金額"
        Me.手当６金額DataGridViewTextBoxColumn.HeaderText = "手当６金額"
        Me.手当６金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当６金額DataGridViewTextBoxColumn.Name = "手当６金額DataGridViewTextBoxColumn"
        Me.手当６金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当７DataGridViewTextBoxColumn
        '
        Me.手当７DataGridViewTextBoxColumn.DataPropertyName = "手当７"
        Me.手当７DataGridViewTextBoxColumn.HeaderText = "手当７"
        Me.手当７DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当７DataGridViewTextBoxColumn.Name = "手当７DataGridViewTextBoxColumn"
        Me.手当７DataGridViewTextBoxColumn.Width = 125
        '
        '手当７金額DataGridViewTextBoxColumn
        '
        Me.手当７金額DataGridViewTextBoxColumn.DataPropertyName = "手当７金額"
        Me.手当７金額DataGridViewTextBoxColumn.HeaderText = "手当７金額"
        Me.手当７金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当７金額DataGridViewTextBoxColumn.Name = "手当７金額DataGridViewTextBoxColumn"
        Me.手当７金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当８DataGridViewTextBoxColumn
        '
        Me.手当８DataGridViewTextBoxColumn.DataPropertyName = "手当８"
        Me.手当８DataGridViewTextBoxColumn.HeaderText = "手当８"
        Me.手当８DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当８DataGridViewTextBoxColumn.Name = "手当８DataGridViewTextBoxColumn"
        Me.手当８DataGridViewTextBoxColumn.Width = 125
        '
        '手当８金額DataGridViewTextBoxColumn
        '
        Me.手当８金額DataGridViewTextBoxColumn.DataPropertyName = "手当８金額"
        Me.手当８金額DataGridViewTextBoxColumn.HeaderText = "手当８金額"
        Me.手当８金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当８金額DataGridViewTextBoxColumn.Name = "手当８金額DataGridViewTextBoxColumn"
        Me.手当８金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当９DataGridViewTextBoxColumn
        '
        Me.手当９DataGridViewTextBoxColumn.DataPropertyName = "手当９"
        Me.手当９DataGridViewTextBoxColumn.HeaderText = "手当９"
        Me.手当９DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当９DataGridViewTextBoxColumn.Name = "手当９DataGridViewTextBoxColumn"
        Me.手当９DataGridViewTextBoxColumn.Width = 125
        '
        '手当９金額DataGridViewTextBoxColumn
        '
        Me.手当９金額DataGridViewTextBoxColumn.DataPropertyName = "手当９金額"
        Me.手当９金額DataGridViewTextBoxColumn.HeaderText = "手当９金額"
        Me.手当９金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当９金額DataGridViewTextBoxColumn.Name = "手当９金額DataGridViewTextBoxColumn"
        Me.手当９金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１０DataGridViewTextBoxColumn
        '
        Me.手当１０DataGridViewTextBoxColumn.DataPropertyName = "手当１０"
        Me.手当１０DataGridViewTextBoxColumn.HeaderText = "手当１０"
        Me.手当１０DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１０DataGridViewTextBoxColumn.Name = "手当１０DataGridViewTextBoxColumn"
        Me.手当１０DataGridViewTextBoxColumn.Width = 125
        '
        '手当１０金額DataGridViewTextBoxColumn
        '
        Me.手当１０金額DataGridViewTextBoxColumn.DataPropertyName = "手当１０金額"
        Me.手当１０金額DataGridViewTextBoxColumn.HeaderText = "手当１０金額"
        Me.手当１０金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１０金額DataGridViewTextBoxColumn.Name = "手当１０金額DataGridViewTextBoxColumn"
        Me.手当１０金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１１DataGridViewTextBoxColumn
        '
        Me.手当１１DataGridViewTextBoxColumn.DataPropertyName = "手当１１"
        Me.手当１１DataGridViewTextBoxColumn.HeaderText = "手当１１"
        Me.手当１１DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１１DataGridViewTextBoxColumn.Name = "手当１１DataGridViewTextBoxColumn"
        Me.手当１１DataGridViewTextBoxColumn.Width = 125
        '
        '手当１１金額DataGridViewTextBoxColumn
        '
        Me.手当１１金額DataGridViewTextBoxColumn.DataPropertyName = "手当１１金額"
        Me.手当１１金額DataGridViewTextBoxColumn.HeaderText = "手当１１金額"
        Me.手当１１金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１１金額DataGridViewTextBoxColumn.Name = "手当１１金額DataGridViewTextBoxColumn"
        Me.手当１１金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１２DataGridViewTextBoxColumn
        '
        Me.手当１２DataGridViewTextBoxColumn.DataPropertyName = "手当１２"
        Me.手当１２DataGridViewTextBoxColumn.HeaderText = "手当１２"
        Me.手当１２DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１２DataGridViewTextBoxColumn.Name = "手当１２DataGridViewTextBoxColumn"
        Me.手当１２DataGridViewTextBoxColumn.Width = 125
        '
        '手当１２金額DataGridViewTextBoxColumn
        '
        Me.手当１２金額DataGridViewTextBoxColumn.DataPropertyName = "手当１２金額"
        Me.手当１２金額DataGridViewTextBoxColumn.HeaderText = "手当１２金額"
        Me.手当１２金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１２金額DataGridViewTextBoxColumn.Name = "手当１２金額DataGridViewTextBoxColumn"
        Me.手当１２金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１３DataGridViewTextBoxColumn
        '
        Me.手当１３DataGridViewTextBoxColumn.DataPropertyName = "手当１３"
        Me.手当１３DataGridViewTextBoxColumn.HeaderText = "手当１３"
        Me.手当１３DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１３DataGridViewTextBoxColumn.Name = "手当１３DataGridViewTextBoxColumn"
        Me.手当１３DataGridViewTextBoxColumn.Width = 125
        '
        '手当１３金額DataGridViewTextBoxColumn
        '
        Me.手当１３金額DataGridViewTextBoxColumn.DataPropertyName = "手当１３金額"
        Me.手当１３金額DataGridViewTextBoxColumn.HeaderText = "手当１３金額"
        Me.手当１３金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１３金額DataGridViewTextBoxColumn.Name = "手当１３金額DataGridViewTextBoxColumn"
        Me.手当１３金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１４DataGridViewTextBoxColumn
        '
        Me.手当１４DataGridViewTextBoxColumn.DataPropertyName = "手当１４"
        Me.手当１４DataGridViewTextBoxColumn.HeaderText = "手当１４"
        Me.手当１４DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１４DataGridViewTextBoxColumn.Name = "手当１４DataGridViewTextBoxColumn"
        Me.手当１４DataGridViewTextBoxColumn.Width = 125
        '
        '手当１４金額DataGridViewTextBoxColumn
        '
        Me.手当１４金額DataGridViewTextBoxColumn.DataPropertyName = "手当１４金額"
        Me.手当１４金額DataGridViewTextBoxColumn.HeaderText = "手当１４金額"
        Me.手当１４金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１４金額DataGridViewTextBoxColumn.Name = "手当１４金額DataGridViewTextBoxColumn"
        Me.手当１４金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１５DataGridViewTextBoxColumn
        '
        Me.手当１５DataGridViewTextBoxColumn.DataPropertyName = "手当１５"
        Me.手当１５DataGridViewTextBoxColumn.HeaderText = "手当１５"
        Me.手当１５DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１５DataGridViewTextBoxColumn.Name = "手当１５DataGridViewTextBoxColumn"
        Me.手当１５DataGridViewTextBoxColumn.Width = 125
        '
        '手当１５金額DataGridViewTextBoxColumn
        '
        Me.手当１５金額DataGridViewTextBoxColumn.DataPropertyName = "手当１５金額"
        Me.手当１５金額DataGridViewTextBoxColumn.HeaderText = "手当１５金額"
        Me.手当１５金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１５金額DataGridViewTextBoxColumn.Name = "手当１５金額DataGridViewTextBoxColumn"
        Me.手当１５金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１６DataGridViewTextBoxColumn
        '
        Me.手当１６DataGridViewTextBoxColumn.DataPropertyName = "手当１６"
        Me.手当１６DataGridViewTextBoxColumn.HeaderText = "手当１６"
        Me.手当１６DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１６DataGridViewTextBoxColumn.Name = "手当１６DataGridViewTextBoxColumn"
        Me.手当１６DataGridViewTextBoxColumn.Width = 125
        '
        '手当１６金額DataGridViewTextBoxColumn
        '
        Me.手当１６金額DataGridViewTextBoxColumn.DataPropertyName = "手当１６金額"
        Me.手当１６金額DataGridViewTextBoxColumn.HeaderText = "手当１６金額"
        Me.手当１６金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１６金額DataGridViewTextBoxColumn.Name = "手当１６金額DataGridViewTextBoxColumn"
        Me.手当１６金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１７DataGridViewTextBoxColumn
        '
        Me.手当１７DataGridViewTextBoxColumn.DataPropertyName = "手当１７"
        Me.手当１７DataGridViewTextBoxColumn.HeaderText = "手当１７"
        Me.手当１７DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１７DataGridViewTextBoxColumn.Name = "手当１７DataGridViewTextBoxColumn"
        Me.手当１７DataGridViewTextBoxColumn.Width = 125
        '
        '手当１７金額DataGridViewTextBoxColumn
        '
        Me.手当１７金額DataGridViewTextBoxColumn.DataPropertyName = "手当１７金額"
        Me.手当１７金額DataGridViewTextBoxColumn.HeaderText = "手当１７金額"
        Me.手当１７金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１７金額DataGridViewTextBoxColumn.Name = "手当１７金額DataGridViewTextBoxColumn"
        Me.手当１７金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１８DataGridViewTextBoxColumn
        '
        Me.手当１８DataGridViewTextBoxColumn.DataPropertyName = "手当１８"
        Me.手当１８DataGridViewTextBoxColumn.HeaderText = "手当１８"
        Me.手当１８DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１８DataGridViewTextBoxColumn.Name = "手当１８DataGridViewTextBoxColumn"
        Me.手当１８DataGridViewTextBoxColumn.Width = 125
        '
        '手当１８金額DataGridViewTextBoxColumn
        '
        Me.手当１８金額DataGridViewTextBoxColumn.DataPropertyName = "手当１８金額"
        Me.手当１８金額DataGridViewTextBoxColumn.HeaderText = "手当１８金額"
        Me.手当１８金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１８金額DataGridViewTextBoxColumn.Name = "手当１８金額DataGridViewTextBoxColumn"
        Me.手当１８金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当１９DataGridViewTextBoxColumn
        '
        Me.手当１９DataGridViewTextBoxColumn.DataPropertyName = "手当１９"
        Me.手当１９DataGridViewTextBoxColumn.HeaderText = "手当１９"
        Me.手当１９DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１９DataGridViewTextBoxColumn.Name = "手当１９DataGridViewTextBoxColumn"
        Me.手当１９DataGridViewTextBoxColumn.Width = 125
        '
        '手当１９金額DataGridViewTextBoxColumn
        '
        Me.手当１９金額DataGridViewTextBoxColumn.DataPropertyName = "手当１９金額"
        Me.手当１９金額DataGridViewTextBoxColumn.HeaderText = "手当１９金額"
        Me.手当１９金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当１９金額DataGridViewTextBoxColumn.Name = "手当１９金額DataGridViewTextBoxColumn"
        Me.手当１９金額DataGridViewTextBoxColumn.Width = 60
        '
        '手当２０DataGridViewTextBoxColumn
        '
        Me.手当２０DataGridViewTextBoxColumn.DataPropertyName = "手当２０"
        Me.手当２０DataGridViewTextBoxColumn.HeaderText = "手当２０"
        Me.手当２０DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当２０DataGridViewTextBoxColumn.Name = "手当２０DataGridViewTextBoxColumn"
        Me.手当２０DataGridViewTextBoxColumn.Width = 125
        '
        '手当２０金額DataGridViewTextBoxColumn
        '
        Me.手当２０金額DataGridViewTextBoxColumn.DataPropertyName = "手当２０金額"
        Me.手当２０金額DataGridViewTextBoxColumn.HeaderText = "手当２０金額"
        Me.手当２０金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.手当２０金額DataGridViewTextBoxColumn.Name = "手当２０金額DataGridViewTextBoxColumn"
        Me.手当２０金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１DataGridViewTextBoxColumn
        '
        Me.控除１DataGridViewTextBoxColumn.DataPropertyName = "控除１"
        Me.控除１DataGridViewTextBoxColumn.HeaderText = "控除１"
        Me.控除１DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１DataGridViewTextBoxColumn.Name = "控除１DataGridViewTextBoxColumn"
        Me.控除１DataGridViewTextBoxColumn.Width = 125
        '
        '控除１金額DataGridViewTextBoxColumn
        '
        Me.控除１金額DataGridViewTextBoxColumn.DataPropertyName = "控除１金額"
        Me.控除１金額DataGridViewTextBoxColumn.HeaderText = "控除１金額"
        Me.控除１金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１金額DataGridViewTextBoxColumn.Name = "控除１金額DataGridViewTextBoxColumn"
        Me.控除１金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除２DataGridViewTextBoxColumn
        '
        Me.控除２DataGridViewTextBoxColumn.DataPropertyName = "控除２"
        Me.控除２DataGridViewTextBoxColumn.HeaderText = "控除２"
        Me.控除２DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除２DataGridViewTextBoxColumn.Name = "控除２DataGridViewTextBoxColumn"
        Me.控除２DataGridViewTextBoxColumn.Width = 125
        '
        '控除２金額DataGridViewTextBoxColumn
        '
        Me.控除２金額DataGridViewTextBoxColumn.DataPropertyName = "控除２金額"
        Me.控除２金額DataGridViewTextBoxColumn.HeaderText = "控除２金額"
        Me.控除２金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除２金額DataGridViewTextBoxColumn.Name = "控除２金額DataGridViewTextBoxColumn"
        Me.控除２金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除３DataGridViewTextBoxColumn
        '
        Me.控除３DataGridViewTextBoxColumn.DataPropertyName = "控除３"
        Me.控除３DataGridViewTextBoxColumn.HeaderText = "控除３"
        Me.控除３DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除３DataGridViewTextBoxColumn.Name = "控除３DataGridViewTextBoxColumn"
        Me.控除３DataGridViewTextBoxColumn.Width = 125
        '
        '控除３金額DataGridViewTextBoxColumn
        '
        Me.控除３金額DataGridViewTextBoxColumn.DataPropertyName = "控除３金額"
        Me.控除３金額DataGridViewTextBoxColumn.HeaderText = "控除３金額"
        Me.控除３金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除３金額DataGridViewTextBoxColumn.Name = "控除３金額DataGridViewTextBoxColumn"
        Me.控除３金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除４DataGridViewTextBoxColumn
        '
        Me.控除４DataGridViewTextBoxColumn.DataPropertyName = "控除４"
        Me.控除４DataGridViewTextBoxColumn.HeaderText = "控除４"
        Me.控除４DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除４DataGridViewTextBoxColumn.Name = "控除４DataGridViewTextBoxColumn"
        Me.控除４DataGridViewTextBoxColumn.Width = 125
        '
        '控除４金額DataGridViewTextBoxColumn
        '
        Me.控除４金額DataGridViewTextBoxColumn.DataPropertyName = "控除４金額"
        Me.控除４金額DataGridViewTextBoxColumn.HeaderText = "控除４金額"
        Me.控除４金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除４金額DataGridViewTextBoxColumn.Name = "控除４金額DataGridViewTextBoxColumn"
        Me.控除４金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除５DataGridViewTextBoxColumn
        '
        Me.控除５DataGridViewTextBoxColumn.DataPropertyName = "控除５"
        Me.控除５DataGridViewTextBoxColumn.HeaderText = "控除５"
        Me.控除５DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除５DataGridViewTextBoxColumn.Name = "控除５DataGridViewTextBoxColumn"
        Me.控除５DataGridViewTextBoxColumn.Width = 125
        '
        '控除５金額DataGridViewTextBoxColumn
        '
        Me.控除５金額DataGridViewTextBoxColumn.DataPropertyName = "控除５金額"
        Me.控除５金額DataGridViewTextBoxColumn.HeaderText = "控除５金額"
        Me.控除５金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除５金額DataGridViewTextBoxColumn.Name = "控除５金額DataGridViewTextBoxColumn"
        Me.控除５金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除６DataGridViewTextBoxColumn
        '
        Me.控除６DataGridViewTextBoxColumn.DataPropertyName = "控除６"
        Me.控除６DataGridViewTextBoxColumn.HeaderText = "控除６"
        Me.控除６DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除６DataGridViewTextBoxColumn.Name = "控除６DataGridViewTextBoxColumn"
        Me.控除６DataGridViewTextBoxColumn.Width = 125
        '
        '控除６金額DataGridViewTextBoxColumn
        '
        Me.控除６金額DataGridViewTextBoxColumn.DataPropertyName = "控除６金額"
        Me.控除６金額DataGridViewTextBoxColumn.HeaderText = "控除６金額"
        Me.控除６金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除６金額DataGridViewTextBoxColumn.Name = "控除６金額DataGridViewTextBoxColumn"
        Me.控除６金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除７DataGridViewTextBoxColumn
        '
        Me.控除７DataGridViewTextBoxColumn.DataPropertyName = "控除７"
        Me.控除７DataGridViewTextBoxColumn.HeaderText = "控除７"
        Me.控除７DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除７DataGridViewTextBoxColumn.Name = "控除７DataGridViewTextBoxColumn"
        Me.控除７DataGridViewTextBoxColumn.Width = 125
        '
        '控除７金額DataGridViewTextBoxColumn
        '
        Me.控除７金額DataGridViewTextBoxColumn.DataPropertyName = "控除７金額"
        Me.控除７金額DataGridViewTextBoxColumn.HeaderText = "控除７金額"
        Me.控除７金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除７金額DataGridViewTextBoxColumn.Name = "控除７金額DataGridViewTextBoxColumn"
        Me.控除７金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除８DataGridViewTextBoxColumn
        '
        Me.控除８DataGridViewTextBoxColumn.DataPropertyName = "控除８"
        Me.控除８DataGridViewTextBoxColumn.HeaderText = "控除８"
        Me.控除８DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除８DataGridViewTextBoxColumn.Name = "控除８DataGridViewTextBoxColumn"
        Me.控除８DataGridViewTextBoxColumn.Width = 125
        '
        '控除８金額DataGridViewTextBoxColumn
        '
        Me.控除８金額DataGridViewTextBoxColumn.DataPropertyName = "控除８金額"
        Me.控除８金額DataGridViewTextBoxColumn.HeaderText = "控除８金額"
        Me.控除８金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除８金額DataGridViewTextBoxColumn.Name = "控除８金額DataGridViewTextBoxColumn"
        Me.控除８金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除９DataGridViewTextBoxColumn
        '
        Me.控除９DataGridViewTextBoxColumn.DataPropertyName = "控除９"
        Me.控除９DataGridViewTextBoxColumn.HeaderText = "控除９"
        Me.控除９DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除９DataGridViewTextBoxColumn.Name = "控除９DataGridViewTextBoxColumn"
        Me.控除９DataGridViewTextBoxColumn.Width = 125
        '
        '控除９金額DataGridViewTextBoxColumn
        '
        Me.控除９金額DataGridViewTextBoxColumn.DataPropertyName = "控除９金額"
        Me.控除９金額DataGridViewTextBoxColumn.HeaderText = "控除９金額"
        Me.控除９金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除９金額DataGridViewTextBoxColumn.Name = "控除９金額DataGridViewTextBoxColumn"
        Me.控除９金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１０DataGridViewTextBoxColumn
        '
        Me.控除１０DataGridViewTextBoxColumn.DataPropertyName = "控除１０"
        Me.控除１０DataGridViewTextBoxColumn.HeaderText = "控除１０"
        Me.控除１０DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１０DataGridViewTextBoxColumn.Name = "控除１０DataGridViewTextBoxColumn"
        Me.控除１０DataGridViewTextBoxColumn.Width = 125
        '
        '控除１０金額DataGridViewTextBoxColumn
        '
        Me.控除１０金額DataGridViewTextBoxColumn.DataPropertyName = "控除１０金額"
        Me.控除１０金額DataGridViewTextBoxColumn.HeaderText = "控除１０金額"
        Me.控除１０金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１０金額DataGridViewTextBoxColumn.Name = "控除１０金額DataGridViewTextBoxColumn"
        Me.控除１０金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１１DataGridViewTextBoxColumn
        '
        Me.控除１１DataGridViewTextBoxColumn.DataPropertyName = "控除１１"
        Me.控除１１DataGridViewTextBoxColumn.HeaderText = "控除１１"
        Me.控除１１DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１１DataGridViewTextBoxColumn.Name = "控除１１DataGridViewTextBoxColumn"
        Me.控除１１DataGridViewTextBoxColumn.Width = 125
        '
        '控除１１金額DataGridViewTextBoxColumn
        '
        Me.控除１１金額DataGridViewTextBoxColumn.DataPropertyName = "控除１１金額"
        Me.控除１１金額DataGridViewTextBoxColumn.HeaderText = "控除１１金額"
        Me.控除１１金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１１金額DataGridViewTextBoxColumn.Name = "控除１１金額DataGridViewTextBoxColumn"
        Me.控除１１金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１２DataGridViewTextBoxColumn
        '
        Me.控除１２DataGridViewTextBoxColumn.DataPropertyName = "控除１２"
        Me.控除１２DataGridViewTextBoxColumn.HeaderText = "控除１２"
        Me.控除１２DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１２DataGridViewTextBoxColumn.Name = "控除１２DataGridViewTextBoxColumn"
        Me.控除１２DataGridViewTextBoxColumn.Width = 125
        '
        '控除１２金額DataGridViewTextBoxColumn
        '
        Me.控除１２金額DataGridViewTextBoxColumn.DataPropertyName = "控除１２金額"
        Me.控除１２金額DataGridViewTextBoxColumn.HeaderText = "控除１２金額"
        Me.控除１２金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１２金額DataGridViewTextBoxColumn.Name = "控除１２金額DataGridViewTextBoxColumn"
        Me.控除１２金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１３DataGridViewTextBoxColumn
        '
        Me.控除１３DataGridViewTextBoxColumn.DataPropertyName = "控除１３"
        Me.控除１３DataGridViewTextBoxColumn.HeaderText = "控除１３"
        Me.控除１３DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１３DataGridViewTextBoxColumn.Name = "控除１３DataGridViewTextBoxColumn"
        Me.控除１３DataGridViewTextBoxColumn.Width = 125
        '
        '控除１３金額DataGridViewTextBoxColumn
        '
        Me.控除１３金額DataGridViewTextBoxColumn.DataPropertyName = "控除１３金額"
        Me.控除１３金額DataGridViewTextBoxColumn.HeaderText = "控除１３金額"
        Me.控除１３金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１３金額DataGridViewTextBoxColumn.Name = "控除１３金額DataGridViewTextBoxColumn"
        Me.控除１３金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１４DataGridViewTextBoxColumn
        '
        Me.控除１４DataGridViewTextBoxColumn.DataPropertyName = "控除１４"
        Me.控除１４DataGridViewTextBoxColumn.HeaderText = "控除１４"
        Me.控除１４DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１４DataGridViewTextBoxColumn.Name = "控除１４DataGridViewTextBoxColumn"
        Me.控除１４DataGridViewTextBoxColumn.Width = 125
        '
        '控除１４金額DataGridViewTextBoxColumn
        '
        Me.控除１４金額DataGridViewTextBoxColumn.DataPropertyName = "控除１４金額"
        Me.控除１４金額DataGridViewTextBoxColumn.HeaderText = "控除１４金額"
        Me.控除１４金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１４金額DataGridViewTextBoxColumn.Name = "控除１４金額DataGridViewTextBoxColumn"
        Me.控除１４金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１５DataGridViewTextBoxColumn
        '
        Me.控除１５DataGridViewTextBoxColumn.DataPropertyName = "控除１５"
        Me.控除１５DataGridViewTextBoxColumn.HeaderText = "控除１５"
        Me.控除１５DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１５DataGridViewTextBoxColumn.Name = "控除１５DataGridViewTextBoxColumn"
        Me.控除１５DataGridViewTextBoxColumn.Width = 125
        '
        '控除１５金額DataGridViewTextBoxColumn
        '
        Me.控除１５金額DataGridViewTextBoxColumn.DataPropertyName = "控除１５金額"
        Me.控除１５金額DataGridViewTextBoxColumn.HeaderText = "控除１５金額"
        Me.控除１５金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１５金額DataGridViewTextBoxColumn.Name = "控除１５金額DataGridViewTextBoxColumn"
        Me.控除１５金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１６DataGridViewTextBoxColumn
        '
        Me.控除１６DataGridViewTextBoxColumn.DataPropertyName = "控除１６"
        Me.控除１６DataGridViewTextBoxColumn.HeaderText = "控除１６"
        Me.控除１６DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１６DataGridViewTextBoxColumn.Name = "控除１６DataGridViewTextBoxColumn"
        Me.控除１６DataGridViewTextBoxColumn.Width = 125
        '
        '控除１６金額DataGridViewTextBoxColumn
        '
        Me.控除１６金額DataGridViewTextBoxColumn.DataPropertyName = "控除１６金額"
        Me.控除１６金額DataGridViewTextBoxColumn.HeaderText = "控除１６金額"
        Me.控除１６金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１６金額DataGridViewTextBoxColumn.Name = "控除１６金額DataGridViewTextBoxColumn"
        Me.控除１６金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１７DataGridViewTextBoxColumn
        '
        Me.控除１７DataGridViewTextBoxColumn.DataPropertyName = "控除１７"
        Me.控除１７DataGridViewTextBoxColumn.HeaderText = "控除１７"
        Me.控除１７DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１７DataGridViewTextBoxColumn.Name = "控除１７DataGridViewTextBoxColumn"
        Me.控除１７DataGridViewTextBoxColumn.Width = 125
        '
        '控除１７金額DataGridViewTextBoxColumn
        '
        Me.控除１７金額DataGridViewTextBoxColumn.DataPropertyName = "控除１７金額"
        Me.控除１７金額DataGridViewTextBoxColumn.HeaderText = "控除１７金額"
        Me.控除１７金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１７金額DataGridViewTextBoxColumn.Name = "控除１７金額DataGridViewTextBoxColumn"
        Me.控除１７金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１８DataGridViewTextBoxColumn
        '
        Me.控除１８DataGridViewTextBoxColumn.DataPropertyName = "控除１８"
        Me.控除１８DataGridViewTextBoxColumn.HeaderText = "控除１８"
        Me.控除１８DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１８DataGridViewTextBoxColumn.Name = "控除１８DataGridViewTextBoxColumn"
        Me.控除１８DataGridViewTextBoxColumn.Width = 125
        '
        '控除１８金額DataGridViewTextBoxColumn
        '
        Me.控除１８金額DataGridViewTextBoxColumn.DataPropertyName = "控除１８金額"
        Me.控除１８金額DataGridViewTextBoxColumn.HeaderText = "控除１８金額"
        Me.控除１８金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１８金額DataGridViewTextBoxColumn.Name = "控除１８金額DataGridViewTextBoxColumn"
        Me.控除１８金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除１９DataGridViewTextBoxColumn
        '
        Me.控除１９DataGridViewTextBoxColumn.DataPropertyName = "控除１９"
        Me.控除１９DataGridViewTextBoxColumn.HeaderText = "控除１９"
        Me.控除１９DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１９DataGridViewTextBoxColumn.Name = "控除１９DataGridViewTextBoxColumn"
        Me.控除１９DataGridViewTextBoxColumn.Width = 125
        '
        '控除１９金額DataGridViewTextBoxColumn
        '
        Me.控除１９金額DataGridViewTextBoxColumn.DataPropertyName = "控除１９金額"
        Me.控除１９金額DataGridViewTextBoxColumn.HeaderText = "控除１９金額"
        Me.控除１９金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除１９金額DataGridViewTextBoxColumn.Name = "控除１９金額DataGridViewTextBoxColumn"
        Me.控除１９金額DataGridViewTextBoxColumn.Width = 60
        '
        '控除２０DataGridViewTextBoxColumn
        '
        Me.控除２０DataGridViewTextBoxColumn.DataPropertyName = "控除２０"
        Me.控除２０DataGridViewTextBoxColumn.HeaderText = "控除２０"
        Me.控除２０DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除２０DataGridViewTextBoxColumn.Name = "控除２０DataGridViewTextBoxColumn"
        Me.控除２０DataGridViewTextBoxColumn.Width = 125
        '
        '控除２０金額DataGridViewTextBoxColumn
        '
        Me.控除２０金額DataGridViewTextBoxColumn.DataPropertyName = "控除２０金額"
        Me.控除２０金額DataGridViewTextBoxColumn.HeaderText = "控除２０金額"
        Me.控除２０金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.控除２０金額DataGridViewTextBoxColumn.Name = "控除２０金額DataGridViewTextBoxColumn"
        Me.控除２０金額DataGridViewTextBoxColumn.Width = 60
        '
        '銀行コードDataGridViewTextBoxColumn
        '
        Me.銀行コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行コードDataGridViewTextBoxColumn.Name = "銀行コードDataGridViewTextBoxColumn"
        Me.銀行コードDataGridViewTextBoxColumn.Width = 60
        '
        '支店コードDataGridViewTextBoxColumn
        '
        Me.支店コードDataGridViewTextBoxColumn.DataPropertyName = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.HeaderText = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店コードDataGridViewTextBoxColumn.Name = "支店コードDataGridViewTextBoxColumn"
        Me.支店コードDataGridViewTextBoxColumn.Width = 60
        '
        '明細コードDataGridViewTextBoxColumn
        '
        Me.明細コードDataGridViewTextBoxColumn.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn.Name = "明細コードDataGridViewTextBoxColumn"
        Me.明細コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn.Width = 60
        '
        '入力日DataGridViewTextBoxColumn
        '
        Me.入力日DataGridViewTextBoxColumn.DataPropertyName = "入力日"
        Me.入力日DataGridViewTextBoxColumn.HeaderText = "入力日"
        Me.入力日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入力日DataGridViewTextBoxColumn.Name = "入力日DataGridViewTextBoxColumn"
        Me.入力日DataGridViewTextBoxColumn.Width = 125
        '
        'T社員給与情報マスター累積BindingSource
        '
        Me.T社員給与情報マスター累積BindingSource.DataMember = "T社員給与情報マスター累積"
        Me.T社員給与情報マスター累積BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '件数TextBox
        '
        Me.件数TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.件数TextBox.Location = New System.Drawing.Point(41, 56)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(40, 22)
        Me.件数TextBox.TabIndex = 1028
        '
        '件数Label
        '
        Me.件数Label.AutoSize = True
        Me.件数Label.ForeColor = System.Drawing.Color.Green
        Me.件数Label.Location = New System.Drawing.Point(80, 63)
        Me.件数Label.Name = "件数Label"
        Me.件数Label.Size = New System.Drawing.Size(22, 15)
        Me.件数Label.TabIndex = 1027
        Me.件数Label.Text = "件"
        '
        '抽出Button
        '
        Me.抽出Button.ForeColor = System.Drawing.Color.Green
        Me.抽出Button.Location = New System.Drawing.Point(952, 12)
        Me.抽出Button.Name = "抽出Button"
        Me.抽出Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出Button.TabIndex = 1026
        Me.抽出Button.Text = "抽出"
        Me.ToolTip1.SetToolTip(Me.抽出Button, "抽出")
        Me.抽出Button.UseVisualStyleBackColor = True
        '
        '抽出解除Button
        '
        Me.抽出解除Button.ForeColor = System.Drawing.Color.Green
        Me.抽出解除Button.Location = New System.Drawing.Point(1048, 12)
        Me.抽出解除Button.Name = "抽出解除Button"
        Me.抽出解除Button.Size = New System.Drawing.Size(90, 30)
        Me.抽出解除Button.TabIndex = 1025
        Me.抽出解除Button.Text = "抽出解除"
        Me.ToolTip1.SetToolTip(Me.抽出解除Button, "抽出解除")
        Me.抽出解除Button.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(101, 55)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(627, 26)
        Me.キャプションLabel.TabIndex = 1024
        Me.キャプションLabel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Green
        Me.クリアButton.Location = New System.Drawing.Point(856, 12)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 1023
        Me.クリアButton.Text = "クリア"
        Me.ToolTip1.SetToolTip(Me.クリアButton, "クリア")
        Me.クリアButton.UseVisualStyleBackColor = True
        Me.クリアButton.Visible = False
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Green
        Me.戻るButton.Location = New System.Drawing.Point(1144, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 1022
        Me.戻るButton.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '社員情報Button
        '
        Me.社員情報Button.ForeColor = System.Drawing.Color.Green
        Me.社員情報Button.Location = New System.Drawing.Point(300, 12)
        Me.社員情報Button.Name = "社員情報Button"
        Me.社員情報Button.Size = New System.Drawing.Size(90, 30)
        Me.社員情報Button.TabIndex = 1021
        Me.社員情報Button.Text = "社員情報"
        Me.社員情報Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.ForeColor = System.Drawing.Color.Green
        Me.開くButton.Location = New System.Drawing.Point(108, 12)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 1020
        Me.開くButton.Text = "開く"
        Me.ToolTip1.SetToolTip(Me.開くButton, "開く")
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.ForeColor = System.Drawing.Color.Green
        Me.印刷Button.Location = New System.Drawing.Point(204, 12)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 1019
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
        Me.メニューButton.TabIndex = 1018
        Me.メニューButton.Text = "終了"
        Me.ToolTip1.SetToolTip(Me.メニューButton, "終了")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        'Q給与台帳DataGridView
        '
        Me.Q給与台帳DataGridView.AllowUserToAddRows = False
        Me.Q給与台帳DataGridView.AutoGenerateColumns = False
        Me.Q給与台帳DataGridView.ColumnHeadersHeight = 29
        Me.Q給与台帳DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.チェックDataGridViewCheckBoxColumn1, Me.社員番号DataGridViewTextBoxColumn1, Me.氏名DataGridViewTextBoxColumn1, Me.フリガナDataGridViewTextBoxColumn1, Me.年度DataGridViewTextBoxColumn1, Me.月分DataGridViewTextBoxColumn1, Me.基本給DataGridViewTextBoxColumn1, Me.基本給金額DataGridViewTextBoxColumn1, Me.手当１DataGridViewTextBoxColumn1, Me.手当１金額DataGridViewTextBoxColumn1, Me.手当２DataGridViewTextBoxColumn1, Me.手当２金額DataGridViewTextBoxColumn1, Me.手当３DataGridViewTextBoxColumn1, Me.手当３金額DataGridViewTextBoxColumn1, Me.手当４DataGridViewTextBoxColumn1, Me.手当４金額DataGridViewTextBoxColumn1, Me.手当５DataGridViewTextBoxColumn1, Me.手当５金額DataGridViewTextBoxColumn1, Me.手当６DataGridViewTextBoxColumn1, Me.手当６金額DataGridViewTextBoxColumn1, Me.手当７DataGridViewTextBoxColumn1, Me.手当７金額DataGridViewTextBoxColumn1, Me.手当８DataGridViewTextBoxColumn1, Me.手当８金額DataGridViewTextBoxColumn1, Me.手当９DataGridViewTextBoxColumn1, Me.手当９金額DataGridViewTextBoxColumn1, Me.手当１０DataGridViewTextBoxColumn1, Me.手当１０金額DataGridViewTextBoxColumn1, Me.手当１１DataGridViewTextBoxColumn1, Me.手当１１金額DataGridViewTextBoxColumn1, Me.手当１２DataGridViewTextBoxColumn1, Me.手当１２金額DataGridViewTextBoxColumn1, Me.手当１３DataGridViewTextBoxColumn1, Me.手当１３金額DataGridViewTextBoxColumn1, Me.手当１４DataGridViewTextBoxColumn1, Me.手当１４金額DataGridViewTextBoxColumn1, Me.手当１５DataGridViewTextBoxColumn1, Me.手当１５金額DataGridViewTextBoxColumn1, Me.手当１６DataGridViewTextBoxColumn1, Me.手当１６金額DataGridViewTextBoxColumn1, Me.手当１７DataGridViewTextBoxColumn1, Me.手当１７金額DataGridViewTextBoxColumn1, Me.手当１８DataGridViewTextBoxColumn1, Me.手当１８金額DataGridViewTextBoxColumn1, Me.手当１９DataGridViewTextBoxColumn1, Me.手当１９金額DataGridViewTextBoxColumn1, Me.手当２０DataGridViewTextBoxColumn1, Me.手当２０金額DataGridViewTextBoxColumn1, Me.控除１DataGridViewTextBoxColumn1, Me.控除１金額DataGridViewTextBoxColumn1, Me.控除２DataGridViewTextBoxColumn1, Me.控除２金額DataGridViewTextBoxColumn1, Me.控除３DataGridViewTextBoxColumn1, Me.控除３金額DataGridViewTextBoxColumn1, Me.控除４DataGridViewTextBoxColumn1, Me.控除４金額DataGridViewTextBoxColumn1, Me.控除５DataGridViewTextBoxColumn1, Me.控除５金額DataGridViewTextBoxColumn1, Me.控除６DataGridViewTextBoxColumn1, Me.控除６金額DataGridViewTextBoxColumn1, Me.控除７DataGridViewTextBoxColumn1, Me.控除７金額DataGridViewTextBoxColumn1, Me.控除８DataGridViewTextBoxColumn1, Me.控除８金額DataGridViewTextBoxColumn1, Me.控除９DataGridViewTextBoxColumn1, Me.控除９金額DataGridViewTextBoxColumn1, Me.控除１０DataGridViewTextBoxColumn1, Me.控除１０金額DataGridViewTextBoxColumn1, Me.控除１１DataGridViewTextBoxColumn1, Me.控除１１金額DataGridViewTextBoxColumn1, Me.控除１２DataGridViewTextBoxColumn1, Me.控除１２金額DataGridViewTextBoxColumn1, Me.控除１３DataGridViewTextBoxColumn1, Me.控除１３金額DataGridViewTextBoxColumn1, Me.控除１４DataGridViewTextBoxColumn1, Me.控除１４金額DataGridViewTextBoxColumn1, Me.控除１５DataGridViewTextBoxColumn1, Me.控除１５金額DataGridViewTextBoxColumn1, Me.控除１６DataGridViewTextBoxColumn1, Me.控除１６金額DataGridViewTextBoxColumn1, Me.控除１７DataGridViewTextBoxColumn1, Me.控除１７金額DataGridViewTextBoxColumn1, Me.控除１８DataGridViewTextBoxColumn1, Me.控除１８金額DataGridViewTextBoxColumn1, Me.控除１９DataGridViewTextBoxColumn1, Me.控除１９金額DataGridViewTextBoxColumn1, Me.控除２０DataGridViewTextBoxColumn1, Me.控除２０金額DataGridViewTextBoxColumn1, Me.銀行コードDataGridViewTextBoxColumn1, Me.支店コードDataGridViewTextBoxColumn1, Me.本籍DataGridViewTextBoxColumn1, Me.年初居住地DataGridViewTextBoxColumn1, Me.明細コードDataGridViewTextBoxColumn1, Me.入力日DataGridViewTextBoxColumn1})
        Me.Q給与台帳DataGridView.DataSource = Me.Q給与台帳BindingSource
        Me.Q給与台帳DataGridView.Location = New System.Drawing.Point(42, 84)
        Me.Q給与台帳DataGridView.Name = "Q給与台帳DataGridView"
        Me.Q給与台帳DataGridView.RowHeadersWidth = 51
        Me.Q給与台帳DataGridView.RowTemplate.Height = 24
        Me.Q給与台帳DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Q給与台帳DataGridView.Size = New System.Drawing.Size(1192, 706)
        Me.Q給与台帳DataGridView.TabIndex = 1032
        '
        'チェックDataGridViewCheckBoxColumn1
        '
        Me.チェックDataGridViewCheckBoxColumn1.DataPropertyName = "チェック"
        Me.チェックDataGridViewCheckBoxColumn1.HeaderText = "チェック"
        Me.チェックDataGridViewCheckBoxColumn1.MinimumWidth = 6
        Me.チェックDataGridViewCheckBoxColumn1.Name = "チェックDataGridViewCheckBoxColumn1"
        Me.チェックDataGridViewCheckBoxColumn1.Width = 40
        '
        '社員番号DataGridViewTextBoxColumn1
        '
        Me.社員番号DataGridViewTextBoxColumn1.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn1.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.社員番号DataGridViewTextBoxColumn1.Name = "社員番号DataGridViewTextBoxColumn1"
        Me.社員番号DataGridViewTextBoxColumn1.Width = 80
        '
        '氏名DataGridViewTextBoxColumn1
        '
        Me.氏名DataGridViewTextBoxColumn1.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn1.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.氏名DataGridViewTextBoxColumn1.Name = "氏名DataGridViewTextBoxColumn1"
        Me.氏名DataGridViewTextBoxColumn1.Width = 125
        '
        'フリガナDataGridViewTextBoxColumn1
        '
        Me.フリガナDataGridViewTextBoxColumn1.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn1.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.フリガナDataGridViewTextBoxColumn1.Name = "フリガナDataGridViewTextBoxColumn1"
        Me.フリガナDataGridViewTextBoxColumn1.Width = 125
        '
        '年度DataGridViewTextBoxColumn1
        '
        Me.年度DataGridViewTextBoxColumn1.DataPropertyName = "年度"
        Me.年度DataGridViewTextBoxColumn1.HeaderText = "年度"
        Me.年度DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.年度DataGridViewTextBoxColumn1.Name = "年度DataGridViewTextBoxColumn1"
        Me.年度DataGridViewTextBoxColumn1.Width = 60
        '
        '月分DataGridViewTextBoxColumn1
        '
        Me.月分DataGridViewTextBoxColumn1.DataPropertyName = "月分"
        Me.月分DataGridViewTextBoxColumn1.HeaderText = "月分"
        Me.月分DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.月分DataGridViewTextBoxColumn1.Name = "月分DataGridViewTextBoxColumn1"
        Me.月分DataGridViewTextBoxColumn1.Width = 125
        '
        '基本給DataGridViewTextBoxColumn1
        '
        Me.基本給DataGridViewTextBoxColumn1.DataPropertyName = "基本給"
        Me.基本給DataGridViewTextBoxColumn1.HeaderText = "基本給"
        Me.基本給DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.基本給DataGridViewTextBoxColumn1.Name = "基本給DataGridViewTextBoxColumn1"
        Me.基本給DataGridViewTextBoxColumn1.Width = 80
        '
        '基本給金額DataGridViewTextBoxColumn1
        '
        Me.基本給金額DataGridViewTextBoxColumn1.DataPropertyName = "基本給金額"
        Me.基本給金額DataGridViewTextBoxColumn1.HeaderText = "基本給金額"
        Me.基本給金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.基本給金額DataGridViewTextBoxColumn1.Name = "基本給金額DataGridViewTextBoxColumn1"
        Me.基本給金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１DataGridViewTextBoxColumn1
        '
        Me.手当１DataGridViewTextBoxColumn1.DataPropertyName = "手当１"
        Me.手当１DataGridViewTextBoxColumn1.HeaderText = "手当１"
        Me.手当１DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１DataGridViewTextBoxColumn1.Name = "手当１DataGridViewTextBoxColumn1"
        Me.手当１DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１金額DataGridViewTextBoxColumn1
        '
        Me.手当１金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１金額"
        Me.手当１金額DataGridViewTextBoxColumn1.HeaderText = "手当１" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当１金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１金額DataGridViewTextBoxColumn1.Name = "手当１金額DataGridViewTextBoxColumn1"
        Me.手当１金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当２DataGridViewTextBoxColumn1
        '
        Me.手当２DataGridViewTextBoxColumn1.DataPropertyName = "手当２"
        Me.手当２DataGridViewTextBoxColumn1.HeaderText = "手当２"
        Me.手当２DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当２DataGridViewTextBoxColumn1.Name = "手当２DataGridViewTextBoxColumn1"
        Me.手当２DataGridViewTextBoxColumn1.Width = 80
        '
        '手当２金額DataGridViewTextBoxColumn1
        '
        Me.手当２金額DataGridViewTextBoxColumn1.DataPropertyName = "手当２金額"
        Me.手当２金額DataGridViewTextBoxColumn1.HeaderText = "手当２" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当２金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当２金額DataGridViewTextBoxColumn1.Name = "手当２金額DataGridViewTextBoxColumn1"
        Me.手当２金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当３DataGridViewTextBoxColumn1
        '
        Me.手当３DataGridViewTextBoxColumn1.DataPropertyName = "手当３"
        Me.手当３DataGridViewTextBoxColumn1.HeaderText = "手当３"
        Me.手当３DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当３DataGridViewTextBoxColumn1.Name = "手当３DataGridViewTextBoxColumn1"
        Me.手当３DataGridViewTextBoxColumn1.Width = 80
        '
        '手当３金額DataGridViewTextBoxColumn1
        '
        Me.手当３金額DataGridViewTextBoxColumn1.DataPropertyName = "手当３金額"
        Me.手当３金額DataGridViewTextBoxColumn1.HeaderText = "手当３" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当３金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当３金額DataGridViewTextBoxColumn1.Name = "手当３金額DataGridViewTextBoxColumn1"
        Me.手当３金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当４DataGridViewTextBoxColumn1
        '
        Me.手当４DataGridViewTextBoxColumn1.DataPropertyName = "手当４"
        Me.手当４DataGridViewTextBoxColumn1.HeaderText = "手当４"
        Me.手当４DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当４DataGridViewTextBoxColumn1.Name = "手当４DataGridViewTextBoxColumn1"
        Me.手当４DataGridViewTextBoxColumn1.Width = 80
        '
        '手当４金額DataGridViewTextBoxColumn1
        '
        Me.手当４金額DataGridViewTextBoxColumn1.DataPropertyName = "手当４金額"
        Me.手当４金額DataGridViewTextBoxColumn1.HeaderText = "手当４" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当４金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当４金額DataGridViewTextBoxColumn1.Name = "手当４金額DataGridViewTextBoxColumn1"
        Me.手当４金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当５DataGridViewTextBoxColumn1
        '
        Me.手当５DataGridViewTextBoxColumn1.DataPropertyName = "手当５"
        Me.手当５DataGridViewTextBoxColumn1.HeaderText = "手当５"
        Me.手当５DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当５DataGridViewTextBoxColumn1.Name = "手当５DataGridViewTextBoxColumn1"
        Me.手当５DataGridViewTextBoxColumn1.Width = 80
        '
        '手当５金額DataGridViewTextBoxColumn1
        '
        Me.手当５金額DataGridViewTextBoxColumn1.DataPropertyName = "手当５金額"
        Me.手当５金額DataGridViewTextBoxColumn1.HeaderText = "手当５" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当５金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当５金額DataGridViewTextBoxColumn1.Name = "手当５金額DataGridViewTextBoxColumn1"
        Me.手当５金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当６DataGridViewTextBoxColumn1
        '
        Me.手当６DataGridViewTextBoxColumn1.DataPropertyName = "手当６"
        Me.手当６DataGridViewTextBoxColumn1.HeaderText = "手当６"
        Me.手当６DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当６DataGridViewTextBoxColumn1.Name = "手当６DataGridViewTextBoxColumn1"
        Me.手当６DataGridViewTextBoxColumn1.Width = 80
        '
        '手当６金額DataGridViewTextBoxColumn1
        '
        Me.手当６金額DataGridViewTextBoxColumn1.DataPropertyName = "手当６金額"
        Me.手当６金額DataGridViewTextBoxColumn1.HeaderText = "手当６" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当６金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当６金額DataGridViewTextBoxColumn1.Name = "手当６金額DataGridViewTextBoxColumn1"
        Me.手当６金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当７DataGridViewTextBoxColumn1
        '
        Me.手当７DataGridViewTextBoxColumn1.DataPropertyName = "手当７"
        Me.手当７DataGridViewTextBoxColumn1.HeaderText = "手当７"
        Me.手当７DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当７DataGridViewTextBoxColumn1.Name = "手当７DataGridViewTextBoxColumn1"
        Me.手当７DataGridViewTextBoxColumn1.Width = 80
        '
        '手当７金額DataGridViewTextBoxColumn1
        '
        Me.手当７金額DataGridViewTextBoxColumn1.DataPropertyName = "手当７金額"
        Me.手当７金額DataGridViewTextBoxColumn1.HeaderText = "手当７" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当７金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当７金額DataGridViewTextBoxColumn1.Name = "手当７金額DataGridViewTextBoxColumn1"
        Me.手当７金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当８DataGridViewTextBoxColumn1
        '
        Me.手当８DataGridViewTextBoxColumn1.DataPropertyName = "手当８"
        Me.手当８DataGridViewTextBoxColumn1.HeaderText = "手当８"
        Me.手当８DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当８DataGridViewTextBoxColumn1.Name = "手当８DataGridViewTextBoxColumn1"
        Me.手当８DataGridViewTextBoxColumn1.Width = 80
        '
        '手当８金額DataGridViewTextBoxColumn1
        '
        Me.手当８金額DataGridViewTextBoxColumn1.DataPropertyName = "手当８金額"
        Me.手当８金額DataGridViewTextBoxColumn1.HeaderText = "手当８" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当８金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当８金額DataGridViewTextBoxColumn1.Name = "手当８金額DataGridViewTextBoxColumn1"
        Me.手当８金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当９DataGridViewTextBoxColumn1
        '
        Me.手当９DataGridViewTextBoxColumn1.DataPropertyName = "手当９"
        Me.手当９DataGridViewTextBoxColumn1.HeaderText = "手当９"
        Me.手当９DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当９DataGridViewTextBoxColumn1.Name = "手当９DataGridViewTextBoxColumn1"
        Me.手当９DataGridViewTextBoxColumn1.Width = 80
        '
        '手当９金額DataGridViewTextBoxColumn1
        '
        Me.手当９金額DataGridViewTextBoxColumn1.DataPropertyName = "手当９金額"
        Me.手当９金額DataGridViewTextBoxColumn1.HeaderText = "手当９" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.手当９金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当９金額DataGridViewTextBoxColumn1.Name = "手当９金額DataGridViewTextBoxColumn1"
        Me.手当９金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１０DataGridViewTextBoxColumn1
        '
        Me.手当１０DataGridViewTextBoxColumn1.DataPropertyName = "手当１０"
        Me.手当１０DataGridViewTextBoxColumn1.HeaderText = "手当１０"
        Me.手当１０DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１０DataGridViewTextBoxColumn1.Name = "手当１０DataGridViewTextBoxColumn1"
        Me.手当１０DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１０金額DataGridViewTextBoxColumn1
        '
        Me.手当１０金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１０金額"
        Me.手当１０金額DataGridViewTextBoxColumn1.HeaderText = "手当１０金額"
        Me.手当１０金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１０金額DataGridViewTextBoxColumn1.Name = "手当１０金額DataGridViewTextBoxColumn1"
        Me.手当１０金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１１DataGridViewTextBoxColumn1
        '
        Me.手当１１DataGridViewTextBoxColumn1.DataPropertyName = "手当１１"
        Me.手当１１DataGridViewTextBoxColumn1.HeaderText = "手当１１"
        Me.手当１１DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１１DataGridViewTextBoxColumn1.Name = "手当１１DataGridViewTextBoxColumn1"
        Me.手当１１DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１１金額DataGridViewTextBoxColumn1
        '
        Me.手当１１金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１１金額"
        Me.手当１１金額DataGridViewTextBoxColumn1.HeaderText = "手当１１金額"
        Me.手当１１金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１１金額DataGridViewTextBoxColumn1.Name = "手当１１金額DataGridViewTextBoxColumn1"
        Me.手当１１金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１２DataGridViewTextBoxColumn1
        '
        Me.手当１２DataGridViewTextBoxColumn1.DataPropertyName = "手当１２"
        Me.手当１２DataGridViewTextBoxColumn1.HeaderText = "手当１２"
        Me.手当１２DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１２DataGridViewTextBoxColumn1.Name = "手当１２DataGridViewTextBoxColumn1"
        Me.手当１２DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１２金額DataGridViewTextBoxColumn1
        '
        Me.手当１２金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１２金額"
        Me.手当１２金額DataGridViewTextBoxColumn1.HeaderText = "手当１２金額"
        Me.手当１２金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１２金額DataGridViewTextBoxColumn1.Name = "手当１２金額DataGridViewTextBoxColumn1"
        Me.手当１２金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１３DataGridViewTextBoxColumn1
        '
        Me.手当１３DataGridViewTextBoxColumn1.DataPropertyName = "手当１３"
        Me.手当１３DataGridViewTextBoxColumn1.HeaderText = "手当１３"
        Me.手当１３DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１３DataGridViewTextBoxColumn1.Name = "手当１３DataGridViewTextBoxColumn1"
        Me.手当１３DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１３金額DataGridViewTextBoxColumn1
        '
        Me.手当１３金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１３金額"
        Me.手当１３金額DataGridViewTextBoxColumn1.HeaderText = "手当１３金額"
        Me.手当１３金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１３金額DataGridViewTextBoxColumn1.Name = "手当１３金額DataGridViewTextBoxColumn1"
        Me.手当１３金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１４DataGridViewTextBoxColumn1
        '
        Me.手当１４DataGridViewTextBoxColumn1.DataPropertyName = "手当１４"
        Me.手当１４DataGridViewTextBoxColumn1.HeaderText = "手当１４"
        Me.手当１４DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１４DataGridViewTextBoxColumn1.Name = "手当１４DataGridViewTextBoxColumn1"
        Me.手当１４DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１４金額DataGridViewTextBoxColumn1
        '
        Me.手当１４金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１４金額"
        Me.手当１４金額DataGridViewTextBoxColumn1.HeaderText = "手当１４金額"
        Me.手当１４金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１４金額DataGridViewTextBoxColumn1.Name = "手当１４金額DataGridViewTextBoxColumn1"
        Me.手当１４金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１５DataGridViewTextBoxColumn1
        '
        Me.手当１５DataGridViewTextBoxColumn1.DataPropertyName = "手当１５"
        Me.手当１５DataGridViewTextBoxColumn1.HeaderText = "手当１５"
        Me.手当１５DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１５DataGridViewTextBoxColumn1.Name = "手当１５DataGridViewTextBoxColumn1"
        Me.手当１５DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１５金額DataGridViewTextBoxColumn1
        '
        Me.手当１５金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１５金額"
        Me.手当１５金額DataGridViewTextBoxColumn1.HeaderText = "手当１５金額"
        Me.手当１５金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１５金額DataGridViewTextBoxColumn1.Name = "手当１５金額DataGridViewTextBoxColumn1"
        Me.手当１５金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１６DataGridViewTextBoxColumn1
        '
        Me.手当１６DataGridViewTextBoxColumn1.DataPropertyName = "手当１６"
        Me.手当１６DataGridViewTextBoxColumn1.HeaderText = "手当１６"
        Me.手当１６DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１６DataGridViewTextBoxColumn1.Name = "手当１６DataGridViewTextBoxColumn1"
        Me.手当１６DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１６金額DataGridViewTextBoxColumn1
        '
        Me.手当１６金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１６金額"
        Me.手当１６金額DataGridViewTextBoxColumn1.HeaderText = "手当１６金額"
        Me.手当１６金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１６金額DataGridViewTextBoxColumn1.Name = "手当１６金額DataGridViewTextBoxColumn1"
        Me.手当１６金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１７DataGridViewTextBoxColumn1
        '
        Me.手当１７DataGridViewTextBoxColumn1.DataPropertyName = "手当１７"
        Me.手当１７DataGridViewTextBoxColumn1.HeaderText = "手当１７"
        Me.手当１７DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１７DataGridViewTextBoxColumn1.Name = "手当１７DataGridViewTextBoxColumn1"
        Me.手当１７DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１７金額DataGridViewTextBoxColumn1
        '
        Me.手当１７金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１７金額"
        Me.手当１７金額DataGridViewTextBoxColumn1.HeaderText = "手当１７金額"
        Me.手当１７金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１７金額DataGridViewTextBoxColumn1.Name = "手当１７金額DataGridViewTextBoxColumn1"
        Me.手当１７金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１８DataGridViewTextBoxColumn1
        '
        Me.手当１８DataGridViewTextBoxColumn1.DataPropertyName = "手当１８"
        Me.手当１８DataGridViewTextBoxColumn1.HeaderText = "手当１８"
        Me.手当１８DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１８DataGridViewTextBoxColumn1.Name = "手当１８DataGridViewTextBoxColumn1"
        Me.手当１８DataGridViewTextBoxColumn1.Width = 80
        '
        '手当１８金額DataGridViewTextBoxColumn1
        '
        Me.手当１８金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１８金額"
        Me.手当１８金額DataGridViewTextBoxColumn1.HeaderText = "手当１８金額"
        Me.手当１８金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１８金額DataGridViewTextBoxColumn1.Name = "手当１８金額DataGridViewTextBoxColumn1"
        Me.手当１８金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当１９DataGridViewTextBoxColumn1
        '
        Me.手当１９DataGridViewTextBoxColumn1.DataPropertyName = "手当１９"
        Me.手当１９DataGridViewTextBoxColumn1.HeaderText = "手当１９"
        Me.手当１９DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１９DataGridViewTextBoxColumn1.Name = "手当１９DataGridViewTextBoxColumn1"
        Me.手当１９DataGridViewTextBoxColumn1.Width = 125
        '
        '手当１９金額DataGridViewTextBoxColumn1
        '
        Me.手当１９金額DataGridViewTextBoxColumn1.DataPropertyName = "手当１９金額"
        Me.手当１９金額DataGridViewTextBoxColumn1.HeaderText = "手当１９金額"
        Me.手当１９金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当１９金額DataGridViewTextBoxColumn1.Name = "手当１９金額DataGridViewTextBoxColumn1"
        Me.手当１９金額DataGridViewTextBoxColumn1.Width = 60
        '
        '手当２０DataGridViewTextBoxColumn1
        '
        Me.手当２０DataGridViewTextBoxColumn1.DataPropertyName = "手当２０"
        Me.手当２０DataGridViewTextBoxColumn1.HeaderText = "手当２０"
        Me.手当２０DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当２０DataGridViewTextBoxColumn1.Name = "手当２０DataGridViewTextBoxColumn1"
        Me.手当２０DataGridViewTextBoxColumn1.Width = 125
        '
        '手当２０金額DataGridViewTextBoxColumn1
        '
        Me.手当２０金額DataGridViewTextBoxColumn1.DataPropertyName = "手当２０金額"
        Me.手当２０金額DataGridViewTextBoxColumn1.HeaderText = "手当２０金額"
        Me.手当２０金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.手当２０金額DataGridViewTextBoxColumn1.Name = "手当２０金額DataGridViewTextBoxColumn1"
        Me.手当２０金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１DataGridViewTextBoxColumn1
        '
        Me.控除１DataGridViewTextBoxColumn1.DataPropertyName = "控除１"
        Me.控除１DataGridViewTextBoxColumn1.HeaderText = "控除１"
        Me.控除１DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１DataGridViewTextBoxColumn1.Name = "控除１DataGridViewTextBoxColumn1"
        Me.控除１DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１金額DataGridViewTextBoxColumn1
        '
        Me.控除１金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１金額"
        Me.控除１金額DataGridViewTextBoxColumn1.HeaderText = "控除１" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除１金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１金額DataGridViewTextBoxColumn1.Name = "控除１金額DataGridViewTextBoxColumn1"
        Me.控除１金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除２DataGridViewTextBoxColumn1
        '
        Me.控除２DataGridViewTextBoxColumn1.DataPropertyName = "控除２"
        Me.控除２DataGridViewTextBoxColumn1.HeaderText = "控除２"
        Me.控除２DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除２DataGridViewTextBoxColumn1.Name = "控除２DataGridViewTextBoxColumn1"
        Me.控除２DataGridViewTextBoxColumn1.Width = 80
        '
        '控除２金額DataGridViewTextBoxColumn1
        '
        Me.控除２金額DataGridViewTextBoxColumn1.DataPropertyName = "控除２金額"
        Me.控除２金額DataGridViewTextBoxColumn1.HeaderText = "控除２" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除２金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除２金額DataGridViewTextBoxColumn1.Name = "控除２金額DataGridViewTextBoxColumn1"
        Me.控除２金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除３DataGridViewTextBoxColumn1
        '
        Me.控除３DataGridViewTextBoxColumn1.DataPropertyName = "控除３"
        Me.控除３DataGridViewTextBoxColumn1.HeaderText = "控除３"
        Me.控除３DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除３DataGridViewTextBoxColumn1.Name = "控除３DataGridViewTextBoxColumn1"
        Me.控除３DataGridViewTextBoxColumn1.Width = 80
        '
        '控除３金額DataGridViewTextBoxColumn1
        '
        Me.控除３金額DataGridViewTextBoxColumn1.DataPropertyName = "控除３金額"
        Me.控除３金額DataGridViewTextBoxColumn1.HeaderText = "控除３" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除３金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除３金額DataGridViewTextBoxColumn1.Name = "控除３金額DataGridViewTextBoxColumn1"
        Me.控除３金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除４DataGridViewTextBoxColumn1
        '
        Me.控除４DataGridViewTextBoxColumn1.DataPropertyName = "控除４"
        Me.控除４DataGridViewTextBoxColumn1.HeaderText = "控除４"
        Me.控除４DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除４DataGridViewTextBoxColumn1.Name = "控除４DataGridViewTextBoxColumn1"
        Me.控除４DataGridViewTextBoxColumn1.Width = 80
        '
        '控除４金額DataGridViewTextBoxColumn1
        '
        Me.控除４金額DataGridViewTextBoxColumn1.DataPropertyName = "控除４金額"
        Me.控除４金額DataGridViewTextBoxColumn1.HeaderText = "控除４" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除４金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除４金額DataGridViewTextBoxColumn1.Name = "控除４金額DataGridViewTextBoxColumn1"
        Me.控除４金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除５DataGridViewTextBoxColumn1
        '
        Me.控除５DataGridViewTextBoxColumn1.DataPropertyName = "控除５"
        Me.控除５DataGridViewTextBoxColumn1.HeaderText = "控除５"
        Me.控除５DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除５DataGridViewTextBoxColumn1.Name = "控除５DataGridViewTextBoxColumn1"
        Me.控除５DataGridViewTextBoxColumn1.Width = 80
        '
        '控除５金額DataGridViewTextBoxColumn1
        '
        Me.控除５金額DataGridViewTextBoxColumn1.DataPropertyName = "控除５金額"
        Me.控除５金額DataGridViewTextBoxColumn1.HeaderText = "控除５" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除５金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除５金額DataGridViewTextBoxColumn1.Name = "控除５金額DataGridViewTextBoxColumn1"
        Me.控除５金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除６DataGridViewTextBoxColumn1
        '
        Me.控除６DataGridViewTextBoxColumn1.DataPropertyName = "控除６"
        Me.控除６DataGridViewTextBoxColumn1.HeaderText = "控除６"
        Me.控除６DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除６DataGridViewTextBoxColumn1.Name = "控除６DataGridViewTextBoxColumn1"
        Me.控除６DataGridViewTextBoxColumn1.Width = 80
        '
        '控除６金額DataGridViewTextBoxColumn1
        '
        Me.控除６金額DataGridViewTextBoxColumn1.DataPropertyName = "控除６金額"
        Me.控除６金額DataGridViewTextBoxColumn1.HeaderText = "控除６" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除６金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除６金額DataGridViewTextBoxColumn1.Name = "控除６金額DataGridViewTextBoxColumn1"
        Me.控除６金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除７DataGridViewTextBoxColumn1
        '
        Me.控除７DataGridViewTextBoxColumn1.DataPropertyName = "控除７"
        Me.控除７DataGridViewTextBoxColumn1.HeaderText = "控除７"
        Me.控除７DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除７DataGridViewTextBoxColumn1.Name = "控除７DataGridViewTextBoxColumn1"
        Me.控除７DataGridViewTextBoxColumn1.Width = 80
        '
        '控除７金額DataGridViewTextBoxColumn1
        '
        Me.控除７金額DataGridViewTextBoxColumn1.DataPropertyName = "控除７金額"
        Me.控除７金額DataGridViewTextBoxColumn1.HeaderText = "控除７" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除７金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除７金額DataGridViewTextBoxColumn1.Name = "控除７金額DataGridViewTextBoxColumn1"
        Me.控除７金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除８DataGridViewTextBoxColumn1
        '
        Me.控除８DataGridViewTextBoxColumn1.DataPropertyName = "控除８"
        Me.控除８DataGridViewTextBoxColumn1.HeaderText = "控除８"
        Me.控除８DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除８DataGridViewTextBoxColumn1.Name = "控除８DataGridViewTextBoxColumn1"
        Me.控除８DataGridViewTextBoxColumn1.Width = 80
        '
        '控除８金額DataGridViewTextBoxColumn1
        '
        Me.控除８金額DataGridViewTextBoxColumn1.DataPropertyName = "控除８金額"
        Me.控除８金額DataGridViewTextBoxColumn1.HeaderText = "控除８" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除８金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除８金額DataGridViewTextBoxColumn1.Name = "控除８金額DataGridViewTextBoxColumn1"
        Me.控除８金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除９DataGridViewTextBoxColumn1
        '
        Me.控除９DataGridViewTextBoxColumn1.DataPropertyName = "控除９"
        Me.控除９DataGridViewTextBoxColumn1.HeaderText = "控除９"
        Me.控除９DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除９DataGridViewTextBoxColumn1.Name = "控除９DataGridViewTextBoxColumn1"
        Me.控除９DataGridViewTextBoxColumn1.Width = 80
        '
        '控除９金額DataGridViewTextBoxColumn1
        '
        Me.控除９金額DataGridViewTextBoxColumn1.DataPropertyName = "控除９金額"
        Me.控除９金額DataGridViewTextBoxColumn1.HeaderText = "控除９" & Global.Microsoft.VisualBasic.ChrW(12288) & "金額"
        Me.控除９金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除９金額DataGridViewTextBoxColumn1.Name = "控除９金額DataGridViewTextBoxColumn1"
        Me.控除９金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１０DataGridViewTextBoxColumn1
        '
        Me.控除１０DataGridViewTextBoxColumn1.DataPropertyName = "控除１０"
        Me.控除１０DataGridViewTextBoxColumn1.HeaderText = "控除１０"
        Me.控除１０DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１０DataGridViewTextBoxColumn1.Name = "控除１０DataGridViewTextBoxColumn1"
        Me.控除１０DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１０金額DataGridViewTextBoxColumn1
        '
        Me.控除１０金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１０金額"
        Me.控除１０金額DataGridViewTextBoxColumn1.HeaderText = "控除１０金額"
        Me.控除１０金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１０金額DataGridViewTextBoxColumn1.Name = "控除１０金額DataGridViewTextBoxColumn1"
        Me.控除１０金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１１DataGridViewTextBoxColumn1
        '
        Me.控除１１DataGridViewTextBoxColumn1.DataPropertyName = "控除１１"
        Me.控除１１DataGridViewTextBoxColumn1.HeaderText = "控除１１"
        Me.控除１１DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１１DataGridViewTextBoxColumn1.Name = "控除１１DataGridViewTextBoxColumn1"
        Me.控除１１DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１１金額DataGridViewTextBoxColumn1
        '
        Me.控除１１金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１１金額"
        Me.控除１１金額DataGridViewTextBoxColumn1.HeaderText = "控除１１金額"
        Me.控除１１金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１１金額DataGridViewTextBoxColumn1.Name = "控除１１金額DataGridViewTextBoxColumn1"
        Me.控除１１金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１２DataGridViewTextBoxColumn1
        '
        Me.控除１２DataGridViewTextBoxColumn1.DataPropertyName = "控除１２"
        Me.控除１２DataGridViewTextBoxColumn1.HeaderText = "控除１２"
        Me.控除１２DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１２DataGridViewTextBoxColumn1.Name = "控除１２DataGridViewTextBoxColumn1"
        Me.控除１２DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１２金額DataGridViewTextBoxColumn1
        '
        Me.控除１２金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１２金額"
        Me.控除１２金額DataGridViewTextBoxColumn1.HeaderText = "控除１２金額"
        Me.控除１２金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１２金額DataGridViewTextBoxColumn1.Name = "控除１２金額DataGridViewTextBoxColumn1"
        Me.控除１２金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１３DataGridViewTextBoxColumn1
        '
        Me.控除１３DataGridViewTextBoxColumn1.DataPropertyName = "控除１３"
        Me.控除１３DataGridViewTextBoxColumn1.HeaderText = "控除１３"
        Me.控除１３DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１３DataGridViewTextBoxColumn1.Name = "控除１３DataGridViewTextBoxColumn1"
        Me.控除１３DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１３金額DataGridViewTextBoxColumn1
        '
        Me.控除１３金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１３金額"
        Me.控除１３金額DataGridViewTextBoxColumn1.HeaderText = "控除１３金額"
        Me.控除１３金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１３金額DataGridViewTextBoxColumn1.Name = "控除１３金額DataGridViewTextBoxColumn1"
        Me.控除１３金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１４DataGridViewTextBoxColumn1
        '
        Me.控除１４DataGridViewTextBoxColumn1.DataPropertyName = "控除１４"
        Me.控除１４DataGridViewTextBoxColumn1.HeaderText = "控除１４"
        Me.控除１４DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１４DataGridViewTextBoxColumn1.Name = "控除１４DataGridViewTextBoxColumn1"
        Me.控除１４DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１４金額DataGridViewTextBoxColumn1
        '
        Me.控除１４金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１４金額"
        Me.控除１４金額DataGridViewTextBoxColumn1.HeaderText = "控除１４金額"
        Me.控除１４金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１４金額DataGridViewTextBoxColumn1.Name = "控除１４金額DataGridViewTextBoxColumn1"
        Me.控除１４金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１５DataGridViewTextBoxColumn1
        '
        Me.控除１５DataGridViewTextBoxColumn1.DataPropertyName = "控除１５"
        Me.控除１５DataGridViewTextBoxColumn1.HeaderText = "控除１５"
        Me.控除１５DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１５DataGridViewTextBoxColumn1.Name = "控除１５DataGridViewTextBoxColumn1"
        Me.控除１５DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１５金額DataGridViewTextBoxColumn1
        '
        Me.控除１５金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１５金額"
        Me.控除１５金額DataGridViewTextBoxColumn1.HeaderText = "控除１５金額"
        Me.控除１５金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１５金額DataGridViewTextBoxColumn1.Name = "控除１５金額DataGridViewTextBoxColumn1"
        Me.控除１５金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１６DataGridViewTextBoxColumn1
        '
        Me.控除１６DataGridViewTextBoxColumn1.DataPropertyName = "控除１６"
        Me.控除１６DataGridViewTextBoxColumn1.HeaderText = "控除１６"
        Me.控除１６DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１６DataGridViewTextBoxColumn1.Name = "控除１６DataGridViewTextBoxColumn1"
        Me.控除１６DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１６金額DataGridViewTextBoxColumn1
        '
        Me.控除１６金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１６金額"
        Me.控除１６金額DataGridViewTextBoxColumn1.HeaderText = "控除１６金額"
        Me.控除１６金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１６金額DataGridViewTextBoxColumn1.Name = "控除１６金額DataGridViewTextBoxColumn1"
        Me.控除１６金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１７DataGridViewTextBoxColumn1
        '
        Me.控除１７DataGridViewTextBoxColumn1.DataPropertyName = "控除１７"
        Me.控除１７DataGridViewTextBoxColumn1.HeaderText = "控除１７"
        Me.控除１７DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１７DataGridViewTextBoxColumn1.Name = "控除１７DataGridViewTextBoxColumn1"
        Me.控除１７DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１７金額DataGridViewTextBoxColumn1
        '
        Me.控除１７金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１７金額"
        Me.控除１７金額DataGridViewTextBoxColumn1.HeaderText = "控除１７金額"
        Me.控除１７金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１７金額DataGridViewTextBoxColumn1.Name = "控除１７金額DataGridViewTextBoxColumn1"
        Me.控除１７金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１８DataGridViewTextBoxColumn1
        '
        Me.控除１８DataGridViewTextBoxColumn1.DataPropertyName = "控除１８"
        Me.控除１８DataGridViewTextBoxColumn1.HeaderText = "控除１８"
        Me.控除１８DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１８DataGridViewTextBoxColumn1.Name = "控除１８DataGridViewTextBoxColumn1"
        Me.控除１８DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１８金額DataGridViewTextBoxColumn1
        '
        Me.控除１８金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１８金額"
        Me.控除１８金額DataGridViewTextBoxColumn1.HeaderText = "控除１８金額"
        Me.控除１８金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１８金額DataGridViewTextBoxColumn1.Name = "控除１８金額DataGridViewTextBoxColumn1"
        Me.控除１８金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除１９DataGridViewTextBoxColumn1
        '
        Me.控除１９DataGridViewTextBoxColumn1.DataPropertyName = "控除１９"
        Me.控除１９DataGridViewTextBoxColumn1.HeaderText = "控除１９"
        Me.控除１９DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１９DataGridViewTextBoxColumn1.Name = "控除１９DataGridViewTextBoxColumn1"
        Me.控除１９DataGridViewTextBoxColumn1.Width = 80
        '
        '控除１９金額DataGridViewTextBoxColumn1
        '
        Me.控除１９金額DataGridViewTextBoxColumn1.DataPropertyName = "控除１９金額"
        Me.控除１９金額DataGridViewTextBoxColumn1.HeaderText = "控除１９金額"
        Me.控除１９金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除１９金額DataGridViewTextBoxColumn1.Name = "控除１９金額DataGridViewTextBoxColumn1"
        Me.控除１９金額DataGridViewTextBoxColumn1.Width = 60
        '
        '控除２０DataGridViewTextBoxColumn1
        '
        Me.控除２０DataGridViewTextBoxColumn1.DataPropertyName = "控除２０"
        Me.控除２０DataGridViewTextBoxColumn1.HeaderText = "控除２０"
        Me.控除２０DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除２０DataGridViewTextBoxColumn1.Name = "控除２０DataGridViewTextBoxColumn1"
        Me.控除２０DataGridViewTextBoxColumn1.Width = 80
        '
        '控除２０金額DataGridViewTextBoxColumn1
        '
        Me.控除２０金額DataGridViewTextBoxColumn1.DataPropertyName = "控除２０金額"
        Me.控除２０金額DataGridViewTextBoxColumn1.HeaderText = "控除２０金額"
        Me.控除２０金額DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.控除２０金額DataGridViewTextBoxColumn1.Name = "控除２０金額DataGridViewTextBoxColumn1"
        Me.控除２０金額DataGridViewTextBoxColumn1.Width = 60
        '
        '銀行コードDataGridViewTextBoxColumn1
        '
        Me.銀行コードDataGridViewTextBoxColumn1.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn1.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.銀行コードDataGridViewTextBoxColumn1.Name = "銀行コードDataGridViewTextBoxColumn1"
        Me.銀行コードDataGridViewTextBoxColumn1.Width = 60
        '
        '支店コードDataGridViewTextBoxColumn1
        '
        Me.支店コードDataGridViewTextBoxColumn1.DataPropertyName = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn1.HeaderText = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.支店コードDataGridViewTextBoxColumn1.Name = "支店コードDataGridViewTextBoxColumn1"
        Me.支店コードDataGridViewTextBoxColumn1.Width = 60
        '
        '本籍DataGridViewTextBoxColumn1
        '
        Me.本籍DataGridViewTextBoxColumn1.DataPropertyName = "本籍"
        Me.本籍DataGridViewTextBoxColumn1.HeaderText = "本籍"
        Me.本籍DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.本籍DataGridViewTextBoxColumn1.Name = "本籍DataGridViewTextBoxColumn1"
        Me.本籍DataGridViewTextBoxColumn1.Width = 125
        '
        '年初居住地DataGridViewTextBoxColumn1
        '
        Me.年初居住地DataGridViewTextBoxColumn1.DataPropertyName = "年初居住地"
        Me.年初居住地DataGridViewTextBoxColumn1.HeaderText = "年初居住地"
        Me.年初居住地DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.年初居住地DataGridViewTextBoxColumn1.Name = "年初居住地DataGridViewTextBoxColumn1"
        Me.年初居住地DataGridViewTextBoxColumn1.Width = 125
        '
        '明細コードDataGridViewTextBoxColumn1
        '
        Me.明細コードDataGridViewTextBoxColumn1.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn1.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn1.Name = "明細コードDataGridViewTextBoxColumn1"
        Me.明細コードDataGridViewTextBoxColumn1.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn1.Width = 60
        '
        '入力日DataGridViewTextBoxColumn1
        '
        Me.入力日DataGridViewTextBoxColumn1.DataPropertyName = "入力日"
        Me.入力日DataGridViewTextBoxColumn1.HeaderText = "入力日"
        Me.入力日DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.入力日DataGridViewTextBoxColumn1.Name = "入力日DataGridViewTextBoxColumn1"
        Me.入力日DataGridViewTextBoxColumn1.Width = 125
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Green
        Me.削除Button.Location = New System.Drawing.Point(396, 12)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 1033
        Me.削除Button.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '給与Button
        '
        Me.給与Button.ForeColor = System.Drawing.Color.Green
        Me.給与Button.Location = New System.Drawing.Point(492, 12)
        Me.給与Button.Name = "給与Button"
        Me.給与Button.Size = New System.Drawing.Size(90, 30)
        Me.給与Button.TabIndex = 1038
        Me.給与Button.Text = "給与"
        Me.ToolTip1.SetToolTip(Me.給与Button, "給与")
        Me.給与Button.UseVisualStyleBackColor = True
        '
        'Q給与台帳TableAdapter
        '
        Me.Q給与台帳TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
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
        'T社員給与情報マスター累積TableAdapter
        '
        Me.T社員給与情報マスター累積TableAdapter.ClearBeforeFill = True
        '
        'T社員給与情報マスターBindingSource
        '
        Me.T社員給与情報マスターBindingSource.DataMember = "T社員給与情報マスター"
        Me.T社員給与情報マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T社員給与情報マスターTableAdapter
        '
        Me.T社員給与情報マスターTableAdapter.ClearBeforeFill = True
        '
        '年度ComboBox
        '
        Me.年度ComboBox.DataSource = Me.Q給与台帳年度BindingSource
        Me.年度ComboBox.DisplayMember = "年度"
        Me.年度ComboBox.DropDownWidth = 90
        Me.年度ComboBox.FormattingEnabled = True
        Me.年度ComboBox.Location = New System.Drawing.Point(1016, 55)
        Me.年度ComboBox.MaxDropDownItems = 32
        Me.年度ComboBox.Name = "年度ComboBox"
        Me.年度ComboBox.Size = New System.Drawing.Size(90, 23)
        Me.年度ComboBox.TabIndex = 1036
        '
        'Q給与台帳年度BindingSource
        '
        Me.Q給与台帳年度BindingSource.DataMember = "Q給与台帳年度"
        Me.Q給与台帳年度BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '社員番号ComboBox
        '
        Me.社員番号ComboBox.DataSource = Me.Q社員マスターコンボBindingSource
        Me.社員番号ComboBox.DisplayMember = "社員番号"
        Me.社員番号ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.社員番号ComboBox.DropDownWidth = 200
        Me.社員番号ComboBox.FormattingEnabled = True
        Me.社員番号ComboBox.Location = New System.Drawing.Point(734, 55)
        Me.社員番号ComboBox.MaxDropDownItems = 32
        Me.社員番号ComboBox.Name = "社員番号ComboBox"
        Me.社員番号ComboBox.Size = New System.Drawing.Size(87, 23)
        Me.社員番号ComboBox.TabIndex = 1035
        '
        'Q社員マスターコンボBindingSource
        '
        Me.Q社員マスターコンボBindingSource.DataMember = "Q社員マスターコンボ"
        Me.Q社員マスターコンボBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '氏名TextBox
        '
        Me.氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターコンボBindingSource, "氏名", True))
        Me.氏名TextBox.Location = New System.Drawing.Point(827, 55)
        Me.氏名TextBox.Name = "氏名TextBox"
        Me.氏名TextBox.Size = New System.Drawing.Size(183, 22)
        Me.氏名TextBox.TabIndex = 1034
        '
        '月分ComboBox
        '
        Me.月分ComboBox.DataSource = Me.Q給与台帳月分BindingSource
        Me.月分ComboBox.DisplayMember = "月分"
        Me.月分ComboBox.DropDownWidth = 122
        Me.月分ComboBox.FormattingEnabled = True
        Me.月分ComboBox.Location = New System.Drawing.Point(1112, 55)
        Me.月分ComboBox.MaxDropDownItems = 32
        Me.月分ComboBox.Name = "月分ComboBox"
        Me.月分ComboBox.Size = New System.Drawing.Size(122, 23)
        Me.月分ComboBox.TabIndex = 1037
        '
        'Q給与台帳月分BindingSource
        '
        Me.Q給与台帳月分BindingSource.DataMember = "Q給与台帳月分"
        Me.Q給与台帳月分BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員マスターコンボTableAdapter
        '
        Me.Q社員マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q給与台帳年度TableAdapter
        '
        Me.Q給与台帳年度TableAdapter.ClearBeforeFill = True
        '
        'Q給与台帳月分TableAdapter
        '
        Me.Q給与台帳月分TableAdapter.ClearBeforeFill = True
        '
        '抽出条件Label
        '
        Me.抽出条件Label.AutoSize = True
        Me.抽出条件Label.ForeColor = System.Drawing.Color.Green
        Me.抽出条件Label.Location = New System.Drawing.Point(653, 58)
        Me.抽出条件Label.Name = "抽出条件Label"
        Me.抽出条件Label.Size = New System.Drawing.Size(75, 15)
        Me.抽出条件Label.TabIndex = 1039
        Me.抽出条件Label.Text = "抽出条件："
        '
        '給与台帳
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.抽出条件Label)
        Me.Controls.Add(Me.給与Button)
        Me.Controls.Add(Me.T社員給与情報マスター累積DataGridView)
        Me.Controls.Add(Me.月分ComboBox)
        Me.Controls.Add(Me.年度ComboBox)
        Me.Controls.Add(Me.社員番号ComboBox)
        Me.Controls.Add(Me.氏名TextBox)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件数Label)
        Me.Controls.Add(Me.抽出Button)
        Me.Controls.Add(Me.抽出解除Button)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.社員情報Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.Q給与台帳BindingNavigator)
        Me.Controls.Add(Me.Q給与台帳DataGridView)
        Me.Name = "給与台帳"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "給与台帳"
        Me.ToolTip1.SetToolTip(Me, "給与台帳")
        CType(Me.Q給与台帳BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q給与台帳BindingNavigator.ResumeLayout(False)
        Me.Q給与台帳BindingNavigator.PerformLayout()
        CType(Me.Q給与台帳BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員給与情報マスター累積DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員給与情報マスター累積BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q給与台帳DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員給与情報マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q給与台帳年度BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q給与台帳月分BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
