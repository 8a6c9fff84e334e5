<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 人事考課入力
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
        Dim 備考Label As System.Windows.Forms.Label
        Dim ランキングLabel As System.Windows.Forms.Label
        Dim 年月日Label As System.Windows.Forms.Label
        Dim 明細コードLabel As System.Windows.Forms.Label
        Dim 社員番号Label As System.Windows.Forms.Label
        Dim 件Label As System.Windows.Forms.Label
        Dim 最終コードLabel As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 時刻Label As System.Windows.Forms.Label
        Dim 日付Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(人事考課入力))
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.項目３表題TextBox = New System.Windows.Forms.TextBox()
        Me.Q人事考課BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.項目２表題TextBox = New System.Windows.Forms.TextBox()
        Me.Q人事考課BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.項目１表題TextBox = New System.Windows.Forms.TextBox()
        Me.Q人事考課BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.備考TextBox = New System.Windows.Forms.TextBox()
        Me.T人事考課BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.項目３TextBox = New System.Windows.Forms.TextBox()
        Me.項目２TextBox = New System.Windows.Forms.TextBox()
        Me.項目１TextBox = New System.Windows.Forms.TextBox()
        Me.明細コードTextBox = New System.Windows.Forms.TextBox()
        Me.年月日TextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.削除Button = New System.Windows.Forms.Button()
        Me.検索Button = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.Q人事考課TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q人事考課TableAdapter()
        Me.氏名TextBox = New System.Windows.Forms.TextBox()
        Me.Q社員マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.社員番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.Q社員マスターコンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターコンボTableAdapter()
        Me.T人事考課TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T人事考課TableAdapter()
        Me.TableAdapterManager = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.最終コードTextBox = New System.Windows.Forms.TextBox()
        Me.Q人事考課最終BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.社員番号件数TextBox = New System.Windows.Forms.TextBox()
        Me.Q人事考課件数BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.T社員マスターBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T社員マスターBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Q人事考課件数BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q人事考課件数TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q人事考課件数TableAdapter()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.本日曜日TextBox = New System.Windows.Forms.TextBox()
        Me.現在時刻TextBox = New System.Windows.Forms.TextBox()
        Me.本日日付TextBox = New System.Windows.Forms.TextBox()
        Me.Q人事考課最終TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q人事考課最終TableAdapter()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ランキングComboBox = New System.Windows.Forms.ComboBox()
        Me.Tその他コンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Tその他コンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Tその他コンボTableAdapter()
        備考Label = New System.Windows.Forms.Label()
        ランキングLabel = New System.Windows.Forms.Label()
        年月日Label = New System.Windows.Forms.Label()
        明細コードLabel = New System.Windows.Forms.Label()
        社員番号Label = New System.Windows.Forms.Label()
        件Label = New System.Windows.Forms.Label()
        最終コードLabel = New System.Windows.Forms.Label()
        入力日Label = New System.Windows.Forms.Label()
        時刻Label = New System.Windows.Forms.Label()
        日付Label = New System.Windows.Forms.Label()
        CType(Me.Q人事考課BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q人事考課BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q人事考課BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T人事考課BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q人事考課最終BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q人事考課件数BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員マスターBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T社員マスターBindingNavigator.SuspendLayout()
        CType(Me.Q人事考課件数BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '備考Label
        '
        備考Label.AutoSize = True
        備考Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        備考Label.ForeColor = System.Drawing.Color.Green
        備考Label.Location = New System.Drawing.Point(324, 94)
        備考Label.Name = "備考Label"
        備考Label.Size = New System.Drawing.Size(40, 15)
        備考Label.TabIndex = 948
        備考Label.Text = "備考:"
        '
        'ランキングLabel
        '
        ランキングLabel.AutoSize = True
        ランキングLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ランキングLabel.ForeColor = System.Drawing.Color.Green
        ランキングLabel.Location = New System.Drawing.Point(29, 177)
        ランキングLabel.Name = "ランキングLabel"
        ランキングLabel.Size = New System.Drawing.Size(66, 15)
        ランキングLabel.TabIndex = 943
        ランキングLabel.Text = "ランキング:"
        '
        '年月日Label
        '
        年月日Label.AutoSize = True
        年月日Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        年月日Label.ForeColor = System.Drawing.Color.Green
        年月日Label.Location = New System.Drawing.Point(38, 149)
        年月日Label.Name = "年月日Label"
        年月日Label.Size = New System.Drawing.Size(55, 15)
        年月日Label.TabIndex = 942
        年月日Label.Text = "年月日:"
        '
        '明細コードLabel
        '
        明細コードLabel.AutoSize = True
        明細コードLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        明細コードLabel.ForeColor = System.Drawing.Color.Green
        明細コードLabel.Location = New System.Drawing.Point(22, 92)
        明細コードLabel.Name = "明細コードLabel"
        明細コードLabel.Size = New System.Drawing.Size(73, 15)
        明細コードLabel.TabIndex = 940
        明細コードLabel.Text = "明細コード:"
        '
        '社員番号Label
        '
        社員番号Label.AutoSize = True
        社員番号Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        社員番号Label.ForeColor = System.Drawing.Color.Green
        社員番号Label.Location = New System.Drawing.Point(25, 121)
        社員番号Label.Name = "社員番号Label"
        社員番号Label.Size = New System.Drawing.Size(70, 15)
        社員番号Label.TabIndex = 938
        社員番号Label.Text = "社員番号:"
        '
        '件Label
        '
        件Label.AutoSize = True
        件Label.ForeColor = System.Drawing.Color.Green
        件Label.Location = New System.Drawing.Point(76, 594)
        件Label.Name = "件Label"
        件Label.Size = New System.Drawing.Size(22, 15)
        件Label.TabIndex = 967
        件Label.Text = "件"
        '
        '最終コードLabel
        '
        最終コードLabel.AutoSize = True
        最終コードLabel.ForeColor = System.Drawing.Color.Green
        最終コードLabel.Location = New System.Drawing.Point(639, 114)
        最終コードLabel.Name = "最終コードLabel"
        最終コードLabel.Size = New System.Drawing.Size(73, 15)
        最終コードLabel.TabIndex = 966
        最終コードLabel.Text = "最終コード:"
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.ForeColor = System.Drawing.Color.Green
        入力日Label.Location = New System.Drawing.Point(540, 595)
        入力日Label.Name = "入力日Label"
        入力日Label.Size = New System.Drawing.Size(55, 15)
        入力日Label.TabIndex = 972
        入力日Label.Text = "入力日:"
        '
        '時刻Label
        '
        時刻Label.AutoSize = True
        時刻Label.ForeColor = System.Drawing.Color.Green
        時刻Label.Location = New System.Drawing.Point(489, 2)
        時刻Label.Name = "時刻Label"
        時刻Label.Size = New System.Drawing.Size(40, 15)
        時刻Label.TabIndex = 977
        時刻Label.Text = "時刻:"
        時刻Label.Visible = False
        '
        '日付Label
        '
        日付Label.AutoSize = True
        日付Label.ForeColor = System.Drawing.Color.Green
        日付Label.Location = New System.Drawing.Point(609, 2)
        日付Label.Name = "日付Label"
        日付Label.Size = New System.Drawing.Size(40, 15)
        日付Label.TabIndex = 973
        日付Label.Text = "日付:"
        日付Label.Visible = False
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(689, 17)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 937
        Me.閉じるButton.Text = "閉じる"
        Me.ToolTip1.SetToolTip(Me.閉じるButton, "閉じる")
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        '項目３表題TextBox
        '
        Me.項目３表題TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.項目３表題TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.項目３表題TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q人事考課BindingSource2, "項目３表題", True))
        Me.項目３表題TextBox.ForeColor = System.Drawing.Color.Green
        Me.項目３表題TextBox.Location = New System.Drawing.Point(5, 261)
        Me.項目３表題TextBox.Name = "項目３表題TextBox"
        Me.項目３表題TextBox.Size = New System.Drawing.Size(90, 15)
        Me.項目３表題TextBox.TabIndex = 953
        Me.項目３表題TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Q人事考課BindingSource2
        '
        Me.Q人事考課BindingSource2.DataMember = "Q人事考課"
        Me.Q人事考課BindingSource2.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '項目２表題TextBox
        '
        Me.項目２表題TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.項目２表題TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.項目２表題TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q人事考課BindingSource1, "項目２表題", True))
        Me.項目２表題TextBox.ForeColor = System.Drawing.Color.Green
        Me.項目２表題TextBox.Location = New System.Drawing.Point(5, 233)
        Me.項目２表題TextBox.Name = "項目２表題TextBox"
        Me.項目２表題TextBox.Size = New System.Drawing.Size(90, 15)
        Me.項目２表題TextBox.TabIndex = 952
        Me.項目２表題TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Q人事考課BindingSource1
        '
        Me.Q人事考課BindingSource1.DataMember = "Q人事考課"
        Me.Q人事考課BindingSource1.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '項目１表題TextBox
        '
        Me.項目１表題TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.項目１表題TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.項目１表題TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q人事考課BindingSource, "項目１表題", True))
        Me.項目１表題TextBox.ForeColor = System.Drawing.Color.Green
        Me.項目１表題TextBox.Location = New System.Drawing.Point(5, 205)
        Me.項目１表題TextBox.Name = "項目１表題TextBox"
        Me.項目１表題TextBox.Size = New System.Drawing.Size(90, 15)
        Me.項目１表題TextBox.TabIndex = 951
        Me.項目１表題TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Q人事考課BindingSource
        '
        Me.Q人事考課BindingSource.DataMember = "Q人事考課"
        Me.Q人事考課BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '備考TextBox
        '
        Me.備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "備考", True))
        Me.備考TextBox.Location = New System.Drawing.Point(336, 140)
        Me.備考TextBox.Multiline = True
        Me.備考TextBox.Name = "備考TextBox"
        Me.備考TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.備考TextBox.Size = New System.Drawing.Size(462, 472)
        Me.備考TextBox.TabIndex = 6
        '
        'T人事考課BindingSource
        '
        Me.T人事考課BindingSource.DataMember = "T人事考課"
        Me.T人事考課BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '項目３TextBox
        '
        Me.項目３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "項目３", True))
        Me.項目３TextBox.Location = New System.Drawing.Point(101, 258)
        Me.項目３TextBox.Name = "項目３TextBox"
        Me.項目３TextBox.Size = New System.Drawing.Size(100, 22)
        Me.項目３TextBox.TabIndex = 5
        '
        '項目２TextBox
        '
        Me.項目２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "項目２", True))
        Me.項目２TextBox.Location = New System.Drawing.Point(101, 230)
        Me.項目２TextBox.Name = "項目２TextBox"
        Me.項目２TextBox.Size = New System.Drawing.Size(100, 22)
        Me.項目２TextBox.TabIndex = 4
        '
        '項目１TextBox
        '
        Me.項目１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "項目１", True))
        Me.項目１TextBox.Location = New System.Drawing.Point(101, 202)
        Me.項目１TextBox.Name = "項目１TextBox"
        Me.項目１TextBox.Size = New System.Drawing.Size(100, 22)
        Me.項目１TextBox.TabIndex = 3
        '
        '明細コードTextBox
        '
        Me.明細コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.明細コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "明細コード", True))
        Me.明細コードTextBox.Enabled = False
        Me.明細コードTextBox.Location = New System.Drawing.Point(101, 89)
        Me.明細コードTextBox.Name = "明細コードTextBox"
        Me.明細コードTextBox.Size = New System.Drawing.Size(80, 22)
        Me.明細コードTextBox.TabIndex = 941
        '
        '年月日TextBox
        '
        Me.年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "年月日", True))
        Me.年月日TextBox.Location = New System.Drawing.Point(101, 146)
        Me.年月日TextBox.Name = "年月日TextBox"
        Me.年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.年月日TextBox.TabIndex = 1
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Green
        Me.削除Button.Location = New System.Drawing.Point(310, 17)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 963
        Me.削除Button.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '検索Button
        '
        Me.検索Button.ForeColor = System.Drawing.Color.Green
        Me.検索Button.Location = New System.Drawing.Point(406, 17)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(90, 30)
        Me.検索Button.TabIndex = 962
        Me.検索Button.Text = "検索"
        Me.ToolTip1.SetToolTip(Me.検索Button, "検索")
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.ForeColor = System.Drawing.Color.Green
        Me.変更Button.Location = New System.Drawing.Point(214, 17)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 961
        Me.変更Button.Text = "変更"
        Me.ToolTip1.SetToolTip(Me.変更Button, "変更")
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Green
        Me.新規登録Button.Location = New System.Drawing.Point(22, 17)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 960
        Me.新規登録Button.Text = "新規登録"
        Me.ToolTip1.SetToolTip(Me.新規登録Button, "新規登録")
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Green
        Me.クリアButton.Location = New System.Drawing.Point(118, 17)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 964
        Me.クリアButton.Text = "クリア"
        Me.ToolTip1.SetToolTip(Me.クリアButton, "クリア")
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        'Q人事考課TableAdapter
        '
        Me.Q人事考課TableAdapter.ClearBeforeFill = True
        '
        '氏名TextBox
        '
        Me.氏名TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.氏名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターコンボBindingSource, "氏名", True))
        Me.氏名TextBox.ForeColor = System.Drawing.Color.Green
        Me.氏名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.氏名TextBox.Location = New System.Drawing.Point(191, 121)
        Me.氏名TextBox.Name = "氏名TextBox"
        Me.氏名TextBox.Size = New System.Drawing.Size(184, 15)
        Me.氏名TextBox.TabIndex = 954
        '
        'Q社員マスターコンボBindingSource
        '
        Me.Q社員マスターコンボBindingSource.DataMember = "Q社員マスターコンボ"
        Me.Q社員マスターコンボBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '社員番号ComboBox
        '
        Me.社員番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "社員番号", True))
        Me.社員番号ComboBox.DataSource = Me.Q社員マスターコンボBindingSource
        Me.社員番号ComboBox.DisplayMember = "社員番号"
        Me.社員番号ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.社員番号ComboBox.DropDownWidth = 200
        Me.社員番号ComboBox.FormattingEnabled = True
        Me.社員番号ComboBox.Location = New System.Drawing.Point(101, 117)
        Me.社員番号ComboBox.MaxDropDownItems = 32
        Me.社員番号ComboBox.Name = "社員番号ComboBox"
        Me.社員番号ComboBox.Size = New System.Drawing.Size(84, 23)
        Me.社員番号ComboBox.TabIndex = 0
        '
        'Q社員マスターコンボTableAdapter
        '
        Me.Q社員マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'T人事考課TableAdapter
        '
        Me.T人事考課TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T人事考課TableAdapter = Me.T人事考課TableAdapter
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
        Me.TableAdapterManager.T通勤経路TableAdapter = Nothing
        Me.TableAdapterManager.T部署マスターTableAdapter1 = Nothing
        Me.TableAdapterManager.T鉄道TableAdapter = Nothing
        Me.TableAdapterManager.T駅名TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(187, 60)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(449, 22)
        Me.キャプションLabel.TabIndex = 965
        Me.キャプションLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '最終コードTextBox
        '
        Me.最終コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.最終コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q人事考課最終BindingSource, "人事考課最終", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.最終コードTextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.最終コードTextBox.Location = New System.Drawing.Point(718, 112)
        Me.最終コードTextBox.Name = "最終コードTextBox"
        Me.最終コードTextBox.Size = New System.Drawing.Size(80, 22)
        Me.最終コードTextBox.TabIndex = 969
        '
        'Q人事考課最終BindingSource
        '
        Me.Q人事考課最終BindingSource.DataMember = "Q人事考課最終"
        Me.Q人事考課最終BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '社員番号件数TextBox
        '
        Me.社員番号件数TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.社員番号件数TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q人事考課件数BindingSource1, "人事考課件数", True))
        Me.社員番号件数TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.社員番号件数TextBox.Location = New System.Drawing.Point(22, 592)
        Me.社員番号件数TextBox.Name = "社員番号件数TextBox"
        Me.社員番号件数TextBox.Size = New System.Drawing.Size(48, 22)
        Me.社員番号件数TextBox.TabIndex = 968
        '
        'Q人事考課件数BindingSource1
        '
        Me.Q人事考課件数BindingSource1.DataMember = "Q人事考課件数"
        Me.Q人事考課件数BindingSource1.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T社員マスターBindingNavigator
        '
        Me.T社員マスターBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T社員マスターBindingNavigator.BindingSource = Me.T人事考課BindingSource
        Me.T社員マスターBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T社員マスターBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T社員マスターBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T社員マスターBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T社員マスターBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T社員マスターBindingNavigatorSaveItem})
        Me.T社員マスターBindingNavigator.Location = New System.Drawing.Point(0, 447)
        Me.T社員マスターBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T社員マスターBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T社員マスターBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T社員マスターBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T社員マスターBindingNavigator.Name = "T社員マスターBindingNavigator"
        Me.T社員マスターBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T社員マスターBindingNavigator.Size = New System.Drawing.Size(848, 27)
        Me.T社員マスターBindingNavigator.TabIndex = 970
        Me.T社員マスターBindingNavigator.Text = "BindingNavigator1"
        Me.T社員マスターBindingNavigator.Visible = False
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
        'T社員マスターBindingNavigatorSaveItem
        '
        Me.T社員マスターBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T社員マスターBindingNavigatorSaveItem.Image = CType(resources.GetObject("T社員マスターBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T社員マスターBindingNavigatorSaveItem.Name = "T社員マスターBindingNavigatorSaveItem"
        Me.T社員マスターBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T社員マスターBindingNavigatorSaveItem.Text = "データの保存"
        '
        'Q人事考課件数BindingSource
        '
        Me.Q人事考課件数BindingSource.DataMember = "Q人事考課件数"
        Me.Q人事考課件数BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q人事考課件数TableAdapter
        '
        Me.Q人事考課件数TableAdapter.ClearBeforeFill = True
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "入力日", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.入力日TextBox.Location = New System.Drawing.Point(600, 592)
        Me.入力日TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(172, 22)
        Me.入力日TextBox.TabIndex = 971
        '
        'Timer1
        '
        '
        '本日曜日TextBox
        '
        Me.本日曜日TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.本日曜日TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日曜日TextBox.ForeColor = System.Drawing.Color.Green
        Me.本日曜日TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日曜日TextBox.Location = New System.Drawing.Point(776, 2)
        Me.本日曜日TextBox.Multiline = True
        Me.本日曜日TextBox.Name = "本日曜日TextBox"
        Me.本日曜日TextBox.Size = New System.Drawing.Size(60, 15)
        Me.本日曜日TextBox.TabIndex = 976
        Me.本日曜日TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '現在時刻TextBox
        '
        Me.現在時刻TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.現在時刻TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.現在時刻TextBox.ForeColor = System.Drawing.Color.Green
        Me.現在時刻TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.現在時刻TextBox.Location = New System.Drawing.Point(535, 2)
        Me.現在時刻TextBox.Name = "現在時刻TextBox"
        Me.現在時刻TextBox.Size = New System.Drawing.Size(66, 15)
        Me.現在時刻TextBox.TabIndex = 975
        Me.現在時刻TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.現在時刻TextBox.Visible = False
        '
        '本日日付TextBox
        '
        Me.本日日付TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.本日日付TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日日付TextBox.ForeColor = System.Drawing.Color.Green
        Me.本日日付TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日日付TextBox.Location = New System.Drawing.Point(655, 2)
        Me.本日日付TextBox.Name = "本日日付TextBox"
        Me.本日日付TextBox.Size = New System.Drawing.Size(115, 15)
        Me.本日日付TextBox.TabIndex = 974
        Me.本日日付TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Q人事考課最終TableAdapter
        '
        Me.Q人事考課最終TableAdapter.ClearBeforeFill = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(32, 292)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 978
        Me.MonthCalendar1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.MonthCalendar1)
        Me.Panel1.Controls.Add(Me.ランキングComboBox)
        Me.Panel1.Controls.Add(Me.新規登録Button)
        Me.Panel1.Controls.Add(Me.変更Button)
        Me.Panel1.Controls.Add(Me.検索Button)
        Me.Panel1.Controls.Add(入力日Label)
        Me.Panel1.Controls.Add(件Label)
        Me.Panel1.Controls.Add(Me.項目３表題TextBox)
        Me.Panel1.Controls.Add(Me.社員番号ComboBox)
        Me.Panel1.Controls.Add(Me.項目２表題TextBox)
        Me.Panel1.Controls.Add(Me.削除Button)
        Me.Panel1.Controls.Add(Me.項目１表題TextBox)
        Me.Panel1.Controls.Add(Me.社員番号件数TextBox)
        Me.Panel1.Controls.Add(備考Label)
        Me.Panel1.Controls.Add(Me.氏名TextBox)
        Me.Panel1.Controls.Add(Me.入力日TextBox)
        Me.Panel1.Controls.Add(Me.クリアButton)
        Me.Panel1.Controls.Add(Me.項目３TextBox)
        Me.Panel1.Controls.Add(Me.閉じるButton)
        Me.Panel1.Controls.Add(Me.項目２TextBox)
        Me.Panel1.Controls.Add(Me.キャプションLabel)
        Me.Panel1.Controls.Add(Me.項目１TextBox)
        Me.Panel1.Controls.Add(Me.明細コードTextBox)
        Me.Panel1.Controls.Add(ランキングLabel)
        Me.Panel1.Controls.Add(明細コードLabel)
        Me.Panel1.Controls.Add(年月日Label)
        Me.Panel1.Controls.Add(Me.年月日TextBox)
        Me.Panel1.Controls.Add(社員番号Label)
        Me.Panel1.Location = New System.Drawing.Point(24, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(801, 635)
        Me.Panel1.TabIndex = 979
        '
        'ランキングComboBox
        '
        Me.ランキングComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T人事考課BindingSource, "ランキング", True))
        Me.ランキングComboBox.DataSource = Me.Tその他コンボBindingSource
        Me.ランキングComboBox.DisplayMember = "人事考課"
        Me.ランキングComboBox.FormattingEnabled = True
        Me.ランキングComboBox.Location = New System.Drawing.Point(101, 174)
        Me.ランキングComboBox.Name = "ランキングComboBox"
        Me.ランキングComboBox.Size = New System.Drawing.Size(100, 23)
        Me.ランキングComboBox.TabIndex = 979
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
        '人事考課入力
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(848, 680)
        Me.Controls.Add(時刻Label)
        Me.Controls.Add(Me.本日曜日TextBox)
        Me.Controls.Add(Me.現在時刻TextBox)
        Me.Controls.Add(Me.本日日付TextBox)
        Me.Controls.Add(日付Label)
        Me.Controls.Add(Me.最終コードTextBox)
        Me.Controls.Add(最終コードLabel)
        Me.Controls.Add(Me.備考TextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.T社員マスターBindingNavigator)
        Me.Name = "人事考課入力"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "人事考課入力"
        Me.ToolTip1.SetToolTip(Me, "人事考課入力")
        Me.TopMost = True
        CType(Me.Q人事考課BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q人事考課BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q人事考課BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T人事考課BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q人事考課最終BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q人事考課件数BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員マスターBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T社員マスターBindingNavigator.ResumeLayout(False)
        Me.T社員マスターBindingNavigator.PerformLayout()
        CType(Me.Q人事考課件数BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 閉じるButton As System.Windows.Forms.Button
    Friend WithEvents 項目３表題TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 項目２表題TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 項目１表題TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 備考TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 項目３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 項目２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 項目１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 明細コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 年月日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As __VisualBasic人事システム_SQLDataSet
    Friend WithEvents Q人事考課BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q人事考課TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.Q人事考課TableAdapter
    Friend WithEvents Q人事考課BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Q人事考課BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents 氏名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 社員番号ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Q社員マスターコンボBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q社員マスターコンボTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターコンボTableAdapter
    Friend WithEvents 削除Button As System.Windows.Forms.Button
    Friend WithEvents 検索Button As System.Windows.Forms.Button
    Friend WithEvents 変更Button As System.Windows.Forms.Button
    Friend WithEvents 新規登録Button As System.Windows.Forms.Button
    Friend WithEvents クリアButton As System.Windows.Forms.Button
    Friend WithEvents T人事考課BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T人事考課TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T人事考課TableAdapter
    Friend WithEvents TableAdapterManager As __VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents 最終コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 社員番号件数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents T社員マスターBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents T社員マスターBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Q人事考課件数BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q人事考課件数TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.Q人事考課件数TableAdapter
    Friend WithEvents 入力日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents 本日曜日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 現在時刻TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 本日日付TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Q人事考課件数BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Q人事考課最終BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q人事考課最終TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.Q人事考課最終TableAdapter
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ランキングComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Tその他コンボBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tその他コンボTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.Tその他コンボTableAdapter
End Class
