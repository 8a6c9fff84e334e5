''' <summary>
''' Checks a typed password against the security table before opening 保護. Load fills the table and
''' sizes the form from 会社情報's full-screen setting; the access button compares the entry with the
''' current row's パスワード確認 value, opening 保護 on a match or offering a retry otherwise.
''' </summary>
Public Class アクセス保護パスワード


    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub

    Private Sub アクセスButton_Click(sender As Object, e As EventArgs) Handles アクセスButton.Click
        Dim キィワードエリア As String = ""
        ' Only the binding source's current row is compared; without a row the expected value
        ' stays empty.
        Dim 現在行 As System.Data.DataRowView = TryCast(Tセキュリティアクセス保護BindingSource.Current, System.Data.DataRowView)
        If 現在行 IsNot Nothing Then
            キィワードエリア = Convert.ToString(現在行("パスワード確認"))
        End If

        If パスワードTextBox.Text = キィワードエリア Then
            Me.Close()
            保護.Show()

        Else
            ' Yes clears the box for another try; No closes the form without opening 保護.
            If MsgBox("パスワードが間違いです、再度入力してください。", vbYesNo + vbCritical) = vbYes Then
                パスワードTextBox.Select()
                パスワードTextBox.Text = ""
            Else
                MsgBox("  終了します。  ", vbInformation)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub アクセス保護パスワード_Load(sender As Object, e As EventArgs) Handles Me.Load
        Tセキュリティアクセス保護TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.Tセキュリティアクセス保護)
        パスワードTextBox.Text = ""
        会社情報.Show()
        ' 会社情報 is opened only to read this checkbox, then closed again.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()
        パスワードTextBox.Select()
    End Sub
End Class
