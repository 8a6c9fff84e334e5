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
        Dim 銀行コードtoolstrip As String = Me.銀行コードToolStripTextBox.Text
        ' This load has no Try, unlike the loads above. The bank code is passed as text exactly as
        ' copied from the combo box, even when it is empty. The grid is rebound so it lists only
        ' the branches of the current employee's bank.
        Me.Q支店抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q支店抽出, 銀行コードtoolstrip)
        Me.支店抽出DataGridView.DataSource = Me.__VisualBasic人事システム_SQLDataSet.Q支店抽出

        ' This runs only after the branch list has been bound for the current bank.
        Me.Button1.PerformClick()

        ' The position and count texts are joined with no separator. For example, a position of
        ' "3" and a count label of "/10" give "3/10".
        Me.社員番号件数TextBox.Text = BindingNavigatorPositionItem.Text & BindingNavigatorCountItem.Text

        ' The cursor is reset before the amounts are formatted, so an error in the formatting
        ' leaves the normal cursor showing. "{0:##,###,###}" has no zero placeholder, so 0 shows
        ' as an empty box, 1234567 shows as "1,234,567" and -5000 shows as "-5,000". CLng rounds
        ' fractions to even, so 2.5 becomes 2. None of these conversions is inside a Try, so an
        ' empty or non-numeric box throws and leaves every later box unformatted.
        Me.Cursor = Cursors.Default

        '次へ or 前へをクリックした場合でも3桁区切り関数を実行.
        基本給TextBox.Text = String.Format("{0:##,###,###}", CLng(基本給TextBox.Text))
        手当１金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１金額TextBox.Text))
        手当２金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当２金額TextBox.Text))
        手当３金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当３金額TextBox.Text))
        手当４金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当４金額TextBox.Text))
        手当５金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当５金額TextBox.Text))
        手当６金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当６金額TextBox.Text))
        手当７金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当７金額TextBox.Text))
        手当８金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当８金額TextBox.Text))
        手当９金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当９金額TextBox.Text))
        手当１０金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１０金額TextBox.Text))
        手当１１金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１１金額TextBox.Text))
        手当１２金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１２金額TextBox.Text))
        手当１３金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１３金額TextBox.Text))
        手当１４金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１４金額TextBox.Text))
        手当１５金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１５金額TextBox.Text))
        手当１６金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１６金額TextBox.Text))
        手当１７金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１７金額TextBox.Text))
        手当１８金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１８金額TextBox.Text))
        手当１９金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当１９金額TextBox.Text))
        手当２０金額TextBox.Text = String.Format("{0:##,###,###}", CLng(手当２０金額TextBox.Text))
        総支給額TextBox.Text = String.Format("{0:##,###,###}", CLng(総支給額TextBox.Text))
        内課税対象額TextBox.Text = String.Format("{0:##,###,###}", CLng(内課税対象額TextBox.Text))
        内非課税対象額TextBox.Text = String.Format("{0:##,###,###}", CLng(内非課税対象額TextBox.Text))

        控除１金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１金額TextBox.Text))
        控除２金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除２金額TextBox.Text))
        控除３金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除３金額TextBox.Text))
        控除４金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除４金額TextBox.Text))
        控除５金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除５金額TextBox.Text))
        社保控除計TextBox.Text = String.Format("{0:##,###,###}", CLng(社保控除計TextBox.Text))
        社保控除後給与TextBox.Text = String.Format("{0:##,###,###}", CLng(社保控除後給与TextBox.Text))
        内課税対象額TextBox2.Text = String.Format("{0:##,###,###}", CLng(内課税対象額TextBox2.Text))

        控除６金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除６金額TextBox.Text))
        控除７金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除７金額TextBox.Text))
        控除８金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除８金額TextBox.Text))
        控除９金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除９金額TextBox.Text))
        控除１０金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１０金額TextBox.Text))
        控除１１金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１１金額TextBox.Text))
        控除１２金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１２金額TextBox.Text))
        控除１３金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１３金額TextBox.Text))
        控除１４金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１４金額TextBox.Text))
        控除１５金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１５金額TextBox.Text))
        控除１６金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１６金額TextBox.Text))
        控除１７金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１７金額TextBox.Text))
        控除１８金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１８金額TextBox.Text))
        控除１９金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除１９金額TextBox.Text))
        控除２０金額TextBox.Text = String.Format("{0:##,###,###}", CLng(控除２０金額TextBox.Text))
        その他控除計TextBox.Text = String.Format("{0:##,###,###}", CLng(その他控除計TextBox.Text))
        控除計TextBox.Text = String.Format("{0:##,###,###}", CLng(控除計TextBox.Text))
        振込額TextBox.Text = String.Format("{0:##,###,###}", CLng(振込額TextBox.Text))
    End Sub
End Class
