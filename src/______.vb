''' <summary>
''' A data-entry form for the rows of T人事考課. On load it fills every dataset table it reads, starts a
''' one-second clock and sorts the bound rows. All editing goes through T人事考課BindingSource: クリア adds
''' a blank row and enables 新規登録, and 検索 moves to the row whose 明細コード matches. 新規登録, 変更 and 削除 each
''' send the table to the database through T人事考課TableAdapter, refill the queries that depend on it
''' and close the form. The 社員番号 combo is owner-drawn in two columns, and Enter moves focus the way
''' Tab does.
''' </summary>
Public Class 人事考課入力
    Declare Function timeGetTime Lib "winmm.dll" Alias "timeGetTime" () As UInteger

    Private Sub 人事考課入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Tその他コンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Tその他コンボ)

        Me.Q人事考課最終TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q人事考課最終)

        Q人事考課件数TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q人事考課件数)
        T人事考課TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T人事考課)
        ' Q社員マスターコンボ must be filled before the combo first draws, because 社員番号ComboBox_DrawItem
        ' reads its rows directly.
        Q社員マスターコンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ)
        Q人事考課TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q人事考課)
        空欄はNull(年月日TextBox)


        入力日TextBox.Text = System.DateTime.Now.ToString("yyyy/MM/dd") + "_" + System.DateTime.Now.ToLongTimeString()
        ' Interval is in milliseconds, so Timer1_Tick rewrites 入力日TextBox about once a second.
        Timer1.Interval = 1000
        Timer1.Enabled = True
        ' Rows are ordered by 社員番号, then by 年月日, so the positions returned by IndexOf and Find
        ' below refer to this sorted view, not to the table's own row order.
        T人事考課BindingSource.Sort() = "社員番号 ASC, 年月日 ASC"

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

    End Sub

    ''' <summary>
    ''' 入力日TextBox only shows this clock: its binding writes nothing back (the text can't be
    ''' parsed as a date), and 変更 writes the stamp into the row itself.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        入力日TextBox.Text = Now.ToString("yyyy/MM/dd") + "_" + DateTime.Now.ToLongTimeString()
    End Sub

    Private Sub 人事考課入力_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Now is read once, so the three boxes agree even if a second passes between them.
        ' Activated runs each time the form regains focus, so these values refresh then and are
        ' not kept live.
        Dim clock As DateTime = DateTime.Now
        現在時刻TextBox.Text = clock.ToString("HH_mm_ss")
        本日日付TextBox.Text = clock.ToLongDateString()
        本日曜日TextBox.Text = clock.ToString("dddd")

    End Sub

    Private Sub 社員番号ComboBox_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles 社員番号ComboBox.DrawItem
        Dim cb As ComboBox = CType(sender, ComboBox)
        ' e.Index is used directly as a row index here, so the combo's items must come from this
        ' table in the same order.
        Dim dt As DataTable = Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ
        Dim splitPos As Single

        ' Index is -1 when there is no item to draw, for example an empty combo, so return before
        ' any row is read.
        If e.Index < 0 Then Exit Sub

        Dim pen As New Pen(Color.Gray)
        Dim brush As Brush = New SolidBrush(e.ForeColor)

        e.DrawBackground()

        e.Graphics.DrawString(Convert.ToString(dt.Rows(e.Index).Item("社員番号")), _
                            e.Font, brush, e.Bounds.X, e.Bounds.Y)

        ' The split point is the width, in the combo's font, of as many '0' characters as row 0's
        ' 社員番号 has. For example, "1024" gives the width of "0000". Every item shares that one
        ' width, taken from row 0.
        Dim g As Graphics = cb.CreateGraphics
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

        ' State is a set of flags, so the Selected bit is tested with And.
        If (e.State And DrawItemState.Selected) <> 0 Then
            ControlPaint.DrawFocusRectangle(
                    e.Graphics, e.Bounds)
        End If

        ' A new pen and brush are made for every item drawn, so both are released here.
        pen.Dispose()
        brush.Dispose()

    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click

        Me.Close()

    End Sub

    Private Sub クリアButton_Click(sender As Object, e As EventArgs) Handles クリアButton.Click

        Me.Cursor = Cursors.WaitCursor

        ' AddNew appends a blank row. IndexOf finds where that row sits in the sorted view, and
        ' setting Position makes every bound control show it.
        T人事考課BindingSource.Position = T人事考課BindingSource.IndexOf(T人事考課BindingSource.AddNew())

        変更Button.Enabled = False
        社員番号ComboBox.Select()
        キャプションLabel.Text = "新規登録が出来ます。"
        社員番号ComboBox.Enabled = True
        新規登録Button.Enabled = True
        氏名TextBox.Text = ""
        検索Button.Enabled = False
        削除Button.Enabled = False
        クリアButton.Enabled = False
        新規登録Button.Visible = True

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click

        ' Answering No skips straight to the final cursor reset.
        If MsgBox("    　　このデータを追加しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            If 社員番号ComboBox.Text = "" Then
                MsgBox("  社員番号を入力して下さい。  ", MsgBoxStyle.Critical)
                社員番号ComboBox.Select()
            ElseIf 社員番号ComboBox.Text <> "" Then

                Me.Cursor = Cursors.WaitCursor

                キャプションLabel.Text = "登録中です。"

                T人事考課BindingSource.AddNew()

                ' Update sends every added, changed or deleted row of T人事考課 to the database.
                Me.T人事考課TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T人事考課)

                Me.BindingNavigatorMoveLastItem.PerformClick()

                ' The count query is refilled so it includes the row just added.
                Q人事考課件数TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q人事考課件数)

                MsgBox("  追加しました。  ", MsgBoxStyle.Information)

                クリアButton.Enabled = False
                検索Button.Enabled = False
                削除Button.Enabled = False
                氏名TextBox.Text = ""

                社員番号ComboBox.Select()

                ' Both the table and the joined query are reloaded from the database before the
                ' form closes.
                Me.T人事考課TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T人事考課)
                Me.Q人事考課TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q人事考課)

                Me.Close()

            Else
                キャプションLabel.Text = "新規登録はキャンセルされました。"
                Exit Sub

            End If

        End If

        Me.Cursor = Cursors.Default

    End Sub


    Private Sub 変更Button_Click(sender As Object, e As EventArgs) Handles 変更Button.Click

        ' An empty 社員番号 means no row has been loaded, so there is nothing to change.
        If 社員番号ComboBox.Text = "" Then
            MsgBox("変更するデータを呼び出してから押して下さい。", MsgBoxStyle.Critical)
            Exit Sub

        End If
        Me.Cursor = Cursors.WaitCursor

        入力日TextBox.Text = Now
        入力日TextBox.DataBindings("Text").WriteValue()
        ' Ends the edit of the current row, so Update sees the pending edits.
        T人事考課BindingSource.EndEdit()
        ' This writes the edited row, including the 入力日 stamp just pushed through its binding. The
        ' refills that follow reload the table and the joined query from the database.
        Me.T人事考課TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T人事考課)
        Me.T人事考課TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T人事考課)
        Me.T人事考課TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T人事考課)
        Me.Q人事考課TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q人事考課)

        Me.Cursor = Cursors.Default

        キャプションLabel.Text = "変更しました。"

        MsgBox("  変更しました。  ", MsgBoxStyle.Information)

        Me.Close()

    End Sub

    Private Sub 検索Button_Click(sender As Object, e As EventArgs) Handles 検索Button.Click

        キャプションLabel.Text = ""

        Me.Cursor = Cursors.WaitCursor

        Dim index As Integer
        ' Find returns the row's index in the sorted view, or -1 when no row's 明細コード matches the
        ' text.
        index = T人事考課BindingSource.Find("明細コード", 明細コードTextBox.Text)

        If index < 0 Then
            キャプションLabel.Text = "その検索値は存在しません。"
            MsgBox("  その検索値は存在しません。  ", MsgBoxStyle.Critical)
            明細コードTextBox.Focus()
            Me.Cursor = Cursors.Default
            Exit Sub

        End If

        キャプションLabel.Text = "検索中です。"

        Try
            ' Setting Position makes the found row current, so every bound control shows it.
            T人事考課BindingSource.Position = index

        Catch ex As Exception
        End Try

        社員番号ComboBox.Select()

        T人事考課BindingSource.Position = index

        検索Button.Visible = False

        キャプションLabel.Text = "検索完了です。"

        MsgBox("  検索完了です。  ", MsgBoxStyle.Information)

        キャプションLabel.Text = ""

        ' This brings the form back in front after the message box closes.
        Me.BringToFront()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click

        ' Only an explicit No stops here, and Yes carries on to the delete.
        If MsgBox("    　　このデータを削除しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' The navigator's delete item removes the current row from the table. Update then sends
        ' that deletion to the database, and the refills reload the counts and lists.
        Me.BindingNavigatorDeleteItem.PerformClick()
        Me.T人事考課TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T人事考課)
        Me.Q人事考課件数TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q人事考課件数)
        Me.T人事考課TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T人事考課)
        Me.Q人事考課TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q人事考課)

        MsgBox("  削除しました。  ", MsgBoxStyle.Information)

        Me.Close()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 最初へButton_Click(sender As Object, e As EventArgs)

        キャプションLabel.Text = "新規登録の際はクリアボタンを押して下さい。"

        Me.Cursor = Cursors.WaitCursor

        Me.BindingNavigatorMovePreviousItem.PerformClick()
        Me.BindingNavigatorMoveFirstItem.PerformClick()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 前へButton_Click(sender As Object, e As EventArgs)

        キャプションLabel.Text = "新規登録の際はクリアボタンを押して下さい。"

        Me.Cursor = Cursors.WaitCursor

        Me.BindingNavigatorMovePreviousItem.PerformClick()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 次へButton_Click(sender As Object, e As EventArgs)

        キャプションLabel.Text = "新規登録の際はクリアボタンを押して下さい。"

        Me.Cursor = Cursors.WaitCursor

        Me.BindingNavigatorMoveNextItem.PerformClick()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 最後へButton_Click(sender As Object, e As EventArgs)

        キャプションLabel.Text = "新規登録の際はクリアボタンを押して下さい。"

        Me.Cursor = Cursors.WaitCursor

        Me.BindingNavigatorMoveLastItem.PerformClick()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 年月日TextBox.Enter

        ' The calendar is shown only while 年月日TextBox has focus, and the Leave handler below hides
        ' it again.
        MonthCalendar1.Visible = True

    End Sub

    ''' <summary>
    ''' SelectionStart is the picked date. WriteValue pushes it to the bound column at once, instead
    ''' of waiting for the text box to validate.
    ''' </summary>
    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected

        年月日TextBox.Text = MonthCalendar1.SelectionStart
        年月日TextBox.DataBindings("Text").WriteValue()

    End Sub

    Private Sub 年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 年月日TextBox.Leave

        MonthCalendar1.Visible = False

    End Sub

    Private Sub 社員番号ComboBox_DropDown(sender As Object, e As EventArgs) Handles 社員番号ComboBox.DropDown

        ' The employee list is reloaded each time the drop-down opens, so rows added since the
        ' form loaded appear.
        Q社員マスターコンボTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Q社員マスターコンボ)

    End Sub

    <System.Security.Permissions.UIPermission(System.Security.Permissions.SecurityAction.Demand, Window:=System.Security.Permissions.UIPermissionWindow.AllWindows)> _
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        ' Only the key part of keyData is compared, so Enter with any modifiers reaches the next
        ' test.
        If (keyData And Keys.KeyCode) = Keys.Enter Then
            ' Enter with Alt or Ctrl is left to the base class.
            If (keyData And (Keys.Alt Or Keys.Control)) = 0 Then
                ' Plain Enter moves focus forward like Tab. With Shift, the argument becomes
                ' False, so Shift+Enter moves backward. Returning True marks the key as handled.
                ProcessTabKey((keyData And Keys.Shift) <> Keys.Shift)
                Return True
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData) ' 親クラスのメソッドを呼び出す

    End Function

End Class
