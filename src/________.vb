''' <summary>
''' Edits employee salary master rows on a data-bound form. Load fills the dataset table from its
''' table adapter, the bound text boxes and navigator edit the current row, and either save handler
''' commits pending edits through the binding source before writing back to the database. Four date
''' fields each pair with a month calendar that appears while the field has focus and writes a
''' picked date straight into the bound row. The bulk clear only blanks the allowance, deduction and
''' other item boxes, so nothing reaches the database until a save runs. Enter acts like Tab across
''' the form.
''' </summary>
Public Class 社員給与マスター

    Private Sub 社員給与マスター_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fill must run before anything reads the bound text boxes, since the year label set at
        ' the end of Load copies 自TextBox's text from the loaded data.
        Me.T社員給与マスターTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T社員給与マスター)
        空欄はNull(自TextBox, 至TextBox, 自２TextBox, 至２TextBox)

        会社情報.Show()
        ' The other form is shown only long enough to read its checkbox and is then closed; when
        ' the box is checked, this form opens maximized.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()


        ' F1 on this form opens the page set as the help namespace.
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"


        ' This is read once at load, so moving to another record does not refresh the label.
        Label2.Text = 自TextBox.Text '年度の表示
    End Sub

    Private Sub 閉じるButton_Click(sender As System.Object, e As System.EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 戻るButton_Click(sender As System.Object, e As System.EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As System.Object, e As System.EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Validate followed by EndEdit pushes the value still in the focused control and any
            ' open row edit into the dataset; without them the last typed change would be left out
            ' of Update.
            Me.Validate()

            Me.T社員給与マスターBindingSource.EndEdit()
            ' Only this table's changes are written here, while the navigator's save item uses
            ' UpdateAll over the whole dataset.
            Me.T社員給与マスターTableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T社員給与マスター)
            キャプションLabel.Text = "保存しました。"
            MsgBox("  保存しました。  ", MsgBoxStyle.Information)

            キャプションLabel.Text = ""
        Catch ex As Exception
            キャプションLabel.Text = ""
            ' On failure the message is shown and the dataset keeps its pending changes, so the
            ' user can correct the input and save again.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Finally runs on both success and failure, so the wait cursor never stays on.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub T社員給与マスターBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles T社員給与マスターBindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' Any error during the save jumps to 保存失敗, whatever its cause.
        On Error GoTo 保存失敗
        Me.Validate()

        Me.T社員給与マスターBindingSource.EndEdit()
        ' UpdateAll writes every changed table in the dataset that the manager handles, not just
        ' the salary table.
        Me.TableAdapterManager.UpdateAll(Me.__VisualBasic人事システム_SQLDataSet)
        Me.Cursor = Cursors.Default
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        ' Exit Sub keeps the success path from falling through into the error label below.
        Exit Sub
保存失敗:   MsgBox(Err.Description, MsgBoxStyle.Critical)
        キャプションLabel.Text = ""

        ' The error path resets the cursor itself because the jump skips the reset on the success
        ' path.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 全削除Button_Click(sender As System.Object, e As System.EventArgs) Handles 全削除Button.Click
        Dim gmsg As MsgBoxResult

        gmsg = MsgBox("　　　すべての給与項目が削除されます。よろしいですか？　　　", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "データの削除")

        ' Both OK/Cancel prompts must return OK; cancelling either one leaves every box untouched.
        If gmsg = vbOK Then
            Dim answer As MsgBoxResult

            answer = MsgBox("　　　　削除したデータは元に戻せません。本当によろしいですか？　　　", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "データの削除の確認")
            If answer = vbOK Then

                ' Blanking the bound boxes only changes the on-screen row; the database changes
                ' after a save, so the "deleted" message means the fields were cleared, not
                ' written.
                Me.Cursor = Cursors.WaitCursor

                手当１TextBox.Text = ""
                手当２TextBox.Text = ""
                手当３TextBox.Text = ""
                手当４TextBox.Text = ""
                手当５TextBox.Text = ""
                手当６TextBox.Text = ""
                手当７TextBox.Text = ""
                手当８TextBox.Text = ""
                手当９TextBox.Text = ""
                手当１０TextBox.Text = ""
                手当１１TextBox.Text = ""
                手当１２TextBox.Text = ""
                手当１３TextBox.Text = ""
                手当１４TextBox.Text = ""
                手当１５TextBox.Text = ""
                手当１６TextBox.Text = ""
                手当１７TextBox.Text = ""
                手当１８TextBox.Text = ""
                手当１９TextBox.Text = ""
                手当２０TextBox.Text = ""
                控除１TextBox.Text = ""
                控除２TextBox.Text = ""
                控除３TextBox.Text = ""
                控除４TextBox.Text = ""
                控除５TextBox.Text = ""
                控除６TextBox.Text = ""
                控除７TextBox.Text = ""
                控除８TextBox.Text = ""
                控除９TextBox.Text = ""
                控除１０TextBox.Text = ""
                控除１１TextBox.Text = ""
                控除１２TextBox.Text = ""
                控除１３TextBox.Text = ""
                控除１４TextBox.Text = ""
                控除１５TextBox.Text = ""
                控除１６TextBox.Text = ""
                控除１７TextBox.Text = ""
                控除１８TextBox.Text = ""
                控除１９TextBox.Text = ""
                控除２０TextBox.Text = ""
                その他の年金１TextBox.Text = ""
                その他の年金２TextBox.Text = ""
                その他の年金３TextBox.Text = ""
                その他の年金４TextBox.Text = ""
                その他の年金５TextBox.Text = ""
                その他の年金６TextBox.Text = ""
                項目１TextBox.Text = ""
                項目２TextBox.Text = ""
                項目３TextBox.Text = ""


                Me.Cursor = Cursors.Default
                MsgBox("  削除しました。  ", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Private Sub 自TextBox_Enter(sender As System.Object, e As System.EventArgs) Handles 自TextBox.Enter
        MonthCalendar1.Visible = True
    End Sub

    ''' <summary>
    ''' SelectionStart is a Date converted implicitly to text; WriteValue then writes it into the
    ''' bound row at once instead of waiting for the box to validate, so a picked day reaches the
    ''' data without the user leaving the box.
    ''' </summary>
    Private Sub MonthCalendar1_DateSelected(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        自TextBox.Text = MonthCalendar1.SelectionStart
        自TextBox.DataBindings("Text").WriteValue()
    End Sub

    Private Sub 自TextBox_Leave(sender As System.Object, e As System.EventArgs) Handles 自TextBox.Leave
        MonthCalendar1.Visible = False
    End Sub

    Private Sub 至TextBox_Enter(sender As System.Object, e As System.EventArgs) Handles 至TextBox.Enter
        MonthCalendar2.Visible = True
    End Sub

    ''' <summary>
    ''' Same pattern as the first calendar, writing into the bound 至 field.
    ''' </summary>
    Private Sub MonthCalendar2_DateSelected(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar2.DateSelected
        至TextBox.Text = MonthCalendar2.SelectionStart
        至TextBox.DataBindings("Text").WriteValue()
    End Sub

    Private Sub 至TextBox_Leave(sender As System.Object, e As System.EventArgs) Handles 至TextBox.Leave
        MonthCalendar2.Visible = False
    End Sub

    Private Sub 自２TextBox_Enter(sender As System.Object, e As System.EventArgs) Handles 自２TextBox.Enter
        MonthCalendar3.Visible = True
    End Sub

    ''' <summary>
    ''' Same pattern, for the second 自 field.
    ''' </summary>
    Private Sub MonthCalendar3_DateSelected(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar3.DateSelected
        自２TextBox.Text = MonthCalendar3.SelectionStart
        自２TextBox.DataBindings("Text").WriteValue()
    End Sub

    Private Sub 自２TextBox_Leave(sender As System.Object, e As System.EventArgs) Handles 自２TextBox.Leave
        MonthCalendar3.Visible = False
    End Sub

    Private Sub 至２TextBox_Enter(sender As System.Object, e As System.EventArgs) Handles 至２TextBox.Enter
        MonthCalendar4.Visible = True
    End Sub

    ''' <summary>
    ''' Same pattern, for the second 至 field.
    ''' </summary>
    Private Sub MonthCalendar4_DateSelected(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar4.DateSelected
        至２TextBox.Text = MonthCalendar4.SelectionStart
        至２TextBox.DataBindings("Text").WriteValue()
    End Sub


    Private Sub 至２TextBox_Leave(sender As System.Object, e As System.EventArgs) Handles 至２TextBox.Leave
        MonthCalendar4.Visible = False
    End Sub

    <System.Security.Permissions.UIPermission(System.Security.Permissions.SecurityAction.Demand, Window:=System.Security.Permissions.UIPermissionWindow.AllWindows)> _
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Enter, with or without Shift, counts only when Ctrl and Alt are both up. For example,
        ' Keys.Return Or Keys.Shift has KeyCode Return and no Ctrl or Alt, so focus moves
        ' backward; Ctrl+Enter falls through to the default handling.
        If ((keyData And Keys.KeyCode) = Keys.Return) AndAlso ((keyData And (Keys.Control Or Keys.Alt)) = Keys.None) Then
            ' The argument is True (forward) unless Shift is held.
            Me.ProcessTabKey(Not ((keyData And Keys.Shift) = Keys.Shift))
            ' Returning True marks the key as handled, so the default button or a multiline box
            ' does not also act on it.
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

End Class
