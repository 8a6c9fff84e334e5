' Bulk-deletes bank data by running a stored procedure on SQL Server, but only after a password
' check and three OK/Cancel confirmations. The connection string comes from the 会社情報 form, which
' is shown first. If that form's text box is empty, the user is sent there and this form closes. A
' wrong password shows an error and puts focus back on the password box.
Imports System.Data.SqlClient

Public Class 銀行データ削除

    Private Sub 実行Button_Click(sender As System.Object, e As System.EventArgs) Handles 実行Button.Click

        Dim call実行フラグ As MsgBoxResult
        Dim call締め実行 As MsgBoxResult
        Dim call締め実行再度 As MsgBoxResult

        Dim call接続式 As New SqlClient.SqlConnection()

        Dim callCMND As New SqlClient.SqlCommand()

        Dim call接続文字列 As String = String.Empty

        会社情報.Show()

        ' This reads the default 会社情報 instance that was just shown. The loop below reads whichever
        ' open instance it finds.
        If 会社情報.接続文字列TextBox.Text = "" Then

            MsgBox("まず最初に「接続文字列」を会社情報に入力して保存して下さい。", MsgBoxStyle.Information)
            会社情報.Activate()
            Me.Close()
            会社情報.接続文字列TextBox.Select()

        Else
            ' Stops at the first open 会社情報 whose text is non-empty. If none has text, the last
            ' instance's text is kept, which may be empty.
            For Each form As Form In Application.OpenForms
                If TypeOf form Is 会社情報 Then
                    Dim otherForm As 会社情報 = DirectCast(form, 会社情報)
                    call接続文字列 = otherForm.接続文字列TextBox.Text
                    If Not String.IsNullOrEmpty(call接続文字列) Then
                        Exit For
                    End If
                End If
            Next form

            call接続式.ConnectionString = call接続文字列

            ' The connection is opened before the password is checked, so a wrong password still
            ' connects and then disposes the connection in Finally.
            call接続式.Open()
            Try

                ' Exact, case-sensitive match against the user setting.
                If パスワードTextBox.Text = My.Settings.銀行データ削除パスワード Then

                    call実行フラグ = MsgBox("銀行データを削除します。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "銀行データ削除")

                    ' Cancel at any of the three prompts only closes 会社情報.
                    If call実行フラグ = MsgBoxResult.Ok Then

                        call締め実行再度 = MsgBox("銀行データを白紙に戻します。よろしいですか？", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "銀行データ白紙化")

                        If call締め実行再度 = MsgBoxResult.Ok Then

                            call締め実行 = MsgBox("結果は元には戻せません。実行してよろしいですか？", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "銀行データ白紙化の確認")

                            If call締め実行 = MsgBoxResult.Ok Then

                                Cursor = Cursors.WaitCursor

                                ' No parameters are passed, so the stored procedure alone decides
                                ' which rows it deletes.
                                callCMND.CommandType = CommandType.StoredProcedure
                                callCMND.CommandText = "Q銀行データ一括削除"
                                callCMND.Connection = call接続式

                                callCMND.ExecuteNonQuery()

                                call接続式.Dispose()

                                call接続式.Close()

                                ProgressBar1.Visible = True

                                Dim i As Integer

                                ' The bar only fills after the procedure has finished. Values go
                                ' up to 10000, so ProgressBar1.Maximum must be at least 10000, or
                                ' setting Value throws ArgumentOutOfRangeException.
                                For i = 0 To 10000
                                    Dim j As Integer

                                    For j = 0 To 100000
                                    Next

                                    ProgressBar1.Value = i
                                Next

                                Cursor = Cursors.Default

                                Me.Close()

                                MsgBox("    削除しました。    ", MsgBoxStyle.Information)

                                Me.Close()

                                ' Other open forms are not refreshed here and still show the old
                                ' data.
                                MsgBox("結果を反映させるには、フォームを再度開いてください。", MsgBoxStyle.Exclamation)

                            End If

                            会社情報.Close()

                        Else

                            会社情報.Close()

                        End If

                    Else

                        会社情報.Close()

                    End If

                Else

                    MsgBox("パスワードが間違いです、再度入力してください。", MsgBoxStyle.Critical)

                    パスワードTextBox.Select()

                End If
            Finally
                ' This runs on every path after Open, including a wrong password and any cancel.
                call接続式.Dispose()
            End Try

        End If

    End Sub

    Private Sub 閉じるButton_Click(sender As System.Object, e As System.EventArgs) Handles 閉じるButton.Click

        Me.Close()

    End Sub

    Private Sub 銀行データ削除_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim urlStr As String = "http://manual.example/manual/visualbasic_hannyouuriage_manual/index.html"

        HelpProvider1.SetShowHelp(Me, True)
        ' With HelpNamespace set, pressing F1 on this form opens that help page.
        HelpProvider1.HelpNamespace = urlStr

    End Sub

End Class
