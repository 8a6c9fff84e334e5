' Lets the user browse and edit the T鉄道 table through a binding source and table adapter on the
' form's dataset. Load fills the table and then sets the record count and window size. Two save
' paths send pending edits back with Update and differ only in their error handling; the navigator
' save refills the table after a foreign-key refusal.
Option Strict On
Option Explicit On
Option Infer Off

Imports VB = Microsoft.VisualBasic
Public Class 鉄道情報
    Private Sub T鉄道BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T鉄道BindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        On Error GoTo 保存失敗
        Me.Validate()
        編集を終える(Me)
        Me.T鉄道BindingSource.EndEdit()
        Me.T鉄道TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T鉄道)
        Me.Cursor = Cursors.Default
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Exit Sub
保存失敗:
        ' Any error in Validate, EndEdit or Update jumps here; a FOREIGN KEY refusal (547) shows the
        ' relation message, any other error its own text.
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
        If 外部キーで断られた(Err.GetException()) Then
            MsgBox("他のテーブルにリレーションが設定されているため削除は出来ません。", MsgBoxStyle.Critical)
            ' Refilling reloads the stored rows, so a refused deletion reappears instead of
            ' staying removed only on screen.
            Me.T鉄道TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T鉄道)
        Else
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub 鉄道情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.T鉄道TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T鉄道)

        会社情報.Show()
        If 会社情報.全面表示CheckBox.Checked Then
            WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/") + 1)
        件数TextBox.Text = String.Format("{0:##,###,###}", CLng(件数TextBox.Text))

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Unlike the navigator save, this path skips Validate and 編集を終える, and reports any
            ' error by its message only, without a refill.
            Me.T鉄道BindingSource.EndEdit()
            Me.T鉄道TableAdapter.Update(Me.__VisualBasic人事システム_SQLDataSet.T鉄道)
            キャプションLabel.Text = "保存しました。"
            MsgBox("  保存しました。  ", MsgBoxStyle.Information)
            キャプションLabel.Text = ""
        Catch ex As Exception
            キャプションLabel.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 駅名情報LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 駅名情報LinkLabel.LinkClicked
        駅名情報.Show()

    End Sub
End Class
