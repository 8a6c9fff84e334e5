Partial Public Class 社員給与情報マスター
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the navigator one record forward and then reloads every record kept per employee,
    ''' keyed by the new employee number. The steps run in a fixed order: navigate, set visibility,
    ''' copy the key, load, copy the bank fields, load the branches, and finally format the amounts.
    ''' </summary>
    Private Sub 次へButton_Click(sender As Object, e As EventArgs) Handles 次へButton.Click
        キャプションLabel.Text = "新規登録の際はクリアボタンを押して下さい。"

        ' The wait cursor stays on until the reset just before the amount formatting. A failure in
        ' the branch load throws before that reset.
        Me.Cursor = Cursors.WaitCursor


        '次へボタンのクリックイベントの実行.
        Me.BindingNavigatorMoveNextItem.PerformClick()

        社員データ読込()
    End Sub

    ''' <summary>
    ''' Reloads every record kept per employee for the record the navigator now stands on; 次へ,
    ''' 最初へ, 前へ, 最後へ, 検索, 新規登録, 削除 and Load all end here.
    ''' </summary>
    Private Sub 社員データ読込()
        '社員番号が「    -    」の場合.
        If 社員番号ComboBox.Text = "-     " Or 社員番号ComboBox.Text = "" Then
            ' A blank or placeholder employee number hides the detail grids and both total boxes.
            ' The loads below still run for it, and each one fails in its own Try.
            Q家族個人情報マスターサブDataGridView.Visible = False
            Q資格免許明細マスターサブDataGridView.Visible = False
            Q社内履歴マスターサブDataGridView.Visible = False

            扶養義務有合計TextBox.Visible = False
            通勤費合計TextBox.Visible = False
        Else
            Q家族個人情報マスターサブDataGridView.Visible = True
            Q資格免許明細マスターサブDataGridView.Visible = True
            Q社内履歴マスターサブDataGridView.Visible = True

            扶養義務有合計TextBox.Visible = True
            通勤費合計TextBox.Visible = True
        End If



        '二重ループを作らないために一度値を代入.
        Me.社員番号ToolStripTextBox.Text = Me.社員番号ComboBox.Text
        ' The loads below take their key from 社員番号ToolStripTextBox, not from the combo box. This
        ' copy must stay after PerformClick so the key is the employee just moved to.
        Me.氏名ToolStripTextBox.Text = Me.氏名TextBox.Text

        ' CInt throws on an empty or non-numeric employee number, such as the placeholder "-
        ' ". Each load has its own Try, so one failed load never skips the loads after it, and the
        ' error is dropped without any message.
        Try
            Me.Q家族個人情報マスターサブTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q家族個人情報マスターサブ, CInt(社員番号ToolStripTextBox.Text))
        Catch ex As Exception
        End Try

        Try
            '社員番号に応じた『資格免許明細マスター』を読み込む
            Me.Q資格免許明細マスターサブTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q資格免許明細マスターサブ, CInt(社員番号ToolStripTextBox.Text))
        Catch ex As Exception
        End Try

        Try
            '社員番号に応じた『社内履歴マスター』を読み込む
            Me.Q社内履歴マスターサブTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社内履歴マスターサブ, CInt(社員番号ToolStripTextBox.Text))
        Catch ex As Exception
        End Try

        Try
            Me.Q通勤経路サブTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q通勤経路サブ, CInt(社員番号ToolStripTextBox.Text))
        Catch ex As Exception
        End Try

        Try
            Me.Q通勤費合計抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q通勤費合計抽出, CInt(社員番号ToolStripTextBox.Text))
        Catch ex As Exception
        End Try

        Try
            Me.Q家族個人情報マスター扶養有合計サブTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q家族個人情報マスター扶養有合計サブ, CInt(社員番号ToolStripTextBox.Text))
        Catch ex As Exception
        End Try

        Try
            Me.Q社員給与情報マスター合計抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員給与情報マスター合計抽出, CInt(社員番号ToolStripTextBox.Text))
        Catch ex As Exception
        End Try

        ' The main employee query is loaded again by the same number after the totals. The bank
        ' and branch copies below read the controls only after this load.
        Try
            Me.Q社員マスターメインTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターメイン, CInt(社員番号ToolStripTextBox.Text))
        Catch ex As Exception
        End Try

        ' These copies run after all the loads so they pick up the bank and branch values the
        ' bound controls hold for the new record. The navigator fields and the display boxes are
        ' filled from the same sources, so both always show the same bank and branch.
        Me.銀行コードToolStripTextBox.Text = Me.銀行コードComboBox.Text  '銀行コードをbindingNavigatorに反映
        Me.銀行名ToolStripTextBox.Text = Me.銀行TextBox.Text   '銀行名をbindingNavigatorに反映
        Me.支店コードToolStripTextBox.Text = Me.支店コードComboBox.Text '支店コードをbindingNavigatorに反映
        Me.支店名ToolStripTextBox.Text = Me.支店名代入用TextBox.Text       '支店名をbindingNavigatorに反映
        Me.銀行支店コード代入用ToolStripTextBox.Text = Me.銀行支店コード代入用TextBox2.Text       '銀行支店コード結合用コード二重ループ削除.
        Me.銀行コードTextBox.Text = Me.銀行コードComboBox.Text
        Me.銀行名TextBox2.Text = Me.銀行TextBox.Text
        Me.銀行支店コードTextBox.Text = Me.支店コードComboBox.Text
        Me.銀行支店名TextBox2.Text = Me.支店名代入用TextBox.Text
        Me.支店名TextBox.Text = Me.支店名代入用TextBox.Text

        '銀行コードに応じた支店を抽出
        ' This load has no Try, unlike the loads above. The bank code is passed as text exactly as
        ' copied from the combo box, even when it is empty. The grid is rebound so it lists only
        ' the branches of the current employee's bank.
        Me.Q支店抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q支店抽出, Me.銀行コードToolStripTextBox.Text)
        Me.支店抽出DataGridView.DataSource = Me.__VisualBasic人事システム_SQLDataSet.Q支店抽出

        ' This runs only after the branch list has been bound for the current bank.
        Me.Button1.PerformClick()

        ' The position and count texts are joined with no separator. For example, a position of
        ' "3" and a count label of "/10" give "3/10".
        Me.社員番号件数TextBox.Text = BindingNavigatorPositionItem.Text & BindingNavigatorCountItem.Text

        ' The cursor is reset before the amounts are formatted, so an error in the formatting
        ' leaves the normal cursor showing. "{0:#,0}" shows 0 as "0", 1234567 as "1,234,567" and
        ' -5000 as "-5,000", which CLng reads back when the record shown has not changed. CLng rounds
        ' fractions to even, so 2.5 becomes 2. None of these conversions is inside a Try, so an
        ' empty or non-numeric box throws and leaves every later box unformatted.
        Me.Cursor = Cursors.Default

        '次へ or 前へをクリックした場合でも3桁区切り関数を実行.
        基本給TextBox.Text = String.Format("{0:#,0}", CLng(基本給TextBox.Text))
        手当１金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１金額TextBox.Text))
        手当２金額TextBox.Text = String.Format("{0:#,0}", CLng(手当２金額TextBox.Text))
        手当３金額TextBox.Text = String.Format("{0:#,0}", CLng(手当３金額TextBox.Text))
        手当４金額TextBox.Text = String.Format("{0:#,0}", CLng(手当４金額TextBox.Text))
        手当５金額TextBox.Text = String.Format("{0:#,0}", CLng(手当５金額TextBox.Text))
        手当６金額TextBox.Text = String.Format("{0:#,0}", CLng(手当６金額TextBox.Text))
        手当７金額TextBox.Text = String.Format("{0:#,0}", CLng(手当７金額TextBox.Text))
        手当８金額TextBox.Text = String.Format("{0:#,0}", CLng(手当８金額TextBox.Text))
        手当９金額TextBox.Text = String.Format("{0:#,0}", CLng(手当９金額TextBox.Text))
        手当１０金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１０金額TextBox.Text))
        手当１１金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１１金額TextBox.Text))
        手当１２金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１２金額TextBox.Text))
        手当１３金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１３金額TextBox.Text))
        手当１４金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１４金額TextBox.Text))
        手当１５金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１５金額TextBox.Text))
        手当１６金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１６金額TextBox.Text))
        手当１７金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１７金額TextBox.Text))
        手当１８金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１８金額TextBox.Text))
        手当１９金額TextBox.Text = String.Format("{0:#,0}", CLng(手当１９金額TextBox.Text))
        手当２０金額TextBox.Text = String.Format("{0:#,0}", CLng(手当２０金額TextBox.Text))
        総支給額TextBox.Text = String.Format("{0:#,0}", CLng(総支給額TextBox.Text))
        内課税対象額TextBox.Text = String.Format("{0:#,0}", CLng(内課税対象額TextBox.Text))
        内非課税対象額TextBox.Text = String.Format("{0:#,0}", CLng(内非課税対象額TextBox.Text))

        控除１金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１金額TextBox.Text))
        控除２金額TextBox.Text = String.Format("{0:#,0}", CLng(控除２金額TextBox.Text))
        控除３金額TextBox.Text = String.Format("{0:#,0}", CLng(控除３金額TextBox.Text))
        控除４金額TextBox.Text = String.Format("{0:#,0}", CLng(控除４金額TextBox.Text))
        控除５金額TextBox.Text = String.Format("{0:#,0}", CLng(控除５金額TextBox.Text))
        社保控除計TextBox.Text = String.Format("{0:#,0}", CLng(社保控除計TextBox.Text))
        社保控除後給与TextBox.Text = String.Format("{0:#,0}", CLng(社保控除後給与TextBox.Text))
        内課税対象額TextBox2.Text = String.Format("{0:#,0}", CLng(内課税対象額TextBox2.Text))

        控除６金額TextBox.Text = String.Format("{0:#,0}", CLng(控除６金額TextBox.Text))
        控除７金額TextBox.Text = String.Format("{0:#,0}", CLng(控除７金額TextBox.Text))
        控除８金額TextBox.Text = String.Format("{0:#,0}", CLng(控除８金額TextBox.Text))
        控除９金額TextBox.Text = String.Format("{0:#,0}", CLng(控除９金額TextBox.Text))
        控除１０金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１０金額TextBox.Text))
        控除１１金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１１金額TextBox.Text))
        控除１２金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１２金額TextBox.Text))
        控除１３金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１３金額TextBox.Text))
        控除１４金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１４金額TextBox.Text))
        控除１５金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１５金額TextBox.Text))
        控除１６金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１６金額TextBox.Text))
        控除１７金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１７金額TextBox.Text))
        控除１８金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１８金額TextBox.Text))
        控除１９金額TextBox.Text = String.Format("{0:#,0}", CLng(控除１９金額TextBox.Text))
        控除２０金額TextBox.Text = String.Format("{0:#,0}", CLng(控除２０金額TextBox.Text))
        その他控除計TextBox.Text = String.Format("{0:#,0}", CLng(その他控除計TextBox.Text))
        控除計TextBox.Text = String.Format("{0:#,0}", CLng(控除計TextBox.Text))
        振込額TextBox.Text = String.Format("{0:#,0}", CLng(振込額TextBox.Text))
    End Sub

    Private Sub 社員給与情報マスター_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Me.T社員給与情報マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター)
        ' T社員給与マスター holds the item names that クリア puts into a new record.
        Me.T社員給与マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T社員給与マスター)
        Me.Q社員マスターコンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ)
        Me.GINKOUクエリTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.GINKOUクエリ)
        Me.Q給与情報最終TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q給与情報最終)
        空欄はNull(入力日TextBox)

        ' Mono's binding parses an amount back only as plain digits: the amount boxes read it as CInt does, "15,000" too.
        ' An empty amount (Null) shows as 0, which the formatting in 社員データ読込 can read.
        For Each 欄 As Control In 給与情報TabPage.Controls
            If 欄.Name.EndsWith("金額TextBox") OrElse 欄 Is 基本給TextBox Then
                AddHandler 欄.DataBindings("Text").Parse, Sub(s, ev) ev.Value = CInt(ev.Value)
                欄.DataBindings("Text").NullValue = "0"
            End If
        Next

        会社情報.Show()
        ' 会社情報 is opened only to read its full-screen setting, then closed again.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

        ' The first record's data. With no record the formatting fails and the screen opens with
        ' what was loaded up to there.
        Try
            社員データ読込()
        Catch ex As Exception
        End Try

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs after 次へ has loaded the current bank's branches: selects the record's branch in the
    ''' branch list and shows its name.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For Each 行 As DataGridViewRow In 支店抽出DataGridView.Rows
            If Convert.ToString(行.Cells("支店コードDataGridViewTextBoxColumn").Value) = 支店コードComboBox.Text Then
                支店抽出DataGridView.CurrentCell = 行.Cells(0)
                支店名TextBox.Text = Convert.ToString(行.Cells("支店名DataGridViewTextBoxColumn").Value)
                Exit For
            End If
        Next
    End Sub

    Private Sub 最初へButton_Click(sender As Object, e As EventArgs) Handles 最初へButton.Click
        キャプションLabel.Text = "新規登録の際はクリアボタンを押して下さい。"
        Me.Cursor = Cursors.WaitCursor

        Me.BindingNavigatorMoveFirstItem.PerformClick()

        社員データ読込()
    End Sub

    Private Sub 前へButton_Click(sender As Object, e As EventArgs) Handles 前へButton.Click
        キャプションLabel.Text = "新規登録の際はクリアボタンを押して下さい。"
        Me.Cursor = Cursors.WaitCursor

        Me.BindingNavigatorMovePreviousItem.PerformClick()

        社員データ読込()
    End Sub

    Private Sub 最後へButton_Click(sender As Object, e As EventArgs) Handles 最後へButton.Click
        キャプションLabel.Text = "新規登録の際はクリアボタンを押して下さい。"
        Me.Cursor = Cursors.WaitCursor

        Me.BindingNavigatorMoveLastItem.PerformClick()

        社員データ読込()
    End Sub

    ''' <summary>
    ''' Starts a new record: amounts at 0 and the item names from 社員給与マスター.
    ''' </summary>
    Private Sub クリアButton_Click(sender As Object, e As EventArgs) Handles クリアButton.Click
        Me.Cursor = Cursors.WaitCursor

        T社員給与情報マスターBindingSource.AddNew()
        ' Under Mono AddNew leaves the position where it was; the new record is the last one.
        T社員給与情報マスターBindingSource.Position = T社員給与情報マスターBindingSource.Count - 1

        For Each 欄 As Control In 給与情報TabPage.Controls
            If 欄.Name.EndsWith("金額TextBox") OrElse 欄 Is 基本給TextBox Then
                欄.Text = "0"
            ElseIf 欄.Name.EndsWith("TextBox2") AndAlso (欄.Name.StartsWith("手当") OrElse 欄.Name.StartsWith("控除")) Then
                給与情報TabPage.Controls(欄.Name.Replace("TextBox2", "TextBox")).Text = 欄.Text
            End If
        Next
        入力日TextBox.Text = Now

        変更Button.Enabled = False
        社員番号ComboBox.Select()
        キャプションLabel.Text = "新規登録が出来ます。"
        新規登録Button.Enabled = True
        氏名TextBox.Text = ""
        検索Button.Enabled = False
        削除Button.Enabled = False
        クリアButton.Enabled = False

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click
        If MsgBox("    　　このデータを追加しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            キャプションLabel.Text = "新規登録はキャンセルされました。"
            Exit Sub
        End If

        If 社員番号ComboBox.Text = "" Then
            MsgBox("  社員番号を入力して下さい。  ", MsgBoxStyle.Critical)
            社員番号ComboBox.Select()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        キャプションLabel.Text = "登録中です。"

        入力反映()
        T社員給与情報マスターBindingSource.EndEdit()
        Me.T社員給与情報マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター)
        Me.Q給与情報最終TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q給与情報最終)

        変更Button.Enabled = True
        検索Button.Enabled = True
        削除Button.Enabled = True
        クリアButton.Enabled = True

        Me.BindingNavigatorMoveLastItem.PerformClick()
        社員データ読込()

        キャプションLabel.Text = "追加しました。"
        MsgBox("  追加しました。  ", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Writes what the entry boxes show into the current record. Mono's EndEdit does not pull the
    ''' bound controls' values as .NET's does, and Validate is a no-op there. A value that does not
    ''' parse (an amount box left empty) leaves the record's value as it was.
    ''' Each box then shows the record's value again, unformatted, for 社員データ読込 to format.
    ''' </summary>
    Private Sub 入力反映()
        For Each 結合 As Binding In T社員給与情報マスターBindingSource.CurrencyManager.Bindings
            Try
                結合.WriteValue()
            Catch ex As Exception
            End Try
            結合.ReadValue()
        Next
    End Sub

    Private Sub 変更Button_Click(sender As Object, e As EventArgs) Handles 変更Button.Click
        If 社員番号ComboBox.Text = "" Then
            MsgBox("変更するデータを呼び出してから押して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        入力日TextBox.Text = Now
        入力反映()
        T社員給与情報マスターBindingSource.EndEdit()
        Me.T社員給与情報マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター)

        社員データ読込()

        キャプションLabel.Text = "変更しました。"
        MsgBox("  変更しました。  ", MsgBoxStyle.Information)
    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click
        If MsgBox("    　　このデータを削除しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' The navigator delete removes the current row from the bound table, and the following
        ' Update sends that deletion to the database.
        Me.BindingNavigatorDeleteItem.PerformClick()
        Me.T社員給与情報マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター)
        Me.Q給与情報最終TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q給与情報最終)

        ' As at Load, the record now shown may have no amounts to format.
        Try
            社員データ読込()
        Catch ex As Exception
        End Try
        Me.Cursor = Cursors.Default

        キャプションLabel.Text = "削除しました。"
        MsgBox("  削除しました。  ", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Finds the record of the employee number typed in 社員番号ToolStripTextBox.
    ''' </summary>
    Private Sub 検索Button_Click(sender As Object, e As EventArgs) Handles 検索Button.Click
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.WaitCursor

        ' Find returns the position of the record, or -1 when no record has this 社員番号.
        Dim index As Integer = T社員給与情報マスターBindingSource.Find("社員番号", 社員番号ToolStripTextBox.Text)

        If index < 0 Then
            Me.Cursor = Cursors.Default
            キャプションLabel.Text = "その検索値は存在しません。"
            MsgBox("  その検索値は存在しません。  ", MsgBoxStyle.Critical)
            社員番号ToolStripTextBox.Focus()
            Exit Sub
        End If

        T社員給与情報マスターBindingSource.Position = index
        社員データ読込()

        キャプションLabel.Text = "検索完了です。"
    End Sub

    ''' <summary>
    ''' Adds the shown salary record to the payroll ledger (T社員給与情報マスター累積) that 給与台帳
    ''' lists.
    ''' </summary>
    Private Sub 台帳に追加Button_Click(sender As Object, e As EventArgs) Handles 台帳に追加Button.Click
        If T社員給与情報マスターBindingSource.Current Is Nothing Then
            MsgBox("台帳に追加するデータを呼び出してから押して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If MsgBox("    　　このデータを台帳に追加しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        T社員給与情報マスターBindingSource.EndEdit()
        Dim 給与 As DataRow = CType(T社員給与情報マスターBindingSource.Current, DataRowView).Row
        Dim 台帳 As DataTable = Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター累積
        Dim 行 As DataRow = 台帳.NewRow()
        For Each 列 As DataColumn In 台帳.Columns
            If 給与.Table.Columns.Contains(列.ColumnName) Then 行(列.ColumnName) = 給与(列.ColumnName)
        Next
        台帳.Rows.Add(行)
        Dim 台帳Adapter As New __VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与情報マスター累積TableAdapter
        台帳Adapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター累積)

        Me.Cursor = Cursors.Default
        キャプションLabel.Text = "台帳に追加しました。"
        MsgBox("  台帳に追加しました。  ", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Opens the payroll ledger the records are added to.
    ''' </summary>
    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        給与台帳.Show()
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 戻るButton2_Click(sender As Object, e As EventArgs) Handles 戻るButton2.Click
        Me.Close()
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        Me.Close()
    End Sub

    Private Sub 銀行支店一覧LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 銀行支店一覧LinkLabel.LinkClicked
        銀行支店一覧.Show()
    End Sub

    ''' <summary>
    ''' The branch list holds only the branches of the bank chosen in 銀行コードComboBox.
    ''' </summary>
    Private Sub 支店コードComboBox_Enter(sender As Object, e As EventArgs) Handles 支店コードComboBox.Enter
        Me.Q支店抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q支店抽出, 銀行コードComboBox.Text)
    End Sub

    ''' <summary>
    ''' Takes the bank chosen in the bank list into the record and lists its branches.
    ''' </summary>
    Private Sub 銀行コードToolStripButton_Click(sender As Object, e As EventArgs) Handles 銀行コードToolStripButton.Click
        If GINKOUコンボボックスDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim 銀行 As DataRowView = CType(GINKOUコンボボックスDataGridView.CurrentRow.DataBoundItem, DataRowView)

        銀行コードComboBox.Text = Convert.ToString(銀行("銀行コード"))
        銀行TextBox.Text = Convert.ToString(銀行("銀行名"))
        Me.銀行コードToolStripTextBox.Text = 銀行コードComboBox.Text
        Me.銀行名ToolStripTextBox.Text = 銀行TextBox.Text
        Me.銀行コードTextBox.Text = 銀行コードComboBox.Text
        Me.銀行名TextBox2.Text = 銀行TextBox.Text

        Me.Q支店抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q支店抽出, 銀行コードComboBox.Text)
    End Sub

    ''' <summary>
    ''' Takes the branch chosen in the branch list into the record.
    ''' </summary>
    Private Sub 支店抽出ToolStripButton_Click(sender As Object, e As EventArgs) Handles 支店抽出ToolStripButton.Click
        If 支店抽出DataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim 支店 As DataRowView = CType(支店抽出DataGridView.CurrentRow.DataBoundItem, DataRowView)

        支店コードComboBox.Text = Convert.ToString(支店("支店コード"))
        支店名代入用TextBox.Text = Convert.ToString(支店("支店名"))
        銀行支店コード代入用TextBox.Text = Convert.ToString(支店("銀行コード_支店コード"))
        Me.支店コードToolStripTextBox.Text = 支店コードComboBox.Text
        Me.支店名ToolStripTextBox.Text = 支店名代入用TextBox.Text
        Me.銀行支店コード代入用ToolStripTextBox.Text = 銀行支店コード代入用TextBox.Text
        Me.銀行支店コードTextBox.Text = 支店コードComboBox.Text
        Me.銀行支店名TextBox2.Text = 支店名代入用TextBox.Text
        Me.支店名TextBox.Text = 支店名代入用TextBox.Text
    End Sub

    ''' <summary>
    ''' Owner draw paints each entry as two columns, number then name, split by a gray line, as
    ''' 人事考課入力 does.
    ''' </summary>
    Private Sub 社員番号ComboBox_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles 社員番号ComboBox.DrawItem
        二列描画(e, Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ, "社員番号", "氏名")
    End Sub

    Private Sub 銀行コードComboBox_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles 銀行コードComboBox.DrawItem
        二列描画(e, Me.__VisualBasic人事システム_SQLDataSet.GINKOUクエリ, "銀行コード", "銀行名")
    End Sub

    Private Sub 二列描画(e As DrawItemEventArgs, dt As DataTable, 左 As String, 右 As String)
        e.DrawBackground()
        ' Index is -1 when the box paints its text part with nothing chosen.
        If e.Index < 0 OrElse e.Index >= dt.Rows.Count Then Exit Sub

        Dim brush As Brush = New SolidBrush(e.ForeColor)
        Dim splitPos As Single = e.Graphics.MeasureString(New String("0"c, dt.Rows(0).Item(左).ToString.Length + 1), e.Font).Width

        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item(左)), e.Font, brush, e.Bounds.X, e.Bounds.Y)
        e.Graphics.DrawLine(Pens.Gray, e.Bounds.X + splitPos, e.Bounds.Top, e.Bounds.X + splitPos, e.Bounds.Bottom)
        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item(右)), e.Font, brush, e.Bounds.X + splitPos, e.Bounds.Y)
        brush.Dispose()

        If (e.State And DrawItemState.Selected) <> 0 Then
            ControlPaint.DrawFocusRectangle(e.Graphics, e.Bounds)
        End If
    End Sub
End Class
