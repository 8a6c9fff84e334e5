Partial Class 社員給与情報マスター
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is disposed only on an explicit Dispose. Finally makes sure the
        ' base Form is still disposed even if that call throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 社員番号Label As System.Windows.Forms.Label
        Dim 氏名Label As System.Windows.Forms.Label
        Dim 年齢Label As System.Windows.Forms.Label
        Dim 年度Label As System.Windows.Forms.Label
        Dim 月分Label As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 最終コードLabel As System.Windows.Forms.Label
        Dim 件数Label As System.Windows.Forms.Label
        Dim 手当項目Label As System.Windows.Forms.Label
        Dim 手当金額Label As System.Windows.Forms.Label
        Dim 控除項目Label As System.Windows.Forms.Label
        Dim 控除金額Label As System.Windows.Forms.Label
        Dim 総支給額Label As System.Windows.Forms.Label
        Dim 内課税対象額Label As System.Windows.Forms.Label
        Dim 内非課税対象額Label As System.Windows.Forms.Label
        Dim 社保控除計Label As System.Windows.Forms.Label
        Dim 社保控除後給与Label As System.Windows.Forms.Label
        Dim 内課税対象額２Label As System.Windows.Forms.Label
        Dim その他控除計Label As System.Windows.Forms.Label
        Dim 控除計Label As System.Windows.Forms.Label
        Dim 振込額Label As System.Windows.Forms.Label
        Dim 銀行コードLabel As System.Windows.Forms.Label
        Dim 支店コードLabel As System.Windows.Forms.Label
        Dim 種Label As System.Windows.Forms.Label
        Dim 口座番号Label As System.Windows.Forms.Label
        Dim 口座名義Label As System.Windows.Forms.Label
        Dim 電話番号Label As System.Windows.Forms.Label
        Dim 銀行支店コード代入用Label As System.Windows.Forms.Label
        Dim 支店名代入用Label As System.Windows.Forms.Label
        Dim 振込先銀行Label As System.Windows.Forms.Label
        Dim 振込先支店Label As System.Windows.Forms.Label
        Dim 家族Label As System.Windows.Forms.Label
        Dim 扶養義務有Label As System.Windows.Forms.Label
        Dim 通勤費合計Label As System.Windows.Forms.Label
        Me.控除１３金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１４TextBox = New System.Windows.Forms.TextBox()
        Me.控除１４金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１５TextBox = New System.Windows.Forms.TextBox()
        Me.控除１５金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１６TextBox = New System.Windows.Forms.TextBox()
        Me.控除１６金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１７TextBox = New System.Windows.Forms.TextBox()
        Me.控除１７金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１８TextBox = New System.Windows.Forms.TextBox()
        Me.控除１８金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１９TextBox = New System.Windows.Forms.TextBox()
        Me.控除１９金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除２０TextBox = New System.Windows.Forms.TextBox()
        Me.控除２０金額TextBox = New System.Windows.Forms.TextBox()
        Me.口座番号TextBox = New System.Windows.Forms.TextBox()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.社員番号ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.社員番号ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.T社員給与情報マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.社員番号ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.社員番号ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.社員番号ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.氏名ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.氏名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.社員番号FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.社員番号ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.社員番号FillToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.銀行コードFillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.銀行コードFillToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.銀行コードFillToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.Q銀行支店TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q銀行支店TableAdapter()
        Me.Q社員マスターコンボTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターコンボTableAdapter()
        Me.Q資格免許明細マスターサブTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q資格免許明細マスターサブTableAdapter()
        Me.Q社内履歴マスターサブTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社内履歴マスターサブTableAdapter()
        Me.Q通勤経路サブTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q通勤経路サブTableAdapter()
        Me.Q通勤費合計抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q通勤費合計抽出TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q通勤費合計抽出TableAdapter()
        Me.Q家族個人情報マスターサブTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q家族個人情報マスターサブTableAdapter()
        Me.Q給与情報最終TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q給与情報最終TableAdapter()
        Me.Q給与情報件数TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q給与情報件数TableAdapter()
        Me.Q家族個人情報マスター扶養有合計サブTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q家族個人情報マスター扶養有合計サブTableAdapter()
        Me.Q支店抽出TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q支店抽出TableAdapter()
        Me.QフリガナTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.QフリガナTableAdapter()
        Me.GINKOUクエリTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUクエリTableAdapter()
        Me.SITENクエリBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SITENクエリTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.SITENクエリTableAdapter()
        Me.Q社員給与情報マスター合計TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員給与情報マスター合計TableAdapter()
        Me.T社員給与マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与マスターTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Q社員給与情報マスタークエリTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員給与情報マスタークエリTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員給与情報マスター合計抽出TableAdapter()
        Me.__VisualBasic人事システム_SQLDataSet1 = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.Q銀行支店BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.控除１７TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１８TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１９TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除２０TextBox2 = New System.Windows.Forms.TextBox()
        Me.基本給TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１５TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１８TextBox2 = New System.Windows.Forms.TextBox()
        Me.社員番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.社員氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.続柄DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族氏名フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族生年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家族年齢DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.扶養義務の有無DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q社員マスターメインBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員マスターメインTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターメインTableAdapter()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.インポートButton = New System.Windows.Forms.Button()
        Me.一括削除Button = New System.Windows.Forms.Button()
        Me.銀行コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行コード_支店コード = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.年齢TextBox = New System.Windows.Forms.TextBox()
        Me.台帳に追加Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.月分ComboBox = New System.Windows.Forms.ComboBox()
        Me.氏名TextBox = New System.Windows.Forms.TextBox()
        Me.社員番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.最終コードTextBox = New System.Windows.Forms.TextBox()
        Me.社員番号件数TextBox = New System.Windows.Forms.TextBox()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.検索Button = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.最後へButton = New System.Windows.Forms.Button()
        Me.次へButton = New System.Windows.Forms.Button()
        Me.前へButton = New System.Windows.Forms.Button()
        Me.最初へButton = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.年度TextBox = New System.Windows.Forms.TextBox()
        Me.給与情報マスターTabControl = New System.Windows.Forms.TabControl()
        Me.給与情報TabPage = New System.Windows.Forms.TabPage()
        Me.銀行TabPage = New System.Windows.Forms.TabPage()
        Me.支店名TextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店コード代入用TextBox = New System.Windows.Forms.TextBox()
        Me.支店名代入用TextBox = New System.Windows.Forms.TextBox()
        Me.銀行TextBox = New System.Windows.Forms.TextBox()
        Me.支店コードComboBox = New System.Windows.Forms.ComboBox()
        Me.銀行コードComboBox = New System.Windows.Forms.ComboBox()
        Me.税額計算表LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.種ComboBox = New System.Windows.Forms.ComboBox()
        Me.Q家族個人情報マスターサブDataGridView = New System.Windows.Forms.DataGridView()
        Me.通勤費合計TextBox = New System.Windows.Forms.TextBox()
        Me.Q通勤経路サブDataGridView = New System.Windows.Forms.DataGridView()
        Me.Q社内履歴マスターサブDataGridView = New System.Windows.Forms.DataGridView()
        Me.Q資格免許明細マスターサブDataGridView = New System.Windows.Forms.DataGridView()
        Me.総支給額TextBox = New System.Windows.Forms.TextBox()
        Me.内課税対象額TextBox = New System.Windows.Forms.TextBox()
        Me.内非課税対象額TextBox = New System.Windows.Forms.TextBox()
        Me.その他控除計TextBox = New System.Windows.Forms.TextBox()
        Me.控除計TextBox = New System.Windows.Forms.TextBox()
        Me.振込額TextBox = New System.Windows.Forms.TextBox()
        Me.社保控除計TextBox = New System.Windows.Forms.TextBox()
        Me.社保控除後給与TextBox = New System.Windows.Forms.TextBox()
        Me.内課税対象額TextBox2 = New System.Windows.Forms.TextBox()
        Me.基本給TextBox = New System.Windows.Forms.TextBox()
        Me.手当１TextBox = New System.Windows.Forms.TextBox()
        Me.手当１金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当２TextBox = New System.Windows.Forms.TextBox()
        Me.手当２金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当３TextBox = New System.Windows.Forms.TextBox()
        Me.手当３金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当４TextBox = New System.Windows.Forms.TextBox()
        Me.手当４金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当５TextBox = New System.Windows.Forms.TextBox()
        Me.手当５金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当６TextBox = New System.Windows.Forms.TextBox()
        Me.手当６金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当７TextBox = New System.Windows.Forms.TextBox()
        Me.手当７金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当８TextBox = New System.Windows.Forms.TextBox()
        Me.手当８金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当９TextBox = New System.Windows.Forms.TextBox()
        Me.手当９金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１０TextBox = New System.Windows.Forms.TextBox()
        Me.手当１０金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１１TextBox = New System.Windows.Forms.TextBox()
        Me.手当１１金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１２TextBox = New System.Windows.Forms.TextBox()
        Me.手当１２金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１３TextBox = New System.Windows.Forms.TextBox()
        Me.手当１３金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１４TextBox = New System.Windows.Forms.TextBox()
        Me.手当１４金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１５TextBox = New System.Windows.Forms.TextBox()
        Me.手当１５金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１６TextBox = New System.Windows.Forms.TextBox()
        Me.手当１６金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１７TextBox = New System.Windows.Forms.TextBox()
        Me.手当１７金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１８TextBox = New System.Windows.Forms.TextBox()
        Me.手当１８金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当１９TextBox = New System.Windows.Forms.TextBox()
        Me.手当１９金額TextBox = New System.Windows.Forms.TextBox()
        Me.手当２０TextBox = New System.Windows.Forms.TextBox()
        Me.手当２０金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１TextBox = New System.Windows.Forms.TextBox()
        Me.控除１金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除２TextBox = New System.Windows.Forms.TextBox()
        Me.控除２金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除３TextBox = New System.Windows.Forms.TextBox()
        Me.控除３金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除４TextBox = New System.Windows.Forms.TextBox()
        Me.控除４金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除５TextBox = New System.Windows.Forms.TextBox()
        Me.控除５金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除６TextBox = New System.Windows.Forms.TextBox()
        Me.控除６金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除７TextBox = New System.Windows.Forms.TextBox()
        Me.控除７金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除８TextBox = New System.Windows.Forms.TextBox()
        Me.控除８金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除９TextBox = New System.Windows.Forms.TextBox()
        Me.控除９金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１０TextBox = New System.Windows.Forms.TextBox()
        Me.控除１０金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１１TextBox = New System.Windows.Forms.TextBox()
        Me.控除１１金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１２TextBox = New System.Windows.Forms.TextBox()
        Me.控除１２金額TextBox = New System.Windows.Forms.TextBox()
        Me.控除１３TextBox = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T社員給与情報マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与情報マスターTableAdapter()
        Me.T社員給与マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q給与情報最終BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q給与情報件数BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員マスターコンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスタークエリBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource9 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員給与情報マスター合計抽出BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社内履歴マスターサブBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q資格免許明細マスターサブBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q通勤経路サブBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q家族個人情報マスター扶養有合計サブBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q家族個人情報マスターサブBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q支店抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GINKOUクエリBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.扶養義務有合計TextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店コード代入用TextBox2 = New System.Windows.Forms.TextBox()
        Me.銀行支店コードTextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店名TextBox2 = New System.Windows.Forms.TextBox()
        Me.銀行コードTextBox = New System.Windows.Forms.TextBox()
        Me.銀行名TextBox2 = New System.Windows.Forms.TextBox()
        Me.GINKOUコンボボックスDataGridView = New System.Windows.Forms.DataGridView()
        Me.支店抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.支店抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.支店コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.支店コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.支店抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.支店名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行支店コード代入用ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行コードToolStrip = New System.Windows.Forms.ToolStrip()
        Me.銀行コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.銀行コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行コードToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.社員番号DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.社員番号DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.会社路線名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.乗車駅DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.降車駅DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.電話番号TextBox = New System.Windows.Forms.TextBox()
        Me.口座名義TextBox = New System.Windows.Forms.TextBox()
        Me.背景Label = New System.Windows.Forms.Label()
        Me.戻るButton2 = New System.Windows.Forms.Button()
        Me.Q社員マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q社員マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターTableAdapter()
        Me.銀行支店一覧LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.給与一覧表Label = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.社内履歴Label = New System.Windows.Forms.Label()
        Me.資格免許Label = New System.Windows.Forms.Label()
        Me.通勤経路Label = New System.Windows.Forms.Label()
        Me.社員番号DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.資格免許名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性別DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.資格免許コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T社員給与情報マスターBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.手当１TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当２TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当３TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当４TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当５TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当６TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当７TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当８TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当９TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１０TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１１TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１２TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１３TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１４TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１５TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１６TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１７TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当１９TextBox2 = New System.Windows.Forms.TextBox()
        Me.手当２０TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除２TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除３TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除４TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除５TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除６TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除７TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除８TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除９TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１０TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１１TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１２TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１３TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１４TextBox2 = New System.Windows.Forms.TextBox()
        Me.控除１６TextBox2 = New System.Windows.Forms.TextBox()
        社員番号Label = New System.Windows.Forms.Label()
        氏名Label = New System.Windows.Forms.Label()
        年齢Label = New System.Windows.Forms.Label()
        年度Label = New System.Windows.Forms.Label()
        月分Label = New System.Windows.Forms.Label()
        入力日Label = New System.Windows.Forms.Label()
        最終コードLabel = New System.Windows.Forms.Label()
        件数Label = New System.Windows.Forms.Label()
        手当項目Label = New System.Windows.Forms.Label()
        手当金額Label = New System.Windows.Forms.Label()
        控除項目Label = New System.Windows.Forms.Label()
        控除金額Label = New System.Windows.Forms.Label()
        総支給額Label = New System.Windows.Forms.Label()
        内課税対象額Label = New System.Windows.Forms.Label()
        内非課税対象額Label = New System.Windows.Forms.Label()
        社保控除計Label = New System.Windows.Forms.Label()
        社保控除後給与Label = New System.Windows.Forms.Label()
        内課税対象額２Label = New System.Windows.Forms.Label()
        その他控除計Label = New System.Windows.Forms.Label()
        控除計Label = New System.Windows.Forms.Label()
        振込額Label = New System.Windows.Forms.Label()
        銀行コードLabel = New System.Windows.Forms.Label()
        支店コードLabel = New System.Windows.Forms.Label()
        種Label = New System.Windows.Forms.Label()
        口座番号Label = New System.Windows.Forms.Label()
        口座名義Label = New System.Windows.Forms.Label()
        電話番号Label = New System.Windows.Forms.Label()
        銀行支店コード代入用Label = New System.Windows.Forms.Label()
        支店名代入用Label = New System.Windows.Forms.Label()
        振込先銀行Label = New System.Windows.Forms.Label()
        振込先支店Label = New System.Windows.Forms.Label()
        家族Label = New System.Windows.Forms.Label()
        扶養義務有Label = New System.Windows.Forms.Label()
        通勤費合計Label = New System.Windows.Forms.Label()
        CType(Me.T社員給与情報マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q通勤費合計抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SITENクエリBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q銀行支店BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターメインBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q家族個人情報マスターサブDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q通勤経路サブDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社内履歴マスターサブDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q資格免許明細マスターサブDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員給与マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q給与情報最終BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q給与情報件数BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスタークエリBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社内履歴マスターサブBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q資格免許明細マスターサブBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q通勤経路サブBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q家族個人情報マスター扶養有合計サブBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q家族個人情報マスターサブBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q支店抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GINKOUクエリBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GINKOUコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.支店抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q社員マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員給与情報マスターBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillToolStrip.SuspendLayout()
        Me.社員番号ToolStrip.SuspendLayout()
        Me.社員番号FillToolStrip.SuspendLayout()
        Me.銀行コードFillToolStrip.SuspendLayout()
        Me.給与情報マスターTabControl.SuspendLayout()
        Me.給与情報TabPage.SuspendLayout()
        Me.銀行TabPage.SuspendLayout()
        Me.支店抽出ToolStrip.SuspendLayout()
        Me.銀行コードToolStrip.SuspendLayout()
        Me.T社員給与情報マスターBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '社員番号Label
        '
        社員番号Label.AutoSize = True
        社員番号Label.Location = New System.Drawing.Point(12, 127)
        社員番号Label.Name = "社員番号Label"
        社員番号Label.Text = "社員番号"
        '
        '氏名Label
        '
        氏名Label.AutoSize = True
        氏名Label.Location = New System.Drawing.Point(170, 127)
        氏名Label.Name = "氏名Label"
        氏名Label.Text = "氏名"
        '
        '年齢Label
        '
        年齢Label.AutoSize = True
        年齢Label.Location = New System.Drawing.Point(355, 127)
        年齢Label.Name = "年齢Label"
        年齢Label.Text = "年齢"
        '
        '年度Label
        '
        年度Label.AutoSize = True
        年度Label.Location = New System.Drawing.Point(440, 127)
        年度Label.Name = "年度Label"
        年度Label.Text = "年度"
        '
        '月分Label
        '
        月分Label.AutoSize = True
        月分Label.Location = New System.Drawing.Point(545, 127)
        月分Label.Name = "月分Label"
        月分Label.Text = "月分"
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.Location = New System.Drawing.Point(660, 127)
        入力日Label.Name = "入力日Label"
        入力日Label.Text = "入力日"
        '
        '最終コードLabel
        '
        最終コードLabel.AutoSize = True
        最終コードLabel.Location = New System.Drawing.Point(865, 127)
        最終コードLabel.Name = "最終コードLabel"
        最終コードLabel.Text = "最終コード"
        '
        '件数Label
        '
        件数Label.AutoSize = True
        件数Label.Location = New System.Drawing.Point(1005, 127)
        件数Label.Name = "件数Label"
        件数Label.Text = "件数"
        '
        '手当項目Label
        '
        手当項目Label.AutoSize = True
        手当項目Label.Location = New System.Drawing.Point(10, 6)
        手当項目Label.Name = "手当項目Label"
        手当項目Label.Text = "項目"
        '
        '手当金額Label
        '
        手当金額Label.AutoSize = True
        手当金額Label.Location = New System.Drawing.Point(125, 6)
        手当金額Label.Name = "手当金額Label"
        手当金額Label.Text = "金額"
        '
        '控除項目Label
        '
        控除項目Label.AutoSize = True
        控除項目Label.Location = New System.Drawing.Point(250, 6)
        控除項目Label.Name = "控除項目Label"
        控除項目Label.Text = "項目"
        '
        '控除金額Label
        '
        控除金額Label.AutoSize = True
        控除金額Label.Location = New System.Drawing.Point(365, 6)
        控除金額Label.Name = "控除金額Label"
        控除金額Label.Text = "金額"
        '
        '総支給額Label
        '
        総支給額Label.AutoSize = True
        総支給額Label.Location = New System.Drawing.Point(500, 29)
        総支給額Label.Name = "総支給額Label"
        総支給額Label.Text = "総支給額"
        '
        '内課税対象額Label
        '
        内課税対象額Label.AutoSize = True
        内課税対象額Label.Location = New System.Drawing.Point(500, 55)
        内課税対象額Label.Name = "内課税対象額Label"
        内課税対象額Label.Text = "内課税対象額"
        '
        '内非課税対象額Label
        '
        内非課税対象額Label.AutoSize = True
        内非課税対象額Label.Location = New System.Drawing.Point(500, 81)
        内非課税対象額Label.Name = "内非課税対象額Label"
        内非課税対象額Label.Text = "内非課税対象額"
        '
        '社保控除計Label
        '
        社保控除計Label.AutoSize = True
        社保控除計Label.Location = New System.Drawing.Point(500, 107)
        社保控除計Label.Name = "社保控除計Label"
        社保控除計Label.Text = "社保控除計"
        '
        '社保控除後給与Label
        '
        社保控除後給与Label.AutoSize = True
        社保控除後給与Label.Location = New System.Drawing.Point(500, 133)
        社保控除後給与Label.Name = "社保控除後給与Label"
        社保控除後給与Label.Text = "社保控除後給与"
        '
        '内課税対象額２Label
        '
        内課税対象額２Label.AutoSize = True
        内課税対象額２Label.Location = New System.Drawing.Point(500, 159)
        内課税対象額２Label.Name = "内課税対象額２Label"
        内課税対象額２Label.Text = "内課税対象額２"
        '
        'その他控除計Label
        '
        その他控除計Label.AutoSize = True
        その他控除計Label.Location = New System.Drawing.Point(500, 185)
        その他控除計Label.Name = "その他控除計Label"
        その他控除計Label.Text = "その他控除計"
        '
        '控除計Label
        '
        控除計Label.AutoSize = True
        控除計Label.Location = New System.Drawing.Point(500, 211)
        控除計Label.Name = "控除計Label"
        控除計Label.Text = "控除計"
        '
        '振込額Label
        '
        振込額Label.AutoSize = True
        振込額Label.Location = New System.Drawing.Point(500, 237)
        振込額Label.Name = "振込額Label"
        振込額Label.Text = "振込額"
        '
        '銀行コードLabel
        '
        銀行コードLabel.AutoSize = True
        銀行コードLabel.Location = New System.Drawing.Point(10, 63)
        銀行コードLabel.Name = "銀行コードLabel"
        銀行コードLabel.Text = "銀行コード"
        '
        '支店コードLabel
        '
        支店コードLabel.AutoSize = True
        支店コードLabel.Location = New System.Drawing.Point(10, 91)
        支店コードLabel.Name = "支店コードLabel"
        支店コードLabel.Text = "支店コード"
        '
        '種Label
        '
        種Label.AutoSize = True
        種Label.Location = New System.Drawing.Point(10, 119)
        種Label.Name = "種Label"
        種Label.Text = "種"
        '
        '口座番号Label
        '
        口座番号Label.AutoSize = True
        口座番号Label.Location = New System.Drawing.Point(10, 147)
        口座番号Label.Name = "口座番号Label"
        口座番号Label.Text = "口座番号"
        '
        '口座名義Label
        '
        口座名義Label.AutoSize = True
        口座名義Label.Location = New System.Drawing.Point(10, 175)
        口座名義Label.Name = "口座名義Label"
        口座名義Label.Text = "口座名義"
        '
        '電話番号Label
        '
        電話番号Label.AutoSize = True
        電話番号Label.Location = New System.Drawing.Point(10, 203)
        電話番号Label.Name = "電話番号Label"
        電話番号Label.Text = "電話番号"
        '
        '銀行支店コード代入用Label
        '
        銀行支店コード代入用Label.AutoSize = True
        銀行支店コード代入用Label.Location = New System.Drawing.Point(10, 231)
        銀行支店コード代入用Label.Name = "銀行支店コード代入用Label"
        銀行支店コード代入用Label.Text = "銀行支店コード代入用"
        '
        '支店名代入用Label
        '
        支店名代入用Label.AutoSize = True
        支店名代入用Label.Location = New System.Drawing.Point(10, 259)
        支店名代入用Label.Name = "支店名代入用Label"
        支店名代入用Label.Text = "支店名代入用"
        '
        '振込先銀行Label
        '
        振込先銀行Label.AutoSize = True
        振込先銀行Label.Location = New System.Drawing.Point(10, 303)
        振込先銀行Label.Name = "振込先銀行Label"
        振込先銀行Label.Text = "振込先銀行"
        '
        '振込先支店Label
        '
        振込先支店Label.AutoSize = True
        振込先支店Label.Location = New System.Drawing.Point(10, 331)
        振込先支店Label.Name = "振込先支店Label"
        振込先支店Label.Text = "振込先支店"
        '
        '家族Label
        '
        家族Label.AutoSize = True
        家族Label.Location = New System.Drawing.Point(925, 157)
        家族Label.Name = "家族Label"
        家族Label.Text = "家族"
        '
        '扶養義務有Label
        '
        扶養義務有Label.AutoSize = True
        扶養義務有Label.Location = New System.Drawing.Point(1040, 157)
        扶養義務有Label.Name = "扶養義務有Label"
        扶養義務有Label.Text = "扶養義務有"
        '
        '通勤費合計Label
        '
        通勤費合計Label.AutoSize = True
        通勤費合計Label.Location = New System.Drawing.Point(1040, 655)
        通勤費合計Label.Name = "通勤費合計Label"
        通勤費合計Label.Text = "通勤費合計"
        '
        '控除１３金額TextBox
        '
        Me.控除１３金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１３金額", True))
        Me.控除１３金額TextBox.Location = New System.Drawing.Point(365, 338)
        Me.控除１３金額TextBox.Name = "控除１３金額TextBox"
        Me.控除１３金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１３金額TextBox.TabIndex = 97
        Me.控除１３金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１４TextBox
        '
        Me.控除１４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１４", True))
        Me.控除１４TextBox.Location = New System.Drawing.Point(250, 364)
        Me.控除１４TextBox.Name = "控除１４TextBox"
        Me.控除１４TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１４TextBox.TabIndex = 98
        '
        '控除１４金額TextBox
        '
        Me.控除１４金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１４金額", True))
        Me.控除１４金額TextBox.Location = New System.Drawing.Point(365, 364)
        Me.控除１４金額TextBox.Name = "控除１４金額TextBox"
        Me.控除１４金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１４金額TextBox.TabIndex = 99
        Me.控除１４金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１５TextBox
        '
        Me.控除１５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１５", True))
        Me.控除１５TextBox.Location = New System.Drawing.Point(250, 390)
        Me.控除１５TextBox.Name = "控除１５TextBox"
        Me.控除１５TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１５TextBox.TabIndex = 100
        '
        '控除１５金額TextBox
        '
        Me.控除１５金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１５金額", True))
        Me.控除１５金額TextBox.Location = New System.Drawing.Point(365, 390)
        Me.控除１５金額TextBox.Name = "控除１５金額TextBox"
        Me.控除１５金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１５金額TextBox.TabIndex = 101
        Me.控除１５金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１６TextBox
        '
        Me.控除１６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１６", True))
        Me.控除１６TextBox.Location = New System.Drawing.Point(250, 416)
        Me.控除１６TextBox.Name = "控除１６TextBox"
        Me.控除１６TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１６TextBox.TabIndex = 102
        '
        '控除１６金額TextBox
        '
        Me.控除１６金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１６金額", True))
        Me.控除１６金額TextBox.Location = New System.Drawing.Point(365, 416)
        Me.控除１６金額TextBox.Name = "控除１６金額TextBox"
        Me.控除１６金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１６金額TextBox.TabIndex = 103
        Me.控除１６金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１７TextBox
        '
        Me.控除１７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１７", True))
        Me.控除１７TextBox.Location = New System.Drawing.Point(250, 442)
        Me.控除１７TextBox.Name = "控除１７TextBox"
        Me.控除１７TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１７TextBox.TabIndex = 104
        '
        '控除１７金額TextBox
        '
        Me.控除１７金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１７金額", True))
        Me.控除１７金額TextBox.Location = New System.Drawing.Point(365, 442)
        Me.控除１７金額TextBox.Name = "控除１７金額TextBox"
        Me.控除１７金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１７金額TextBox.TabIndex = 105
        Me.控除１７金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１８TextBox
        '
        Me.控除１８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１８", True))
        Me.控除１８TextBox.Location = New System.Drawing.Point(250, 468)
        Me.控除１８TextBox.Name = "控除１８TextBox"
        Me.控除１８TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１８TextBox.TabIndex = 106
        '
        '控除１８金額TextBox
        '
        Me.控除１８金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１８金額", True))
        Me.控除１８金額TextBox.Location = New System.Drawing.Point(365, 468)
        Me.控除１８金額TextBox.Name = "控除１８金額TextBox"
        Me.控除１８金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１８金額TextBox.TabIndex = 107
        Me.控除１８金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１９TextBox
        '
        Me.控除１９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１９", True))
        Me.控除１９TextBox.Location = New System.Drawing.Point(250, 494)
        Me.控除１９TextBox.Name = "控除１９TextBox"
        Me.控除１９TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１９TextBox.TabIndex = 108
        '
        '控除１９金額TextBox
        '
        Me.控除１９金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１９金額", True))
        Me.控除１９金額TextBox.Location = New System.Drawing.Point(365, 494)
        Me.控除１９金額TextBox.Name = "控除１９金額TextBox"
        Me.控除１９金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１９金額TextBox.TabIndex = 109
        Me.控除１９金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除２０TextBox
        '
        Me.控除２０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除２０", True))
        Me.控除２０TextBox.Location = New System.Drawing.Point(250, 520)
        Me.控除２０TextBox.Name = "控除２０TextBox"
        Me.控除２０TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除２０TextBox.TabIndex = 110
        '
        '控除２０金額TextBox
        '
        Me.控除２０金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除２０金額", True))
        Me.控除２０金額TextBox.Location = New System.Drawing.Point(365, 520)
        Me.控除２０金額TextBox.Name = "控除２０金額TextBox"
        Me.控除２０金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除２０金額TextBox.TabIndex = 111
        Me.控除２０金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '口座番号TextBox
        '
        Me.口座番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "口座番号", True))
        Me.口座番号TextBox.Location = New System.Drawing.Point(160, 144)
        Me.口座番号TextBox.Name = "口座番号TextBox"
        Me.口座番号TextBox.Size = New System.Drawing.Size(150, 22)
        Me.口座番号TextBox.TabIndex = 168
        '
        'キャプションLabel
        '
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(12, 64)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(700, 18)
        Me.キャプションLabel.TabIndex = 2
        Me.キャプションLabel.Text = ""
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.社員番号ToolStripLabel2, Me.社員番号ToolStripTextBox1, Me.FillToolStripButton1})
        Me.FillToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.TabIndex = 192
        Me.FillToolStrip.Text = "FillToolStrip"
        Me.FillToolStrip.Visible = False
        '
        '社員番号ToolStripLabel2
        '
        Me.社員番号ToolStripLabel2.Name = "社員番号ToolStripLabel2"
        Me.社員番号ToolStripLabel2.Text = "社員番号:"
        '
        '社員番号ToolStripTextBox1
        '
        Me.社員番号ToolStripTextBox1.Name = "社員番号ToolStripTextBox1"
        Me.社員番号ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.社員番号ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'FillToolStripButton1
        '
        Me.FillToolStripButton1.Name = "FillToolStripButton1"
        Me.FillToolStripButton1.Text = "Fill"
        '
        'T社員給与情報マスターBindingSource
        '
        Me.T社員給与情報マスターBindingSource.DataMember = "T社員給与情報マスター"
        Me.T社員給与情報マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '社員番号ToolStrip
        '
        Me.社員番号ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.社員番号ToolStripLabel, Me.社員番号ToolStripTextBox, Me.氏名ToolStripLabel, Me.氏名ToolStripTextBox})
        Me.社員番号ToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.社員番号ToolStrip.Name = "社員番号ToolStrip"
        Me.社員番号ToolStrip.TabIndex = 191
        Me.社員番号ToolStrip.Text = "社員番号ToolStrip"
        '
        '社員番号ToolStripLabel
        '
        Me.社員番号ToolStripLabel.Name = "社員番号ToolStripLabel"
        Me.社員番号ToolStripLabel.Text = "社員番号"
        '
        '社員番号ToolStripTextBox
        '
        Me.社員番号ToolStripTextBox.Name = "社員番号ToolStripTextBox"
        Me.社員番号ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.社員番号ToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        '氏名ToolStripLabel
        '
        Me.氏名ToolStripLabel.Name = "氏名ToolStripLabel"
        Me.氏名ToolStripLabel.Text = "氏名"
        '
        '氏名ToolStripTextBox
        '
        Me.氏名ToolStripTextBox.Name = "氏名ToolStripTextBox"
        Me.氏名ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.氏名ToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        '社員番号FillToolStrip
        '
        Me.社員番号FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.社員番号ToolStripLabel1, Me.社員番号FillToolStripTextBox, Me.FillToolStripButton})
        Me.社員番号FillToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.社員番号FillToolStrip.Name = "社員番号FillToolStrip"
        Me.社員番号FillToolStrip.TabIndex = 193
        Me.社員番号FillToolStrip.Text = "社員番号FillToolStrip"
        Me.社員番号FillToolStrip.Visible = False
        '
        '社員番号ToolStripLabel1
        '
        Me.社員番号ToolStripLabel1.Name = "社員番号ToolStripLabel1"
        Me.社員番号ToolStripLabel1.Text = "社員番号:"
        '
        '社員番号FillToolStripTextBox
        '
        Me.社員番号FillToolStripTextBox.Name = "社員番号FillToolStripTextBox"
        Me.社員番号FillToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.社員番号FillToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Text = "Fill"
        '
        '銀行コードFillToolStrip
        '
        Me.銀行コードFillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.銀行コードFillToolStripLabel, Me.銀行コードFillToolStripTextBox, Me.FillToolStripButton3})
        Me.銀行コードFillToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.銀行コードFillToolStrip.Name = "銀行コードFillToolStrip"
        Me.銀行コードFillToolStrip.TabIndex = 194
        Me.銀行コードFillToolStrip.Text = "銀行コードFillToolStrip"
        Me.銀行コードFillToolStrip.Visible = False
        '
        '銀行コードFillToolStripLabel
        '
        Me.銀行コードFillToolStripLabel.Name = "銀行コードFillToolStripLabel"
        Me.銀行コードFillToolStripLabel.Text = "銀行コード:"
        '
        '銀行コードFillToolStripTextBox
        '
        Me.銀行コードFillToolStripTextBox.Name = "銀行コードFillToolStripTextBox"
        Me.銀行コードFillToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.銀行コードFillToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'FillToolStripButton3
        '
        Me.FillToolStripButton3.Name = "FillToolStripButton3"
        Me.FillToolStripButton3.Text = "Fill"
        '
        'Q銀行支店TableAdapter
        '
        Me.Q銀行支店TableAdapter.ClearBeforeFill = True
        '
        'Q社員マスターコンボTableAdapter
        '
        Me.Q社員マスターコンボTableAdapter.ClearBeforeFill = True
        '
        'Q資格免許明細マスターサブTableAdapter
        '
        Me.Q資格免許明細マスターサブTableAdapter.ClearBeforeFill = True
        '
        'Q社内履歴マスターサブTableAdapter
        '
        Me.Q社内履歴マスターサブTableAdapter.ClearBeforeFill = True
        '
        'Q通勤経路サブTableAdapter
        '
        Me.Q通勤経路サブTableAdapter.ClearBeforeFill = True
        '
        'Q通勤費合計抽出BindingSource
        '
        Me.Q通勤費合計抽出BindingSource.DataMember = "Q通勤費合計抽出"
        Me.Q通勤費合計抽出BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q通勤費合計抽出TableAdapter
        '
        Me.Q通勤費合計抽出TableAdapter.ClearBeforeFill = True
        '
        'Q家族個人情報マスターサブTableAdapter
        '
        Me.Q家族個人情報マスターサブTableAdapter.ClearBeforeFill = True
        '
        'Q給与情報最終TableAdapter
        '
        Me.Q給与情報最終TableAdapter.ClearBeforeFill = True
        '
        'Q給与情報件数TableAdapter
        '
        Me.Q給与情報件数TableAdapter.ClearBeforeFill = True
        '
        'Q家族個人情報マスター扶養有合計サブTableAdapter
        '
        Me.Q家族個人情報マスター扶養有合計サブTableAdapter.ClearBeforeFill = True
        '
        'Q支店抽出TableAdapter
        '
        Me.Q支店抽出TableAdapter.ClearBeforeFill = True
        '
        'QフリガナTableAdapter
        '
        Me.QフリガナTableAdapter.ClearBeforeFill = True
        '
        'GINKOUクエリTableAdapter
        '
        Me.GINKOUクエリTableAdapter.ClearBeforeFill = True
        '
        'SITENクエリBindingSource
        '
        Me.SITENクエリBindingSource.DataMember = "SITENクエリ"
        Me.SITENクエリBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'SITENクエリTableAdapter
        '
        Me.SITENクエリTableAdapter.ClearBeforeFill = True
        '
        'Q社員給与情報マスター合計TableAdapter
        '
        Me.Q社員給与情報マスター合計TableAdapter.ClearBeforeFill = True
        '
        'T社員給与マスターTableAdapter
        '
        Me.T社員給与マスターTableAdapter.ClearBeforeFill = True
        '
        'Q社員給与情報マスタークエリTableAdapter
        '
        Me.Q社員給与情報マスタークエリTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Q社員給与情報マスター合計抽出BindingSource
        '
        Me.Q社員給与情報マスター合計抽出BindingSource.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出TableAdapter
        '
        Me.Q社員給与情報マスター合計抽出TableAdapter.ClearBeforeFill = True
        '
        '__VisualBasic人事システム_SQLDataSet1
        '
        Me.__VisualBasic人事システム_SQLDataSet1.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q銀行支店BindingSource
        '
        Me.Q銀行支店BindingSource.DataMember = "Q銀行支店"
        Me.Q銀行支店BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '控除１７TextBox2
        '
        Me.控除１７TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１７", True))
        Me.控除１７TextBox2.Location = New System.Drawing.Point(250, 442)
        Me.控除１７TextBox2.Name = "控除１７TextBox2"
        Me.控除１７TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１７TextBox2.TabIndex = 148
        Me.控除１７TextBox2.Visible = False
        '
        '控除１８TextBox2
        '
        Me.控除１８TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１８", True))
        Me.控除１８TextBox2.Location = New System.Drawing.Point(250, 468)
        Me.控除１８TextBox2.Name = "控除１８TextBox2"
        Me.控除１８TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１８TextBox2.TabIndex = 149
        Me.控除１８TextBox2.Visible = False
        '
        '控除１９TextBox2
        '
        Me.控除１９TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１９", True))
        Me.控除１９TextBox2.Location = New System.Drawing.Point(250, 494)
        Me.控除１９TextBox2.Name = "控除１９TextBox2"
        Me.控除１９TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１９TextBox2.TabIndex = 150
        Me.控除１９TextBox2.Visible = False
        '
        '控除２０TextBox2
        '
        Me.控除２０TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除２０", True))
        Me.控除２０TextBox2.Location = New System.Drawing.Point(250, 520)
        Me.控除２０TextBox2.Name = "控除２０TextBox2"
        Me.控除２０TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除２０TextBox2.TabIndex = 151
        Me.控除２０TextBox2.Visible = False
        '
        '基本給TextBox2
        '
        Me.基本給TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "基本給", True))
        Me.基本給TextBox2.Location = New System.Drawing.Point(10, 26)
        Me.基本給TextBox2.Name = "基本給TextBox2"
        Me.基本給TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.基本給TextBox2.TabIndex = 30
        '
        '控除１５TextBox2
        '
        Me.控除１５TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１５", True))
        Me.控除１５TextBox2.Location = New System.Drawing.Point(250, 390)
        Me.控除１５TextBox2.Name = "控除１５TextBox2"
        Me.控除１５TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１５TextBox2.TabIndex = 146
        Me.控除１５TextBox2.Visible = False
        '
        '手当１８TextBox2
        '
        Me.手当１８TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１８", True))
        Me.手当１８TextBox2.Location = New System.Drawing.Point(10, 494)
        Me.手当１８TextBox2.Name = "手当１８TextBox2"
        Me.手当１８TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１８TextBox2.TabIndex = 129
        Me.手当１８TextBox2.Visible = False
        '
        '社員番号DataGridViewTextBoxColumn
        '
        Me.社員番号DataGridViewTextBoxColumn.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn.Name = "社員番号DataGridViewTextBoxColumn"
        Me.社員番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn.Width = 80
        '
        '社員氏名DataGridViewTextBoxColumn
        '
        Me.社員氏名DataGridViewTextBoxColumn.DataPropertyName = "社員氏名"
        Me.社員氏名DataGridViewTextBoxColumn.HeaderText = "社員氏名"
        Me.社員氏名DataGridViewTextBoxColumn.Name = "社員氏名DataGridViewTextBoxColumn"
        Me.社員氏名DataGridViewTextBoxColumn.ReadOnly = True
        Me.社員氏名DataGridViewTextBoxColumn.Width = 80
        '
        '年月日DataGridViewTextBoxColumn
        '
        Me.年月日DataGridViewTextBoxColumn.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn.Name = "年月日DataGridViewTextBoxColumn"
        Me.年月日DataGridViewTextBoxColumn.ReadOnly = True
        Me.年月日DataGridViewTextBoxColumn.Width = 80
        '
        '続柄DataGridViewTextBoxColumn
        '
        Me.続柄DataGridViewTextBoxColumn.DataPropertyName = "続柄"
        Me.続柄DataGridViewTextBoxColumn.HeaderText = "続柄"
        Me.続柄DataGridViewTextBoxColumn.Name = "続柄DataGridViewTextBoxColumn"
        Me.続柄DataGridViewTextBoxColumn.ReadOnly = True
        Me.続柄DataGridViewTextBoxColumn.Width = 80
        '
        '家族氏名DataGridViewTextBoxColumn
        '
        Me.家族氏名DataGridViewTextBoxColumn.DataPropertyName = "家族氏名"
        Me.家族氏名DataGridViewTextBoxColumn.HeaderText = "家族氏名"
        Me.家族氏名DataGridViewTextBoxColumn.Name = "家族氏名DataGridViewTextBoxColumn"
        Me.家族氏名DataGridViewTextBoxColumn.ReadOnly = True
        Me.家族氏名DataGridViewTextBoxColumn.Width = 80
        '
        '家族氏名フリガナDataGridViewTextBoxColumn
        '
        Me.家族氏名フリガナDataGridViewTextBoxColumn.DataPropertyName = "家族氏名フリガナ"
        Me.家族氏名フリガナDataGridViewTextBoxColumn.HeaderText = "家族氏名フリガナ"
        Me.家族氏名フリガナDataGridViewTextBoxColumn.Name = "家族氏名フリガナDataGridViewTextBoxColumn"
        Me.家族氏名フリガナDataGridViewTextBoxColumn.ReadOnly = True
        Me.家族氏名フリガナDataGridViewTextBoxColumn.Width = 80
        '
        '家族生年月日DataGridViewTextBoxColumn
        '
        Me.家族生年月日DataGridViewTextBoxColumn.DataPropertyName = "家族生年月日"
        Me.家族生年月日DataGridViewTextBoxColumn.HeaderText = "家族生年月日"
        Me.家族生年月日DataGridViewTextBoxColumn.Name = "家族生年月日DataGridViewTextBoxColumn"
        Me.家族生年月日DataGridViewTextBoxColumn.ReadOnly = True
        Me.家族生年月日DataGridViewTextBoxColumn.Width = 80
        '
        '家族年齢DataGridViewTextBoxColumn
        '
        Me.家族年齢DataGridViewTextBoxColumn.DataPropertyName = "家族年齢"
        Me.家族年齢DataGridViewTextBoxColumn.HeaderText = "家族年齢"
        Me.家族年齢DataGridViewTextBoxColumn.Name = "家族年齢DataGridViewTextBoxColumn"
        Me.家族年齢DataGridViewTextBoxColumn.ReadOnly = True
        Me.家族年齢DataGridViewTextBoxColumn.Width = 80
        '
        '扶養義務の有無DataGridViewTextBoxColumn
        '
        Me.扶養義務の有無DataGridViewTextBoxColumn.DataPropertyName = "扶養義務の有無"
        Me.扶養義務の有無DataGridViewTextBoxColumn.HeaderText = "扶養義務の有無"
        Me.扶養義務の有無DataGridViewTextBoxColumn.Name = "扶養義務の有無DataGridViewTextBoxColumn"
        Me.扶養義務の有無DataGridViewTextBoxColumn.ReadOnly = True
        Me.扶養義務の有無DataGridViewTextBoxColumn.Width = 80
        '
        '明細コードDataGridViewTextBoxColumn
        '
        Me.明細コードDataGridViewTextBoxColumn.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.Name = "明細コードDataGridViewTextBoxColumn"
        Me.明細コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn.Width = 80
        '
        'Q社員マスターメインBindingSource
        '
        Me.Q社員マスターメインBindingSource.DataMember = "Q社員マスターメイン"
        Me.Q社員マスターメインBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員マスターメインTableAdapter
        '
        Me.Q社員マスターメインTableAdapter.ClearBeforeFill = True
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "社員給与情報"
        '
        'インポートButton
        '
        Me.インポートButton.ForeColor = System.Drawing.Color.Green
        Me.インポートButton.UseVisualStyleBackColor = True
        Me.インポートButton.Location = New System.Drawing.Point(914, 86)
        Me.インポートButton.Name = "インポートButton"
        Me.インポートButton.Size = New System.Drawing.Size(78, 30)
        Me.インポートButton.TabIndex = 14
        Me.インポートButton.Text = "インポート"
        '
        '一括削除Button
        '
        Me.一括削除Button.ForeColor = System.Drawing.Color.Green
        Me.一括削除Button.UseVisualStyleBackColor = True
        Me.一括削除Button.Location = New System.Drawing.Point(996, 86)
        Me.一括削除Button.Name = "一括削除Button"
        Me.一括削除Button.Size = New System.Drawing.Size(78, 30)
        Me.一括削除Button.TabIndex = 15
        Me.一括削除Button.Text = "一括削除"
        '
        '銀行コードDataGridViewTextBoxColumn1
        '
        Me.銀行コードDataGridViewTextBoxColumn1.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn1.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn1.Name = "銀行コードDataGridViewTextBoxColumn1"
        Me.銀行コードDataGridViewTextBoxColumn1.ReadOnly = True
        Me.銀行コードDataGridViewTextBoxColumn1.Width = 80
        '
        '銀行名DataGridViewTextBoxColumn1
        '
        Me.銀行名DataGridViewTextBoxColumn1.DataPropertyName = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn1.HeaderText = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn1.Name = "銀行名DataGridViewTextBoxColumn1"
        Me.銀行名DataGridViewTextBoxColumn1.ReadOnly = True
        Me.銀行名DataGridViewTextBoxColumn1.Width = 80
        '
        '支店コードDataGridViewTextBoxColumn
        '
        Me.支店コードDataGridViewTextBoxColumn.DataPropertyName = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.HeaderText = "支店コード"
        Me.支店コードDataGridViewTextBoxColumn.Name = "支店コードDataGridViewTextBoxColumn"
        Me.支店コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.支店コードDataGridViewTextBoxColumn.Width = 80
        '
        '支店名DataGridViewTextBoxColumn
        '
        Me.支店名DataGridViewTextBoxColumn.DataPropertyName = "支店名"
        Me.支店名DataGridViewTextBoxColumn.HeaderText = "支店名"
        Me.支店名DataGridViewTextBoxColumn.Name = "支店名DataGridViewTextBoxColumn"
        Me.支店名DataGridViewTextBoxColumn.ReadOnly = True
        Me.支店名DataGridViewTextBoxColumn.Width = 80
        '
        '銀行コードDataGridViewTextBoxColumn
        '
        Me.銀行コードDataGridViewTextBoxColumn.DataPropertyName = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.HeaderText = "銀行コード"
        Me.銀行コードDataGridViewTextBoxColumn.Name = "銀行コードDataGridViewTextBoxColumn"
        Me.銀行コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.銀行コードDataGridViewTextBoxColumn.Width = 80
        '
        '銀行名DataGridViewTextBoxColumn
        '
        Me.銀行名DataGridViewTextBoxColumn.DataPropertyName = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.HeaderText = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.Name = "銀行名DataGridViewTextBoxColumn"
        Me.銀行名DataGridViewTextBoxColumn.ReadOnly = True
        Me.銀行名DataGridViewTextBoxColumn.Width = 80
        '
        '銀行コード_支店コード
        '
        Me.銀行コード_支店コード.DataPropertyName = "銀行コード_支店コード"
        Me.銀行コード_支店コード.HeaderText = "銀行コード_支店コード"
        Me.銀行コード_支店コード.Name = "銀行コード_支店コード"
        Me.銀行コード_支店コード.ReadOnly = True
        Me.銀行コード_支店コード.Width = 80
        '
        'Button1
        '
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(1180, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 24)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "支店表示"
        Me.Button1.Visible = False
        '
        '年齢TextBox
        '
        Me.年齢TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターメインBindingSource, "年齢", True))
        Me.年齢TextBox.Location = New System.Drawing.Point(390, 124)
        Me.年齢TextBox.Name = "年齢TextBox"
        Me.年齢TextBox.ReadOnly = True
        Me.年齢TextBox.Size = New System.Drawing.Size(40, 22)
        Me.年齢TextBox.TabIndex = 21
        Me.年齢TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '台帳に追加Button
        '
        Me.台帳に追加Button.ForeColor = System.Drawing.Color.Green
        Me.台帳に追加Button.UseVisualStyleBackColor = True
        Me.台帳に追加Button.Location = New System.Drawing.Point(750, 86)
        Me.台帳に追加Button.Name = "台帳に追加Button"
        Me.台帳に追加Button.Size = New System.Drawing.Size(78, 30)
        Me.台帳に追加Button.TabIndex = 12
        Me.台帳に追加Button.Text = "台帳に追加"
        '
        '開くButton
        '
        Me.開くButton.ForeColor = System.Drawing.Color.Green
        Me.開くButton.UseVisualStyleBackColor = True
        Me.開くButton.Location = New System.Drawing.Point(832, 86)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(78, 30)
        Me.開くButton.TabIndex = 13
        Me.開くButton.Text = "開く"
        '
        '月分ComboBox
        '
        Me.月分ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "月分", True))
        Me.月分ComboBox.FormattingEnabled = True
        Me.月分ComboBox.Items.AddRange(New Object() {"1月", "2月", "3月", "4月", "5月", "6月", "7月", "8月", "9月", "10月", "11月", "12月"})
        Me.月分ComboBox.Location = New System.Drawing.Point(580, 124)
        Me.月分ComboBox.Name = "月分ComboBox"
        Me.月分ComboBox.Size = New System.Drawing.Size(70, 23)
        Me.月分ComboBox.TabIndex = 23
        '
        '氏名TextBox
        '
        Me.氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員マスターコンボBindingSource, "氏名", True))
        Me.氏名TextBox.Location = New System.Drawing.Point(205, 124)
        Me.氏名TextBox.Name = "氏名TextBox"
        Me.氏名TextBox.ReadOnly = True
        Me.氏名TextBox.Size = New System.Drawing.Size(140, 22)
        Me.氏名TextBox.TabIndex = 20
        '
        '社員番号ComboBox
        '
        Me.社員番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "社員番号", True))
        Me.社員番号ComboBox.DataSource = Me.Q社員マスターコンボBindingSource
        Me.社員番号ComboBox.DisplayMember = "社員番号"
        Me.社員番号ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.社員番号ComboBox.DropDownWidth = 220
        Me.社員番号ComboBox.FormattingEnabled = True
        Me.社員番号ComboBox.MaxDropDownItems = 32
        Me.社員番号ComboBox.Location = New System.Drawing.Point(70, 124)
        Me.社員番号ComboBox.Name = "社員番号ComboBox"
        Me.社員番号ComboBox.Size = New System.Drawing.Size(90, 23)
        Me.社員番号ComboBox.TabIndex = 19
        '
        '最終コードTextBox
        '
        Me.最終コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q給与情報最終BindingSource, "給与情報最終", True))
        Me.最終コードTextBox.Location = New System.Drawing.Point(935, 124)
        Me.最終コードTextBox.Name = "最終コードTextBox"
        Me.最終コードTextBox.ReadOnly = True
        Me.最終コードTextBox.Size = New System.Drawing.Size(60, 22)
        Me.最終コードTextBox.TabIndex = 25
        '
        '社員番号件数TextBox
        '
        Me.社員番号件数TextBox.Location = New System.Drawing.Point(1040, 124)
        Me.社員番号件数TextBox.Name = "社員番号件数TextBox"
        Me.社員番号件数TextBox.ReadOnly = True
        Me.社員番号件数TextBox.Size = New System.Drawing.Size(80, 22)
        Me.社員番号件数TextBox.TabIndex = 26
        Me.社員番号件数TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Green
        Me.戻るButton.UseVisualStyleBackColor = True
        Me.戻るButton.Location = New System.Drawing.Point(1078, 86)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(78, 30)
        Me.戻るButton.TabIndex = 16
        Me.戻るButton.Text = "戻る"
        '
        '削除Button
        '
        Me.削除Button.ForeColor = System.Drawing.Color.Green
        Me.削除Button.UseVisualStyleBackColor = True
        Me.削除Button.Location = New System.Drawing.Point(258, 86)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(78, 30)
        Me.削除Button.TabIndex = 6
        Me.削除Button.Text = "削除"
        '
        '検索Button
        '
        Me.検索Button.ForeColor = System.Drawing.Color.Green
        Me.検索Button.UseVisualStyleBackColor = True
        Me.検索Button.Location = New System.Drawing.Point(340, 86)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(78, 30)
        Me.検索Button.TabIndex = 7
        Me.検索Button.Text = "検索"
        '
        '変更Button
        '
        Me.変更Button.ForeColor = System.Drawing.Color.Green
        Me.変更Button.UseVisualStyleBackColor = True
        Me.変更Button.Location = New System.Drawing.Point(176, 86)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(78, 30)
        Me.変更Button.TabIndex = 5
        Me.変更Button.Text = "変更"
        '
        '新規登録Button
        '
        Me.新規登録Button.ForeColor = System.Drawing.Color.Green
        Me.新規登録Button.UseVisualStyleBackColor = True
        Me.新規登録Button.Location = New System.Drawing.Point(94, 86)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(78, 30)
        Me.新規登録Button.TabIndex = 4
        Me.新規登録Button.Text = "新規登録"
        '
        'クリアButton
        '
        Me.クリアButton.ForeColor = System.Drawing.Color.Green
        Me.クリアButton.UseVisualStyleBackColor = True
        Me.クリアButton.Location = New System.Drawing.Point(12, 86)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(78, 30)
        Me.クリアButton.TabIndex = 3
        Me.クリアButton.Text = "クリア"
        '
        '最後へButton
        '
        Me.最後へButton.ForeColor = System.Drawing.Color.Green
        Me.最後へButton.UseVisualStyleBackColor = True
        Me.最後へButton.Location = New System.Drawing.Point(668, 86)
        Me.最後へButton.Name = "最後へButton"
        Me.最後へButton.Size = New System.Drawing.Size(78, 30)
        Me.最後へButton.TabIndex = 11
        Me.最後へButton.Text = "最後へ"
        '
        '次へButton
        '
        Me.次へButton.ForeColor = System.Drawing.Color.Green
        Me.次へButton.UseVisualStyleBackColor = True
        Me.次へButton.Location = New System.Drawing.Point(586, 86)
        Me.次へButton.Name = "次へButton"
        Me.次へButton.Size = New System.Drawing.Size(78, 30)
        Me.次へButton.TabIndex = 10
        Me.次へButton.Text = "次へ"
        '
        '前へButton
        '
        Me.前へButton.ForeColor = System.Drawing.Color.Green
        Me.前へButton.UseVisualStyleBackColor = True
        Me.前へButton.Location = New System.Drawing.Point(504, 86)
        Me.前へButton.Name = "前へButton"
        Me.前へButton.Size = New System.Drawing.Size(78, 30)
        Me.前へButton.TabIndex = 9
        Me.前へButton.Text = "前へ"
        '
        '最初へButton
        '
        Me.最初へButton.ForeColor = System.Drawing.Color.Green
        Me.最初へButton.UseVisualStyleBackColor = True
        Me.最初へButton.Location = New System.Drawing.Point(422, 86)
        Me.最初へButton.Name = "最初へButton"
        Me.最初へButton.Size = New System.Drawing.Size(78, 30)
        Me.最初へButton.TabIndex = 8
        Me.最初へButton.Text = "最初へ"
        '
        'メニューButton
        '
        Me.メニューButton.ForeColor = System.Drawing.Color.Green
        Me.メニューButton.UseVisualStyleBackColor = True
        Me.メニューButton.Location = New System.Drawing.Point(1160, 86)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(78, 30)
        Me.メニューButton.TabIndex = 17
        Me.メニューButton.Text = "メニュー"
        '
        '年度TextBox
        '
        Me.年度TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "年度", True))
        Me.年度TextBox.Location = New System.Drawing.Point(475, 124)
        Me.年度TextBox.Name = "年度TextBox"
        Me.年度TextBox.Size = New System.Drawing.Size(60, 22)
        Me.年度TextBox.TabIndex = 22
        '
        '給与情報マスターTabControl
        '
        Me.給与情報マスターTabControl.Controls.Add(Me.給与情報TabPage)
        Me.給与情報マスターTabControl.Controls.Add(Me.銀行TabPage)
        Me.給与情報マスターTabControl.SelectedIndex = 0
        Me.給与情報マスターTabControl.Location = New System.Drawing.Point(12, 154)
        Me.給与情報マスターTabControl.Name = "給与情報マスターTabControl"
        Me.給与情報マスターTabControl.Size = New System.Drawing.Size(905, 640)
        Me.給与情報マスターTabControl.TabIndex = 27
        '
        '給与情報TabPage
        '
        Me.給与情報TabPage.Controls.Add(手当項目Label)
        Me.給与情報TabPage.Controls.Add(手当金額Label)
        Me.給与情報TabPage.Controls.Add(控除項目Label)
        Me.給与情報TabPage.Controls.Add(控除金額Label)
        Me.給与情報TabPage.Controls.Add(Me.基本給TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.基本給TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当２TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当２金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当３TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当３金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当４TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当４金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当５TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当５金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当６TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当６金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当７TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当７金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当８TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当８金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当９TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当９金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１０TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１０金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１１TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１１金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１２TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１２金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１３TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１３金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１４TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１４金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１５TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１５金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１６TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１６金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１７TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１７金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１８TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１８金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１９TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１９金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当２０TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当２０金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除２TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除２金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除３TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除３金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除４TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除４金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除５TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除５金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除６TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除６金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除７TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除７金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除８TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除８金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除９TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除９金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１０TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１０金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１１TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１１金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１２TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１２金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１３TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１３金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１４TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１４金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１５TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１５金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１６TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１６金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１７TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１７金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１８TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１８金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１９TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除１９金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除２０TextBox)
        Me.給与情報TabPage.Controls.Add(Me.控除２０金額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.手当１TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当２TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当３TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当４TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当５TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当６TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当７TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当８TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当９TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１０TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１１TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１２TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１３TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１４TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１５TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１６TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１７TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１８TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当１９TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.手当２０TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除２TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除３TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除４TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除５TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除６TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除７TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除８TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除９TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１０TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１１TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１２TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１３TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１４TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１５TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１６TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１７TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１８TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除１９TextBox2)
        Me.給与情報TabPage.Controls.Add(Me.控除２０TextBox2)
        Me.給与情報TabPage.Controls.Add(総支給額Label)
        Me.給与情報TabPage.Controls.Add(Me.総支給額TextBox)
        Me.給与情報TabPage.Controls.Add(内課税対象額Label)
        Me.給与情報TabPage.Controls.Add(Me.内課税対象額TextBox)
        Me.給与情報TabPage.Controls.Add(内非課税対象額Label)
        Me.給与情報TabPage.Controls.Add(Me.内非課税対象額TextBox)
        Me.給与情報TabPage.Controls.Add(社保控除計Label)
        Me.給与情報TabPage.Controls.Add(Me.社保控除計TextBox)
        Me.給与情報TabPage.Controls.Add(社保控除後給与Label)
        Me.給与情報TabPage.Controls.Add(Me.社保控除後給与TextBox)
        Me.給与情報TabPage.Controls.Add(内課税対象額２Label)
        Me.給与情報TabPage.Controls.Add(Me.内課税対象額TextBox2)
        Me.給与情報TabPage.Controls.Add(その他控除計Label)
        Me.給与情報TabPage.Controls.Add(Me.その他控除計TextBox)
        Me.給与情報TabPage.Controls.Add(控除計Label)
        Me.給与情報TabPage.Controls.Add(Me.控除計TextBox)
        Me.給与情報TabPage.Controls.Add(振込額Label)
        Me.給与情報TabPage.Controls.Add(Me.振込額TextBox)
        Me.給与情報TabPage.Controls.Add(Me.税額計算表LinkLabel)
        Me.給与情報TabPage.Controls.Add(Me.給与一覧表Label)
        Me.給与情報TabPage.Location = New System.Drawing.Point(4, 25)
        Me.給与情報TabPage.Name = "給与情報TabPage"
        Me.給与情報TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.給与情報TabPage.Size = New System.Drawing.Size(897, 611)
        Me.給与情報TabPage.TabIndex = 28
        Me.給与情報TabPage.Text = "給与情報"
        Me.給与情報TabPage.UseVisualStyleBackColor = True
        '
        '銀行TabPage
        '
        Me.銀行TabPage.Controls.Add(銀行コードLabel)
        Me.銀行TabPage.Controls.Add(支店コードLabel)
        Me.銀行TabPage.Controls.Add(種Label)
        Me.銀行TabPage.Controls.Add(口座番号Label)
        Me.銀行TabPage.Controls.Add(口座名義Label)
        Me.銀行TabPage.Controls.Add(電話番号Label)
        Me.銀行TabPage.Controls.Add(銀行支店コード代入用Label)
        Me.銀行TabPage.Controls.Add(支店名代入用Label)
        Me.銀行TabPage.Controls.Add(Me.銀行コードComboBox)
        Me.銀行TabPage.Controls.Add(Me.銀行TextBox)
        Me.銀行TabPage.Controls.Add(Me.支店コードComboBox)
        Me.銀行TabPage.Controls.Add(Me.支店名TextBox)
        Me.銀行TabPage.Controls.Add(Me.種ComboBox)
        Me.銀行TabPage.Controls.Add(Me.口座番号TextBox)
        Me.銀行TabPage.Controls.Add(Me.口座名義TextBox)
        Me.銀行TabPage.Controls.Add(Me.電話番号TextBox)
        Me.銀行TabPage.Controls.Add(Me.銀行支店コード代入用TextBox)
        Me.銀行TabPage.Controls.Add(Me.支店名代入用TextBox)
        Me.銀行TabPage.Controls.Add(Me.銀行支店コード代入用TextBox2)
        Me.銀行TabPage.Controls.Add(振込先銀行Label)
        Me.銀行TabPage.Controls.Add(Me.銀行コードTextBox)
        Me.銀行TabPage.Controls.Add(Me.銀行名TextBox2)
        Me.銀行TabPage.Controls.Add(振込先支店Label)
        Me.銀行TabPage.Controls.Add(Me.銀行支店コードTextBox)
        Me.銀行TabPage.Controls.Add(Me.銀行支店名TextBox2)
        Me.銀行TabPage.Controls.Add(Me.銀行支店一覧LinkLabel)
        Me.銀行TabPage.Controls.Add(Me.戻るButton2)
        Me.銀行TabPage.Controls.Add(Me.GINKOUコンボボックスDataGridView)
        Me.銀行TabPage.Controls.Add(Me.支店抽出DataGridView)
        Me.銀行TabPage.Controls.Add(Me.支店抽出ToolStrip)
        Me.銀行TabPage.Controls.Add(Me.銀行コードToolStrip)
        Me.銀行TabPage.Location = New System.Drawing.Point(4, 25)
        Me.銀行TabPage.Name = "銀行TabPage"
        Me.銀行TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.銀行TabPage.Size = New System.Drawing.Size(897, 611)
        Me.銀行TabPage.TabIndex = 29
        Me.銀行TabPage.Text = "銀行"
        Me.銀行TabPage.UseVisualStyleBackColor = True
        '
        '支店名TextBox
        '
        Me.支店名TextBox.Location = New System.Drawing.Point(245, 88)
        Me.支店名TextBox.Name = "支店名TextBox"
        Me.支店名TextBox.ReadOnly = True
        Me.支店名TextBox.Size = New System.Drawing.Size(180, 22)
        Me.支店名TextBox.TabIndex = 166
        '
        '銀行支店コード代入用TextBox
        '
        Me.銀行支店コード代入用TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "銀行支店コード代入用", True))
        Me.銀行支店コード代入用TextBox.Location = New System.Drawing.Point(160, 228)
        Me.銀行支店コード代入用TextBox.Name = "銀行支店コード代入用TextBox"
        Me.銀行支店コード代入用TextBox.Size = New System.Drawing.Size(150, 22)
        Me.銀行支店コード代入用TextBox.TabIndex = 171
        '
        '支店名代入用TextBox
        '
        Me.支店名代入用TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "支店名代入用", True))
        Me.支店名代入用TextBox.Location = New System.Drawing.Point(160, 256)
        Me.支店名代入用TextBox.Name = "支店名代入用TextBox"
        Me.支店名代入用TextBox.Size = New System.Drawing.Size(200, 22)
        Me.支店名代入用TextBox.TabIndex = 172
        '
        '銀行TextBox
        '
        Me.銀行TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GINKOUクエリBindingSource, "銀行名", True))
        Me.銀行TextBox.Location = New System.Drawing.Point(245, 60)
        Me.銀行TextBox.Name = "銀行TextBox"
        Me.銀行TextBox.ReadOnly = True
        Me.銀行TextBox.Size = New System.Drawing.Size(180, 22)
        Me.銀行TextBox.TabIndex = 164
        '
        '支店コードComboBox
        '
        Me.支店コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "支店コード", True))
        Me.支店コードComboBox.DataSource = Me.Q支店抽出BindingSource
        Me.支店コードComboBox.DisplayMember = "支店コード"
        Me.支店コードComboBox.FormattingEnabled = True
        Me.支店コードComboBox.MaxDropDownItems = 32
        Me.支店コードComboBox.Location = New System.Drawing.Point(160, 88)
        Me.支店コードComboBox.Name = "支店コードComboBox"
        Me.支店コードComboBox.Size = New System.Drawing.Size(80, 23)
        Me.支店コードComboBox.TabIndex = 165
        '
        '銀行コードComboBox
        '
        Me.銀行コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "銀行コード", True))
        Me.銀行コードComboBox.DataSource = Me.GINKOUクエリBindingSource
        Me.銀行コードComboBox.DisplayMember = "銀行コード"
        Me.銀行コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.銀行コードComboBox.DropDownWidth = 260
        Me.銀行コードComboBox.FormattingEnabled = True
        Me.銀行コードComboBox.MaxDropDownItems = 32
        Me.銀行コードComboBox.Location = New System.Drawing.Point(160, 60)
        Me.銀行コードComboBox.Name = "銀行コードComboBox"
        Me.銀行コードComboBox.Size = New System.Drawing.Size(80, 23)
        Me.銀行コードComboBox.TabIndex = 163
        '
        '税額計算表LinkLabel
        '
        Me.税額計算表LinkLabel.AutoSize = True
        Me.税額計算表LinkLabel.Location = New System.Drawing.Point(500, 270)
        Me.税額計算表LinkLabel.Name = "税額計算表LinkLabel"
        Me.税額計算表LinkLabel.Size = New System.Drawing.Size(120, 18)
        Me.税額計算表LinkLabel.TabIndex = 161
        Me.税額計算表LinkLabel.Text = "税額計算表"
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "入力日", True))
        Me.入力日TextBox.Location = New System.Drawing.Point(705, 124)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(150, 22)
        Me.入力日TextBox.TabIndex = 24
        '
        '種ComboBox
        '
        Me.種ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "種", True))
        Me.種ComboBox.FormattingEnabled = True
        Me.種ComboBox.Items.AddRange(New Object() {"普通", "当座"})
        Me.種ComboBox.Location = New System.Drawing.Point(160, 116)
        Me.種ComboBox.Name = "種ComboBox"
        Me.種ComboBox.Size = New System.Drawing.Size(80, 23)
        Me.種ComboBox.TabIndex = 167
        '
        'Q家族個人情報マスターサブDataGridView
        '
        Me.Q家族個人情報マスターサブDataGridView.AllowUserToAddRows = False
        Me.Q家族個人情報マスターサブDataGridView.AllowUserToDeleteRows = False
        Me.Q家族個人情報マスターサブDataGridView.AutoGenerateColumns = False
        Me.Q家族個人情報マスターサブDataGridView.ColumnHeadersHeight = 24
        Me.Q家族個人情報マスターサブDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn, Me.社員氏名DataGridViewTextBoxColumn, Me.年月日DataGridViewTextBoxColumn, Me.続柄DataGridViewTextBoxColumn, Me.家族氏名DataGridViewTextBoxColumn, Me.家族氏名フリガナDataGridViewTextBoxColumn, Me.家族生年月日DataGridViewTextBoxColumn, Me.家族年齢DataGridViewTextBoxColumn, Me.扶養義務の有無DataGridViewTextBoxColumn, Me.明細コードDataGridViewTextBoxColumn})
        Me.Q家族個人情報マスターサブDataGridView.DataSource = Me.Q家族個人情報マスターサブBindingSource
        Me.Q家族個人情報マスターサブDataGridView.Location = New System.Drawing.Point(925, 176)
        Me.Q家族個人情報マスターサブDataGridView.Name = "Q家族個人情報マスターサブDataGridView"
        Me.Q家族個人情報マスターサブDataGridView.Size = New System.Drawing.Size(345, 140)
        Me.Q家族個人情報マスターサブDataGridView.TabIndex = 182
        Me.Q家族個人情報マスターサブDataGridView.ReadOnly = True
        Me.Q家族個人情報マスターサブDataGridView.RowHeadersWidth = 24
        Me.Q家族個人情報マスターサブDataGridView.RowTemplate.Height = 21
        Me.Q家族個人情報マスターサブDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        '通勤費合計TextBox
        '
        Me.通勤費合計TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q通勤費合計抽出BindingSource, "合計", True))
        Me.通勤費合計TextBox.Location = New System.Drawing.Point(1140, 651)
        Me.通勤費合計TextBox.Name = "通勤費合計TextBox"
        Me.通勤費合計TextBox.ReadOnly = True
        Me.通勤費合計TextBox.Size = New System.Drawing.Size(80, 22)
        Me.通勤費合計TextBox.TabIndex = 190
        Me.通勤費合計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Q通勤経路サブDataGridView
        '
        Me.Q通勤経路サブDataGridView.AllowUserToAddRows = False
        Me.Q通勤経路サブDataGridView.AllowUserToDeleteRows = False
        Me.Q通勤経路サブDataGridView.AutoGenerateColumns = False
        Me.Q通勤経路サブDataGridView.ColumnHeadersHeight = 24
        Me.Q通勤経路サブDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn3, Me.年月日DataGridViewTextBoxColumn3, Me.会社路線名DataGridViewTextBoxColumn, Me.乗車駅DataGridViewTextBoxColumn, Me.降車駅DataGridViewTextBoxColumn, Me.金額DataGridViewTextBoxColumn, Me.明細コードDataGridViewTextBoxColumn3})
        Me.Q通勤経路サブDataGridView.DataSource = Me.Q通勤経路サブBindingSource
        Me.Q通勤経路サブDataGridView.Location = New System.Drawing.Point(925, 674)
        Me.Q通勤経路サブDataGridView.Name = "Q通勤経路サブDataGridView"
        Me.Q通勤経路サブDataGridView.Size = New System.Drawing.Size(345, 120)
        Me.Q通勤経路サブDataGridView.TabIndex = 185
        Me.Q通勤経路サブDataGridView.ReadOnly = True
        Me.Q通勤経路サブDataGridView.RowHeadersWidth = 24
        Me.Q通勤経路サブDataGridView.RowTemplate.Height = 21
        Me.Q通勤経路サブDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Q社内履歴マスターサブDataGridView
        '
        Me.Q社内履歴マスターサブDataGridView.AllowUserToAddRows = False
        Me.Q社内履歴マスターサブDataGridView.AllowUserToDeleteRows = False
        Me.Q社内履歴マスターサブDataGridView.AutoGenerateColumns = False
        Me.Q社内履歴マスターサブDataGridView.ColumnHeadersHeight = 24
        Me.Q社内履歴マスターサブDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn2, Me.年月日DataGridViewTextBoxColumn2, Me.部署名DataGridViewTextBoxColumn1, Me.役職名DataGridViewTextBoxColumn1, Me.等級名DataGridViewTextBoxColumn1, Me.明細コードDataGridViewTextBoxColumn2, Me.氏名DataGridViewTextBoxColumn1, Me.部署コードDataGridViewTextBoxColumn, Me.役職コードDataGridViewTextBoxColumn, Me.等級コードDataGridViewTextBoxColumn, Me.備考DataGridViewTextBoxColumn1})
        Me.Q社内履歴マスターサブDataGridView.DataSource = Me.Q社内履歴マスターサブBindingSource
        Me.Q社内履歴マスターサブDataGridView.Location = New System.Drawing.Point(925, 342)
        Me.Q社内履歴マスターサブDataGridView.Name = "Q社内履歴マスターサブDataGridView"
        Me.Q社内履歴マスターサブDataGridView.Size = New System.Drawing.Size(345, 140)
        Me.Q社内履歴マスターサブDataGridView.TabIndex = 183
        Me.Q社内履歴マスターサブDataGridView.ReadOnly = True
        Me.Q社内履歴マスターサブDataGridView.RowHeadersWidth = 24
        Me.Q社内履歴マスターサブDataGridView.RowTemplate.Height = 21
        Me.Q社内履歴マスターサブDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Q資格免許明細マスターサブDataGridView
        '
        Me.Q資格免許明細マスターサブDataGridView.AllowUserToAddRows = False
        Me.Q資格免許明細マスターサブDataGridView.AllowUserToDeleteRows = False
        Me.Q資格免許明細マスターサブDataGridView.AutoGenerateColumns = False
        Me.Q資格免許明細マスターサブDataGridView.ColumnHeadersHeight = 24
        Me.Q資格免許明細マスターサブDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員番号DataGridViewTextBoxColumn1, Me.年月日DataGridViewTextBoxColumn1, Me.氏名DataGridViewTextBoxColumn, Me.資格免許名DataGridViewTextBoxColumn, Me.備考DataGridViewTextBoxColumn, Me.フリガナDataGridViewTextBoxColumn, Me.性別DataGridViewTextBoxColumn, Me.部署名DataGridViewTextBoxColumn, Me.役職名DataGridViewTextBoxColumn, Me.等級名DataGridViewTextBoxColumn, Me.資格免許コードDataGridViewTextBoxColumn, Me.明細コードDataGridViewTextBoxColumn1})
        Me.Q資格免許明細マスターサブDataGridView.DataSource = Me.Q資格免許明細マスターサブBindingSource
        Me.Q資格免許明細マスターサブDataGridView.Location = New System.Drawing.Point(925, 508)
        Me.Q資格免許明細マスターサブDataGridView.Name = "Q資格免許明細マスターサブDataGridView"
        Me.Q資格免許明細マスターサブDataGridView.Size = New System.Drawing.Size(345, 140)
        Me.Q資格免許明細マスターサブDataGridView.TabIndex = 184
        Me.Q資格免許明細マスターサブDataGridView.ReadOnly = True
        Me.Q資格免許明細マスターサブDataGridView.RowHeadersWidth = 24
        Me.Q資格免許明細マスターサブDataGridView.RowTemplate.Height = 21
        Me.Q資格免許明細マスターサブDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        '総支給額TextBox
        '
        Me.総支給額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "総支給額", True))
        Me.総支給額TextBox.Location = New System.Drawing.Point(620, 26)
        Me.総支給額TextBox.Name = "総支給額TextBox"
        Me.総支給額TextBox.ReadOnly = True
        Me.総支給額TextBox.Size = New System.Drawing.Size(110, 22)
        Me.総支給額TextBox.TabIndex = 152
        Me.総支給額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '内課税対象額TextBox
        '
        Me.内課税対象額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "内課税対象額", True))
        Me.内課税対象額TextBox.Location = New System.Drawing.Point(620, 52)
        Me.内課税対象額TextBox.Name = "内課税対象額TextBox"
        Me.内課税対象額TextBox.ReadOnly = True
        Me.内課税対象額TextBox.Size = New System.Drawing.Size(110, 22)
        Me.内課税対象額TextBox.TabIndex = 153
        Me.内課税対象額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '内非課税対象額TextBox
        '
        Me.内非課税対象額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "内非課税対象額", True))
        Me.内非課税対象額TextBox.Location = New System.Drawing.Point(620, 78)
        Me.内非課税対象額TextBox.Name = "内非課税対象額TextBox"
        Me.内非課税対象額TextBox.ReadOnly = True
        Me.内非課税対象額TextBox.Size = New System.Drawing.Size(110, 22)
        Me.内非課税対象額TextBox.TabIndex = 154
        Me.内非課税対象額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'その他控除計TextBox
        '
        Me.その他控除計TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "その他控除計", True))
        Me.その他控除計TextBox.Location = New System.Drawing.Point(620, 182)
        Me.その他控除計TextBox.Name = "その他控除計TextBox"
        Me.その他控除計TextBox.ReadOnly = True
        Me.その他控除計TextBox.Size = New System.Drawing.Size(110, 22)
        Me.その他控除計TextBox.TabIndex = 158
        Me.その他控除計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除計TextBox
        '
        Me.控除計TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "控除計", True))
        Me.控除計TextBox.Location = New System.Drawing.Point(620, 208)
        Me.控除計TextBox.Name = "控除計TextBox"
        Me.控除計TextBox.ReadOnly = True
        Me.控除計TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除計TextBox.TabIndex = 159
        Me.控除計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '振込額TextBox
        '
        Me.振込額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "振込額", True))
        Me.振込額TextBox.Location = New System.Drawing.Point(620, 234)
        Me.振込額TextBox.Name = "振込額TextBox"
        Me.振込額TextBox.ReadOnly = True
        Me.振込額TextBox.Size = New System.Drawing.Size(110, 22)
        Me.振込額TextBox.TabIndex = 160
        Me.振込額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '社保控除計TextBox
        '
        Me.社保控除計TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "社保控除計", True))
        Me.社保控除計TextBox.Location = New System.Drawing.Point(620, 104)
        Me.社保控除計TextBox.Name = "社保控除計TextBox"
        Me.社保控除計TextBox.ReadOnly = True
        Me.社保控除計TextBox.Size = New System.Drawing.Size(110, 22)
        Me.社保控除計TextBox.TabIndex = 155
        Me.社保控除計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '社保控除後給与TextBox
        '
        Me.社保控除後給与TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "社保控除後給与", True))
        Me.社保控除後給与TextBox.Location = New System.Drawing.Point(620, 130)
        Me.社保控除後給与TextBox.Name = "社保控除後給与TextBox"
        Me.社保控除後給与TextBox.ReadOnly = True
        Me.社保控除後給与TextBox.Size = New System.Drawing.Size(110, 22)
        Me.社保控除後給与TextBox.TabIndex = 156
        Me.社保控除後給与TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '内課税対象額TextBox2
        '
        Me.内課税対象額TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q社員給与情報マスター合計抽出BindingSource, "内課税対象額２", True))
        Me.内課税対象額TextBox2.Location = New System.Drawing.Point(620, 156)
        Me.内課税対象額TextBox2.Name = "内課税対象額TextBox2"
        Me.内課税対象額TextBox2.ReadOnly = True
        Me.内課税対象額TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.内課税対象額TextBox2.TabIndex = 157
        Me.内課税対象額TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '基本給TextBox
        '
        Me.基本給TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "基本給金額", True))
        Me.基本給TextBox.Location = New System.Drawing.Point(125, 26)
        Me.基本給TextBox.Name = "基本給TextBox"
        Me.基本給TextBox.Size = New System.Drawing.Size(100, 22)
        Me.基本給TextBox.TabIndex = 31
        Me.基本給TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１TextBox
        '
        Me.手当１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１", True))
        Me.手当１TextBox.Location = New System.Drawing.Point(10, 52)
        Me.手当１TextBox.Name = "手当１TextBox"
        Me.手当１TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１TextBox.TabIndex = 32
        '
        '手当１金額TextBox
        '
        Me.手当１金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１金額", True))
        Me.手当１金額TextBox.Location = New System.Drawing.Point(125, 52)
        Me.手当１金額TextBox.Name = "手当１金額TextBox"
        Me.手当１金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１金額TextBox.TabIndex = 33
        Me.手当１金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当２TextBox
        '
        Me.手当２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当２", True))
        Me.手当２TextBox.Location = New System.Drawing.Point(10, 78)
        Me.手当２TextBox.Name = "手当２TextBox"
        Me.手当２TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当２TextBox.TabIndex = 34
        '
        '手当２金額TextBox
        '
        Me.手当２金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当２金額", True))
        Me.手当２金額TextBox.Location = New System.Drawing.Point(125, 78)
        Me.手当２金額TextBox.Name = "手当２金額TextBox"
        Me.手当２金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当２金額TextBox.TabIndex = 35
        Me.手当２金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当３TextBox
        '
        Me.手当３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当３", True))
        Me.手当３TextBox.Location = New System.Drawing.Point(10, 104)
        Me.手当３TextBox.Name = "手当３TextBox"
        Me.手当３TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当３TextBox.TabIndex = 36
        '
        '手当３金額TextBox
        '
        Me.手当３金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当３金額", True))
        Me.手当３金額TextBox.Location = New System.Drawing.Point(125, 104)
        Me.手当３金額TextBox.Name = "手当３金額TextBox"
        Me.手当３金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当３金額TextBox.TabIndex = 37
        Me.手当３金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当４TextBox
        '
        Me.手当４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当４", True))
        Me.手当４TextBox.Location = New System.Drawing.Point(10, 130)
        Me.手当４TextBox.Name = "手当４TextBox"
        Me.手当４TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当４TextBox.TabIndex = 38
        '
        '手当４金額TextBox
        '
        Me.手当４金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当４金額", True))
        Me.手当４金額TextBox.Location = New System.Drawing.Point(125, 130)
        Me.手当４金額TextBox.Name = "手当４金額TextBox"
        Me.手当４金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当４金額TextBox.TabIndex = 39
        Me.手当４金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当５TextBox
        '
        Me.手当５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当５", True))
        Me.手当５TextBox.Location = New System.Drawing.Point(10, 156)
        Me.手当５TextBox.Name = "手当５TextBox"
        Me.手当５TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当５TextBox.TabIndex = 40
        '
        '手当５金額TextBox
        '
        Me.手当５金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当５金額", True))
        Me.手当５金額TextBox.Location = New System.Drawing.Point(125, 156)
        Me.手当５金額TextBox.Name = "手当５金額TextBox"
        Me.手当５金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当５金額TextBox.TabIndex = 41
        Me.手当５金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当６TextBox
        '
        Me.手当６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当６", True))
        Me.手当６TextBox.Location = New System.Drawing.Point(10, 182)
        Me.手当６TextBox.Name = "手当６TextBox"
        Me.手当６TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当６TextBox.TabIndex = 42
        '
        '手当６金額TextBox
        '
        Me.手当６金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当６金額", True))
        Me.手当６金額TextBox.Location = New System.Drawing.Point(125, 182)
        Me.手当６金額TextBox.Name = "手当６金額TextBox"
        Me.手当６金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当６金額TextBox.TabIndex = 43
        Me.手当６金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当７TextBox
        '
        Me.手当７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当７", True))
        Me.手当７TextBox.Location = New System.Drawing.Point(10, 208)
        Me.手当７TextBox.Name = "手当７TextBox"
        Me.手当７TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当７TextBox.TabIndex = 44
        '
        '手当７金額TextBox
        '
        Me.手当７金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当７金額", True))
        Me.手当７金額TextBox.Location = New System.Drawing.Point(125, 208)
        Me.手当７金額TextBox.Name = "手当７金額TextBox"
        Me.手当７金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当７金額TextBox.TabIndex = 45
        Me.手当７金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当８TextBox
        '
        Me.手当８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当８", True))
        Me.手当８TextBox.Location = New System.Drawing.Point(10, 234)
        Me.手当８TextBox.Name = "手当８TextBox"
        Me.手当８TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当８TextBox.TabIndex = 46
        '
        '手当８金額TextBox
        '
        Me.手当８金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当８金額", True))
        Me.手当８金額TextBox.Location = New System.Drawing.Point(125, 234)
        Me.手当８金額TextBox.Name = "手当８金額TextBox"
        Me.手当８金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当８金額TextBox.TabIndex = 47
        Me.手当８金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当９TextBox
        '
        Me.手当９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当９", True))
        Me.手当９TextBox.Location = New System.Drawing.Point(10, 260)
        Me.手当９TextBox.Name = "手当９TextBox"
        Me.手当９TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当９TextBox.TabIndex = 48
        '
        '手当９金額TextBox
        '
        Me.手当９金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当９金額", True))
        Me.手当９金額TextBox.Location = New System.Drawing.Point(125, 260)
        Me.手当９金額TextBox.Name = "手当９金額TextBox"
        Me.手当９金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当９金額TextBox.TabIndex = 49
        Me.手当９金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１０TextBox
        '
        Me.手当１０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１０", True))
        Me.手当１０TextBox.Location = New System.Drawing.Point(10, 286)
        Me.手当１０TextBox.Name = "手当１０TextBox"
        Me.手当１０TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１０TextBox.TabIndex = 50
        '
        '手当１０金額TextBox
        '
        Me.手当１０金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１０金額", True))
        Me.手当１０金額TextBox.Location = New System.Drawing.Point(125, 286)
        Me.手当１０金額TextBox.Name = "手当１０金額TextBox"
        Me.手当１０金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１０金額TextBox.TabIndex = 51
        Me.手当１０金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１１TextBox
        '
        Me.手当１１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１１", True))
        Me.手当１１TextBox.Location = New System.Drawing.Point(10, 312)
        Me.手当１１TextBox.Name = "手当１１TextBox"
        Me.手当１１TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１１TextBox.TabIndex = 52
        '
        '手当１１金額TextBox
        '
        Me.手当１１金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１１金額", True))
        Me.手当１１金額TextBox.Location = New System.Drawing.Point(125, 312)
        Me.手当１１金額TextBox.Name = "手当１１金額TextBox"
        Me.手当１１金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１１金額TextBox.TabIndex = 53
        Me.手当１１金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１２TextBox
        '
        Me.手当１２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１２", True))
        Me.手当１２TextBox.Location = New System.Drawing.Point(10, 338)
        Me.手当１２TextBox.Name = "手当１２TextBox"
        Me.手当１２TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１２TextBox.TabIndex = 54
        '
        '手当１２金額TextBox
        '
        Me.手当１２金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１２金額", True))
        Me.手当１２金額TextBox.Location = New System.Drawing.Point(125, 338)
        Me.手当１２金額TextBox.Name = "手当１２金額TextBox"
        Me.手当１２金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１２金額TextBox.TabIndex = 55
        Me.手当１２金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１３TextBox
        '
        Me.手当１３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１３", True))
        Me.手当１３TextBox.Location = New System.Drawing.Point(10, 364)
        Me.手当１３TextBox.Name = "手当１３TextBox"
        Me.手当１３TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１３TextBox.TabIndex = 56
        '
        '手当１３金額TextBox
        '
        Me.手当１３金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１３金額", True))
        Me.手当１３金額TextBox.Location = New System.Drawing.Point(125, 364)
        Me.手当１３金額TextBox.Name = "手当１３金額TextBox"
        Me.手当１３金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１３金額TextBox.TabIndex = 57
        Me.手当１３金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１４TextBox
        '
        Me.手当１４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１４", True))
        Me.手当１４TextBox.Location = New System.Drawing.Point(10, 390)
        Me.手当１４TextBox.Name = "手当１４TextBox"
        Me.手当１４TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１４TextBox.TabIndex = 58
        '
        '手当１４金額TextBox
        '
        Me.手当１４金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１４金額", True))
        Me.手当１４金額TextBox.Location = New System.Drawing.Point(125, 390)
        Me.手当１４金額TextBox.Name = "手当１４金額TextBox"
        Me.手当１４金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１４金額TextBox.TabIndex = 59
        Me.手当１４金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１５TextBox
        '
        Me.手当１５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１５", True))
        Me.手当１５TextBox.Location = New System.Drawing.Point(10, 416)
        Me.手当１５TextBox.Name = "手当１５TextBox"
        Me.手当１５TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１５TextBox.TabIndex = 60
        '
        '手当１５金額TextBox
        '
        Me.手当１５金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１５金額", True))
        Me.手当１５金額TextBox.Location = New System.Drawing.Point(125, 416)
        Me.手当１５金額TextBox.Name = "手当１５金額TextBox"
        Me.手当１５金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１５金額TextBox.TabIndex = 61
        Me.手当１５金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１６TextBox
        '
        Me.手当１６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１６", True))
        Me.手当１６TextBox.Location = New System.Drawing.Point(10, 442)
        Me.手当１６TextBox.Name = "手当１６TextBox"
        Me.手当１６TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１６TextBox.TabIndex = 62
        '
        '手当１６金額TextBox
        '
        Me.手当１６金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１６金額", True))
        Me.手当１６金額TextBox.Location = New System.Drawing.Point(125, 442)
        Me.手当１６金額TextBox.Name = "手当１６金額TextBox"
        Me.手当１６金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１６金額TextBox.TabIndex = 63
        Me.手当１６金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１７TextBox
        '
        Me.手当１７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１７", True))
        Me.手当１７TextBox.Location = New System.Drawing.Point(10, 468)
        Me.手当１７TextBox.Name = "手当１７TextBox"
        Me.手当１７TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１７TextBox.TabIndex = 64
        '
        '手当１７金額TextBox
        '
        Me.手当１７金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１７金額", True))
        Me.手当１７金額TextBox.Location = New System.Drawing.Point(125, 468)
        Me.手当１７金額TextBox.Name = "手当１７金額TextBox"
        Me.手当１７金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１７金額TextBox.TabIndex = 65
        Me.手当１７金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１８TextBox
        '
        Me.手当１８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１８", True))
        Me.手当１８TextBox.Location = New System.Drawing.Point(10, 494)
        Me.手当１８TextBox.Name = "手当１８TextBox"
        Me.手当１８TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１８TextBox.TabIndex = 66
        '
        '手当１８金額TextBox
        '
        Me.手当１８金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１８金額", True))
        Me.手当１８金額TextBox.Location = New System.Drawing.Point(125, 494)
        Me.手当１８金額TextBox.Name = "手当１８金額TextBox"
        Me.手当１８金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１８金額TextBox.TabIndex = 67
        Me.手当１８金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当１９TextBox
        '
        Me.手当１９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１９", True))
        Me.手当１９TextBox.Location = New System.Drawing.Point(10, 520)
        Me.手当１９TextBox.Name = "手当１９TextBox"
        Me.手当１９TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当１９TextBox.TabIndex = 68
        '
        '手当１９金額TextBox
        '
        Me.手当１９金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当１９金額", True))
        Me.手当１９金額TextBox.Location = New System.Drawing.Point(125, 520)
        Me.手当１９金額TextBox.Name = "手当１９金額TextBox"
        Me.手当１９金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当１９金額TextBox.TabIndex = 69
        Me.手当１９金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '手当２０TextBox
        '
        Me.手当２０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当２０", True))
        Me.手当２０TextBox.Location = New System.Drawing.Point(10, 546)
        Me.手当２０TextBox.Name = "手当２０TextBox"
        Me.手当２０TextBox.Size = New System.Drawing.Size(110, 22)
        Me.手当２０TextBox.TabIndex = 70
        '
        '手当２０金額TextBox
        '
        Me.手当２０金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "手当２０金額", True))
        Me.手当２０金額TextBox.Location = New System.Drawing.Point(125, 546)
        Me.手当２０金額TextBox.Name = "手当２０金額TextBox"
        Me.手当２０金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.手当２０金額TextBox.TabIndex = 71
        Me.手当２０金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１TextBox
        '
        Me.控除１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１", True))
        Me.控除１TextBox.Location = New System.Drawing.Point(250, 26)
        Me.控除１TextBox.Name = "控除１TextBox"
        Me.控除１TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１TextBox.TabIndex = 72
        '
        '控除１金額TextBox
        '
        Me.控除１金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１金額", True))
        Me.控除１金額TextBox.Location = New System.Drawing.Point(365, 26)
        Me.控除１金額TextBox.Name = "控除１金額TextBox"
        Me.控除１金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１金額TextBox.TabIndex = 73
        Me.控除１金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除２TextBox
        '
        Me.控除２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除２", True))
        Me.控除２TextBox.Location = New System.Drawing.Point(250, 52)
        Me.控除２TextBox.Name = "控除２TextBox"
        Me.控除２TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除２TextBox.TabIndex = 74
        '
        '控除２金額TextBox
        '
        Me.控除２金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除２金額", True))
        Me.控除２金額TextBox.Location = New System.Drawing.Point(365, 52)
        Me.控除２金額TextBox.Name = "控除２金額TextBox"
        Me.控除２金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除２金額TextBox.TabIndex = 75
        Me.控除２金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除３TextBox
        '
        Me.控除３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除３", True))
        Me.控除３TextBox.Location = New System.Drawing.Point(250, 78)
        Me.控除３TextBox.Name = "控除３TextBox"
        Me.控除３TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除３TextBox.TabIndex = 76
        '
        '控除３金額TextBox
        '
        Me.控除３金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除３金額", True))
        Me.控除３金額TextBox.Location = New System.Drawing.Point(365, 78)
        Me.控除３金額TextBox.Name = "控除３金額TextBox"
        Me.控除３金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除３金額TextBox.TabIndex = 77
        Me.控除３金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除４TextBox
        '
        Me.控除４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除４", True))
        Me.控除４TextBox.Location = New System.Drawing.Point(250, 104)
        Me.控除４TextBox.Name = "控除４TextBox"
        Me.控除４TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除４TextBox.TabIndex = 78
        '
        '控除４金額TextBox
        '
        Me.控除４金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除４金額", True))
        Me.控除４金額TextBox.Location = New System.Drawing.Point(365, 104)
        Me.控除４金額TextBox.Name = "控除４金額TextBox"
        Me.控除４金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除４金額TextBox.TabIndex = 79
        Me.控除４金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除５TextBox
        '
        Me.控除５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除５", True))
        Me.控除５TextBox.Location = New System.Drawing.Point(250, 130)
        Me.控除５TextBox.Name = "控除５TextBox"
        Me.控除５TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除５TextBox.TabIndex = 80
        '
        '控除５金額TextBox
        '
        Me.控除５金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除５金額", True))
        Me.控除５金額TextBox.Location = New System.Drawing.Point(365, 130)
        Me.控除５金額TextBox.Name = "控除５金額TextBox"
        Me.控除５金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除５金額TextBox.TabIndex = 81
        Me.控除５金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除６TextBox
        '
        Me.控除６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除６", True))
        Me.控除６TextBox.Location = New System.Drawing.Point(250, 156)
        Me.控除６TextBox.Name = "控除６TextBox"
        Me.控除６TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除６TextBox.TabIndex = 82
        '
        '控除６金額TextBox
        '
        Me.控除６金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除６金額", True))
        Me.控除６金額TextBox.Location = New System.Drawing.Point(365, 156)
        Me.控除６金額TextBox.Name = "控除６金額TextBox"
        Me.控除６金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除６金額TextBox.TabIndex = 83
        Me.控除６金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除７TextBox
        '
        Me.控除７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除７", True))
        Me.控除７TextBox.Location = New System.Drawing.Point(250, 182)
        Me.控除７TextBox.Name = "控除７TextBox"
        Me.控除７TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除７TextBox.TabIndex = 84
        '
        '控除７金額TextBox
        '
        Me.控除７金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除７金額", True))
        Me.控除７金額TextBox.Location = New System.Drawing.Point(365, 182)
        Me.控除７金額TextBox.Name = "控除７金額TextBox"
        Me.控除７金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除７金額TextBox.TabIndex = 85
        Me.控除７金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除８TextBox
        '
        Me.控除８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除８", True))
        Me.控除８TextBox.Location = New System.Drawing.Point(250, 208)
        Me.控除８TextBox.Name = "控除８TextBox"
        Me.控除８TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除８TextBox.TabIndex = 86
        '
        '控除８金額TextBox
        '
        Me.控除８金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除８金額", True))
        Me.控除８金額TextBox.Location = New System.Drawing.Point(365, 208)
        Me.控除８金額TextBox.Name = "控除８金額TextBox"
        Me.控除８金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除８金額TextBox.TabIndex = 87
        Me.控除８金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除９TextBox
        '
        Me.控除９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除９", True))
        Me.控除９TextBox.Location = New System.Drawing.Point(250, 234)
        Me.控除９TextBox.Name = "控除９TextBox"
        Me.控除９TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除９TextBox.TabIndex = 88
        '
        '控除９金額TextBox
        '
        Me.控除９金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除９金額", True))
        Me.控除９金額TextBox.Location = New System.Drawing.Point(365, 234)
        Me.控除９金額TextBox.Name = "控除９金額TextBox"
        Me.控除９金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除９金額TextBox.TabIndex = 89
        Me.控除９金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１０TextBox
        '
        Me.控除１０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１０", True))
        Me.控除１０TextBox.Location = New System.Drawing.Point(250, 260)
        Me.控除１０TextBox.Name = "控除１０TextBox"
        Me.控除１０TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１０TextBox.TabIndex = 90
        '
        '控除１０金額TextBox
        '
        Me.控除１０金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１０金額", True))
        Me.控除１０金額TextBox.Location = New System.Drawing.Point(365, 260)
        Me.控除１０金額TextBox.Name = "控除１０金額TextBox"
        Me.控除１０金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１０金額TextBox.TabIndex = 91
        Me.控除１０金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１１TextBox
        '
        Me.控除１１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１１", True))
        Me.控除１１TextBox.Location = New System.Drawing.Point(250, 286)
        Me.控除１１TextBox.Name = "控除１１TextBox"
        Me.控除１１TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１１TextBox.TabIndex = 92
        '
        '控除１１金額TextBox
        '
        Me.控除１１金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１１金額", True))
        Me.控除１１金額TextBox.Location = New System.Drawing.Point(365, 286)
        Me.控除１１金額TextBox.Name = "控除１１金額TextBox"
        Me.控除１１金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１１金額TextBox.TabIndex = 93
        Me.控除１１金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１２TextBox
        '
        Me.控除１２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１２", True))
        Me.控除１２TextBox.Location = New System.Drawing.Point(250, 312)
        Me.控除１２TextBox.Name = "控除１２TextBox"
        Me.控除１２TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１２TextBox.TabIndex = 94
        '
        '控除１２金額TextBox
        '
        Me.控除１２金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１２金額", True))
        Me.控除１２金額TextBox.Location = New System.Drawing.Point(365, 312)
        Me.控除１２金額TextBox.Name = "控除１２金額TextBox"
        Me.控除１２金額TextBox.Size = New System.Drawing.Size(100, 22)
        Me.控除１２金額TextBox.TabIndex = 95
        Me.控除１２金額TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除１３TextBox
        '
        Me.控除１３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "控除１３", True))
        Me.控除１３TextBox.Location = New System.Drawing.Point(250, 338)
        Me.控除１３TextBox.Name = "控除１３TextBox"
        Me.控除１３TextBox.Size = New System.Drawing.Size(110, 22)
        Me.控除１３TextBox.TabIndex = 96
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T社員給与マスターTableAdapter = Me.T社員給与マスターTableAdapter
        Me.TableAdapterManager.T社員給与情報マスターTableAdapter = Me.T社員給与情報マスターTableAdapter
        Me.TableAdapterManager.UpdateOrder = VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T社員給与情報マスターTableAdapter
        '
        Me.T社員給与情報マスターTableAdapter.ClearBeforeFill = True
        '
        'T社員給与マスターBindingSource
        '
        Me.T社員給与マスターBindingSource.DataMember = "T社員給与マスター"
        Me.T社員給与マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q給与情報最終BindingSource
        '
        Me.Q給与情報最終BindingSource.DataMember = "Q給与情報最終"
        Me.Q給与情報最終BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q給与情報件数BindingSource
        '
        Me.Q給与情報件数BindingSource.DataMember = "Q給与情報件数"
        Me.Q給与情報件数BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員マスターコンボBindingSource
        '
        Me.Q社員マスターコンボBindingSource.DataMember = "Q社員マスターコンボ"
        Me.Q社員マスターコンボBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスタークエリBindingSource
        '
        Me.Q社員給与情報マスタークエリBindingSource.DataMember = "Q社員給与情報マスタークエリ"
        Me.Q社員給与情報マスタークエリBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource3
        '
        Me.Q社員給与情報マスター合計抽出BindingSource3.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource3.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計BindingSource
        '
        Me.Q社員給与情報マスター合計BindingSource.DataMember = "Q社員給与情報マスター合計"
        Me.Q社員給与情報マスター合計BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource2
        '
        Me.Q社員給与情報マスター合計抽出BindingSource2.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource2.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource1
        '
        Me.Q社員給与情報マスター合計抽出BindingSource1.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource1.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource7
        '
        Me.Q社員給与情報マスター合計抽出BindingSource7.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource7.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource8
        '
        Me.Q社員給与情報マスター合計抽出BindingSource8.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource8.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource9
        '
        Me.Q社員給与情報マスター合計抽出BindingSource9.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource9.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource4
        '
        Me.Q社員給与情報マスター合計抽出BindingSource4.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource4.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource5
        '
        Me.Q社員給与情報マスター合計抽出BindingSource5.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource5.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社員給与情報マスター合計抽出BindingSource6
        '
        Me.Q社員給与情報マスター合計抽出BindingSource6.DataMember = "Q社員給与情報マスター合計抽出"
        Me.Q社員給与情報マスター合計抽出BindingSource6.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q社内履歴マスターサブBindingSource
        '
        Me.Q社内履歴マスターサブBindingSource.DataMember = "Q社内履歴マスターサブ"
        Me.Q社内履歴マスターサブBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q資格免許明細マスターサブBindingSource
        '
        Me.Q資格免許明細マスターサブBindingSource.DataMember = "Q資格免許明細マスターサブ"
        Me.Q資格免許明細マスターサブBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q通勤経路サブBindingSource
        '
        Me.Q通勤経路サブBindingSource.DataMember = "Q通勤経路サブ"
        Me.Q通勤経路サブBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q家族個人情報マスター扶養有合計サブBindingSource
        '
        Me.Q家族個人情報マスター扶養有合計サブBindingSource.DataMember = "Q家族個人情報マスター扶養有合計サブ"
        Me.Q家族個人情報マスター扶養有合計サブBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q家族個人情報マスターサブBindingSource
        '
        Me.Q家族個人情報マスターサブBindingSource.DataMember = "Q家族個人情報マスターサブ"
        Me.Q家族個人情報マスターサブBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'Q支店抽出BindingSource
        '
        Me.Q支店抽出BindingSource.DataMember = "Q支店抽出"
        Me.Q支店抽出BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'GINKOUクエリBindingSource
        '
        Me.GINKOUクエリBindingSource.DataMember = "GINKOUクエリ"
        Me.GINKOUクエリBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        '扶養義務有合計TextBox
        '
        Me.扶養義務有合計TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q家族個人情報マスター扶養有合計サブBindingSource, "扶養義務有合計", True))
        Me.扶養義務有合計TextBox.Location = New System.Drawing.Point(1140, 153)
        Me.扶養義務有合計TextBox.Name = "扶養義務有合計TextBox"
        Me.扶養義務有合計TextBox.ReadOnly = True
        Me.扶養義務有合計TextBox.Size = New System.Drawing.Size(60, 22)
        Me.扶養義務有合計TextBox.TabIndex = 186
        Me.扶養義務有合計TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '銀行支店コード代入用TextBox2
        '
        Me.銀行支店コード代入用TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "銀行支店コード代入用", True))
        Me.銀行支店コード代入用TextBox2.Location = New System.Drawing.Point(315, 228)
        Me.銀行支店コード代入用TextBox2.Name = "銀行支店コード代入用TextBox2"
        Me.銀行支店コード代入用TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.銀行支店コード代入用TextBox2.TabIndex = 173
        Me.銀行支店コード代入用TextBox2.Visible = False
        '
        '銀行支店コードTextBox
        '
        Me.銀行支店コードTextBox.Location = New System.Drawing.Point(160, 328)
        Me.銀行支店コードTextBox.Name = "銀行支店コードTextBox"
        Me.銀行支店コードTextBox.ReadOnly = True
        Me.銀行支店コードTextBox.Size = New System.Drawing.Size(80, 22)
        Me.銀行支店コードTextBox.TabIndex = 176
        '
        '銀行支店名TextBox2
        '
        Me.銀行支店名TextBox2.Location = New System.Drawing.Point(245, 328)
        Me.銀行支店名TextBox2.Name = "銀行支店名TextBox2"
        Me.銀行支店名TextBox2.ReadOnly = True
        Me.銀行支店名TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.銀行支店名TextBox2.TabIndex = 177
        '
        '銀行コードTextBox
        '
        Me.銀行コードTextBox.Location = New System.Drawing.Point(160, 300)
        Me.銀行コードTextBox.Name = "銀行コードTextBox"
        Me.銀行コードTextBox.ReadOnly = True
        Me.銀行コードTextBox.Size = New System.Drawing.Size(80, 22)
        Me.銀行コードTextBox.TabIndex = 174
        '
        '銀行名TextBox2
        '
        Me.銀行名TextBox2.Location = New System.Drawing.Point(245, 300)
        Me.銀行名TextBox2.Name = "銀行名TextBox2"
        Me.銀行名TextBox2.ReadOnly = True
        Me.銀行名TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.銀行名TextBox2.TabIndex = 175
        '
        'GINKOUコンボボックスDataGridView
        '
        Me.GINKOUコンボボックスDataGridView.AllowUserToAddRows = False
        Me.GINKOUコンボボックスDataGridView.AllowUserToDeleteRows = False
        Me.GINKOUコンボボックスDataGridView.AutoGenerateColumns = False
        Me.GINKOUコンボボックスDataGridView.ColumnHeadersHeight = 24
        Me.GINKOUコンボボックスDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.銀行コードDataGridViewTextBoxColumn1, Me.銀行名DataGridViewTextBoxColumn1})
        Me.GINKOUコンボボックスDataGridView.DataSource = Me.GINKOUクエリBindingSource
        Me.GINKOUコンボボックスDataGridView.Location = New System.Drawing.Point(440, 60)
        Me.GINKOUコンボボックスDataGridView.Name = "GINKOUコンボボックスDataGridView"
        Me.GINKOUコンボボックスDataGridView.Size = New System.Drawing.Size(440, 250)
        Me.GINKOUコンボボックスDataGridView.TabIndex = 180
        Me.GINKOUコンボボックスDataGridView.ReadOnly = True
        Me.GINKOUコンボボックスDataGridView.RowHeadersWidth = 24
        Me.GINKOUコンボボックスDataGridView.RowTemplate.Height = 21
        Me.GINKOUコンボボックスDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        '支店抽出DataGridView
        '
        Me.支店抽出DataGridView.AllowUserToAddRows = False
        Me.支店抽出DataGridView.AllowUserToDeleteRows = False
        Me.支店抽出DataGridView.AutoGenerateColumns = False
        Me.支店抽出DataGridView.ColumnHeadersHeight = 24
        Me.支店抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.銀行コードDataGridViewTextBoxColumn, Me.銀行名DataGridViewTextBoxColumn, Me.支店コードDataGridViewTextBoxColumn, Me.支店名DataGridViewTextBoxColumn, Me.銀行コード_支店コード})
        Me.支店抽出DataGridView.DataSource = Me.Q支店抽出BindingSource
        Me.支店抽出DataGridView.Location = New System.Drawing.Point(440, 320)
        Me.支店抽出DataGridView.Name = "支店抽出DataGridView"
        Me.支店抽出DataGridView.Size = New System.Drawing.Size(440, 270)
        Me.支店抽出DataGridView.TabIndex = 181
        Me.支店抽出DataGridView.ReadOnly = True
        Me.支店抽出DataGridView.RowHeadersWidth = 24
        Me.支店抽出DataGridView.RowTemplate.Height = 21
        Me.支店抽出DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        '支店抽出ToolStrip
        '
        Me.支店抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.支店コードToolStripLabel, Me.支店コードToolStripTextBox, Me.支店名ToolStripTextBox, Me.銀行支店コード代入用ToolStripTextBox, Me.支店抽出ToolStripButton})
        Me.支店抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.支店抽出ToolStrip.Name = "支店抽出ToolStrip"
        Me.支店抽出ToolStrip.TabIndex = 195
        Me.支店抽出ToolStrip.Text = "支店抽出ToolStrip"
        '
        '支店コードToolStripLabel
        '
        Me.支店コードToolStripLabel.Name = "支店コードToolStripLabel"
        Me.支店コードToolStripLabel.Text = "支店コード"
        '
        '支店コードToolStripTextBox
        '
        Me.支店コードToolStripTextBox.Name = "支店コードToolStripTextBox"
        Me.支店コードToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.支店コードToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        '支店抽出ToolStripButton
        '
        Me.支店抽出ToolStripButton.Name = "支店抽出ToolStripButton"
        Me.支店抽出ToolStripButton.Text = "支店を設定"
        '
        '支店名ToolStripTextBox
        '
        Me.支店名ToolStripTextBox.Name = "支店名ToolStripTextBox"
        Me.支店名ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.支店名ToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        '銀行支店コード代入用ToolStripTextBox
        '
        Me.銀行支店コード代入用ToolStripTextBox.Name = "銀行支店コード代入用ToolStripTextBox"
        Me.銀行支店コード代入用ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.銀行支店コード代入用ToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        '銀行コードToolStrip
        '
        Me.銀行コードToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.銀行コードToolStripLabel, Me.銀行コードToolStripTextBox, Me.銀行名ToolStripTextBox, Me.銀行コードToolStripButton})
        Me.銀行コードToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.銀行コードToolStrip.Name = "銀行コードToolStrip"
        Me.銀行コードToolStrip.TabIndex = 196
        Me.銀行コードToolStrip.Text = "銀行コードToolStrip"
        '
        '銀行コードToolStripLabel
        '
        Me.銀行コードToolStripLabel.Name = "銀行コードToolStripLabel"
        Me.銀行コードToolStripLabel.Text = "銀行コード"
        '
        '銀行コードToolStripTextBox
        '
        Me.銀行コードToolStripTextBox.Name = "銀行コードToolStripTextBox"
        Me.銀行コードToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.銀行コードToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        '銀行名ToolStripTextBox
        '
        Me.銀行名ToolStripTextBox.Name = "銀行名ToolStripTextBox"
        Me.銀行名ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.銀行名ToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        '銀行コードToolStripButton
        '
        Me.銀行コードToolStripButton.Name = "銀行コードToolStripButton"
        Me.銀行コードToolStripButton.Text = "銀行を設定"
        '
        '社員番号DataGridViewTextBoxColumn2
        '
        Me.社員番号DataGridViewTextBoxColumn2.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn2.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn2.Name = "社員番号DataGridViewTextBoxColumn2"
        Me.社員番号DataGridViewTextBoxColumn2.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn2.Width = 80
        '
        '年月日DataGridViewTextBoxColumn2
        '
        Me.年月日DataGridViewTextBoxColumn2.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn2.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn2.Name = "年月日DataGridViewTextBoxColumn2"
        Me.年月日DataGridViewTextBoxColumn2.ReadOnly = True
        Me.年月日DataGridViewTextBoxColumn2.Width = 80
        '
        '部署名DataGridViewTextBoxColumn1
        '
        Me.部署名DataGridViewTextBoxColumn1.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn1.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn1.Name = "部署名DataGridViewTextBoxColumn1"
        Me.部署名DataGridViewTextBoxColumn1.ReadOnly = True
        Me.部署名DataGridViewTextBoxColumn1.Width = 80
        '
        '役職名DataGridViewTextBoxColumn1
        '
        Me.役職名DataGridViewTextBoxColumn1.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn1.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn1.Name = "役職名DataGridViewTextBoxColumn1"
        Me.役職名DataGridViewTextBoxColumn1.ReadOnly = True
        Me.役職名DataGridViewTextBoxColumn1.Width = 80
        '
        '等級名DataGridViewTextBoxColumn1
        '
        Me.等級名DataGridViewTextBoxColumn1.DataPropertyName = "等級名"
        Me.等級名DataGridViewTextBoxColumn1.HeaderText = "等級名"
        Me.等級名DataGridViewTextBoxColumn1.Name = "等級名DataGridViewTextBoxColumn1"
        Me.等級名DataGridViewTextBoxColumn1.ReadOnly = True
        Me.等級名DataGridViewTextBoxColumn1.Width = 80
        '
        '明細コードDataGridViewTextBoxColumn2
        '
        Me.明細コードDataGridViewTextBoxColumn2.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn2.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn2.Name = "明細コードDataGridViewTextBoxColumn2"
        Me.明細コードDataGridViewTextBoxColumn2.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn2.Width = 80
        '
        '氏名DataGridViewTextBoxColumn1
        '
        Me.氏名DataGridViewTextBoxColumn1.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn1.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn1.Name = "氏名DataGridViewTextBoxColumn1"
        Me.氏名DataGridViewTextBoxColumn1.ReadOnly = True
        Me.氏名DataGridViewTextBoxColumn1.Width = 80
        '
        '部署コードDataGridViewTextBoxColumn
        '
        Me.部署コードDataGridViewTextBoxColumn.DataPropertyName = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn.Name = "部署コードDataGridViewTextBoxColumn"
        Me.部署コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.部署コードDataGridViewTextBoxColumn.Width = 80
        '
        '役職コードDataGridViewTextBoxColumn
        '
        Me.役職コードDataGridViewTextBoxColumn.DataPropertyName = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn.HeaderText = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn.Name = "役職コードDataGridViewTextBoxColumn"
        Me.役職コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.役職コードDataGridViewTextBoxColumn.Width = 80
        '
        '等級コードDataGridViewTextBoxColumn
        '
        Me.等級コードDataGridViewTextBoxColumn.DataPropertyName = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn.HeaderText = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn.Name = "等級コードDataGridViewTextBoxColumn"
        Me.等級コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.等級コードDataGridViewTextBoxColumn.Width = 80
        '
        '備考DataGridViewTextBoxColumn1
        '
        Me.備考DataGridViewTextBoxColumn1.DataPropertyName = "備考"
        Me.備考DataGridViewTextBoxColumn1.HeaderText = "備考"
        Me.備考DataGridViewTextBoxColumn1.Name = "備考DataGridViewTextBoxColumn1"
        Me.備考DataGridViewTextBoxColumn1.ReadOnly = True
        Me.備考DataGridViewTextBoxColumn1.Width = 80
        '
        '社員番号DataGridViewTextBoxColumn3
        '
        Me.社員番号DataGridViewTextBoxColumn3.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn3.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn3.Name = "社員番号DataGridViewTextBoxColumn3"
        Me.社員番号DataGridViewTextBoxColumn3.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn3.Width = 80
        '
        '年月日DataGridViewTextBoxColumn3
        '
        Me.年月日DataGridViewTextBoxColumn3.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn3.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn3.Name = "年月日DataGridViewTextBoxColumn3"
        Me.年月日DataGridViewTextBoxColumn3.ReadOnly = True
        Me.年月日DataGridViewTextBoxColumn3.Width = 80
        '
        '会社路線名DataGridViewTextBoxColumn
        '
        Me.会社路線名DataGridViewTextBoxColumn.DataPropertyName = "会社路線名"
        Me.会社路線名DataGridViewTextBoxColumn.HeaderText = "会社路線名"
        Me.会社路線名DataGridViewTextBoxColumn.Name = "会社路線名DataGridViewTextBoxColumn"
        Me.会社路線名DataGridViewTextBoxColumn.ReadOnly = True
        Me.会社路線名DataGridViewTextBoxColumn.Width = 80
        '
        '乗車駅DataGridViewTextBoxColumn
        '
        Me.乗車駅DataGridViewTextBoxColumn.DataPropertyName = "乗車駅"
        Me.乗車駅DataGridViewTextBoxColumn.HeaderText = "乗車駅"
        Me.乗車駅DataGridViewTextBoxColumn.Name = "乗車駅DataGridViewTextBoxColumn"
        Me.乗車駅DataGridViewTextBoxColumn.ReadOnly = True
        Me.乗車駅DataGridViewTextBoxColumn.Width = 80
        '
        '降車駅DataGridViewTextBoxColumn
        '
        Me.降車駅DataGridViewTextBoxColumn.DataPropertyName = "降車駅"
        Me.降車駅DataGridViewTextBoxColumn.HeaderText = "降車駅"
        Me.降車駅DataGridViewTextBoxColumn.Name = "降車駅DataGridViewTextBoxColumn"
        Me.降車駅DataGridViewTextBoxColumn.ReadOnly = True
        Me.降車駅DataGridViewTextBoxColumn.Width = 80
        '
        '金額DataGridViewTextBoxColumn
        '
        Me.金額DataGridViewTextBoxColumn.DataPropertyName = "金額"
        Me.金額DataGridViewTextBoxColumn.HeaderText = "金額"
        Me.金額DataGridViewTextBoxColumn.Name = "金額DataGridViewTextBoxColumn"
        Me.金額DataGridViewTextBoxColumn.ReadOnly = True
        Me.金額DataGridViewTextBoxColumn.Width = 80
        '
        '明細コードDataGridViewTextBoxColumn3
        '
        Me.明細コードDataGridViewTextBoxColumn3.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn3.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn3.Name = "明細コードDataGridViewTextBoxColumn3"
        Me.明細コードDataGridViewTextBoxColumn3.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn3.Width = 80
        '
        '電話番号TextBox
        '
        Me.電話番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "電話番号", True))
        Me.電話番号TextBox.Location = New System.Drawing.Point(160, 200)
        Me.電話番号TextBox.Name = "電話番号TextBox"
        Me.電話番号TextBox.Size = New System.Drawing.Size(150, 22)
        Me.電話番号TextBox.TabIndex = 170
        '
        '口座名義TextBox
        '
        Me.口座名義TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与情報マスターBindingSource, "口座名義", True))
        Me.口座名義TextBox.Location = New System.Drawing.Point(160, 172)
        Me.口座名義TextBox.Name = "口座名義TextBox"
        Me.口座名義TextBox.Size = New System.Drawing.Size(200, 22)
        Me.口座名義TextBox.TabIndex = 169
        '
        '背景Label
        '
        Me.背景Label.Font = New System.Drawing.Font(Me.Font.FontFamily, 14.0!)
        Me.背景Label.ForeColor = System.Drawing.Color.Green
        Me.背景Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.背景Label.Location = New System.Drawing.Point(0, 25)
        Me.背景Label.Name = "背景Label"
        Me.背景Label.Size = New System.Drawing.Size(1280, 36)
        Me.背景Label.TabIndex = 1
        Me.背景Label.Text = "社員給与情報マスター"
        '
        '戻るButton2
        '
        Me.戻るButton2.ForeColor = System.Drawing.Color.Green
        Me.戻るButton2.UseVisualStyleBackColor = True
        Me.戻るButton2.Location = New System.Drawing.Point(10, 400)
        Me.戻るButton2.Name = "戻るButton2"
        Me.戻るButton2.Size = New System.Drawing.Size(78, 30)
        Me.戻るButton2.TabIndex = 179
        Me.戻るButton2.Text = "戻る"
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
        '銀行支店一覧LinkLabel
        '
        Me.銀行支店一覧LinkLabel.AutoSize = True
        Me.銀行支店一覧LinkLabel.Location = New System.Drawing.Point(10, 370)
        Me.銀行支店一覧LinkLabel.Name = "銀行支店一覧LinkLabel"
        Me.銀行支店一覧LinkLabel.Size = New System.Drawing.Size(100, 18)
        Me.銀行支店一覧LinkLabel.TabIndex = 178
        Me.銀行支店一覧LinkLabel.Text = "銀行支店一覧"
        '
        '給与一覧表Label
        '
        Me.給与一覧表Label.AutoSize = True
        Me.給与一覧表Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.給与一覧表Label.ForeColor = System.Drawing.Color.Blue
        Me.給与一覧表Label.Location = New System.Drawing.Point(500, 296)
        Me.給与一覧表Label.Name = "給与一覧表Label"
        Me.給与一覧表Label.Size = New System.Drawing.Size(120, 18)
        Me.給与一覧表Label.TabIndex = 162
        Me.給与一覧表Label.Text = "給与一覧表"
        '
        '社内履歴Label
        '
        Me.社内履歴Label.AutoSize = True
        Me.社内履歴Label.Location = New System.Drawing.Point(925, 323)
        Me.社内履歴Label.Name = "社内履歴Label"
        Me.社内履歴Label.Size = New System.Drawing.Size(80, 18)
        Me.社内履歴Label.TabIndex = 187
        Me.社内履歴Label.Text = "社内履歴"
        '
        '資格免許Label
        '
        Me.資格免許Label.AutoSize = True
        Me.資格免許Label.Location = New System.Drawing.Point(925, 489)
        Me.資格免許Label.Name = "資格免許Label"
        Me.資格免許Label.Size = New System.Drawing.Size(80, 18)
        Me.資格免許Label.TabIndex = 188
        Me.資格免許Label.Text = "資格免許"
        '
        '通勤経路Label
        '
        Me.通勤経路Label.AutoSize = True
        Me.通勤経路Label.Location = New System.Drawing.Point(925, 655)
        Me.通勤経路Label.Name = "通勤経路Label"
        Me.通勤経路Label.Size = New System.Drawing.Size(80, 18)
        Me.通勤経路Label.TabIndex = 189
        Me.通勤経路Label.Text = "通勤経路"
        '
        '社員番号DataGridViewTextBoxColumn1
        '
        Me.社員番号DataGridViewTextBoxColumn1.DataPropertyName = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn1.HeaderText = "社員番号"
        Me.社員番号DataGridViewTextBoxColumn1.Name = "社員番号DataGridViewTextBoxColumn1"
        Me.社員番号DataGridViewTextBoxColumn1.ReadOnly = True
        Me.社員番号DataGridViewTextBoxColumn1.Width = 80
        '
        '年月日DataGridViewTextBoxColumn1
        '
        Me.年月日DataGridViewTextBoxColumn1.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn1.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn1.Name = "年月日DataGridViewTextBoxColumn1"
        Me.年月日DataGridViewTextBoxColumn1.ReadOnly = True
        Me.年月日DataGridViewTextBoxColumn1.Width = 80
        '
        '氏名DataGridViewTextBoxColumn
        '
        Me.氏名DataGridViewTextBoxColumn.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn.Name = "氏名DataGridViewTextBoxColumn"
        Me.氏名DataGridViewTextBoxColumn.ReadOnly = True
        Me.氏名DataGridViewTextBoxColumn.Width = 80
        '
        '資格免許名DataGridViewTextBoxColumn
        '
        Me.資格免許名DataGridViewTextBoxColumn.DataPropertyName = "資格免許名"
        Me.資格免許名DataGridViewTextBoxColumn.HeaderText = "資格免許名"
        Me.資格免許名DataGridViewTextBoxColumn.Name = "資格免許名DataGridViewTextBoxColumn"
        Me.資格免許名DataGridViewTextBoxColumn.ReadOnly = True
        Me.資格免許名DataGridViewTextBoxColumn.Width = 80
        '
        '備考DataGridViewTextBoxColumn
        '
        Me.備考DataGridViewTextBoxColumn.DataPropertyName = "備考"
        Me.備考DataGridViewTextBoxColumn.HeaderText = "備考"
        Me.備考DataGridViewTextBoxColumn.Name = "備考DataGridViewTextBoxColumn"
        Me.備考DataGridViewTextBoxColumn.ReadOnly = True
        Me.備考DataGridViewTextBoxColumn.Width = 80
        '
        'フリガナDataGridViewTextBoxColumn
        '
        Me.フリガナDataGridViewTextBoxColumn.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.Name = "フリガナDataGridViewTextBoxColumn"
        Me.フリガナDataGridViewTextBoxColumn.ReadOnly = True
        Me.フリガナDataGridViewTextBoxColumn.Width = 80
        '
        '性別DataGridViewTextBoxColumn
        '
        Me.性別DataGridViewTextBoxColumn.DataPropertyName = "性別"
        Me.性別DataGridViewTextBoxColumn.HeaderText = "性別"
        Me.性別DataGridViewTextBoxColumn.Name = "性別DataGridViewTextBoxColumn"
        Me.性別DataGridViewTextBoxColumn.ReadOnly = True
        Me.性別DataGridViewTextBoxColumn.Width = 80
        '
        '部署名DataGridViewTextBoxColumn
        '
        Me.部署名DataGridViewTextBoxColumn.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn.Name = "部署名DataGridViewTextBoxColumn"
        Me.部署名DataGridViewTextBoxColumn.ReadOnly = True
        Me.部署名DataGridViewTextBoxColumn.Width = 80
        '
        '役職名DataGridViewTextBoxColumn
        '
        Me.役職名DataGridViewTextBoxColumn.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn.Name = "役職名DataGridViewTextBoxColumn"
        Me.役職名DataGridViewTextBoxColumn.ReadOnly = True
        Me.役職名DataGridViewTextBoxColumn.Width = 80
        '
        '等級名DataGridViewTextBoxColumn
        '
        Me.等級名DataGridViewTextBoxColumn.DataPropertyName = "等級名"
        Me.等級名DataGridViewTextBoxColumn.HeaderText = "等級名"
        Me.等級名DataGridViewTextBoxColumn.Name = "等級名DataGridViewTextBoxColumn"
        Me.等級名DataGridViewTextBoxColumn.ReadOnly = True
        Me.等級名DataGridViewTextBoxColumn.Width = 80
        '
        '資格免許コードDataGridViewTextBoxColumn
        '
        Me.資格免許コードDataGridViewTextBoxColumn.DataPropertyName = "資格免許コード"
        Me.資格免許コードDataGridViewTextBoxColumn.HeaderText = "資格免許コード"
        Me.資格免許コードDataGridViewTextBoxColumn.Name = "資格免許コードDataGridViewTextBoxColumn"
        Me.資格免許コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.資格免許コードDataGridViewTextBoxColumn.Width = 80
        '
        '明細コードDataGridViewTextBoxColumn1
        '
        Me.明細コードDataGridViewTextBoxColumn1.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn1.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn1.Name = "明細コードDataGridViewTextBoxColumn1"
        Me.明細コードDataGridViewTextBoxColumn1.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn1.Width = 80
        '
        'T社員給与情報マスターBindingNavigator
        '
        Me.T社員給与情報マスターBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T社員給与情報マスターBindingNavigator.BindingSource = Me.T社員給与情報マスターBindingSource
        Me.T社員給与情報マスターBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T社員給与情報マスターBindingNavigator.CountItemFormat = "/{0}"
        Me.T社員給与情報マスターBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T社員給与情報マスターBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T社員給与情報マスターBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T社員マスターBindingNavigatorSaveItem, Me.ToolStripLabel1})
        Me.T社員給与情報マスターBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T社員給与情報マスターBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T社員給与情報マスターBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T社員給与情報マスターBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T社員給与情報マスターBindingNavigator.Name = "T社員給与情報マスターBindingNavigator"
        Me.T社員給与情報マスターBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T社員給与情報マスターBindingNavigator.TabIndex = 197
        Me.T社員給与情報マスターBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "追加"
        Me.BindingNavigatorAddNewItem.ToolTipText = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "/{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "削除"
        Me.BindingNavigatorDeleteItem.ToolTipText = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'T社員マスターBindingNavigatorSaveItem
        '
        Me.T社員マスターBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T社員マスターBindingNavigatorSaveItem.Name = "T社員マスターBindingNavigatorSaveItem"
        Me.T社員マスターBindingNavigatorSaveItem.Text = "保存"
        Me.T社員マスターBindingNavigatorSaveItem.ToolTipText = "データの保存"
        '
        '手当１TextBox2
        '
        Me.手当１TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１", True))
        Me.手当１TextBox2.Location = New System.Drawing.Point(10, 52)
        Me.手当１TextBox2.Name = "手当１TextBox2"
        Me.手当１TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１TextBox2.TabIndex = 112
        Me.手当１TextBox2.Visible = False
        '
        '手当２TextBox2
        '
        Me.手当２TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当２", True))
        Me.手当２TextBox2.Location = New System.Drawing.Point(10, 78)
        Me.手当２TextBox2.Name = "手当２TextBox2"
        Me.手当２TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当２TextBox2.TabIndex = 113
        Me.手当２TextBox2.Visible = False
        '
        '手当３TextBox2
        '
        Me.手当３TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当３", True))
        Me.手当３TextBox2.Location = New System.Drawing.Point(10, 104)
        Me.手当３TextBox2.Name = "手当３TextBox2"
        Me.手当３TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当３TextBox2.TabIndex = 114
        Me.手当３TextBox2.Visible = False
        '
        '手当４TextBox2
        '
        Me.手当４TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当４", True))
        Me.手当４TextBox2.Location = New System.Drawing.Point(10, 130)
        Me.手当４TextBox2.Name = "手当４TextBox2"
        Me.手当４TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当４TextBox2.TabIndex = 115
        Me.手当４TextBox2.Visible = False
        '
        '手当５TextBox2
        '
        Me.手当５TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当５", True))
        Me.手当５TextBox2.Location = New System.Drawing.Point(10, 156)
        Me.手当５TextBox2.Name = "手当５TextBox2"
        Me.手当５TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当５TextBox2.TabIndex = 116
        Me.手当５TextBox2.Visible = False
        '
        '手当６TextBox2
        '
        Me.手当６TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当６", True))
        Me.手当６TextBox2.Location = New System.Drawing.Point(10, 182)
        Me.手当６TextBox2.Name = "手当６TextBox2"
        Me.手当６TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当６TextBox2.TabIndex = 117
        Me.手当６TextBox2.Visible = False
        '
        '手当７TextBox2
        '
        Me.手当７TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当７", True))
        Me.手当７TextBox2.Location = New System.Drawing.Point(10, 208)
        Me.手当７TextBox2.Name = "手当７TextBox2"
        Me.手当７TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当７TextBox2.TabIndex = 118
        Me.手当７TextBox2.Visible = False
        '
        '手当８TextBox2
        '
        Me.手当８TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当８", True))
        Me.手当８TextBox2.Location = New System.Drawing.Point(10, 234)
        Me.手当８TextBox2.Name = "手当８TextBox2"
        Me.手当８TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当８TextBox2.TabIndex = 119
        Me.手当８TextBox2.Visible = False
        '
        '手当９TextBox2
        '
        Me.手当９TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当９", True))
        Me.手当９TextBox2.Location = New System.Drawing.Point(10, 260)
        Me.手当９TextBox2.Name = "手当９TextBox2"
        Me.手当９TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当９TextBox2.TabIndex = 120
        Me.手当９TextBox2.Visible = False
        '
        '手当１０TextBox2
        '
        Me.手当１０TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１０", True))
        Me.手当１０TextBox2.Location = New System.Drawing.Point(10, 286)
        Me.手当１０TextBox2.Name = "手当１０TextBox2"
        Me.手当１０TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１０TextBox2.TabIndex = 121
        Me.手当１０TextBox2.Visible = False
        '
        '手当１１TextBox2
        '
        Me.手当１１TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１１", True))
        Me.手当１１TextBox2.Location = New System.Drawing.Point(10, 312)
        Me.手当１１TextBox2.Name = "手当１１TextBox2"
        Me.手当１１TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１１TextBox2.TabIndex = 122
        Me.手当１１TextBox2.Visible = False
        '
        '手当１２TextBox2
        '
        Me.手当１２TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１２", True))
        Me.手当１２TextBox2.Location = New System.Drawing.Point(10, 338)
        Me.手当１２TextBox2.Name = "手当１２TextBox2"
        Me.手当１２TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１２TextBox2.TabIndex = 123
        Me.手当１２TextBox2.Visible = False
        '
        '手当１３TextBox2
        '
        Me.手当１３TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１３", True))
        Me.手当１３TextBox2.Location = New System.Drawing.Point(10, 364)
        Me.手当１３TextBox2.Name = "手当１３TextBox2"
        Me.手当１３TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１３TextBox2.TabIndex = 124
        Me.手当１３TextBox2.Visible = False
        '
        '手当１４TextBox2
        '
        Me.手当１４TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１４", True))
        Me.手当１４TextBox2.Location = New System.Drawing.Point(10, 390)
        Me.手当１４TextBox2.Name = "手当１４TextBox2"
        Me.手当１４TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１４TextBox2.TabIndex = 125
        Me.手当１４TextBox2.Visible = False
        '
        '手当１５TextBox2
        '
        Me.手当１５TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１５", True))
        Me.手当１５TextBox2.Location = New System.Drawing.Point(10, 416)
        Me.手当１５TextBox2.Name = "手当１５TextBox2"
        Me.手当１５TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１５TextBox2.TabIndex = 126
        Me.手当１５TextBox2.Visible = False
        '
        '手当１６TextBox2
        '
        Me.手当１６TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１６", True))
        Me.手当１６TextBox2.Location = New System.Drawing.Point(10, 442)
        Me.手当１６TextBox2.Name = "手当１６TextBox2"
        Me.手当１６TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１６TextBox2.TabIndex = 127
        Me.手当１６TextBox2.Visible = False
        '
        '手当１７TextBox2
        '
        Me.手当１７TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１７", True))
        Me.手当１７TextBox2.Location = New System.Drawing.Point(10, 468)
        Me.手当１７TextBox2.Name = "手当１７TextBox2"
        Me.手当１７TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１７TextBox2.TabIndex = 128
        Me.手当１７TextBox2.Visible = False
        '
        '手当１９TextBox2
        '
        Me.手当１９TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１９", True))
        Me.手当１９TextBox2.Location = New System.Drawing.Point(10, 520)
        Me.手当１９TextBox2.Name = "手当１９TextBox2"
        Me.手当１９TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当１９TextBox2.TabIndex = 130
        Me.手当１９TextBox2.Visible = False
        '
        '手当２０TextBox2
        '
        Me.手当２０TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当２０", True))
        Me.手当２０TextBox2.Location = New System.Drawing.Point(10, 546)
        Me.手当２０TextBox2.Name = "手当２０TextBox2"
        Me.手当２０TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.手当２０TextBox2.TabIndex = 131
        Me.手当２０TextBox2.Visible = False
        '
        '控除１TextBox2
        '
        Me.控除１TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１", True))
        Me.控除１TextBox2.Location = New System.Drawing.Point(250, 26)
        Me.控除１TextBox2.Name = "控除１TextBox2"
        Me.控除１TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１TextBox2.TabIndex = 132
        Me.控除１TextBox2.Visible = False
        '
        '控除２TextBox2
        '
        Me.控除２TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除２", True))
        Me.控除２TextBox2.Location = New System.Drawing.Point(250, 52)
        Me.控除２TextBox2.Name = "控除２TextBox2"
        Me.控除２TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除２TextBox2.TabIndex = 133
        Me.控除２TextBox2.Visible = False
        '
        '控除３TextBox2
        '
        Me.控除３TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除３", True))
        Me.控除３TextBox2.Location = New System.Drawing.Point(250, 78)
        Me.控除３TextBox2.Name = "控除３TextBox2"
        Me.控除３TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除３TextBox2.TabIndex = 134
        Me.控除３TextBox2.Visible = False
        '
        '控除４TextBox2
        '
        Me.控除４TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除４", True))
        Me.控除４TextBox2.Location = New System.Drawing.Point(250, 104)
        Me.控除４TextBox2.Name = "控除４TextBox2"
        Me.控除４TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除４TextBox2.TabIndex = 135
        Me.控除４TextBox2.Visible = False
        '
        '控除５TextBox2
        '
        Me.控除５TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除５", True))
        Me.控除５TextBox2.Location = New System.Drawing.Point(250, 130)
        Me.控除５TextBox2.Name = "控除５TextBox2"
        Me.控除５TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除５TextBox2.TabIndex = 136
        Me.控除５TextBox2.Visible = False
        '
        '控除６TextBox2
        '
        Me.控除６TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除６", True))
        Me.控除６TextBox2.Location = New System.Drawing.Point(250, 156)
        Me.控除６TextBox2.Name = "控除６TextBox2"
        Me.控除６TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除６TextBox2.TabIndex = 137
        Me.控除６TextBox2.Visible = False
        '
        '控除７TextBox2
        '
        Me.控除７TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除７", True))
        Me.控除７TextBox2.Location = New System.Drawing.Point(250, 182)
        Me.控除７TextBox2.Name = "控除７TextBox2"
        Me.控除７TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除７TextBox2.TabIndex = 138
        Me.控除７TextBox2.Visible = False
        '
        '控除８TextBox2
        '
        Me.控除８TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除８", True))
        Me.控除８TextBox2.Location = New System.Drawing.Point(250, 208)
        Me.控除８TextBox2.Name = "控除８TextBox2"
        Me.控除８TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除８TextBox2.TabIndex = 139
        Me.控除８TextBox2.Visible = False
        '
        '控除９TextBox2
        '
        Me.控除９TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除９", True))
        Me.控除９TextBox2.Location = New System.Drawing.Point(250, 234)
        Me.控除９TextBox2.Name = "控除９TextBox2"
        Me.控除９TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除９TextBox2.TabIndex = 140
        Me.控除９TextBox2.Visible = False
        '
        '控除１０TextBox2
        '
        Me.控除１０TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１０", True))
        Me.控除１０TextBox2.Location = New System.Drawing.Point(250, 260)
        Me.控除１０TextBox2.Name = "控除１０TextBox2"
        Me.控除１０TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１０TextBox2.TabIndex = 141
        Me.控除１０TextBox2.Visible = False
        '
        '控除１１TextBox2
        '
        Me.控除１１TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１１", True))
        Me.控除１１TextBox2.Location = New System.Drawing.Point(250, 286)
        Me.控除１１TextBox2.Name = "控除１１TextBox2"
        Me.控除１１TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１１TextBox2.TabIndex = 142
        Me.控除１１TextBox2.Visible = False
        '
        '控除１２TextBox2
        '
        Me.控除１２TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１２", True))
        Me.控除１２TextBox2.Location = New System.Drawing.Point(250, 312)
        Me.控除１２TextBox2.Name = "控除１２TextBox2"
        Me.控除１２TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１２TextBox2.TabIndex = 143
        Me.控除１２TextBox2.Visible = False
        '
        '控除１３TextBox2
        '
        Me.控除１３TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１３", True))
        Me.控除１３TextBox2.Location = New System.Drawing.Point(250, 338)
        Me.控除１３TextBox2.Name = "控除１３TextBox2"
        Me.控除１３TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１３TextBox2.TabIndex = 144
        Me.控除１３TextBox2.Visible = False
        '
        '控除１４TextBox2
        '
        Me.控除１４TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１４", True))
        Me.控除１４TextBox2.Location = New System.Drawing.Point(250, 364)
        Me.控除１４TextBox2.Name = "控除１４TextBox2"
        Me.控除１４TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１４TextBox2.TabIndex = 145
        Me.控除１４TextBox2.Visible = False
        '
        '控除１６TextBox2
        '
        Me.控除１６TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１６", True))
        Me.控除１６TextBox2.Location = New System.Drawing.Point(250, 416)
        Me.控除１６TextBox2.Name = "控除１６TextBox2"
        Me.控除１６TextBox2.Size = New System.Drawing.Size(110, 22)
        Me.控除１６TextBox2.TabIndex = 147
        Me.控除１６TextBox2.Visible = False
        '
        '社員給与情報マスター
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1280, 830)
        Me.Controls.Add(Me.背景Label)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.検索Button)
        Me.Controls.Add(Me.最初へButton)
        Me.Controls.Add(Me.前へButton)
        Me.Controls.Add(Me.次へButton)
        Me.Controls.Add(Me.最後へButton)
        Me.Controls.Add(Me.台帳に追加Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.インポートButton)
        Me.Controls.Add(Me.一括削除Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(社員番号Label)
        Me.Controls.Add(Me.社員番号ComboBox)
        Me.Controls.Add(氏名Label)
        Me.Controls.Add(Me.氏名TextBox)
        Me.Controls.Add(年齢Label)
        Me.Controls.Add(Me.年齢TextBox)
        Me.Controls.Add(年度Label)
        Me.Controls.Add(Me.年度TextBox)
        Me.Controls.Add(月分Label)
        Me.Controls.Add(Me.月分ComboBox)
        Me.Controls.Add(入力日Label)
        Me.Controls.Add(Me.入力日TextBox)
        Me.Controls.Add(最終コードLabel)
        Me.Controls.Add(Me.最終コードTextBox)
        Me.Controls.Add(件数Label)
        Me.Controls.Add(Me.社員番号件数TextBox)
        Me.Controls.Add(Me.給与情報マスターTabControl)
        Me.Controls.Add(Me.Q家族個人情報マスターサブDataGridView)
        Me.Controls.Add(Me.Q社内履歴マスターサブDataGridView)
        Me.Controls.Add(Me.Q資格免許明細マスターサブDataGridView)
        Me.Controls.Add(Me.Q通勤経路サブDataGridView)
        Me.Controls.Add(家族Label)
        Me.Controls.Add(扶養義務有Label)
        Me.Controls.Add(Me.扶養義務有合計TextBox)
        Me.Controls.Add(Me.社内履歴Label)
        Me.Controls.Add(Me.資格免許Label)
        Me.Controls.Add(Me.通勤経路Label)
        Me.Controls.Add(通勤費合計Label)
        Me.Controls.Add(Me.通勤費合計TextBox)
        Me.Controls.Add(Me.社員番号ToolStrip)
        Me.Controls.Add(Me.FillToolStrip)
        Me.Controls.Add(Me.社員番号FillToolStrip)
        Me.Controls.Add(Me.銀行コードFillToolStrip)
        Me.Controls.Add(Me.T社員給与情報マスターBindingNavigator)
        Me.Name = "社員給与情報マスター"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "社員給与情報マスター"
        CType(Me.T社員給与情報マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q通勤費合計抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SITENクエリBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__VisualBasic人事システム_SQLDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q銀行支店BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターメインBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q家族個人情報マスターサブDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q通勤経路サブDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社内履歴マスターサブDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q資格免許明細マスターサブDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員給与マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q給与情報最終BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q給与情報件数BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターコンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスタークエリBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員給与情報マスター合計抽出BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社内履歴マスターサブBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q資格免許明細マスターサブBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q通勤経路サブBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q家族個人情報マスター扶養有合計サブBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q家族個人情報マスターサブBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q支店抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GINKOUクエリBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GINKOUコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.支店抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q社員マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員給与情報マスターBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T社員給与情報マスターBindingNavigator.ResumeLayout(False)
        Me.T社員給与情報マスターBindingNavigator.PerformLayout()
        Me.銀行コードToolStrip.ResumeLayout(False)
        Me.銀行コードToolStrip.PerformLayout()
        Me.支店抽出ToolStrip.ResumeLayout(False)
        Me.支店抽出ToolStrip.PerformLayout()
        Me.銀行TabPage.ResumeLayout(False)
        Me.銀行TabPage.PerformLayout()
        Me.給与情報TabPage.ResumeLayout(False)
        Me.給与情報TabPage.PerformLayout()
        Me.給与情報マスターTabControl.ResumeLayout(False)
        Me.給与情報マスターTabControl.PerformLayout()
        Me.銀行コードFillToolStrip.ResumeLayout(False)
        Me.銀行コードFillToolStrip.PerformLayout()
        Me.社員番号FillToolStrip.ResumeLayout(False)
        Me.社員番号FillToolStrip.PerformLayout()
        Me.社員番号ToolStrip.ResumeLayout(False)
        Me.社員番号ToolStrip.PerformLayout()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
