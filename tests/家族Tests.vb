Public Class 家族Tests
    Implements IDisposable

    Private ReadOnly boxes As New MessageBoxes(DialogResult.Yes)
    Private 画面 As 家族

    Public Sub New()
        StandIn.Start()
        StandIn.Execute("INSERT INTO dbo.T社員マスター (社員番号, 氏名) VALUES (@p0, @p1), (@p2, @p3)", "000001", "山田太郎", "000002", "鈴木花子")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If 画面 IsNot Nothing Then 画面.Close()
        boxes.Dispose()
    End Sub

    ' Opens the screen as 臨時メニュー does.
    Private Function 開く() As 家族
        画面 = VisualBasic人事システム.My.MyProject.Forms.家族
        画面.Show()
        Return 画面
    End Function

    Private Sub 家族を登録(社員番号 As String, 家族氏名 As String)
        ' The dates are passed as @p2 and @p3, and every seeded member is a 長男 with 有, so the
        ' tests tell rows apart only by 家族氏名.
        StandIn.Execute("INSERT INTO dbo.T家族個人情報マスター (社員番号, 年月日, 続柄, 家族氏名, 家族生年月日, 扶養義務の有無) VALUES (@p0, @p2, N'長男', @p1, @p3, N'有')", 社員番号, 家族氏名, #2020-04-01#, #2010-05-06#)
    End Sub

    <Fact>
    Public Sub 新規登録で入力した家族がデータベースに保存され一覧に出る()
        Dim f = 開く()
        f.クリアButton.PerformClick()
        ' 000001 is the first seeded employee, whose name the list later shows as 社員氏名.
        f.社員番号ComboBox.Text = "000001"
        f.年月日TextBox.Text = "2024/04/01"
        f.続柄ComboBox.Text = "長女"
        f.家族氏名TextBox.Text = "山田花子"
        f.家族氏名フリガナTextBox.Text = "ヤマダハナコ"
        f.家族生年月日TextBox.Text = "2012/03/04"
        f.扶養義務の有無ComboBox.Text = "有"

        f.新規登録Button.PerformClick()

        Dim rows = StandIn.Query("SELECT * FROM dbo.T家族個人情報マスター")
        Assert.Equal(1, rows.Rows.Count)
        Dim row = rows.Rows(0)
        Assert.Equal({"000001", "長女", "山田花子", "ヤマダハナコ", "有"}, {row("社員番号"), row("続柄"), row("家族氏名"), row("家族氏名フリガナ"), row("扶養義務の有無")})
        Assert.Equal({#2024-04-01#, #2012-03-04#}, {row("年月日"), row("家族生年月日")})
        ' 社員氏名 is never typed on the screen; the list takes it from the employee that 社員番号 names.
        Assert.Equal("山田太郎", f.Q家族個人情報マスターBindingSource.Current("社員氏名"))
        Assert.Equal("1", f.件数TextBox.Text)
        Assert.Contains("追加しました。", boxes.Texts)
    End Sub

    <Fact>
    Public Sub 変更は一覧で選んだ家族をボックスの値に書き換える()
        家族を登録("000001", "山田一郎")
        家族を登録("000002", "鈴木次郎")
        Dim f = 開く()
        ' Position 1 is the second seeded row, 鈴木次郎, and the boxes follow the selected row.
        f.Q家族個人情報マスターBindingSource.Position = 1
        Assert.Equal("鈴木次郎", f.家族氏名TextBox.Text)

        f.家族氏名TextBox.Text = "鈴木二郎"
        f.変更Button.PerformClick()

        Dim rows = StandIn.Query("SELECT 社員番号, 家族氏名, 続柄 FROM dbo.T家族個人情報マスター ORDER BY 明細コード")
        Assert.Equal({"山田一郎", "鈴木二郎"}, {rows.Rows(0)("家族氏名"), rows.Rows(1)("家族氏名")})
        ' Only the edited name changes; the second row's 社員番号 and 続柄 stay as seeded, and the first
        ' row is untouched.
        Assert.Equal({"000002", "長男"}, {rows.Rows(1)("社員番号"), rows.Rows(1)("続柄")})
    End Sub

    <Fact>
    Public Sub 抽出は選んだ列の値で一覧を絞り抽出解除で戻す()
        家族を登録("000001", "山田一郎")
        家族を登録("000002", "鈴木次郎")
        Dim f = 開く()

        ' The column to filter on is chosen by name in 抽出ComboBox and matched against 抽出TextBox.
        f.抽出ComboBox.Text = "社員番号"
        f.抽出TextBox.Text = "000002"
        f.抽出Button.PerformClick()
        Assert.Equal(1, f.Q家族個人情報マスターBindingSource.Count)
        Assert.Equal("鈴木次郎", f.家族氏名TextBox.Text)
        ' 件数 follows the filtered list, one row here.
        Assert.Equal("1", f.件数TextBox.Text)

        f.抽出解除Button.PerformClick()
        Assert.Equal(2, f.Q家族個人情報マスターBindingSource.Count)
    End Sub

    <Fact>
    Public Sub 削除は一覧で選んだ家族をデータベースから消す()
        家族を登録("000001", "山田一郎")
        家族を登録("000002", "鈴木次郎")
        Dim f = 開く()
        f.Q家族個人情報マスターBindingSource.Position = 1

        f.削除Button.PerformClick()

        Dim rows = StandIn.Query("SELECT 家族氏名 FROM dbo.T家族個人情報マスター")
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("山田一郎", rows.Rows(0)("家族氏名"))
        Assert.Equal(1, f.Q家族個人情報マスターBindingSource.Count)
    End Sub

    <Fact>
    Public Sub カレンダーは入力中の日付ボックスに選んだ日を入れる()
        Dim f = 開く()

        ' Making the box the active control is what shows its calendar; each date box has its own.
        f.ActiveControl = f.年月日TextBox
        Assert.True(f.MonthCalendar1.Visible)
        PickDate(f.MonthCalendar1, #2024-06-07#)
        Assert.Equal(#2024-06-07#, CDate(f.年月日TextBox.Text))

        f.ActiveControl = f.家族生年月日TextBox
        ' Moving to the birth-date box hides MonthCalendar1 and shows MonthCalendar2.
        Assert.False(f.MonthCalendar1.Visible)
        Assert.True(f.MonthCalendar2.Visible)
        PickDate(f.MonthCalendar2, #2015-01-02#)
        Assert.Equal(#2015-01-02#, CDate(f.家族生年月日TextBox.Text))
    End Sub

    <Fact>
    Public Sub コンボボックスの文字をクリックするとコンボボックス画面が開く()
        Dim f = 開く()
        Click(f.コンボボックスLinkLabel3)
        Dim combo = VisualBasic人事システム.My.MyProject.Forms.コンボボックス
        Assert.True(combo.Visible)
        combo.Close()
    End Sub

    <Fact>
    Public Sub 社員番号の無い新規登録は知らせるだけで保存しない()
        Dim f = 開く()
        f.クリアButton.PerformClick()
        f.家族氏名TextBox.Text = "山田花子"

        f.新規登録Button.PerformClick()

        Assert.Contains("社員番号を入力して下さい。", boxes.Texts)
        ' Without 社員番号 the add is refused, so the table stays empty.
        Assert.Equal(0, StandIn.Query("SELECT * FROM dbo.T家族個人情報マスター").Rows.Count)
    End Sub

    <Fact>
    Public Sub 抽出条件の無い抽出は知らせて一覧をそのままにする()
        家族を登録("000001", "山田一郎")
        Dim f = 開く()

        ' Neither 抽出ComboBox nor 抽出TextBox is set, so the filter is refused and the list keeps its
        ' single row.
        f.抽出Button.PerformClick()

        Assert.Contains("抽出条件を確認して下さい。", boxes.Texts)
        Assert.Equal(1, f.Q家族個人情報マスターBindingSource.Count)
    End Sub

End Class
