''' <summary>
''' Checks 給与台帳's listing, filtering and deletion over ledger rows in T社員給与情報マスター累積. 台帳に載せる writes
''' those rows through the program's own table adapter. The test then opens the form, narrows the
''' list by 社員番号, 年度 and 月分, deletes the one row found, and clears the filter, reading the table
''' back after the delete. It ends by checking that 給与 opens the salary form.
''' </summary>
Public Class 給与台帳Tests

    ' Ledger entries as 社員給与情報マスター adds them: through the program's own adapter.
    Private Sub 台帳に載せる(ParamArray 明細()() As Object)
        ' A fresh typed table; each entry gives 社員番号, 年度 and 月分 in that order, and Update inserts
        ' every added row.
        Dim 累積 As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet.T社員給与情報マスター累積DataTable()
        For Each m In 明細
            Dim row = 累積.NewT社員給与情報マスター累積Row()
            row.社員番号 = m(0)
            row.年度 = m(1)
            row.月分 = m(2)
            累積.AddT社員給与情報マスター累積Row(row)
        Next
        Call New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与情報マスター累積TableAdapter().Update(累積)
    End Sub

    <Fact>
    Public Sub 台帳を一覧し抽出して削除する()
        StandIn.Start()
        StandIn.Execute("INSERT INTO dbo.T社員マスター (社員番号, 氏名) VALUES (@p0, @p1), (@p2, @p3)", "1001", "山田太郎", "1002", "鈴木花子")
        台帳に載せる({"1001", 2024S, "4月分"}, {"1001", 2024S, "5月分"}, {"1002", 2024S, "5月分"})

        Dim 給与台帳 = Global.VisualBasic人事システム.My.MyProject.Forms.給与台帳
        給与台帳.Show()
        Assert.Equal("3", 給与台帳.件数TextBox.Text)
        Assert.Equal({"山田太郎", "山田太郎", "鈴木花子"}, 給与台帳.Q給与台帳DataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("氏名DataGridViewTextBoxColumn1").Value))

        給与台帳.社員番号ComboBox.Text = "1001"
        給与台帳.年度ComboBox.Text = "2024"
        給与台帳.月分ComboBox.Text = "5月分"
        給与台帳.抽出Button.PerformClick()
        ' Only 1001's 5月分 entry matches all three values.
        Assert.Equal("1", 給与台帳.件数TextBox.Text)

        Using 応答 As New MessageBoxes(DialogResult.Yes)
            給与台帳.削除Button.PerformClick()
            Assert.Contains("削除しました。", 応答.Texts)
        End Using
        ' Ordered by 明細コード, the remaining rows show that exactly the filtered entry was removed.
        Assert.Equal({"1001:4月分", "1002:5月分"}, StandIn.Query("SELECT 社員番号, 月分 FROM dbo.T社員給与情報マスター累積 ORDER BY 明細コード").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0)) & ":" & CStr(r(1))))

        給与台帳.抽出解除Button.PerformClick()
        ' Clearing the filter lists the two rows that are left.
        Assert.Equal("2", 給与台帳.件数TextBox.Text)

        ' 給与 opens the salary screen.
        給与台帳.給与Button.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of 社員給与情報マスター)().Single().Visible)
        Application.OpenForms.OfType(Of 社員給与情報マスター)().Single().Close()
        給与台帳.Close()
    End Sub

End Class
