''' <summary>
''' Keeps T部署マスター: the departments are listed, added, edited and deleted in the grid and the
''' navigator, and saved through T部署マスターTableAdapter1.
''' </summary>
Public Class 部署マスター

    Private Sub 部署マスター_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.T部署マスターTableAdapter1.Fill(Me.__VisualBasic人事システム_SQLDataSet.T部署マスター)

        会社情報.Show()
        ' The company form is opened only to read its full-screen setting, then closed.
        If 会社情報.全面表示CheckBox.Checked Then
            WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        件数TextBox.Text = T部署マスターBindingSource.Count

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/visualbasic_jinjisys_manual/index.html"

    End Sub

    Private Sub T部署マスターBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T部署マスターBindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        On Error GoTo 保存失敗
        Me.Validate()
        編集を終える(Me)
        Me.T部署マスターBindingSource.EndEdit()
        Me.T部署マスターTableAdapter1.Update(Me.__VisualBasic人事システム_SQLDataSet.T部署マスター)
        Me.Cursor = Cursors.Default
        件数TextBox.Text = T部署マスターBindingSource.Count
        キャプションLabel.Text = "保存しました。"
        MsgBox("  保存しました。  ", MsgBoxStyle.Information)
        キャプションLabel.Text = ""
        Exit Sub
保存失敗:
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
        If 外部キーで断られた(Err.GetException()) Then
            ' A department still used elsewhere cannot be deleted: the save is refused and the reload
            ' brings it back.
            MsgBox("他のテーブルにリレーションが設定されているため削除は出来ません。", MsgBoxStyle.Critical)
            Me.T部署マスターTableAdapter1.Fill(Me.__VisualBasic人事システム_SQLDataSet.T部署マスター)
        Else
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.T部署マスターBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

End Class
