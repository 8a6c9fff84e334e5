''' <summary>
''' Saves a connection string and the 全面表示 flag through 会社情報, checks that T会社情報 holds exactly those
''' values in a single row, and checks that reopening the screen shows them again.
''' </summary>
Public Class 会社情報Tests

    <Fact>
    Public Sub TheCompanyRowIsShownAndSaved()
        StandIn.Start()
        Dim forms = VisualBasic人事システム.My.MyProject.Forms
        forms.会社情報.Show()
        Assert.False(forms.会社情報.全面表示CheckBox.Checked)
        forms.会社情報.接続文字列TextBox.Text = StandIn.ConnectionString
        forms.会社情報.全面表示CheckBox.Checked = True
        forms.会社情報.保存Button.PerformClick()
        forms.会社情報.Close()
        ' Single fails if saving added a second row.
        Dim row = StandIn.Query("SELECT 接続文字列, 全面表示 FROM dbo.T会社情報").Rows.Cast(Of Data.DataRow).Single()
        Assert.Equal({StandIn.ConnectionString, True}, row.ItemArray)

        forms.会社情報.Show()
        Assert.Equal(StandIn.ConnectionString, forms.会社情報.接続文字列TextBox.Text)
        Assert.True(forms.会社情報.全面表示CheckBox.Checked)
        forms.会社情報.Close()
    End Sub

End Class
