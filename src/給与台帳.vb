''' <summary>
''' Shows the payroll ledger view Q給与台帳 beside the stored entries in T社員給与情報マスター累積, with employee,
''' year and month lists filled at load. 抽出 builds one filter string from the three boxes and sets
''' it on both binding sources, and 抽出解除 removes it from both. 削除 deletes the T row behind the
''' current ledger entry, saves at once and refills the view so the count follows. The employee list
''' is owner-drawn in two columns from Q社員マスターコンボ and refilled each time it drops down.
''' </summary>
Public Class 給与台帳

    Private Sub 給与台帳_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Q社員マスターコンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ)
        Me.Q給与台帳年度TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q給与台帳年度)
        Me.Q給与台帳月分TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q給与台帳月分)
        Me.T社員給与情報マスター累積TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター累積)
        Me.Q給与台帳TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q給与台帳)

        会社情報.Show()
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = Q給与台帳BindingSource.Count

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

    End Sub

    Private Sub 社員番号ComboBox_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles 社員番号ComboBox.DrawItem
        Dim cb As ComboBox = CType(sender, ComboBox)
        Dim dt As DataTable = Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ
        Dim splitPos As Single

        ' An index of -1 means there is no item to paint, so nothing is drawn.
        If e.Index < 0 Then Exit Sub

        Dim pen As New Pen(Color.Gray)
        Dim brush As Brush = New SolidBrush(e.ForeColor)

        e.DrawBackground()

        ' e.Index is used directly as a row of Q社員マスターコンボ, so the combo's items must be in that
        ' table's row order.
        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item("社員番号")), _
                            e.Font, brush, e.Bounds.X, e.Bounds.Y)

        ' For example, if the first row's number is "000123", the width of "000000" in cb.Font
        ' becomes the split. Every item uses that x for its line and name, whatever the length of
        ' its own number.
        Dim g As Graphics = cb.CreateGraphics
        ' The split sits at the width of a run of zeros as long as the first row's number.
        Dim sz As SizeF = g.MeasureString(New String("0"c, _
                    dt.Rows(0).Item("社員番号").ToString.Length), _
                    cb.Font)
        g.Dispose()
        splitPos = sz.Width

        e.Graphics.DrawLine(pen, splitPos,
                e.Bounds.Top, splitPos, e.Bounds.Bottom)

        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item("氏名")), _
                e.Font, brush,
                splitPos, e.Bounds.Y)

        If (e.State And DrawItemState.Selected) <> 0 Then
            ControlPaint.DrawFocusRectangle(
                    e.Graphics, e.Bounds)
        End If

        pen.Dispose()
        brush.Dispose()

    End Sub

    Private Sub 社員番号ComboBox_DropDown(sender As Object, e As EventArgs) Handles 社員番号ComboBox.DropDown

        ' The table is refilled on each drop-down so newly added employees appear, and DrawItem
        ' reads the same rows.
        Q社員マスターコンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ)

    End Sub

    ''' <summary>
    ''' Narrows both ledger lists to the employee, year and month chosen; a box left empty does not
    ''' narrow.
    ''' </summary>
    Private Sub 抽出Button_Click(sender As Object, e As EventArgs) Handles 抽出Button.Click

        ' For example, employee 000001 and month 4 with the year box empty give "社員番号 = '000001'
        ' AND 月分 = '4'". A quote is doubled, so O'Neil becomes 'O''Neil'. With all three boxes
        ' empty the filter is an empty string and every row shows.
        Dim 条件 As New List(Of String)
        If 社員番号ComboBox.Text <> "" Then 条件.Add("社員番号 = '" & 社員番号ComboBox.Text.Replace("'", "''") & "'")
        If 年度ComboBox.Text <> "" Then 条件.Add("年度 = '" & 年度ComboBox.Text.Replace("'", "''") & "'")
        If 月分ComboBox.Text <> "" Then 条件.Add("月分 = '" & 月分ComboBox.Text.Replace("'", "''") & "'")

        Q給与台帳BindingSource.Filter = String.Join(" AND ", 条件)
        ' The same text is reused, so both sources must have the columns 社員番号, 年度 and 月分.
        T社員給与情報マスター累積BindingSource.Filter = Q給与台帳BindingSource.Filter
        件数TextBox.Text = Q給与台帳BindingSource.Count
        キャプションLabel.Text = "抽出しました。"

    End Sub

    Private Sub 抽出解除Button_Click(sender As Object, e As EventArgs) Handles 抽出解除Button.Click
        Q給与台帳BindingSource.RemoveFilter()
        T社員給与情報マスター累積BindingSource.RemoveFilter()
        件数TextBox.Text = Q給与台帳BindingSource.Count
        キャプションLabel.Text = ""
    End Sub

    ''' <summary>
    ''' The ledger shown is a view: the entry current in it is deleted from T社員給与情報マスター累積
    ''' by its 明細コード, and the deletion is sent to the database at once.
    ''' </summary>
    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click

        ' Current is Nothing when the list is empty or the filter hides every row.
        If Q給与台帳BindingSource.Current Is Nothing Then
            MsgBox("削除するデータを選択して下さい。", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If MsgBox("    　　このデータを削除しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' The row is found by its key in the T table loaded at form load. Delete only marks it,
        ' and Update sends it to the database.
        Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター累積.FindBy明細コード(Q給与台帳BindingSource.Current("明細コード")).Delete()
        Me.T社員給与情報マスター累積TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター累積)
        ' The view is refilled because deleting the T row does not change Q給与台帳's loaded rows. The
        ' filter stays on the binding source, so the count is that of the filtered list.
        Me.Q給与台帳TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q給与台帳)
        件数TextBox.Text = Q給与台帳BindingSource.Count

        Me.Cursor = Cursors.Default
        MsgBox("  削除しました。  ", MsgBoxStyle.Information)

    End Sub

    Private Sub 給与Button_Click(sender As Object, e As EventArgs) Handles 給与Button.Click
        '社員給与情報マスターへジャンプ
        社員給与情報マスター.Show()
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        Me.Close()
    End Sub

End Class
