''' <summary>
''' Tests 銀行データ削除, which empties GINKOU and SITEN after a password and several confirmations.
''' EnterBanksAndTheConnectionString inserts one bank and one branch through the adapters and saves
''' the test database's connection string on 会社情報. The tests cover a full run, a password changed in
''' the settings, an empty connection string and a wrong password.
''' </summary>
Public Class 銀行データ削除Tests

    Private Sub EnterBanksAndTheConnectionString()
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUTableAdapter().Insert("0001", "ダイイチ", "第一銀行")
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.SITENTableAdapter().Insert("0001", "002", "エキマエ", "駅前")
        Dim company = VisualBasic人事システム.My.MyProject.Forms.会社情報
        company.Show()
        ' The screen needs this saved connection string before it will run.
        company.接続文字列TextBox.Text = StandIn.ConnectionString
        company.保存Button.PerformClick()
        company.Close()
    End Sub

    <Fact>
    Public Sub TheRightPasswordAndThreeOKsEmptyTheBankTables()
        StandIn.Start()
        EnterBanksAndTheConnectionString()
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.銀行データ削除
        screen.Show()
        screen.パスワードTextBox.Text = "YOUR_ADMIN_PASSWORD"
        Using boxes As New MessageBoxes()
            screen.実行Button.PerformClick()
            Assert.Equal({"銀行データを削除します。", "銀行データを白紙に戻します。よろしいですか？", "結果は元には戻せません。実行してよろしいですか？",
                          "削除しました。", "結果を反映させるには、フォームを再度開いてください。"}, boxes.Texts)
        End Using
        ' After the run the form is disposed; the last message says it must be opened again.
        Assert.True(screen.IsDisposed)
        Assert.Equal(0, StandIn.Query("SELECT COUNT(*) FROM dbo.GINKOU").Rows(0)(0))
        Assert.Equal(0, StandIn.Query("SELECT COUNT(*) FROM dbo.SITEN").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ThePasswordAskedIsTheOneInTheSettings()
        StandIn.Start()
        EnterBanksAndTheConnectionString()
        Dim settings = VisualBasic人事システム.My.MySettings.Default
        ' Changes the setting in memory only; Reload in Finally brings back the saved values for
        ' later tests.
        settings("銀行データ削除パスワード") = "another"
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.銀行データ削除
        Try
            screen.Show()
            screen.パスワードTextBox.Text = "another"
            ' Cancel at the first message stops the run, which shows the settings password was
            ' accepted.
            Using boxes As New MessageBoxes(DialogResult.Cancel)
                screen.実行Button.PerformClick()
                Assert.Equal({"銀行データを削除します。"}, boxes.Texts)
            End Using
        Finally
            settings.Reload()
            screen.Close()
        End Try
        Assert.Equal(1, StandIn.Query("SELECT COUNT(*) FROM dbo.GINKOU").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AnEmptyConnectionStringSendsTheUserTo会社情報AndAWrongPasswordIsRefused()
        StandIn.Start()
        Dim forms = VisualBasic人事システム.My.MyProject.Forms
        forms.銀行データ削除.Show()
        Using boxes As New MessageBoxes()
            ' With no connection string saved, the screen closes itself and 会社情報 opens instead.
            forms.銀行データ削除.実行Button.PerformClick()
            Assert.Equal({"まず最初に「接続文字列」を会社情報に入力して保存して下さい。"}, boxes.Texts)
        End Using
        Assert.Empty(Application.OpenForms.OfType(Of 銀行データ削除)())
        Assert.Single(Application.OpenForms.OfType(Of 会社情報)())
        forms.会社情報.Close()

        EnterBanksAndTheConnectionString()
        forms.銀行データ削除.Show()
        forms.銀行データ削除.パスワードTextBox.Text = "password"
        Using boxes As New MessageBoxes()
            forms.銀行データ削除.実行Button.PerformClick()
            Assert.Equal({"パスワードが間違いです、再度入力してください。"}, boxes.Texts)
        End Using
        ' A wrong password keeps the screen open and deletes nothing.
        Assert.True(forms.銀行データ削除.Visible)
        Assert.Equal(1, StandIn.Query("SELECT COUNT(*) FROM dbo.GINKOU").Rows(0)(0))
        forms.銀行データ削除.Close()
        forms.会社情報.Close()
    End Sub

End Class
