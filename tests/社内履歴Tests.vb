Public Class 社内履歴Tests
    Implements IDisposable

    Private ReadOnly 社内履歴 As VisualBasic人事システム.社内履歴

    Public Sub New()
        StandIn.Start()
        StandIn.Execute("INSERT INTO dbo.T社員マスター (社員番号, 氏名) VALUES (@p0, @p1), (@p2, @p3)", "1001", "山田太郎", "1002", "鈴木花子")
        StandIn.Execute("INSERT INTO dbo.T部署マスター (部署コード, 部署名) VALUES (@p0, @p1)", "B01", "総務部")
        社内履歴 = Global.VisualBasic人事システム.My.MyProject.Forms.社内履歴
        社内履歴.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        社内履歴.Close()
    End Sub

    ' Picks an employee (and the one department) on the 履歴登録 tab, enters the date and registers.
    Private Function 登録する(社員 As Integer, 年月日 As Date?) As List(Of String)
        社内履歴.履歴登録Button.PerformClick()
        社内履歴.T社員マスターBindingSource.Position = 社員
        社内履歴.Button1.PerformClick()
        ' Passing Nothing skips the calendar, leaving 年月日 empty.
        If 年月日.HasValue Then PickDate(社内履歴.MonthCalendar1, 年月日.Value)
        Using 応答 As New MessageBoxes(DialogResult.Yes)
            社内履歴.新規登録Button.PerformClick()
            Return 応答.Texts
        End Using
    End Function

    <Fact>
    Public Sub 履歴を登録し抽出して削除する()
        ' Position 1 picks 1002, so the first saved row belongs to 1002.
        Assert.Contains("追加しました。", 登録する(1, #4/1/2024#))
        登録する(0, #10/1/2023#)

        Dim 保存 = StandIn.Query("SELECT 社員番号, 部署コード, 役職コード, 年月日 FROM dbo.T社内履歴マスター ORDER BY 明細コード")
        Assert.Equal({"1002", "1001"}, 保存.Rows.Cast(Of DataRow).Select(Function(r) r("社員番号")))
        Assert.Equal("B01", 保存.Rows(0)("部署コード"))
        ' No 役職コード is chosen, so it is stored as NULL.
        Assert.Equal(DBNull.Value, 保存.Rows(0)("役職コード"))
        Assert.Equal(#4/1/2024#, 保存.Rows(0)("年月日"))
        Assert.Equal("2", 社内履歴.件数TextBox.Text)

        社内履歴.抽出ComboBox.Text = "氏名"
        社内履歴.抽出TextBox.Text = "鈴木花子"
        社内履歴.抽出Button.PerformClick()
        ' Filtering 氏名 by 鈴木花子 leaves only 1002's history.
        Assert.Equal("1", 社内履歴.件数TextBox.Text)
        Assert.Equal("1002", 社内履歴.Q社内履歴一覧表BindingSource.Current("社員番号"))

        Using 応答 As New MessageBoxes(DialogResult.Yes)
            社内履歴.削除Button.PerformClick()
        End Using
        ' Only 1002's row, the current one in the filtered list, is deleted.
        Assert.Equal({"1001"}, StandIn.Query("SELECT 社員番号 FROM dbo.T社内履歴マスター").Rows.Cast(Of DataRow).Select(Function(r) r("社員番号")))

        社内履歴.抽出解除Button.PerformClick()
        ' Clearing the filter shows all remaining rows: one, since 1002's history was deleted.
        Assert.Equal("1", 社内履歴.件数TextBox.Text)
    End Sub

    <Fact>
    Public Sub 社員番号と年月日のない履歴は登録しない()
        ' With no date the date check refuses first; after クリア and a picked date, the empty 社員番号
        ' is refused next.
        Assert.Contains("年月日を入力して下さい。", 登録する(0, Nothing))
        社内履歴.クリアButton.PerformClick()
        PickDate(社内履歴.MonthCalendar1, #4/1/2024#)
        Using 応答 As New MessageBoxes(DialogResult.Yes)
            社内履歴.新規登録Button.PerformClick()
            Assert.Contains("社員番号を入力して下さい。", 応答.Texts)
        End Using
        ' Neither refused attempt wrote a row.
        Assert.Equal(0, StandIn.Query("SELECT * FROM dbo.T社内履歴マスター").Rows.Count)
    End Sub

End Class
