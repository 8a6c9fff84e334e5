''' <summary>
''' Family records per employee. The list and the entry boxes show Q家族個人情報マスター, a query
''' over T家族個人情報マスター; every write goes to the T row with the same 明細コード, through
''' T家族個人情報マスターBindingSource and its TableAdapter.
''' </summary>
Public Class 家族

    Private Sub 家族_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Tその他コンボ is the source of the 続柄 choices.
        Me.Tその他コンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Tその他コンボ)
        Me.Q社員マスターコンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ)

        ' T抽出 holds the employee number picked last; the employee grid shows that employee.
        Me.T抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T抽出)
        Me.Q社員マスターメインTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターメイン, 社員番号TextBox2.Text)

        Me.T家族個人情報マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T家族個人情報マスター)
        Me.Q家族個人情報マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q家族個人情報マスター)

        会社情報.Show()
        ' 会社情報 is opened only to read its full-screen setting, then closed again.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = String.Format("{0:##,###,###}", Q家族個人情報マスターBindingSource.Count)

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

    End Sub

    ''' <summary>
    ''' Shows the database again after a write: both family tables are refilled and the count
    ''' follows the list, filter included. The data buttons run it through PerformClick.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.T家族個人情報マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T家族個人情報マスター)
        Me.Q家族個人情報マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q家族個人情報マスター)

        件数TextBox.Text = String.Format("{0:##,###,###}", Q家族個人情報マスターBindingSource.Count)

    End Sub

    ''' <summary>
    ''' Copies the entry boxes into a T家族個人情報マスター row. An empty box is stored as NULL; the
    ''' row converts any other text to its column's type.
    ''' </summary>
    Private Sub 家族入力(ByVal row As DataRowView)

        row("社員番号") = 社員番号ComboBox.Text
        row("年月日") = 入力値(年月日TextBox.Text)
        row("続柄") = 入力値(続柄ComboBox.Text)
        row("家族氏名") = 入力値(家族氏名TextBox.Text)
        row("家族氏名フリガナ") = 入力値(家族氏名フリガナTextBox.Text)
        row("家族生年月日") = 入力値(家族生年月日TextBox.Text)
        row("扶養義務の有無") = 入力値(扶養義務の有無ComboBox.Text)

    End Sub

    Private Shared Function 入力値(ByVal text As String) As Object

        If text = "" Then Return DBNull.Value
        Return text

    End Function

    ''' <summary>
    ''' Moves T家族個人情報マスターBindingSource to the record selected in the list.
    ''' </summary>
    Private Sub 選択行へ移動()

        T家族個人情報マスターBindingSource.Position = T家族個人情報マスターBindingSource.Find("明細コード", Q家族個人情報マスターBindingSource.Current("明細コード"))

    End Sub

    Private Sub クリアButton_Click(sender As Object, e As EventArgs) Handles クリアButton.Click

        ' The boxes show the record selected in the list; emptying them starts a new entry.
        社員番号ComboBox.Text = ""
        年月日TextBox.Text = ""
        続柄ComboBox.Text = ""
        家族氏名TextBox.Text = ""
        家族氏名フリガナTextBox.Text = ""
        家族生年月日TextBox.Text = ""
        年齢TextBox.Text = ""
        扶養義務の有無ComboBox.Text = ""

        キャプションLabel.Text = "新規登録が出来ます。"
        社員番号ComboBox.Select()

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

        ' The new row is ended on itself: Mono's AddNew does not make it the current row.
        Dim row As DataRowView = CType(T家族個人情報マスターBindingSource.AddNew(), DataRowView)
        家族入力(row)
        row.EndEdit()
        Me.T家族個人情報マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T家族個人情報マスター)

        Me.Button1.PerformClick()

        Me.Cursor = Cursors.Default
        MsgBox("  追加しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""

    End Sub

    Private Sub 変更Button_Click(sender As Object, e As EventArgs) Handles 変更Button.Click

        If Q家族個人情報マスターBindingSource.Current Is Nothing Then
            MsgBox("変更するデータを呼び出してから押して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        選択行へ移動()
        Dim row As DataRowView = CType(T家族個人情報マスターBindingSource.Current, DataRowView)
        家族入力(row)
        row.EndEdit()
        Me.T家族個人情報マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T家族個人情報マスター)

        Me.Button1.PerformClick()

        Me.Cursor = Cursors.Default
        キャプションLabel.Text = "変更しました。"
        MsgBox("  変更しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""

    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click

        If Q家族個人情報マスターBindingSource.Current Is Nothing Then
            MsgBox("削除するデータを呼び出してから押して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If MsgBox("    　　このデータを削除しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        選択行へ移動()
        T家族個人情報マスターBindingSource.RemoveCurrent()
        Me.T家族個人情報マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T家族個人情報マスター)

        Me.Button1.PerformClick()

        Me.Cursor = Cursors.Default
        MsgBox("  削除しました。  ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' This saves this one table only, through its own TableAdapter.
    ''' </summary>
    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click

        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.T家族個人情報マスターBindingSource.EndEdit()
        Me.T家族個人情報マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T家族個人情報マスター)
        Me.Button1.PerformClick()
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows only the rows whose column chosen in 抽出ComboBox equals 抽出TextBox.
    ''' </summary>
    Private Sub 抽出Button_Click(sender As Object, e As EventArgs) Handles 抽出Button.Click

        Try
            Q家族個人情報マスターBindingSource.Filter = "[" & 抽出ComboBox.Text & "] = '" & 抽出TextBox.Text & "'"
        Catch ex As Exception
            MsgBox("  抽出条件を確認して下さい。  ", MsgBoxStyle.Critical)
            Exit Sub
        End Try

        件数TextBox.Text = String.Format("{0:##,###,###}", Q家族個人情報マスターBindingSource.Count)

    End Sub

    Private Sub 抽出解除Button_Click(sender As Object, e As EventArgs) Handles 抽出解除Button.Click

        Q家族個人情報マスターBindingSource.RemoveFilter()

        件数TextBox.Text = String.Format("{0:##,###,###}", Q家族個人情報マスターBindingSource.Count)

    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click

        Me.Close()

    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click

        Me.Close()

    End Sub

    Private Sub コンボボックスLinkLabel3_Click(sender As Object, e As EventArgs) Handles コンボボックスLinkLabel3.Click

        コンボボックス.Show()

    End Sub

    Private Sub 年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 年月日TextBox.Enter

        MonthCalendar1.Visible = True

    End Sub

    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected

        年月日TextBox.Text = MonthCalendar1.SelectionStart

    End Sub

    Private Sub 年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 年月日TextBox.Leave

        MonthCalendar1.Visible = False

    End Sub

    Private Sub 家族生年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 家族生年月日TextBox.Enter

        MonthCalendar2.Visible = True

    End Sub

    Private Sub MonthCalendar2_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar2.DateSelected

        家族生年月日TextBox.Text = MonthCalendar2.SelectionStart

    End Sub

    Private Sub 家族生年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 家族生年月日TextBox.Leave

        MonthCalendar2.Visible = False

    End Sub

    ''' <summary>
    ''' Owner draw paints each entry as two columns, number then name, split by a gray line. e.Index
    ''' is used directly as a row index into Q社員マスターコンボ, so the list order must match the table
    ''' order.
    ''' </summary>
    Private Sub 社員番号ComboBox_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles 社員番号ComboBox.DrawItem

        If e.Index < 0 Then Exit Sub

        Dim cb As ComboBox = CType(sender, ComboBox)
        Dim dt As DataTable = Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ
        Dim pen As New Pen(Color.Gray)
        Dim brush As Brush = New SolidBrush(e.ForeColor)

        e.DrawBackground()

        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item("社員番号")), e.Font, brush, e.Bounds.X, e.Bounds.Y)

        ' The split sits at the width of a run of zeros as long as the first row's number.
        Dim g As Graphics = cb.CreateGraphics
        Dim splitPos As Single = g.MeasureString(New String("0"c, dt.Rows(0).Item("社員番号").ToString.Length), cb.Font).Width
        g.Dispose()

        e.Graphics.DrawLine(pen, splitPos, e.Bounds.Top, splitPos, e.Bounds.Bottom)
        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item("氏名")), e.Font, brush, splitPos, e.Bounds.Y)

        If (e.State And DrawItemState.Selected) <> 0 Then
            ControlPaint.DrawFocusRectangle(e.Graphics, e.Bounds)
        End If

        pen.Dispose()
        brush.Dispose()

    End Sub

End Class
