Public Class アクセス保護パスワードTests

    Private Sub OpenProtectionWith(password As String)
        Dim forms = VisualBasic人事システム.My.MyProject.Forms
        forms.アクセス保護パスワード.Show()
        forms.アクセス保護パスワード.パスワードTextBox.Text = password
        forms.アクセス保護パスワード.アクセスButton.PerformClick()
    End Sub

    <Fact>
    Public Sub ThePasswordFromTheTableOpens保護WhichDisablesAndEnablesTheMenuButtons()
        StandIn.Start()
        ' @p0 fills both columns, so the stored password and its confirmation match.
        StandIn.Execute("INSERT INTO dbo.Tセキュリティアクセス保護 (パスワード, パスワード確認) VALUES (@p0, @p0)", "4649")
        Dim forms = VisualBasic人事システム.My.MyProject.Forms
        forms.メニュー.Show()
        OpenProtectionWith("4649")
        Assert.Empty(Application.OpenForms.OfType(Of アクセス保護パスワード)())
        ' Checking 保護する closes 保護 as well as disabling the buttons.
        Click(Application.OpenForms.OfType(Of 保護)().Single().保護するCheckBox)
        Assert.Empty(Application.OpenForms.OfType(Of 保護)())
        Assert.False(forms.メニュー.鉄道情報Button.Enabled)
        Assert.False(forms.メニュー.社員給与マスターButton.Enabled)
        Assert.True(forms.メニュー.アクセス保護パスワードButton.Enabled)

        OpenProtectionWith("4649")
        Click(Application.OpenForms.OfType(Of 保護)().Single().保護を解除するCheckBox)
        Assert.True(forms.メニュー.鉄道情報Button.Enabled)
        Assert.True(forms.メニュー.社員給与マスターButton.Enabled)
        forms.メニュー.Close()
    End Sub

    <Fact>
    Public Sub AWrongPasswordAsksAgainOrEnds()
        StandIn.Start()
        StandIn.Execute("INSERT INTO dbo.Tセキュリティアクセス保護 (パスワード, パスワード確認) VALUES (@p0, @p0)", "4649")
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.アクセス保護パスワード
        screen.Show()
        Assert.Equal("", screen.パスワードTextBox.Text)
        ' The replies are used in order: Yes to the first retry message, No to the second.
        Using boxes As New MessageBoxes(DialogResult.Yes, DialogResult.No)
            screen.パスワードTextBox.Text = "1234"
            screen.アクセスButton.PerformClick()
            Assert.Equal("", screen.パスワードTextBox.Text)
            Assert.True(screen.Visible)
            screen.パスワードTextBox.Text = "99999999"
            screen.アクセスButton.PerformClick()
            Assert.Equal({"パスワードが間違いです、再度入力してください。", "パスワードが間違いです、再度入力してください。", "終了します。"}, boxes.Texts)
        End Using
        ' Answering No disposes the screen rather than hiding it, and 保護 never opens.
        Assert.True(screen.IsDisposed)
        Assert.Empty(Application.OpenForms.OfType(Of 保護)())
    End Sub

End Class
