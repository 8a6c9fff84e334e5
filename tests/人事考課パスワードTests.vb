''' <summary>
''' Seeds password 7777, then shows that a wrong entry gets a retry message, clears the box and
''' leaves 人事考課入力 closed, while the right one disposes the password screen and opens 人事考課入力.
''' </summary>
Public Class 人事考課パスワードTests

    <Fact>
    Public Sub TheRightPasswordOpens人事考課入力AndAWrongOneIsAskedAgain()
        StandIn.Start()
        StandIn.Execute("INSERT INTO dbo.T人事考課セキュリティ (パスワード, パスワード確認) VALUES (@p0, @p0)", "7777")
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.人事考課パスワード
        screen.Show()
        Using boxes As New MessageBoxes(DialogResult.Yes)
            screen.パスワードTextBox.Text = "1234"
            screen.実行Button.PerformClick()
            Assert.Equal({"パスワードが間違いです、再度入力してください。"}, boxes.Texts)
        End Using
        Assert.Equal("", screen.パスワードTextBox.Text)
        Assert.Empty(Application.OpenForms.OfType(Of 人事考課入力)())
        screen.パスワードTextBox.Text = "7777"
        screen.実行Button.PerformClick()
        Assert.True(screen.IsDisposed)
        Application.OpenForms.OfType(Of 人事考課入力)().Single().Close()
    End Sub

End Class
