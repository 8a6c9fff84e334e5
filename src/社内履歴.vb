''' <summary>
''' Records an employee's in-company history (date, department, position and grade codes) in
''' T社内履歴マスター and shows it through the joined list Q社内履歴一覧表. Entries are typed into unbound boxes.
''' 入力確認 checks them, 入力内容を書く copies them into a table row, and the table's adapter sends the row at
''' once. After each add, change or delete, 一覧を読み直す refetches both the table and the list, so the
''' list and 件数 follow the database. The 履歴登録 tab supplies codes picked from the four masters, and
''' the filter buttons narrow the list by one column.
''' </summary>
Public Class 社内履歴

    Private Sub 社内履歴_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every table that the bound controls and lists read is filled here, before any of them is
        ' used. T抽出 comes first because its bound box is read just below.
        Me.T抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T抽出)
        Me.Q社員マスターコンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ)
        Me.T社員マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T社員マスター)
        Me.T部署マスターTableAdapter1.Fill(Me.__VisualBasic人事システム_SQLDataSet.T部署マスター)
        Me.T役職マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T役職マスター)
        Me.T等級マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T等級マスター)
        Me.T社内履歴マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター)
        ' The list is filled last, so the count taken further down reflects it.
        Me.Q社内履歴一覧表TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社内履歴一覧表)

        ' The employee shown above the tabs is the one T抽出 holds (社員番号TextBox2 is bound to it).
        社員番号ToolStripTextBox.Text = 社員番号TextBox2.Text
        ' PerformClick runs FillToolStripButton_Click, which loads Q社員マスターメイン５ for the employee
        ' number copied on the line above.
        FillToolStripButton.PerformClick()

        会社情報.Show()
        ' 会社情報 is opened only to read its full-screen setting, then closed again.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = Q社内履歴一覧表BindingSource.Count

        ' Turns on F1 help for the whole form. The page it opens is the namespace set on the next
        ' line.
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

    End Sub

    Private Sub FillToolStripButton_Click(sender As Object, e As EventArgs) Handles FillToolStripButton.Click
        Try
            ' This parameterized Fill replaces the contents of Q社員マスターメイン５ with the query's rows
            ' for the typed 社員番号.
            Me.Q社員マスターメイン５TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターメイン５, 社員番号ToolStripTextBox.Text)
        Catch ex As System.Exception
            ' Any failure, such as the database refusing the value, only shows its message, and
            ' the rest of the load goes on.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the 履歴登録 tab, where the employee, department, position and grade are picked from
    ''' their lists.
    ''' </summary>
    Private Sub 履歴登録Button_Click(sender As Object, e As EventArgs) Handles 履歴登録Button.Click
        タブインデックス.SelectedTab = 履歴登録
    End Sub

    ''' <summary>
    ''' 戻る on the 履歴登録 tab copies the rows picked in its four lists into the entry boxes and
    ''' goes back to the history list.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each of the four masters is copied only when its list has a current row. A master with
        ' no rows leaves its pair of boxes as they were.
        If T社員マスターBindingSource.Current IsNot Nothing Then
            社員番号TextBox.Text = T社員マスターBindingSource.Current("社員番号").ToString
            氏名TextBox.Text = T社員マスターBindingSource.Current("氏名").ToString
        End If
        If T部署マスターBindingSource.Current IsNot Nothing Then
            部署コードTextBox.Text = T部署マスターBindingSource.Current("部署コード").ToString
            部署名TextBox.Text = T部署マスターBindingSource.Current("部署名").ToString
        End If
        If T役職マスターBindingSource.Current IsNot Nothing Then
            役職コードTextBox.Text = T役職マスターBindingSource.Current("役職コード").ToString
            役職名TextBox.Text = T役職マスターBindingSource.Current("役職名").ToString
        End If
        If T等級マスターBindingSource.Current IsNot Nothing Then
            等級コードTextBox.Text = T等級マスターBindingSource.Current("等級コード").ToString
            等級名TextBox.Text = T等級マスターBindingSource.Current("等級名").ToString
        End If

        タブインデックス.SelectedTab = 担当者履歴
        年月日TextBox.Select()

    End Sub

    ''' <summary>
    ''' Only empties the entry boxes. No row changes until 新規登録 or 変更 writes these boxes.
    ''' </summary>
    Private Sub クリアButton_Click(sender As Object, e As EventArgs) Handles クリアButton.Click

        年月日TextBox.Text = ""
        社員番号TextBox.Text = ""
        氏名TextBox.Text = ""
        部署コードTextBox.Text = ""
        部署名TextBox.Text = ""
        役職コードTextBox.Text = ""
        役職名TextBox.Text = ""
        等級コードTextBox.Text = ""
        等級名TextBox.Text = ""

        タブインデックス.SelectedTab = 担当者履歴
        キャプションLabel.Text = "新規登録が出来ます。"

    End Sub

    ''' <summary>
    ''' The entry boxes are not bound: their values are written into a T社内履歴マスター row here.
    ''' 氏名 and the code names are only shown; the list joins them from the masters.
    ''' </summary>
    Private Function 入力確認() As Boolean

        ' 社員番号 is the one required field. It is not looked up in T社員マスター here, so any non-empty
        ' text passes this check.
        If 社員番号TextBox.Text = "" Then
            MsgBox("  社員番号を入力して下さい。  ", MsgBoxStyle.Critical)
            Return False
        End If
        ' Anything IsDate accepts can also be converted by CDate in 入力内容を書く, so the date write
        ' cannot fail once this check has passed.
        If Not IsDate(年月日TextBox.Text) Then
            MsgBox("  年月日を入力して下さい。  ", MsgBoxStyle.Critical)
            年月日TextBox.Select()
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' A code left empty is stored as Null: the codes refer to their masters.
    ''' </summary>
    Private Sub 入力内容を書く(row As DataRow)
        ' Stored exactly as typed and never as Null, since 入力確認 has already refused an empty
        ' number.
        row("社員番号") = 社員番号TextBox.Text
        row("年月日") = CDate(年月日TextBox.Text)
        ' If returns Object here, so either DBNull or the typed string goes into the column. An
        ' empty box becomes Null and never an empty code.
        row("部署コード") = If(部署コードTextBox.Text = "", DBNull.Value, 部署コードTextBox.Text)
        row("役職コード") = If(役職コードTextBox.Text = "", DBNull.Value, 役職コードTextBox.Text)
        row("等級コード") = If(等級コードTextBox.Text = "", DBNull.Value, 等級コードTextBox.Text)
    End Sub

    ''' <summary>
    ''' The list is a separate query over the table. It shows new, changed or deleted entries only
    ''' after this refetch.
    ''' </summary>
    Private Sub 一覧を読み直す()
        Me.T社内履歴マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター)
        Me.Q社内履歴一覧表TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社内履歴一覧表)
        件数TextBox.Text = Q社内履歴一覧表BindingSource.Count
    End Sub

    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click

        ' The question comes before validation, so answering No leaves both the boxes and the data
        ' untouched.
        If MsgBox("    　　このデータを追加しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            キャプションLabel.Text = "新規登録はキャンセルされました。"
            Exit Sub
        End If
        ' On failure 入力確認 has already shown its message and moved focus, so nothing is written.
        If Not 入力確認() Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        キャプションLabel.Text = "登録中です。"

        ' 明細コード is numbered by the database when Update inserts the row.
        Dim row As DataRow = Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター.NewRow()
        入力内容を書く(row)
        ' Rows.Add marks the row as Added. Update then inserts it, and any other pending change in
        ' T社内履歴マスター is sent in the same call.
        Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター.Rows.Add(row)
        Me.T社内履歴マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター)

        一覧を読み直す()
        ' Moves to the last row of the refreshed list.
        Me.BindingNavigatorMoveLastItem.PerformClick()

        Me.Cursor = Cursors.Default
        キャプションLabel.Text = ""
        MsgBox("  追加しました。  ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Writes the entry boxes over the history entry selected in the list, found in
    ''' T社内履歴マスター by its 明細コード.
    ''' </summary>
    Private Sub 変更Button_Click(sender As Object, e As EventArgs) Handles 変更Button.Click

        ' Current is Nothing when the list is empty or filtered down to no rows.
        If Q社内履歴一覧表BindingSource.Current Is Nothing Then
            MsgBox("変更するデータを呼び出してから押して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Not 入力確認() Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        入力内容を書く(Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター.FindBy明細コード(Q社内履歴一覧表BindingSource.Current("明細コード")))
        ' The row found by the list's 明細コード was overwritten in memory on the line above. Update
        ' sends that change as an update of the existing row.
        Me.T社内履歴マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター)
        一覧を読み直す()

        Me.Cursor = Cursors.Default
        キャプションLabel.Text = "変更しました。"
        MsgBox("  変更しました。  ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' The list is a view: the entry selected in it is deleted from T社内履歴マスター by its
    ''' 明細コード, and the deletion is sent to the database at once.
    ''' </summary>
    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click

        If Q社内履歴一覧表BindingSource.Current Is Nothing Then
            MsgBox("削除するデータを選択して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If MsgBox("    　　このデータを削除しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' Delete only marks the table row as Deleted. The matching list row stays until 一覧を読み直す
        ' refetches after the Update.
        Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター.FindBy明細コード(Q社内履歴一覧表BindingSource.Current("明細コード")).Delete()
        Me.T社内履歴マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター)
        一覧を読み直す()

        Me.Cursor = Cursors.Default
        MsgBox("  削除しました。  ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Saves any pending edits to T社内履歴マスター through its own adapter, then refetches the list.
    ''' </summary>
    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        編集を終える(Me)
        ' EndEdit commits the bound row that is still being edited, so Update sees its values.
        Me.T社内履歴マスターBindingSource.EndEdit()
        Me.T社内履歴マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター)
        一覧を読み直す()
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Saves through TableAdapterManager rather than one adapter. Every failure goes to the 保存失敗
    ''' label.
    ''' </summary>
    Private Sub Q社内履歴一覧表BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Q社内履歴一覧表BindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        On Error GoTo 保存失敗
        Me.Validate()
        編集を終える(Me)
        Me.T社内履歴マスターBindingSource.EndEdit()
        ' UpdateAll sends the changes of every table that the manager has an adapter for.
        Me.TableAdapterManager.UpdateAll(Me.__VisualBasic人事システム_SQLDataSet)
        Me.Cursor = Cursors.Default
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Exit Sub
保存失敗:   キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
        ' When 外部キーで断られた returns True for the error, the refusal message is shown and T社内履歴マスター is
        ' read again from the database.
        If 外部キーで断られた(Err.GetException()) Then
            MsgBox("他のテーブルにリレーションが設定されているため削除は出来ません。", MsgBoxStyle.Critical)
            Me.T社内履歴マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T社内履歴マスター)
        Else
            ' Any other error shows its description and leaves the unsaved changes in the data
            ' set.
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Narrows the list to the rows whose column chosen in 抽出ComboBox equals 抽出TextBox.
    ''' </summary>
    Private Sub 抽出Button_Click(sender As Object, e As EventArgs) Handles 抽出Button.Click

        ' The filter built below needs a column name, so nothing is filtered until one is chosen.
        If 抽出ComboBox.Text = "" Then
            MsgBox("  抽出条件を選択して下さい。  ", MsgBoxStyle.Critical)
            抽出ComboBox.Select()
            Exit Sub
        End If

        ' Builds a DataView filter expression with the column name in brackets and the value as a
        ' quoted literal. Each quote in the value is doubled: typing O'Neil under 氏名 gives [氏名] =
        ' 'O''Neil'. Only exact equality is matched.
        Q社内履歴一覧表BindingSource.Filter = "[" & 抽出ComboBox.Text & "] = '" & 抽出TextBox.Text.Replace("'", "''") & "'"
        件数TextBox.Text = Q社内履歴一覧表BindingSource.Count
        キャプションLabel.Text = "抽出しました。"

    End Sub

    Private Sub 抽出解除Button_Click(sender As Object, e As EventArgs) Handles 抽出解除Button.Click
        ' RemoveFilter shows every row again, and 件数 is recounted from the whole list.
        Q社内履歴一覧表BindingSource.RemoveFilter()
        抽出TextBox.Text = ""
        件数TextBox.Text = Q社内履歴一覧表BindingSource.Count
        キャプションLabel.Text = ""
    End Sub

    Private Sub 部署マスターLinkLabel3_Click(sender As Object, e As EventArgs) Handles 部署マスターLinkLabel3.Click
        部署マスター.Show()
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Like 戻る, this only closes this form.
    ''' </summary>
    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The calendar is shown only while the date box has focus. Leaving the box hides it again.
    ''' </summary>
    Private Sub 年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 年月日TextBox.Enter
        MonthCalendar1.Visible = True
    End Sub

    ''' <summary>
    ''' The chosen day is written into the box as text. 入力確認 checks that text with IsDate before it
    ''' is saved.
    ''' </summary>
    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        年月日TextBox.Text = MonthCalendar1.SelectionStart
    End Sub

    Private Sub 年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 年月日TextBox.Leave
        MonthCalendar1.Visible = False
    End Sub

End Class
