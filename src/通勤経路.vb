''' <summary>
''' Commuting routes per employee. The list and the entry boxes show Q通勤経路, a query over
''' T通勤経路; every write goes to the T row with the same 明細コード, through T通勤経路BindingSource
''' and its TableAdapter. The 鉄道 tab lists the railways and the stations of the chosen railway.
''' </summary>
Public Class 通勤経路

    Private Sub 通勤経路_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Q社員マスターコンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ)

        ' T抽出 holds the employee number picked last; the employee grid shows that employee.
        Me.T抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T抽出)
        Me.Q社員マスターメイン６TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターメイン６, 社員番号TextBox2.Text)

        ' The railway fill comes first: the station list is that of the railway now current.
        Me.Q鉄道コンボボックスTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q鉄道コンボボックス)
        Me.Q駅名コンボボックスTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q駅名コンボボックス)
        Me.Q駅名抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q駅名抽出, 鉄道コードComboBox.Text)

        Me.T通勤経路TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T通勤経路)
        Me.Q通勤経路TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q通勤経路)

        会社情報.Show()
        ' 会社情報 is opened only to read its full-screen setting, then closed again.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = String.Format("{0:##,###,###}", Q通勤経路BindingSource.Count)

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

    End Sub

    ''' <summary>
    ''' Shows the database again after a write: both route tables are refilled and the count follows
    ''' the list, filter included.
    ''' </summary>
    Private Sub 再表示()

        Me.T通勤経路TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T通勤経路)
        Me.Q通勤経路TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q通勤経路)

        件数TextBox.Text = String.Format("{0:##,###,###}", Q通勤経路BindingSource.Count)

    End Sub

    ''' <summary>
    ''' Copies the entry boxes into a T通勤経路 row; the railway name is stored as 会社路線名. An
    ''' empty box is stored as NULL; the row converts any other text to its column's type.
    ''' </summary>
    Private Sub 経路入力(ByVal row As DataRowView)

        row("社員番号") = 社員番号ComboBox.Text
        row("年月日") = 入力値(年月日TextBox.Text)
        row("会社路線名") = 入力値(鉄道名ComboBox.Text)
        row("乗車駅") = 入力値(乗車駅ComboBox.Text)
        row("降車駅") = 入力値(降車駅ComboBox.Text)
        row("金額") = 入力値(金額TextBox.Text)

    End Sub

    Private Shared Function 入力値(ByVal text As String) As Object

        If text = "" Then Return DBNull.Value
        Return text

    End Function

    ''' <summary>
    ''' Moves T通勤経路BindingSource to the record selected in the list.
    ''' </summary>
    Private Sub 選択行へ移動()

        T通勤経路BindingSource.Position = T通勤経路BindingSource.Find("明細コード", Q通勤経路BindingSource.Current("明細コード"))

    End Sub

    Private Sub クリアButton_Click(sender As Object, e As EventArgs) Handles クリアButton.Click

        ' The boxes show the record selected in the list; emptying them starts a new entry.
        社員番号ComboBox.Text = ""
        年月日TextBox.Text = ""
        乗車駅ComboBox.Text = ""
        降車駅ComboBox.Text = ""
        金額TextBox.Text = ""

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
        Dim row As DataRowView = CType(T通勤経路BindingSource.AddNew(), DataRowView)
        経路入力(row)
        row.EndEdit()
        Me.T通勤経路TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T通勤経路)

        再表示()

        Me.Cursor = Cursors.Default
        MsgBox("  追加しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""

    End Sub

    Private Sub 変更Button_Click(sender As Object, e As EventArgs) Handles 変更Button.Click

        If Q通勤経路BindingSource.Current Is Nothing Then
            MsgBox("変更するデータを呼び出してから押して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        選択行へ移動()
        Dim row As DataRowView = CType(T通勤経路BindingSource.Current, DataRowView)
        経路入力(row)
        row.EndEdit()
        Me.T通勤経路TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T通勤経路)

        再表示()

        Me.Cursor = Cursors.Default
        キャプションLabel.Text = "変更しました。"
        MsgBox("  変更しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""

    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click, BindingNavigatorDeleteItem.Click

        If Q通勤経路BindingSource.Current Is Nothing Then
            MsgBox("削除するデータを呼び出してから押して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If MsgBox("    　　このデータを削除しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        選択行へ移動()
        T通勤経路BindingSource.RemoveCurrent()
        Me.T通勤経路TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T通勤経路)

        再表示()

        Me.Cursor = Cursors.Default
        MsgBox("  削除しました。  ", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' The navigator's save item sits on Q通勤経路BindingNavigator, but, as 保存, it saves
    ''' T通勤経路, the table the query reads.
    ''' </summary>
    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click, T通勤経路BindingNavigatorSaveItem.Click

        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        編集を終える(Me)
        Me.T通勤経路BindingSource.EndEdit()
        Me.T通勤経路TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T通勤経路)
        再表示()
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows only the rows whose column chosen in 抽出ComboBox equals 抽出TextBox.
    ''' </summary>
    Private Sub 抽出Button2_Click(sender As Object, e As EventArgs) Handles 抽出Button2.Click

        Try
            Q通勤経路BindingSource.Filter = "[" & 抽出ComboBox.Text & "] = '" & 抽出TextBox.Text & "'"
        Catch ex As Exception
            MsgBox("  抽出条件を確認して下さい。  ", MsgBoxStyle.Critical)
            Exit Sub
        End Try

        件数TextBox.Text = String.Format("{0:##,###,###}", Q通勤経路BindingSource.Count)

    End Sub

    Private Sub 抽出解除Button2_Click(sender As Object, e As EventArgs) Handles 抽出解除Button2.Click

        Q通勤経路BindingSource.RemoveFilter()

        件数TextBox.Text = String.Format("{0:##,###,###}", Q通勤経路BindingSource.Count)

    End Sub

    ''' <summary>
    ''' Opens the 鉄道 tab with the stations of the railway now chosen.
    ''' </summary>
    Private Sub 鉄道Button2_Click(sender As Object, e As EventArgs) Handles 鉄道Button2.Click

        Me.Q駅名抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q駅名抽出, 鉄道コードComboBox.Text)
        タブインデックス.SelectedTab = 鉄道

    End Sub

    Private Sub 戻るButton2_Click(sender As Object, e As EventArgs) Handles 戻るButton2.Click

        タブインデックス.SelectedTab = 通勤経路タブ

    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click

        Me.Close()

    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click

        Me.Close()

    End Sub

    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected

        年月日TextBox.Text = MonthCalendar1.SelectionStart

    End Sub

    ''' <summary>
    ''' Both station lists are refilled, before they drop down, with the stations of the railway chosen in
    ''' 鉄道名ComboBox (鉄道コードComboBox follows it, both being bound to Q鉄道コンボボックス).
    ''' </summary>
    Private Sub 鉄道コードComboBox_TextChanged(sender As Object, e As EventArgs) Handles 鉄道コードComboBox.TextChanged

        Me.Q駅名抽出TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q駅名抽出, 鉄道コードComboBox.Text)

        For Each cb As ComboBox In {乗車駅ComboBox, 降車駅ComboBox}
            cb.Items.Clear()
            For Each row As DataRow In Me.__VisualBasic人事システム_SQLDataSet.Q駅名抽出.Rows
                cb.Items.Add(row("駅名"))
            Next
        Next

    End Sub

    ''' <summary>
    ''' Owner draw paints each railway as two columns, code then name, split by a gray line. e.Index
    ''' is used directly as a row index into Q鉄道コンボボックス, the list both combo boxes show.
    ''' </summary>
    Private Sub 鉄道ComboBox_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles 鉄道コードComboBox.DrawItem, 鉄道名ComboBox.DrawItem

        If e.Index < 0 Then Exit Sub

        Dim cb As ComboBox = CType(sender, ComboBox)
        Dim dt As DataTable = Me.__VisualBasic人事システム_SQLDataSet.Q鉄道コンボボックス
        Dim pen As New Pen(Color.Gray)
        Dim brush As Brush = New SolidBrush(e.ForeColor)

        e.DrawBackground()

        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item("鉄道コード")), e.Font, brush, e.Bounds.X, e.Bounds.Y)

        ' The split sits at the width of a run of zeros as long as the first row's code.
        Dim g As Graphics = cb.CreateGraphics
        Dim splitPos As Single = g.MeasureString(New String("0"c, dt.Rows(0).Item("鉄道コード").ToString.Length), cb.Font).Width
        g.Dispose()

        e.Graphics.DrawLine(pen, splitPos, e.Bounds.Top, splitPos, e.Bounds.Bottom)
        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item("鉄道名")), e.Font, brush, splitPos, e.Bounds.Y)

        If (e.State And DrawItemState.Selected) <> 0 Then
            ControlPaint.DrawFocusRectangle(e.Graphics, e.Bounds)
        End If

        pen.Dispose()
        brush.Dispose()

    End Sub

    Private Sub 年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 年月日TextBox.Enter

        MonthCalendar1.Visible = True

    End Sub

    Private Sub 年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 年月日TextBox.Leave

        MonthCalendar1.Visible = False

    End Sub

    ''' <summary>
    ''' The station lists hold the names put in when the railway changed; each is drawn as its text.
    ''' </summary>
    Private Sub 駅ComboBox_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles 乗車駅ComboBox.DrawItem, 降車駅ComboBox.DrawItem

        If e.Index < 0 Then Exit Sub

        Dim cb As ComboBox = CType(sender, ComboBox)

        e.DrawBackground()
        Using brush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(cb.GetItemText(cb.Items(e.Index)), e.Font, brush, e.Bounds.X, e.Bounds.Y)
        End Using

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
