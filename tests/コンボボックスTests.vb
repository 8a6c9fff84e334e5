Public Class コンボボックスTests
    Implements IDisposable

    Private ReadOnly boxes As New MessageBoxes(DialogResult.Yes)
    Private 画面 As コンボボックス

    Public Sub New()
        StandIn.Start()
        ' 長女 is seeded without a 健康診断内容, so a row with a NULL column is also shown and saved.
        StandIn.Execute("INSERT INTO dbo.Tその他コンボ (続柄, 健康診断内容) VALUES (N'長男', N'定期健診'), (N'長女', NULL)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If 画面 IsNot Nothing Then 画面.Close()
        boxes.Dispose()
    End Sub

    ' Opens the screen as 臨時メニュー does.
    Private Function 開く() As コンボボックス
        画面 = VisualBasic人事システム.My.MyProject.Forms.コンボボックス
        画面.Show()
        Return 画面
    End Function

    ' Clicks the 続柄 cell of a row in the grid and types the value.
    Private Shared Sub 続柄を入力(f As コンボボックス, row As Integer, value As String)
        ' Cells(1) is the 続柄 column; setting CurrentCell first directs the typed value to the
        ' chosen row.
        f.Tその他コンボDataGridView.CurrentCell = f.Tその他コンボDataGridView.Rows(row).Cells(1)
        f.Tその他コンボDataGridView.CurrentCell.Value = value
    End Sub

    Private Function 続柄一覧() As Object()
        Dim rows = StandIn.Query("SELECT 続柄 FROM dbo.Tその他コンボ ORDER BY 連番").Rows
        ' The upper bound is the row count minus one, so no rows gives values(-1), an empty array.
        Dim values(rows.Count - 1) As Object
        For i = 0 To rows.Count - 1
            values(i) = rows(i)("続柄")
        Next
        Return values
    End Function

    <Fact>
    Public Sub 追加して保存した続柄が家族の続柄の選択肢に出る()
        Dim f = 開く()
        Assert.Equal("2", f.件数TextBox.Text)

        f.BindingNavigatorAddNewItem.PerformClick()
        続柄を入力(f, 2, "次男")
        f.保存Button.PerformClick()

        ' 続柄一覧 orders by 連番, so the added 次男 comes last.
        Assert.Equal({"長男", "長女", "次男"}, 続柄一覧())
        f.閉じるButton.PerformClick()
        Dim 家族画面 = VisualBasic人事システム.My.MyProject.Forms.家族
        家族画面.Show()
        Assert.Equal({"長男", "長女", "次男"}, {家族画面.続柄ComboBox.GetItemText(家族画面.続柄ComboBox.Items(0)), 家族画面.続柄ComboBox.GetItemText(家族画面.続柄ComboBox.Items(1)), 家族画面.続柄ComboBox.GetItemText(家族画面.続柄ComboBox.Items(2))})
        家族画面.Close()
    End Sub

    <Fact>
    Public Sub 一覧で書き換えた値が保存で書かれる()
        Dim f = 開く()
        続柄を入力(f, 1, "妻")

        f.保存Button.PerformClick()

        Assert.Equal({"長男", "妻"}, 続柄一覧())
        ' Saving confirms with 保存しました。, which the MessageBoxes answering Yes records.
        Assert.Contains("保存しました。", boxes.Texts)
    End Sub

    <Fact>
    Public Sub 削除した行が保存でデータベースから消える()
        Dim f = 開く()
        f.Tその他コンボDataGridView.CurrentCell = f.Tその他コンボDataGridView.Rows(0).Cells(1)

        f.BindingNavigatorDeleteItem.PerformClick()
        f.保存Button.PerformClick()

        ' Row 0, 長男, was current when deleted, so only 長女 remains and 件数 drops to 1.
        Assert.Equal({"長女"}, 続柄一覧())
        Assert.Equal("1", f.件数TextBox.Text)
    End Sub

End Class
