''' <summary>
''' A form that lists bank-branch query rows sorted by bank code and shows their formatted count.
''' Its links open bank and branch edit dialogs, or a web page in the default browser. Each dialog
''' is kept in a field and reused across clicks until it is disposed.
''' </summary>
Public Class 銀行支店一覧
    Dim frm_gin As 銀行編集  '銀行テーブル
    Dim frm_stn As 支店編集  '支店テーブル

    Private Sub 銀行支店一覧_Load(ByVal sender As Object, ByVal e As EventArgs) _
            Handles MyBase.Load
        ' Fill must run before the count is read from the navigator's text below; for example, "/
        ' 1234" becomes "1,234".
        Me.SITENクエリTableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.SITENクエリ)

        ' 会社情報の全面表示設定を反映
        会社情報.Show()
        ' The company-info form is opened only to read its checkbox, then closed.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        '件数表示
        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/") + 1)
        件数TextBox.Text = String.Format("{0:##,###,###}", CType(件数TextBox.Text, Long))
        'ソート処理
        Me.SITENクエリBindingSource.Sort = "銀行コード ASC"

        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.HelpProvider1.HelpNamespace = "http://vendor-site.example/manual/visualbasic_jinjisys_manual/index.html"
    End Sub
    '閉じるボタン
    Private Sub 閉じるButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    '銀行編集
    Private Sub 銀行編集LinkLabel_Click(ByVal sender As Object, ByVal e As EventArgs) _
      Handles 銀行編集LinkLabel.Click

        Me.Cursor = Cursors.WaitCursor
        ' A new dialog is built only when none exists yet or the previous one was disposed.
        If frm_gin Is Nothing OrElse frm_gin.IsDisposed Then
            frm_gin = New 銀行編集
        End If
        frm_gin.TopMost = True
        ' ShowDialog blocks, so the cursor resets only after the dialog closes.
        frm_gin.ShowDialog()

        Me.Cursor = Cursors.Default
    End Sub

    '支店編集
    Private Sub 支店編集LinkLabel_Click(ByVal sender As Object, ByVal e As EventArgs) _
       Handles 支店編集LinkLabel.Click

        Me.Cursor = Cursors.WaitCursor
        If frm_stn Is Nothing OrElse frm_stn.IsDisposed Then
            frm_stn = New 支店編集
        End If
        frm_stn.TopMost = True
        frm_stn.ShowDialog()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 戻るButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 最新データLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles 最新データLinkLabel.LinkClicked
        Me.Cursor = Cursors.WaitCursor
        最新データLinkLabel.LinkVisited = True
        ' The link is marked visited before the page opens.
        Process.Start("http://vendor-site.example/archive/4552")
        Me.Cursor = Cursors.Default
    End Sub
End Class
