<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 社員給与マスター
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
        Dim 手当１Label As System.Windows.Forms.Label
        Dim 手当２Label As System.Windows.Forms.Label
        Dim 手当３Label As System.Windows.Forms.Label
        Dim 手当４Label As System.Windows.Forms.Label
        Dim 手当５Label As System.Windows.Forms.Label
        Dim 手当６Label As System.Windows.Forms.Label
        Dim 手当７Label As System.Windows.Forms.Label
        Dim 手当８Label As System.Windows.Forms.Label
        Dim 手当９Label As System.Windows.Forms.Label
        Dim 手当１０Label As System.Windows.Forms.Label
        Dim 手当１１Label As System.Windows.Forms.Label
        Dim 手当１２Label As System.Windows.Forms.Label
        Dim 手当１３Label As System.Windows.Forms.Label
        Dim 手当１４Label As System.Windows.Forms.Label
        Dim 手当１５Label As System.Windows.Forms.Label
        Dim 手当１６Label As System.Windows.Forms.Label
        Dim 手当１７Label As System.Windows.Forms.Label
        Dim 手当１８Label As System.Windows.Forms.Label
        Dim 手当１９Label As System.Windows.Forms.Label
        Dim 手当２０Label As System.Windows.Forms.Label
        Dim 控除１Label As System.Windows.Forms.Label
        Dim 控除２Label As System.Windows.Forms.Label
        Dim 控除３Label As System.Windows.Forms.Label
        Dim 控除４Label As System.Windows.Forms.Label
        Dim 控除５Label As System.Windows.Forms.Label
        Dim 控除６Label As System.Windows.Forms.Label
        Dim 控除７Label As System.Windows.Forms.Label
        Dim 控除８Label As System.Windows.Forms.Label
        Dim 控除９Label As System.Windows.Forms.Label
        Dim 控除１０Label As System.Windows.Forms.Label
        Dim 控除１１Label As System.Windows.Forms.Label
        Dim 控除１２Label As System.Windows.Forms.Label
        Dim 控除１３Label As System.Windows.Forms.Label
        Dim 控除１４Label As System.Windows.Forms.Label
        Dim 控除１５Label As System.Windows.Forms.Label
        Dim 控除１６Label As System.Windows.Forms.Label
        Dim 控除１７Label As System.Windows.Forms.Label
        Dim 控除１８Label As System.Windows.Forms.Label
        Dim 控除１９Label As System.Windows.Forms.Label
        Dim 控除２０Label As System.Windows.Forms.Label
        Dim 項目１Label As System.Windows.Forms.Label
        Dim 項目２Label As System.Windows.Forms.Label
        Dim 項目３Label As System.Windows.Forms.Label
        Dim 自Label As System.Windows.Forms.Label
        Dim 至Label As System.Windows.Forms.Label
        Dim 自２Label As System.Windows.Forms.Label
        Dim 至２Label As System.Windows.Forms.Label
        Dim 社員画像フォルダパスLabel As System.Windows.Forms.Label
        Dim 履歴書画像フォルダパスLabel As System.Windows.Forms.Label
        Dim その他の年金６Label As System.Windows.Forms.Label
        Dim その他の年金５Label As System.Windows.Forms.Label
        Dim その他の年金４Label As System.Windows.Forms.Label
        Dim その他の年金３Label As System.Windows.Forms.Label
        Dim その他の年金２Label As System.Windows.Forms.Label
        Dim その他の年金１Label As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(社員給与マスター))
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.T社員給与マスターBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T社員給与マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与マスターTableAdapter()
        Me.TableAdapterManager = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T社員給与マスターBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T社員給与マスターBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.手当１TextBox = New System.Windows.Forms.TextBox()
        Me.手当２TextBox = New System.Windows.Forms.TextBox()
        Me.手当３TextBox = New System.Windows.Forms.TextBox()
        Me.手当４TextBox = New System.Windows.Forms.TextBox()
        Me.手当５TextBox = New System.Windows.Forms.TextBox()
        Me.手当６TextBox = New System.Windows.Forms.TextBox()
        Me.手当７TextBox = New System.Windows.Forms.TextBox()
        Me.手当８TextBox = New System.Windows.Forms.TextBox()
        Me.手当９TextBox = New System.Windows.Forms.TextBox()
        Me.手当１０TextBox = New System.Windows.Forms.TextBox()
        Me.手当１１TextBox = New System.Windows.Forms.TextBox()
        Me.手当１２TextBox = New System.Windows.Forms.TextBox()
        Me.手当１３TextBox = New System.Windows.Forms.TextBox()
        Me.手当１４TextBox = New System.Windows.Forms.TextBox()
        Me.手当１５TextBox = New System.Windows.Forms.TextBox()
        Me.手当１６TextBox = New System.Windows.Forms.TextBox()
        Me.手当１７TextBox = New System.Windows.Forms.TextBox()
        Me.手当１８TextBox = New System.Windows.Forms.TextBox()
        Me.手当１９TextBox = New System.Windows.Forms.TextBox()
        Me.手当２０TextBox = New System.Windows.Forms.TextBox()
        Me.控除１TextBox = New System.Windows.Forms.TextBox()
        Me.控除２TextBox = New System.Windows.Forms.TextBox()
        Me.控除３TextBox = New System.Windows.Forms.TextBox()
        Me.控除４TextBox = New System.Windows.Forms.TextBox()
        Me.控除５TextBox = New System.Windows.Forms.TextBox()
        Me.控除６TextBox = New System.Windows.Forms.TextBox()
        Me.控除７TextBox = New System.Windows.Forms.TextBox()
        Me.控除８TextBox = New System.Windows.Forms.TextBox()
        Me.控除９TextBox = New System.Windows.Forms.TextBox()
        Me.控除１０TextBox = New System.Windows.Forms.TextBox()
        Me.控除１１TextBox = New System.Windows.Forms.TextBox()
        Me.控除１２TextBox = New System.Windows.Forms.TextBox()
        Me.控除１３TextBox = New System.Windows.Forms.TextBox()
        Me.控除１４TextBox = New System.Windows.Forms.TextBox()
        Me.控除１５TextBox = New System.Windows.Forms.TextBox()
        Me.控除１６TextBox = New System.Windows.Forms.TextBox()
        Me.控除１７TextBox = New System.Windows.Forms.TextBox()
        Me.控除１８TextBox = New System.Windows.Forms.TextBox()
        Me.控除１９TextBox = New System.Windows.Forms.TextBox()
        Me.控除２０TextBox = New System.Windows.Forms.TextBox()
        Me.項目１TextBox = New System.Windows.Forms.TextBox()
        Me.項目２TextBox = New System.Windows.Forms.TextBox()
        Me.項目３TextBox = New System.Windows.Forms.TextBox()
        Me.社員画像フォルダパスTextBox = New System.Windows.Forms.TextBox()
        Me.履歴書画像フォルダパスTextBox = New System.Windows.Forms.TextBox()
        Me.全削除Button = New System.Windows.Forms.Button()
        Me.保存Button = New System.Windows.Forms.Button()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.その他の年金６TextBox = New System.Windows.Forms.TextBox()
        Me.その他の年金５TextBox = New System.Windows.Forms.TextBox()
        Me.その他の年金４TextBox = New System.Windows.Forms.TextBox()
        Me.その他の年金３TextBox = New System.Windows.Forms.TextBox()
        Me.その他の年金２TextBox = New System.Windows.Forms.TextBox()
        Me.その他の年金１TextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.至２TextBox = New System.Windows.Forms.TextBox()
        Me.自２TextBox = New System.Windows.Forms.TextBox()
        Me.至TextBox = New System.Windows.Forms.TextBox()
        Me.自TextBox = New System.Windows.Forms.TextBox()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar3 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar4 = New System.Windows.Forms.MonthCalendar()
        Me.Label2 = New System.Windows.Forms.Label()
        手当１Label = New System.Windows.Forms.Label()
        手当２Label = New System.Windows.Forms.Label()
        手当３Label = New System.Windows.Forms.Label()
        手当４Label = New System.Windows.Forms.Label()
        手当５Label = New System.Windows.Forms.Label()
        手当６Label = New System.Windows.Forms.Label()
        手当７Label = New System.Windows.Forms.Label()
        手当８Label = New System.Windows.Forms.Label()
        手当９Label = New System.Windows.Forms.Label()
        手当１０Label = New System.Windows.Forms.Label()
        手当１１Label = New System.Windows.Forms.Label()
        手当１２Label = New System.Windows.Forms.Label()
        手当１３Label = New System.Windows.Forms.Label()
        手当１４Label = New System.Windows.Forms.Label()
        手当１５Label = New System.Windows.Forms.Label()
        手当１６Label = New System.Windows.Forms.Label()
        手当１７Label = New System.Windows.Forms.Label()
        手当１８Label = New System.Windows.Forms.Label()
        手当１９Label = New System.Windows.Forms.Label()
        手当２０Label = New System.Windows.Forms.Label()
        控除１Label = New System.Windows.Forms.Label()
        控除２Label = New System.Windows.Forms.Label()
        控除３Label = New System.Windows.Forms.Label()
        控除４Label = New System.Windows.Forms.Label()
        控除５Label = New System.Windows.Forms.Label()
        控除６Label = New System.Windows.Forms.Label()
        控除７Label = New System.Windows.Forms.Label()
        控除８Label = New System.Windows.Forms.Label()
        控除９Label = New System.Windows.Forms.Label()
        控除１０Label = New System.Windows.Forms.Label()
        控除１１Label = New System.Windows.Forms.Label()
        控除１２Label = New System.Windows.Forms.Label()
        控除１３Label = New System.Windows.Forms.Label()
        控除１４Label = New System.Windows.Forms.Label()
        控除１５Label = New System.Windows.Forms.Label()
        控除１６Label = New System.Windows.Forms.Label()
        控除１７Label = New System.Windows.Forms.Label()
        控除１８Label = New System.Windows.Forms.Label()
        控除１９Label = New System.Windows.Forms.Label()
        控除２０Label = New System.Windows.Forms.Label()
        項目１Label = New System.Windows.Forms.Label()
        項目２Label = New System.Windows.Forms.Label()
        項目３Label = New System.Windows.Forms.Label()
        自Label = New System.Windows.Forms.Label()
        至Label = New System.Windows.Forms.Label()
        自２Label = New System.Windows.Forms.Label()
        至２Label = New System.Windows.Forms.Label()
        社員画像フォルダパスLabel = New System.Windows.Forms.Label()
        履歴書画像フォルダパスLabel = New System.Windows.Forms.Label()
        その他の年金６Label = New System.Windows.Forms.Label()
        その他の年金５Label = New System.Windows.Forms.Label()
        その他の年金４Label = New System.Windows.Forms.Label()
        その他の年金３Label = New System.Windows.Forms.Label()
        その他の年金２Label = New System.Windows.Forms.Label()
        その他の年金１Label = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員給与マスターBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T社員給与マスターBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T社員給与マスターBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        '手当１Label
        '
        手当１Label.AutoSize = True
        手当１Label.ForeColor = System.Drawing.Color.Green
        手当１Label.Location = New System.Drawing.Point(43, 25)
        手当１Label.Name = "手当１Label"
        手当１Label.Size = New System.Drawing.Size(50, 15)
        手当１Label.TabIndex = 1
        手当１Label.Text = "手当１:"
        '
        '手当２Label
        '
        手当２Label.AutoSize = True
        手当２Label.ForeColor = System.Drawing.Color.Green
        手当２Label.Location = New System.Drawing.Point(43, 53)
        手当２Label.Name = "手当２Label"
        手当２Label.Size = New System.Drawing.Size(50, 15)
        手当２Label.TabIndex = 3
        手当２Label.Text = "手当２:"
        '
        '手当３Label
        '
        手当３Label.AutoSize = True
        手当３Label.ForeColor = System.Drawing.Color.Green
        手当３Label.Location = New System.Drawing.Point(43, 81)
        手当３Label.Name = "手当３Label"
        手当３Label.Size = New System.Drawing.Size(50, 15)
        手当３Label.TabIndex = 5
        手当３Label.Text = "手当３:"
        '
        '手当４Label
        '
        手当４Label.AutoSize = True
        手当４Label.ForeColor = System.Drawing.Color.Green
        手当４Label.Location = New System.Drawing.Point(43, 109)
        手当４Label.Name = "手当４Label"
        手当４Label.Size = New System.Drawing.Size(50, 15)
        手当４Label.TabIndex = 7
        手当４Label.Text = "手当４:"
        '
        '手当５Label
        '
        手当５Label.AutoSize = True
        手当５Label.ForeColor = System.Drawing.Color.Green
        手当５Label.Location = New System.Drawing.Point(43, 134)
        手当５Label.Name = "手当５Label"
        手当５Label.Size = New System.Drawing.Size(50, 15)
        手当５Label.TabIndex = 9
        手当５Label.Text = "手当５:"
        '
        '手当６Label
        '
        手当６Label.AutoSize = True
        手当６Label.ForeColor = System.Drawing.Color.Green
        手当６Label.Location = New System.Drawing.Point(43, 165)
        手当６Label.Name = "手当６Label"
        手当６Label.Size = New System.Drawing.Size(50, 15)
        手当６Label.TabIndex = 11
        手当６Label.Text = "手当６:"
        '
        '手当７Label
        '
        手当７Label.AutoSize = True
        手当７Label.ForeColor = System.Drawing.Color.Green
        手当７Label.Location = New System.Drawing.Point(43, 193)
        手当７Label.Name = "手当７Label"
        手当７Label.Size = New System.Drawing.Size(50, 15)
        手当７Label.TabIndex = 13
        手当７Label.Text = "手当７:"
        '
        '手当８Label
        '
        手当８Label.AutoSize = True
        手当８Label.ForeColor = System.Drawing.Color.Green
        手当８Label.Location = New System.Drawing.Point(43, 221)
        手当８Label.Name = "手当８Label"
        手当８Label.Size = New System.Drawing.Size(50, 15)
        手当８Label.TabIndex = 15
        手当８Label.Text = "手当８:"
        '
        '手当９Label
        '
        手当９Label.AutoSize = True
        手当９Label.ForeColor = System.Drawing.Color.Green
        手当９Label.Location = New System.Drawing.Point(43, 249)
        手当９Label.Name = "手当９Label"
        手当９Label.Size = New System.Drawing.Size(50, 15)
        手当９Label.TabIndex = 17
        手当９Label.Text = "手当９:"
        '
        '手当１０Label
        '
        手当１０Label.AutoSize = True
        手当１０Label.ForeColor = System.Drawing.Color.Green
        手当１０Label.Location = New System.Drawing.Point(33, 277)
        手当１０Label.Name = "手当１０Label"
        手当１０Label.Size = New System.Drawing.Size(60, 15)
        手当１０Label.TabIndex = 19
        手当１０Label.Text = "手当１０:"
        '
        '手当１１Label
        '
        手当１１Label.AutoSize = True
        手当１１Label.ForeColor = System.Drawing.Color.Green
        手当１１Label.Location = New System.Drawing.Point(33, 306)
        手当１１Label.Name = "手当１１Label"
        手当１１Label.Size = New System.Drawing.Size(60, 15)
        手当１１Label.TabIndex = 21
        手当１１Label.Text = "手当１１:"
        '
        '手当１２Label
        '
        手当１２Label.AutoSize = True
        手当１２Label.ForeColor = System.Drawing.Color.Green
        手当１２Label.Location = New System.Drawing.Point(33, 334)
        手当１２Label.Name = "手当１２Label"
        手当１２Label.Size = New System.Drawing.Size(60, 15)
        手当１２Label.TabIndex = 23
        手当１２Label.Text = "手当１２:"
        '
        '手当１３Label
        '
        手当１３Label.AutoSize = True
        手当１３Label.ForeColor = System.Drawing.Color.Green
        手当１３Label.Location = New System.Drawing.Point(33, 362)
        手当１３Label.Name = "手当１３Label"
        手当１３Label.Size = New System.Drawing.Size(60, 15)
        手当１３Label.TabIndex = 25
        手当１３Label.Text = "手当１３:"
        '
        '手当１４Label
        '
        手当１４Label.AutoSize = True
        手当１４Label.ForeColor = System.Drawing.Color.Green
        手当１４Label.Location = New System.Drawing.Point(33, 389)
        手当１４Label.Name = "手当１４Label"
        手当１４Label.Size = New System.Drawing.Size(60, 15)
        手当１４Label.TabIndex = 27
        手当１４Label.Text = "手当１４:"
        '
        '手当１５Label
        '
        手当１５Label.AutoSize = True
        手当１５Label.ForeColor = System.Drawing.Color.Green
        手当１５Label.Location = New System.Drawing.Point(33, 417)
        手当１５Label.Name = "手当１５Label"
        手当１５Label.Size = New System.Drawing.Size(60, 15)
        手当１５Label.TabIndex = 29
        手当１５Label.Text = "手当１５:"
        '
        '手当１６Label
        '
        手当１６Label.AutoSize = True
        手当１６Label.ForeColor = System.Drawing.Color.Green
        手当１６Label.Location = New System.Drawing.Point(33, 445)
        手当１６Label.Name = "手当１６Label"
        手当１６Label.Size = New System.Drawing.Size(60, 15)
        手当１６Label.TabIndex = 31
        手当１６Label.Text = "手当１６:"
        '
        '手当１７Label
        '
        手当１７Label.AutoSize = True
        手当１７Label.ForeColor = System.Drawing.Color.Green
        手当１７Label.Location = New System.Drawing.Point(33, 473)
        手当１７Label.Name = "手当１７Label"
        手当１７Label.Size = New System.Drawing.Size(60, 15)
        手当１７Label.TabIndex = 33
        手当１７Label.Text = "手当１７:"
        '
        '手当１８Label
        '
        手当１８Label.AutoSize = True
        手当１８Label.ForeColor = System.Drawing.Color.Green
        手当１８Label.Location = New System.Drawing.Point(33, 501)
        手当１８Label.Name = "手当１８Label"
        手当１８Label.Size = New System.Drawing.Size(60, 15)
        手当１８Label.TabIndex = 35
        手当１８Label.Text = "手当１８:"
        '
        '手当１９Label
        '
        手当１９Label.AutoSize = True
        手当１９Label.ForeColor = System.Drawing.Color.Green
        手当１９Label.Location = New System.Drawing.Point(33, 529)
        手当１９Label.Name = "手当１９Label"
        手当１９Label.Size = New System.Drawing.Size(60, 15)
        手当１９Label.TabIndex = 37
        手当１９Label.Text = "手当１９:"
        '
        '手当２０Label
        '
        手当２０Label.AutoSize = True
        手当２０Label.ForeColor = System.Drawing.Color.Green
        手当２０Label.Location = New System.Drawing.Point(33, 557)
        手当２０Label.Name = "手当２０Label"
        手当２０Label.Size = New System.Drawing.Size(60, 15)
        手当２０Label.TabIndex = 39
        手当２０Label.Text = "手当２０:"
        '
        '控除１Label
        '
        控除１Label.AutoSize = True
        控除１Label.ForeColor = System.Drawing.Color.Green
        控除１Label.Location = New System.Drawing.Point(296, 25)
        控除１Label.Name = "控除１Label"
        控除１Label.Size = New System.Drawing.Size(50, 15)
        控除１Label.TabIndex = 41
        控除１Label.Text = "控除１:"
        '
        '控除２Label
        '
        控除２Label.AutoSize = True
        控除２Label.ForeColor = System.Drawing.Color.Green
        控除２Label.Location = New System.Drawing.Point(296, 53)
        控除２Label.Name = "控除２Label"
        控除２Label.Size = New System.Drawing.Size(50, 15)
        控除２Label.TabIndex = 43
        控除２Label.Text = "控除２:"
        '
        '控除３Label
        '
        控除３Label.AutoSize = True
        控除３Label.ForeColor = System.Drawing.Color.Green
        控除３Label.Location = New System.Drawing.Point(296, 81)
        控除３Label.Name = "控除３Label"
        控除３Label.Size = New System.Drawing.Size(50, 15)
        控除３Label.TabIndex = 45
        控除３Label.Text = "控除３:"
        '
        '控除４Label
        '
        控除４Label.AutoSize = True
        控除４Label.ForeColor = System.Drawing.Color.Green
        控除４Label.Location = New System.Drawing.Point(296, 109)
        控除４Label.Name = "控除４Label"
        控除４Label.Size = New System.Drawing.Size(50, 15)
        控除４Label.TabIndex = 47
        控除４Label.Text = "控除４:"
        '
        '控除５Label
        '
        控除５Label.AutoSize = True
        控除５Label.ForeColor = System.Drawing.Color.Green
        控除５Label.Location = New System.Drawing.Point(296, 137)
        控除５Label.Name = "控除５Label"
        控除５Label.Size = New System.Drawing.Size(50, 15)
        控除５Label.TabIndex = 49
        控除５Label.Text = "控除５:"
        '
        '控除６Label
        '
        控除６Label.AutoSize = True
        控除６Label.ForeColor = System.Drawing.Color.Green
        控除６Label.Location = New System.Drawing.Point(296, 165)
        控除６Label.Name = "控除６Label"
        控除６Label.Size = New System.Drawing.Size(50, 15)
        控除６Label.TabIndex = 51
        控除６Label.Text = "控除６:"
        '
        '控除７Label
        '
        控除７Label.AutoSize = True
        控除７Label.ForeColor = System.Drawing.Color.Green
        控除７Label.Location = New System.Drawing.Point(296, 193)
        控除７Label.Name = "控除７Label"
        控除７Label.Size = New System.Drawing.Size(50, 15)
        控除７Label.TabIndex = 53
        控除７Label.Text = "控除７:"
        '
        '控除８Label
        '
        控除８Label.AutoSize = True
        控除８Label.ForeColor = System.Drawing.Color.Green
        控除８Label.Location = New System.Drawing.Point(296, 221)
        控除８Label.Name = "控除８Label"
        控除８Label.Size = New System.Drawing.Size(50, 15)
        控除８Label.TabIndex = 55
        控除８Label.Text = "控除８:"
        '
        '控除９Label
        '
        控除９Label.AutoSize = True
        控除９Label.ForeColor = System.Drawing.Color.Green
        控除９Label.Location = New System.Drawing.Point(296, 249)
        控除９Label.Name = "控除９Label"
        控除９Label.Size = New System.Drawing.Size(50, 15)
        控除９Label.TabIndex = 57
        控除９Label.Text = "控除９:"
        '
        '控除１０Label
        '
        控除１０Label.AutoSize = True
        控除１０Label.ForeColor = System.Drawing.Color.Green
        控除１０Label.Location = New System.Drawing.Point(286, 278)
        控除１０Label.Name = "控除１０Label"
        控除１０Label.Size = New System.Drawing.Size(60, 15)
        控除１０Label.TabIndex = 59
        控除１０Label.Text = "控除１０:"
        '
        '控除１１Label
        '
        控除１１Label.AutoSize = True
        控除１１Label.ForeColor = System.Drawing.Color.Green
        控除１１Label.Location = New System.Drawing.Point(286, 305)
        控除１１Label.Name = "控除１１Label"
        控除１１Label.Size = New System.Drawing.Size(60, 15)
        控除１１Label.TabIndex = 61
        控除１１Label.Text = "控除１１:"
        '
        '控除１２Label
        '
        控除１２Label.AutoSize = True
        控除１２Label.ForeColor = System.Drawing.Color.Green
        控除１２Label.Location = New System.Drawing.Point(286, 334)
        控除１２Label.Name = "控除１２Label"
        控除１２Label.Size = New System.Drawing.Size(60, 15)
        控除１２Label.TabIndex = 63
        控除１２Label.Text = "控除１２:"
        '
        '控除１３Label
        '
        控除１３Label.AutoSize = True
        控除１３Label.ForeColor = System.Drawing.Color.Green
        控除１３Label.Location = New System.Drawing.Point(286, 362)
        控除１３Label.Name = "控除１３Label"
        控除１３Label.Size = New System.Drawing.Size(60, 15)
        控除１３Label.TabIndex = 65
        控除１３Label.Text = "控除１３:"
        '
        '控除１４Label
        '
        控除１４Label.AutoSize = True
        控除１４Label.ForeColor = System.Drawing.Color.Green
        控除１４Label.Location = New System.Drawing.Point(286, 389)
        控除１４Label.Name = "控除１４Label"
        控除１４Label.Size = New System.Drawing.Size(60, 15)
        控除１４Label.TabIndex = 67
        控除１４Label.Text = "控除１４:"
        '
        '控除１５Label
        '
        控除１５Label.AutoSize = True
        控除１５Label.ForeColor = System.Drawing.Color.Green
        控除１５Label.Location = New System.Drawing.Point(286, 417)
        控除１５Label.Name = "控除１５Label"
        控除１５Label.Size = New System.Drawing.Size(60, 15)
        控除１５Label.TabIndex = 69
        控除１５Label.Text = "控除１５:"
        '
        '控除１６Label
        '
        控除１６Label.AutoSize = True
        控除１６Label.ForeColor = System.Drawing.Color.Green
        控除１６Label.Location = New System.Drawing.Point(286, 445)
        控除１６Label.Name = "控除１６Label"
        控除１６Label.Size = New System.Drawing.Size(60, 15)
        控除１６Label.TabIndex = 71
        控除１６Label.Text = "控除１６:"
        '
        '控除１７Label
        '
        控除１７Label.AutoSize = True
        控除１７Label.ForeColor = System.Drawing.Color.Green
        控除１７Label.Location = New System.Drawing.Point(286, 470)
        控除１７Label.Name = "控除１７Label"
        控除１７Label.Size = New System.Drawing.Size(60, 15)
        控除１７Label.TabIndex = 73
        控除１７Label.Text = "控除１７:"
        '
        '控除１８Label
        '
        控除１８Label.AutoSize = True
        控除１８Label.ForeColor = System.Drawing.Color.Green
        控除１８Label.Location = New System.Drawing.Point(286, 501)
        控除１８Label.Name = "控除１８Label"
        控除１８Label.Size = New System.Drawing.Size(60, 15)
        控除１８Label.TabIndex = 75
        控除１８Label.Text = "控除１８:"
        '
        '控除１９Label
        '
        控除１９Label.AutoSize = True
        控除１９Label.ForeColor = System.Drawing.Color.Green
        控除１９Label.Location = New System.Drawing.Point(286, 529)
        控除１９Label.Name = "控除１９Label"
        控除１９Label.Size = New System.Drawing.Size(60, 15)
        控除１９Label.TabIndex = 77
        控除１９Label.Text = "控除１９:"
        '
        '控除２０Label
        '
        控除２０Label.AutoSize = True
        控除２０Label.ForeColor = System.Drawing.Color.Green
        控除２０Label.Location = New System.Drawing.Point(286, 557)
        控除２０Label.Name = "控除２０Label"
        控除２０Label.Size = New System.Drawing.Size(60, 15)
        控除２０Label.TabIndex = 79
        控除２０Label.Text = "控除２０:"
        '
        '項目１Label
        '
        項目１Label.AutoSize = True
        項目１Label.ForeColor = System.Drawing.Color.Green
        項目１Label.Location = New System.Drawing.Point(48, 23)
        項目１Label.Name = "項目１Label"
        項目１Label.Size = New System.Drawing.Size(110, 15)
        項目１Label.TabIndex = 93
        項目１Label.Text = "人事考課項目１:"
        '
        '項目２Label
        '
        項目２Label.AutoSize = True
        項目２Label.ForeColor = System.Drawing.Color.Green
        項目２Label.Location = New System.Drawing.Point(48, 51)
        項目２Label.Name = "項目２Label"
        項目２Label.Size = New System.Drawing.Size(110, 15)
        項目２Label.TabIndex = 95
        項目２Label.Text = "人事考課項目２:"
        '
        '項目３Label
        '
        項目３Label.AutoSize = True
        項目３Label.ForeColor = System.Drawing.Color.Green
        項目３Label.Location = New System.Drawing.Point(48, 79)
        項目３Label.Name = "項目３Label"
        項目３Label.Size = New System.Drawing.Size(110, 15)
        項目３Label.TabIndex = 97
        項目３Label.Text = "人事考課項目３:"
        '
        '自Label
        '
        自Label.AutoSize = True
        自Label.ForeColor = System.Drawing.Color.Green
        自Label.Location = New System.Drawing.Point(106, 22)
        自Label.Name = "自Label"
        自Label.Size = New System.Drawing.Size(85, 15)
        自Label.TabIndex = 99
        自Label.Text = "給与計算自:"
        '
        '至Label
        '
        至Label.AutoSize = True
        至Label.ForeColor = System.Drawing.Color.Green
        至Label.Location = New System.Drawing.Point(106, 50)
        至Label.Name = "至Label"
        至Label.Size = New System.Drawing.Size(85, 15)
        至Label.TabIndex = 101
        至Label.Text = "給与計算至:"
        '
        '自２Label
        '
        自２Label.AutoSize = True
        自２Label.ForeColor = System.Drawing.Color.Green
        自２Label.Location = New System.Drawing.Point(76, 77)
        自２Label.Name = "自２Label"
        自２Label.Size = New System.Drawing.Size(115, 15)
        自２Label.TabIndex = 103
        自２Label.Text = "有給休暇計算自:"
        '
        '至２Label
        '
        至２Label.AutoSize = True
        至２Label.ForeColor = System.Drawing.Color.Green
        至２Label.Location = New System.Drawing.Point(76, 105)
        至２Label.Name = "至２Label"
        至２Label.Size = New System.Drawing.Size(115, 15)
        至２Label.TabIndex = 105
        至２Label.Text = "有給休暇計算至:"
        '
        '社員画像フォルダパスLabel
        '
        社員画像フォルダパスLabel.AutoSize = True
        社員画像フォルダパスLabel.ForeColor = System.Drawing.Color.Green
        社員画像フォルダパスLabel.Location = New System.Drawing.Point(45, 133)
        社員画像フォルダパスLabel.Name = "社員画像フォルダパスLabel"
        社員画像フォルダパスLabel.Size = New System.Drawing.Size(136, 15)
        社員画像フォルダパスLabel.TabIndex = 107
        社員画像フォルダパスLabel.Text = "社員画像フォルダパス:"
        社員画像フォルダパスLabel.Visible = False
        '
        '履歴書画像フォルダパスLabel
        '
        履歴書画像フォルダパスLabel.AutoSize = True
        履歴書画像フォルダパスLabel.ForeColor = System.Drawing.Color.Green
        履歴書画像フォルダパスLabel.Location = New System.Drawing.Point(30, 161)
        履歴書画像フォルダパスLabel.Name = "履歴書画像フォルダパスLabel"
        履歴書画像フォルダパスLabel.Size = New System.Drawing.Size(151, 15)
        履歴書画像フォルダパスLabel.TabIndex = 109
        履歴書画像フォルダパスLabel.Text = "履歴書画像フォルダパス:"
        履歴書画像フォルダパスLabel.Visible = False
        '
        'その他の年金６Label
        '
        その他の年金６Label.AutoSize = True
        その他の年金６Label.ForeColor = System.Drawing.Color.Green
        その他の年金６Label.Location = New System.Drawing.Point(48, 164)
        その他の年金６Label.Name = "その他の年金６Label"
        その他の年金６Label.Size = New System.Drawing.Size(100, 15)
        その他の年金６Label.TabIndex = 91
        その他の年金６Label.Text = "その他の年金６:"
        '
        'その他の年金５Label
        '
        その他の年金５Label.AutoSize = True
        その他の年金５Label.ForeColor = System.Drawing.Color.Green
        その他の年金５Label.Location = New System.Drawing.Point(48, 136)
        その他の年金５Label.Name = "その他の年金５Label"
        その他の年金５Label.Size = New System.Drawing.Size(100, 15)
        その他の年金５Label.TabIndex = 89
        その他の年金５Label.Text = "その他の年金５:"
        '
        'その他の年金４Label
        '
        その他の年金４Label.AutoSize = True
        その他の年金４Label.ForeColor = System.Drawing.Color.Green
        その他の年金４Label.Location = New System.Drawing.Point(48, 108)
        その他の年金４Label.Name = "その他の年金４Label"
        その他の年金４Label.Size = New System.Drawing.Size(100, 15)
        その他の年金４Label.TabIndex = 87
        その他の年金４Label.Text = "その他の年金４:"
        '
        'その他の年金３Label
        '
        その他の年金３Label.AutoSize = True
        その他の年金３Label.ForeColor = System.Drawing.Color.Green
        その他の年金３Label.Location = New System.Drawing.Point(48, 80)
        その他の年金３Label.Name = "その他の年金３Label"
        その他の年金３Label.Size = New System.Drawing.Size(100, 15)
        その他の年金３Label.TabIndex = 85
        その他の年金３Label.Text = "その他の年金３:"
        '
        'その他の年金２Label
        '
        その他の年金２Label.AutoSize = True
        その他の年金２Label.ForeColor = System.Drawing.Color.Green
        その他の年金２Label.Location = New System.Drawing.Point(48, 52)
        その他の年金２Label.Name = "その他の年金２Label"
        その他の年金２Label.Size = New System.Drawing.Size(100, 15)
        その他の年金２Label.TabIndex = 83
        その他の年金２Label.Text = "その他の年金２:"
        '
        'その他の年金１Label
        '
        その他の年金１Label.AutoSize = True
        その他の年金１Label.ForeColor = System.Drawing.Color.Green
        その他の年金１Label.Location = New System.Drawing.Point(48, 24)
        その他の年金１Label.Name = "その他の年金１Label"
        その他の年金１Label.Size = New System.Drawing.Size(100, 15)
        その他の年金１Label.TabIndex = 81
        その他の年金１Label.Text = "その他の年金１:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Green
        Label1.Location = New System.Drawing.Point(1039, 76)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(40, 15)
        Label1.TabIndex = 633
        Label1.Text = "年度:"
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T社員給与マスターBindingSource
        '
        Me.T社員給与マスターBindingSource.DataMember = "T社員給与マスター"
        Me.T社員給与マスターBindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T社員給与マスターTableAdapter
        '
        Me.T社員給与マスターTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T社員給与マスターTableAdapter = Me.T社員給与マスターTableAdapter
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
        'T社員給与マスターBindingNavigator
        '
        Me.T社員給与マスターBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T社員給与マスターBindingNavigator.BindingSource = Me.T社員給与マスターBindingSource
        Me.T社員給与マスターBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T社員給与マスターBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T社員給与マスターBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T社員給与マスターBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T社員給与マスターBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T社員給与マスターBindingNavigatorSaveItem})
        Me.T社員給与マスターBindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.T社員給与マスターBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T社員給与マスターBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T社員給与マスターBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T社員給与マスターBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T社員給与マスターBindingNavigator.Name = "T社員給与マスターBindingNavigator"
        Me.T社員給与マスターBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T社員給与マスターBindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.T社員給与マスターBindingNavigator.TabIndex = 0
        Me.T社員給与マスターBindingNavigator.Text = "BindingNavigator1"
        Me.T社員給与マスターBindingNavigator.Visible = False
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
        'T社員給与マスターBindingNavigatorSaveItem
        '
        Me.T社員給与マスターBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T社員給与マスターBindingNavigatorSaveItem.Image = CType(resources.GetObject("T社員給与マスターBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T社員給与マスターBindingNavigatorSaveItem.Name = "T社員給与マスターBindingNavigatorSaveItem"
        Me.T社員給与マスターBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T社員給与マスターBindingNavigatorSaveItem.Text = "データの保存"
        '
        '手当１TextBox
        '
        Me.手当１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１TextBox.Location = New System.Drawing.Point(99, 22)
        Me.手当１TextBox.Name = "手当１TextBox"
        Me.手当１TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１TextBox.TabIndex = 0
        '
        '手当２TextBox
        '
        Me.手当２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当２", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当２TextBox.Location = New System.Drawing.Point(99, 50)
        Me.手当２TextBox.Name = "手当２TextBox"
        Me.手当２TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当２TextBox.TabIndex = 1
        '
        '手当３TextBox
        '
        Me.手当３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当３", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当３TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当３TextBox.Location = New System.Drawing.Point(99, 78)
        Me.手当３TextBox.Name = "手当３TextBox"
        Me.手当３TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当３TextBox.TabIndex = 2
        '
        '手当４TextBox
        '
        Me.手当４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当４", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当４TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当４TextBox.Location = New System.Drawing.Point(99, 106)
        Me.手当４TextBox.Name = "手当４TextBox"
        Me.手当４TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当４TextBox.TabIndex = 3
        '
        '手当５TextBox
        '
        Me.手当５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当５", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当５TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当５TextBox.Location = New System.Drawing.Point(99, 134)
        Me.手当５TextBox.Name = "手当５TextBox"
        Me.手当５TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当５TextBox.TabIndex = 4
        '
        '手当６TextBox
        '
        Me.手当６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当６", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当６TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当６TextBox.Location = New System.Drawing.Point(99, 162)
        Me.手当６TextBox.Name = "手当６TextBox"
        Me.手当６TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当６TextBox.TabIndex = 5
        '
        '手当７TextBox
        '
        Me.手当７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当７", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当７TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当７TextBox.Location = New System.Drawing.Point(99, 190)
        Me.手当７TextBox.Name = "手当７TextBox"
        Me.手当７TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当７TextBox.TabIndex = 6
        '
        '手当８TextBox
        '
        Me.手当８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当８", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当８TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当８TextBox.Location = New System.Drawing.Point(99, 218)
        Me.手当８TextBox.Name = "手当８TextBox"
        Me.手当８TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当８TextBox.TabIndex = 7
        '
        '手当９TextBox
        '
        Me.手当９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当９", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当９TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当９TextBox.Location = New System.Drawing.Point(99, 246)
        Me.手当９TextBox.Name = "手当９TextBox"
        Me.手当９TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当９TextBox.TabIndex = 8
        '
        '手当１０TextBox
        '
        Me.手当１０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１０", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１０TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１０TextBox.Location = New System.Drawing.Point(99, 274)
        Me.手当１０TextBox.Name = "手当１０TextBox"
        Me.手当１０TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１０TextBox.TabIndex = 9
        '
        '手当１１TextBox
        '
        Me.手当１１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１１", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１１TextBox.Location = New System.Drawing.Point(99, 302)
        Me.手当１１TextBox.Name = "手当１１TextBox"
        Me.手当１１TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１１TextBox.TabIndex = 10
        '
        '手当１２TextBox
        '
        Me.手当１２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１２", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１２TextBox.Location = New System.Drawing.Point(99, 330)
        Me.手当１２TextBox.Name = "手当１２TextBox"
        Me.手当１２TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１２TextBox.TabIndex = 11
        '
        '手当１３TextBox
        '
        Me.手当１３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１３", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１３TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１３TextBox.Location = New System.Drawing.Point(99, 358)
        Me.手当１３TextBox.Name = "手当１３TextBox"
        Me.手当１３TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１３TextBox.TabIndex = 12
        '
        '手当１４TextBox
        '
        Me.手当１４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１４", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１４TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１４TextBox.Location = New System.Drawing.Point(99, 386)
        Me.手当１４TextBox.Name = "手当１４TextBox"
        Me.手当１４TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１４TextBox.TabIndex = 13
        '
        '手当１５TextBox
        '
        Me.手当１５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１５", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１５TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１５TextBox.Location = New System.Drawing.Point(99, 414)
        Me.手当１５TextBox.Name = "手当１５TextBox"
        Me.手当１５TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１５TextBox.TabIndex = 14
        '
        '手当１６TextBox
        '
        Me.手当１６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１６", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１６TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１６TextBox.Location = New System.Drawing.Point(99, 442)
        Me.手当１６TextBox.Name = "手当１６TextBox"
        Me.手当１６TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１６TextBox.TabIndex = 15
        '
        '手当１７TextBox
        '
        Me.手当１７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１７", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１７TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１７TextBox.Location = New System.Drawing.Point(99, 470)
        Me.手当１７TextBox.Name = "手当１７TextBox"
        Me.手当１７TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１７TextBox.TabIndex = 16
        '
        '手当１８TextBox
        '
        Me.手当１８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１８", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１８TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１８TextBox.Location = New System.Drawing.Point(99, 498)
        Me.手当１８TextBox.Name = "手当１８TextBox"
        Me.手当１８TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１８TextBox.TabIndex = 17
        '
        '手当１９TextBox
        '
        Me.手当１９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当１９", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当１９TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当１９TextBox.Location = New System.Drawing.Point(99, 526)
        Me.手当１９TextBox.Name = "手当１９TextBox"
        Me.手当１９TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当１９TextBox.TabIndex = 18
        '
        '手当２０TextBox
        '
        Me.手当２０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "手当２０", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.手当２０TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.手当２０TextBox.Location = New System.Drawing.Point(99, 554)
        Me.手当２０TextBox.Name = "手当２０TextBox"
        Me.手当２０TextBox.Size = New System.Drawing.Size(132, 22)
        Me.手当２０TextBox.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.手当２０TextBox, "※「通勤手当（非課税分）」は必ず「手当２０」にしてください。")
        '
        '控除１TextBox
        '
        Me.控除１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１TextBox.Location = New System.Drawing.Point(352, 22)
        Me.控除１TextBox.Name = "控除１TextBox"
        Me.控除１TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１TextBox.TabIndex = 20
        '
        '控除２TextBox
        '
        Me.控除２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除２", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除２TextBox.Location = New System.Drawing.Point(352, 50)
        Me.控除２TextBox.Name = "控除２TextBox"
        Me.控除２TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除２TextBox.TabIndex = 21
        '
        '控除３TextBox
        '
        Me.控除３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除３", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除３TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除３TextBox.Location = New System.Drawing.Point(352, 78)
        Me.控除３TextBox.Name = "控除３TextBox"
        Me.控除３TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除３TextBox.TabIndex = 22
        '
        '控除４TextBox
        '
        Me.控除４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除４", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除４TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除４TextBox.Location = New System.Drawing.Point(352, 106)
        Me.控除４TextBox.Name = "控除４TextBox"
        Me.控除４TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除４TextBox.TabIndex = 23
        '
        '控除５TextBox
        '
        Me.控除５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除５", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除５TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除５TextBox.Location = New System.Drawing.Point(352, 134)
        Me.控除５TextBox.Name = "控除５TextBox"
        Me.控除５TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除５TextBox.TabIndex = 24
        '
        '控除６TextBox
        '
        Me.控除６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除６", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除６TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除６TextBox.Location = New System.Drawing.Point(352, 162)
        Me.控除６TextBox.Name = "控除６TextBox"
        Me.控除６TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除６TextBox.TabIndex = 25
        '
        '控除７TextBox
        '
        Me.控除７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除７", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除７TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除７TextBox.Location = New System.Drawing.Point(352, 190)
        Me.控除７TextBox.Name = "控除７TextBox"
        Me.控除７TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除７TextBox.TabIndex = 26
        '
        '控除８TextBox
        '
        Me.控除８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除８", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除８TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除８TextBox.Location = New System.Drawing.Point(352, 218)
        Me.控除８TextBox.Name = "控除８TextBox"
        Me.控除８TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除８TextBox.TabIndex = 27
        '
        '控除９TextBox
        '
        Me.控除９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除９", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除９TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除９TextBox.Location = New System.Drawing.Point(352, 246)
        Me.控除９TextBox.Name = "控除９TextBox"
        Me.控除９TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除９TextBox.TabIndex = 28
        '
        '控除１０TextBox
        '
        Me.控除１０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１０", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１０TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１０TextBox.Location = New System.Drawing.Point(352, 274)
        Me.控除１０TextBox.Name = "控除１０TextBox"
        Me.控除１０TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１０TextBox.TabIndex = 29
        '
        '控除１１TextBox
        '
        Me.控除１１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１１", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１１TextBox.Location = New System.Drawing.Point(352, 302)
        Me.控除１１TextBox.Name = "控除１１TextBox"
        Me.控除１１TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１１TextBox.TabIndex = 30
        '
        '控除１２TextBox
        '
        Me.控除１２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１２", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１２TextBox.Location = New System.Drawing.Point(352, 330)
        Me.控除１２TextBox.Name = "控除１２TextBox"
        Me.控除１２TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１２TextBox.TabIndex = 31
        '
        '控除１３TextBox
        '
        Me.控除１３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１３", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１３TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１３TextBox.Location = New System.Drawing.Point(352, 358)
        Me.控除１３TextBox.Name = "控除１３TextBox"
        Me.控除１３TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１３TextBox.TabIndex = 32
        '
        '控除１４TextBox
        '
        Me.控除１４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１４", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１４TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１４TextBox.Location = New System.Drawing.Point(352, 386)
        Me.控除１４TextBox.Name = "控除１４TextBox"
        Me.控除１４TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１４TextBox.TabIndex = 33
        '
        '控除１５TextBox
        '
        Me.控除１５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１５", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１５TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１５TextBox.Location = New System.Drawing.Point(352, 414)
        Me.控除１５TextBox.Name = "控除１５TextBox"
        Me.控除１５TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１５TextBox.TabIndex = 34
        '
        '控除１６TextBox
        '
        Me.控除１６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１６", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１６TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１６TextBox.Location = New System.Drawing.Point(352, 442)
        Me.控除１６TextBox.Name = "控除１６TextBox"
        Me.控除１６TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１６TextBox.TabIndex = 35
        '
        '控除１７TextBox
        '
        Me.控除１７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１７", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１７TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１７TextBox.Location = New System.Drawing.Point(352, 470)
        Me.控除１７TextBox.Name = "控除１７TextBox"
        Me.控除１７TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１７TextBox.TabIndex = 36
        '
        '控除１８TextBox
        '
        Me.控除１８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１８", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１８TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１８TextBox.Location = New System.Drawing.Point(352, 498)
        Me.控除１８TextBox.Name = "控除１８TextBox"
        Me.控除１８TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１８TextBox.TabIndex = 37
        '
        '控除１９TextBox
        '
        Me.控除１９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除１９", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除１９TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除１９TextBox.Location = New System.Drawing.Point(352, 526)
        Me.控除１９TextBox.Name = "控除１９TextBox"
        Me.控除１９TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除１９TextBox.TabIndex = 38
        '
        '控除２０TextBox
        '
        Me.控除２０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "控除２０", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.控除２０TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.控除２０TextBox.Location = New System.Drawing.Point(352, 554)
        Me.控除２０TextBox.Name = "控除２０TextBox"
        Me.控除２０TextBox.Size = New System.Drawing.Size(132, 22)
        Me.控除２０TextBox.TabIndex = 39
        '
        '項目１TextBox
        '
        Me.項目１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "項目１", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.項目１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.項目１TextBox.Location = New System.Drawing.Point(164, 20)
        Me.項目１TextBox.Name = "項目１TextBox"
        Me.項目１TextBox.Size = New System.Drawing.Size(200, 22)
        Me.項目１TextBox.TabIndex = 0
        '
        '項目２TextBox
        '
        Me.項目２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "項目２", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.項目２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.項目２TextBox.Location = New System.Drawing.Point(164, 48)
        Me.項目２TextBox.Name = "項目２TextBox"
        Me.項目２TextBox.Size = New System.Drawing.Size(200, 22)
        Me.項目２TextBox.TabIndex = 1
        '
        '項目３TextBox
        '
        Me.項目３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "項目３", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.項目３TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.項目３TextBox.Location = New System.Drawing.Point(164, 76)
        Me.項目３TextBox.Name = "項目３TextBox"
        Me.項目３TextBox.Size = New System.Drawing.Size(200, 22)
        Me.項目３TextBox.TabIndex = 2
        '
        '社員画像フォルダパスTextBox
        '
        Me.社員画像フォルダパスTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "社員画像フォルダパス", True))
        Me.社員画像フォルダパスTextBox.Location = New System.Drawing.Point(197, 130)
        Me.社員画像フォルダパスTextBox.Name = "社員画像フォルダパスTextBox"
        Me.社員画像フォルダパスTextBox.Size = New System.Drawing.Size(200, 22)
        Me.社員画像フォルダパスTextBox.TabIndex = 108
        Me.社員画像フォルダパスTextBox.Visible = False
        '
        '履歴書画像フォルダパスTextBox
        '
        Me.履歴書画像フォルダパスTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "履歴書画像フォルダパス", True))
        Me.履歴書画像フォルダパスTextBox.Location = New System.Drawing.Point(197, 158)
        Me.履歴書画像フォルダパスTextBox.Name = "履歴書画像フォルダパスTextBox"
        Me.履歴書画像フォルダパスTextBox.Size = New System.Drawing.Size(200, 22)
        Me.履歴書画像フォルダパスTextBox.TabIndex = 110
        Me.履歴書画像フォルダパスTextBox.Visible = False
        '
        '全削除Button
        '
        Me.全削除Button.ForeColor = System.Drawing.Color.Red
        Me.全削除Button.Location = New System.Drawing.Point(1089, 706)
        Me.全削除Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.全削除Button.Name = "全削除Button"
        Me.全削除Button.Size = New System.Drawing.Size(91, 30)
        Me.全削除Button.TabIndex = 627
        Me.全削除Button.Text = "全削除"
        Me.ToolTip1.SetToolTip(Me.全削除Button, "全削除")
        Me.全削除Button.UseVisualStyleBackColor = True
        '
        '保存Button
        '
        Me.保存Button.ForeColor = System.Drawing.Color.Green
        Me.保存Button.Location = New System.Drawing.Point(108, 11)
        Me.保存Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(91, 30)
        Me.保存Button.TabIndex = 0
        Me.保存Button.Text = "保存"
        Me.ToolTip1.SetToolTip(Me.保存Button, "保存")
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(12, 11)
        Me.閉じるButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(91, 30)
        Me.閉じるButton.TabIndex = 1
        Me.閉じるButton.Text = "閉じる"
        Me.ToolTip1.SetToolTip(Me.閉じるButton, "閉じる")
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(597, 34)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(200, 20)
        Me.キャプションLabel.TabIndex = 628
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(手当１Label)
        Me.Panel1.Controls.Add(Me.手当１TextBox)
        Me.Panel1.Controls.Add(手当２Label)
        Me.Panel1.Controls.Add(Me.手当２TextBox)
        Me.Panel1.Controls.Add(手当３Label)
        Me.Panel1.Controls.Add(Me.手当３TextBox)
        Me.Panel1.Controls.Add(手当４Label)
        Me.Panel1.Controls.Add(Me.手当４TextBox)
        Me.Panel1.Controls.Add(手当５Label)
        Me.Panel1.Controls.Add(Me.手当５TextBox)
        Me.Panel1.Controls.Add(手当６Label)
        Me.Panel1.Controls.Add(Me.手当６TextBox)
        Me.Panel1.Controls.Add(手当７Label)
        Me.Panel1.Controls.Add(Me.手当７TextBox)
        Me.Panel1.Controls.Add(手当８Label)
        Me.Panel1.Controls.Add(Me.手当８TextBox)
        Me.Panel1.Controls.Add(手当９Label)
        Me.Panel1.Controls.Add(Me.手当９TextBox)
        Me.Panel1.Controls.Add(手当１０Label)
        Me.Panel1.Controls.Add(Me.手当１０TextBox)
        Me.Panel1.Controls.Add(手当１１Label)
        Me.Panel1.Controls.Add(Me.手当１１TextBox)
        Me.Panel1.Controls.Add(手当１２Label)
        Me.Panel1.Controls.Add(Me.手当１２TextBox)
        Me.Panel1.Controls.Add(手当１３Label)
        Me.Panel1.Controls.Add(Me.手当１３TextBox)
        Me.Panel1.Controls.Add(手当１４Label)
        Me.Panel1.Controls.Add(Me.手当１４TextBox)
        Me.Panel1.Controls.Add(手当１５Label)
        Me.Panel1.Controls.Add(Me.手当１５TextBox)
        Me.Panel1.Controls.Add(手当１６Label)
        Me.Panel1.Controls.Add(Me.手当１６TextBox)
        Me.Panel1.Controls.Add(手当１７Label)
        Me.Panel1.Controls.Add(Me.手当１７TextBox)
        Me.Panel1.Controls.Add(手当１８Label)
        Me.Panel1.Controls.Add(Me.手当１８TextBox)
        Me.Panel1.Controls.Add(手当１９Label)
        Me.Panel1.Controls.Add(Me.手当１９TextBox)
        Me.Panel1.Controls.Add(手当２０Label)
        Me.Panel1.Controls.Add(Me.手当２０TextBox)
        Me.Panel1.Controls.Add(控除１Label)
        Me.Panel1.Controls.Add(Me.控除１TextBox)
        Me.Panel1.Controls.Add(控除２Label)
        Me.Panel1.Controls.Add(Me.控除２TextBox)
        Me.Panel1.Controls.Add(控除３Label)
        Me.Panel1.Controls.Add(Me.控除３TextBox)
        Me.Panel1.Controls.Add(控除４Label)
        Me.Panel1.Controls.Add(Me.控除４TextBox)
        Me.Panel1.Controls.Add(控除５Label)
        Me.Panel1.Controls.Add(Me.控除５TextBox)
        Me.Panel1.Controls.Add(控除６Label)
        Me.Panel1.Controls.Add(Me.控除６TextBox)
        Me.Panel1.Controls.Add(控除７Label)
        Me.Panel1.Controls.Add(Me.控除７TextBox)
        Me.Panel1.Controls.Add(控除８Label)
        Me.Panel1.Controls.Add(Me.控除８TextBox)
        Me.Panel1.Controls.Add(控除９Label)
        Me.Panel1.Controls.Add(Me.控除９TextBox)
        Me.Panel1.Controls.Add(控除１０Label)
        Me.Panel1.Controls.Add(Me.控除１０TextBox)
        Me.Panel1.Controls.Add(控除１１Label)
        Me.Panel1.Controls.Add(Me.控除１１TextBox)
        Me.Panel1.Controls.Add(控除１２Label)
        Me.Panel1.Controls.Add(Me.控除１２TextBox)
        Me.Panel1.Controls.Add(控除１３Label)
        Me.Panel1.Controls.Add(Me.控除１３TextBox)
        Me.Panel1.Controls.Add(控除１４Label)
        Me.Panel1.Controls.Add(Me.控除１４TextBox)
        Me.Panel1.Controls.Add(控除１５Label)
        Me.Panel1.Controls.Add(Me.控除１５TextBox)
        Me.Panel1.Controls.Add(控除１６Label)
        Me.Panel1.Controls.Add(Me.控除１６TextBox)
        Me.Panel1.Controls.Add(控除１７Label)
        Me.Panel1.Controls.Add(Me.控除１７TextBox)
        Me.Panel1.Controls.Add(控除１８Label)
        Me.Panel1.Controls.Add(Me.控除１８TextBox)
        Me.Panel1.Controls.Add(控除１９Label)
        Me.Panel1.Controls.Add(Me.控除１９TextBox)
        Me.Panel1.Controls.Add(控除２０Label)
        Me.Panel1.Controls.Add(Me.控除２０TextBox)
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Panel1.Location = New System.Drawing.Point(125, 128)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(533, 610)
        Me.Panel1.TabIndex = 629
        '
        'その他の年金６TextBox
        '
        Me.その他の年金６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "その他の年金６", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.その他の年金６TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.その他の年金６TextBox.Location = New System.Drawing.Point(164, 161)
        Me.その他の年金６TextBox.Name = "その他の年金６TextBox"
        Me.その他の年金６TextBox.Size = New System.Drawing.Size(200, 22)
        Me.その他の年金６TextBox.TabIndex = 5
        '
        'その他の年金５TextBox
        '
        Me.その他の年金５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "その他の年金５", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.その他の年金５TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.その他の年金５TextBox.Location = New System.Drawing.Point(164, 133)
        Me.その他の年金５TextBox.Name = "その他の年金５TextBox"
        Me.その他の年金５TextBox.Size = New System.Drawing.Size(200, 22)
        Me.その他の年金５TextBox.TabIndex = 4
        '
        'その他の年金４TextBox
        '
        Me.その他の年金４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "その他の年金４", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.その他の年金４TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.その他の年金４TextBox.Location = New System.Drawing.Point(164, 105)
        Me.その他の年金４TextBox.Name = "その他の年金４TextBox"
        Me.その他の年金４TextBox.Size = New System.Drawing.Size(200, 22)
        Me.その他の年金４TextBox.TabIndex = 3
        '
        'その他の年金３TextBox
        '
        Me.その他の年金３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "その他の年金３", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.その他の年金３TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.その他の年金３TextBox.Location = New System.Drawing.Point(164, 77)
        Me.その他の年金３TextBox.Name = "その他の年金３TextBox"
        Me.その他の年金３TextBox.Size = New System.Drawing.Size(200, 22)
        Me.その他の年金３TextBox.TabIndex = 2
        '
        'その他の年金２TextBox
        '
        Me.その他の年金２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "その他の年金２", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.その他の年金２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.その他の年金２TextBox.Location = New System.Drawing.Point(164, 49)
        Me.その他の年金２TextBox.Name = "その他の年金２TextBox"
        Me.その他の年金２TextBox.Size = New System.Drawing.Size(200, 22)
        Me.その他の年金２TextBox.TabIndex = 1
        '
        'その他の年金１TextBox
        '
        Me.その他の年金１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "その他の年金１", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.その他の年金１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.その他の年金１TextBox.Location = New System.Drawing.Point(164, 21)
        Me.その他の年金１TextBox.Name = "その他の年金１TextBox"
        Me.その他の年金１TextBox.Size = New System.Drawing.Size(200, 22)
        Me.その他の年金１TextBox.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(その他の年金１Label)
        Me.Panel2.Controls.Add(Me.その他の年金１TextBox)
        Me.Panel2.Controls.Add(その他の年金２Label)
        Me.Panel2.Controls.Add(Me.その他の年金２TextBox)
        Me.Panel2.Controls.Add(その他の年金３Label)
        Me.Panel2.Controls.Add(Me.その他の年金３TextBox)
        Me.Panel2.Controls.Add(その他の年金４Label)
        Me.Panel2.Controls.Add(Me.その他の年金４TextBox)
        Me.Panel2.Controls.Add(その他の年金５Label)
        Me.Panel2.Controls.Add(Me.その他の年金５TextBox)
        Me.Panel2.Controls.Add(その他の年金６Label)
        Me.Panel2.Controls.Add(Me.その他の年金６TextBox)
        Me.Panel2.Location = New System.Drawing.Point(754, 129)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(427, 208)
        Me.Panel2.TabIndex = 630
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(項目１Label)
        Me.Panel3.Controls.Add(Me.項目１TextBox)
        Me.Panel3.Controls.Add(項目２Label)
        Me.Panel3.Controls.Add(Me.項目２TextBox)
        Me.Panel3.Controls.Add(項目３Label)
        Me.Panel3.Controls.Add(Me.項目３TextBox)
        Me.Panel3.Location = New System.Drawing.Point(754, 367)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(426, 124)
        Me.Panel3.TabIndex = 631
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.至２TextBox)
        Me.Panel4.Controls.Add(Me.自２TextBox)
        Me.Panel4.Controls.Add(自Label)
        Me.Panel4.Controls.Add(Me.至TextBox)
        Me.Panel4.Controls.Add(Me.自TextBox)
        Me.Panel4.Controls.Add(至Label)
        Me.Panel4.Controls.Add(自２Label)
        Me.Panel4.Controls.Add(至２Label)
        Me.Panel4.Controls.Add(社員画像フォルダパスLabel)
        Me.Panel4.Controls.Add(Me.社員画像フォルダパスTextBox)
        Me.Panel4.Controls.Add(履歴書画像フォルダパスLabel)
        Me.Panel4.Controls.Add(Me.履歴書画像フォルダパスTextBox)
        Me.Panel4.Location = New System.Drawing.Point(754, 529)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(426, 158)
        Me.Panel4.TabIndex = 632
        '
        '至２TextBox
        '
        Me.至２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "至２", True))
        Me.至２TextBox.Location = New System.Drawing.Point(197, 102)
        Me.至２TextBox.Name = "至２TextBox"
        Me.至２TextBox.Size = New System.Drawing.Size(95, 22)
        Me.至２TextBox.TabIndex = 3
        '
        '自２TextBox
        '
        Me.自２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "自２", True))
        Me.自２TextBox.Location = New System.Drawing.Point(197, 74)
        Me.自２TextBox.Name = "自２TextBox"
        Me.自２TextBox.Size = New System.Drawing.Size(95, 22)
        Me.自２TextBox.TabIndex = 2
        '
        '至TextBox
        '
        Me.至TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "至", True))
        Me.至TextBox.Location = New System.Drawing.Point(197, 47)
        Me.至TextBox.Name = "至TextBox"
        Me.至TextBox.Size = New System.Drawing.Size(95, 22)
        Me.至TextBox.TabIndex = 1
        '
        '自TextBox
        '
        Me.自TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T社員給与マスターBindingSource, "自", True))
        Me.自TextBox.Location = New System.Drawing.Point(197, 19)
        Me.自TextBox.Name = "自TextBox"
        Me.自TextBox.Size = New System.Drawing.Size(95, 22)
        Me.自TextBox.TabIndex = 0
        '
        '戻るButton
        '
        Me.戻るButton.ForeColor = System.Drawing.Color.Green
        Me.戻るButton.Location = New System.Drawing.Point(1180, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 1023
        Me.戻るButton.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(544, 529)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 81
        Me.MonthCalendar1.Visible = False
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(590, 529)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.TabIndex = 82
        Me.MonthCalendar2.Visible = False
        '
        'MonthCalendar3
        '
        Me.MonthCalendar3.Location = New System.Drawing.Point(640, 529)
        Me.MonthCalendar3.Name = "MonthCalendar3"
        Me.MonthCalendar3.TabIndex = 83
        Me.MonthCalendar3.Visible = False
        '
        'MonthCalendar4
        '
        Me.MonthCalendar4.Location = New System.Drawing.Point(689, 529)
        Me.MonthCalendar4.Name = "MonthCalendar4"
        Me.MonthCalendar4.TabIndex = 84
        Me.MonthCalendar4.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(1085, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 15)
        Me.Label2.TabIndex = 1024
        '
        '社員給与マスター
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MonthCalendar4)
        Me.Controls.Add(Me.MonthCalendar3)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.MonthCalendar2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.全削除Button)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.T社員給与マスターBindingNavigator)
        Me.Name = "社員給与マスター"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "社員給与マスター"
        Me.ToolTip1.SetToolTip(Me, "社員給与マスター")
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員給与マスターBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T社員給与マスターBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T社員給与マスターBindingNavigator.ResumeLayout(False)
        Me.T社員給与マスターBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet
    Friend WithEvents T社員給与マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T社員給与マスターTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与マスターTableAdapter
    Friend WithEvents TableAdapterManager As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T社員給与マスターBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents T社員給与マスターBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton

    Friend WithEvents 手当１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当４TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当５TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当６TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当７TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当８TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当９TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１０TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１４TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１５TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１６TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１７TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１８TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当１９TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 手当２０TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除４TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除５TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除６TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除７TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除８TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除９TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１０TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１４TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１５TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１６TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１７TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１８TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１９TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除２０TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 項目１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 項目２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 項目３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 社員画像フォルダパスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 履歴書画像フォルダパスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 全削除Button As System.Windows.Forms.Button
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents 閉じるButton As System.Windows.Forms.Button
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents その他の年金６TextBox As System.Windows.Forms.TextBox
    Friend WithEvents その他の年金５TextBox As System.Windows.Forms.TextBox
    Friend WithEvents その他の年金４TextBox As System.Windows.Forms.TextBox
    Friend WithEvents その他の年金３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents その他の年金２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents その他の年金１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents 至２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 自２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 至TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 自TextBox As System.Windows.Forms.TextBox
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MonthCalendar3 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MonthCalendar4 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
