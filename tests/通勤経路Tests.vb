''' <summary>
''' Tests the 通勤経路 screen: entering, changing, filtering and deleting commute routes, the railway
''' and station lists, and the date calendar. The constructor sets up two employees, two railways
''' and four stations for each test, and a MessageBoxes answering Yes lives as long as the test
''' object. 開く keeps the form in 画面 so that Dispose can close it before disposing the boxes. 経路を登録
''' puts routes straight into dbo.T通勤経路 for tests that need existing rows.
''' </summary>
Public Class 通勤経路Tests
    Implements IDisposable

    ''' <summary>
    ''' Created with the test instance and disposed only in Dispose, so every message box a test
    ''' raises gets Yes.
    ''' </summary>
    Private ReadOnly boxes As New MessageBoxes(DialogResult.Yes)
    Private 画面 As 通勤経路

    Public Sub New()
        StandIn.Start()
        StandIn.Execute("INSERT INTO dbo.T社員マスター (社員番号, 氏名) VALUES (@p0, @p1), (@p2, @p3)", "000001", "山田太郎", "000002", "鈴木花子")
        StandIn.Execute("INSERT INTO dbo.T鉄道 (鉄道コード, 鉄道名) VALUES (N'R001', N'山手線'), (N'R002', N'中央線')")
        StandIn.Execute("INSERT INTO dbo.T駅名 (駅コード, 駅名, 鉄道コード) VALUES (N'0001', N'東京', N'R001'), (N'0002', N'品川', N'R001'), (N'0003', N'新宿', N'R002'), (N'0004', N'三鷹', N'R002')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If 画面 IsNot Nothing Then 画面.Close()
        boxes.Dispose()
    End Sub

    ' Opens the screen as 臨時メニュー does.
    Private Function 開く() As 通勤経路
        画面 = VisualBasic人事システム.My.MyProject.Forms.通勤経路
        画面.Show()
        Return 画面
    End Function

    Private Sub 経路を登録(社員番号 As String, 金額 As Integer)
        ' The parameter order differs from the column order: @p2 is the fixed date and @p1 the
        ' amount.
        StandIn.Execute("INSERT INTO dbo.T通勤経路 (社員番号, 年月日, 会社路線名, 乗車駅, 降車駅, 金額) VALUES (@p0, @p2, N'山手線', N'東京', N'品川', @p1)", 社員番号, 金額, #2024-04-01#)
    End Sub

    ' Clicks the arrow of the drop-down list, as the user does, and returns the entries it shows: none where it
    ' does not drop down (Mono drops down only a list that holds entries before its DropDown event).
    Private Shared Function 開いた一覧(cb As ComboBox) As Object()
        ' OnMouseDown is protected, so it is called through reflection to press the control as the
        ' mouse would.
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' The point is 5 pixels inside the right edge, halfway down, where the arrow sits.
        GetType(Control).GetMethod("OnMouseDown", flags).Invoke(cb, {New MouseEventArgs(MouseButtons.Left, 1, cb.Width - 5, cb.Height \ 2, 0)})
        Dim items = If(cb.DroppedDown, cb.Items.Cast(Of Object)().ToArray(), {})
        ' Closes the list again so the next step starts with it closed.
        cb.DroppedDown = False
        Return items
    End Function

    <Fact>
    Public Sub 新規登録で入力した経路がデータベースに保存され一覧に出る()
        Dim f = 開く()
        f.クリアButton.PerformClick()
        f.社員番号ComboBox.Text = "000001"
        f.年月日TextBox.Text = "2024/04/01"
        ' Index 1 is railway R002; opening each station list then loads its stations, so indexes 0
        ' and 1 are 新宿 and 三鷹.
        f.鉄道名ComboBox.SelectedIndex = 1
        開いた一覧(f.乗車駅ComboBox)
        f.乗車駅ComboBox.SelectedIndex = 0
        開いた一覧(f.降車駅ComboBox)
        f.降車駅ComboBox.SelectedIndex = 1
        f.金額TextBox.Text = "12000"

        f.新規登録Button.PerformClick()

        Dim rows = StandIn.Query("SELECT * FROM dbo.T通勤経路")
        Assert.Equal(1, rows.Rows.Count)
        Dim row = rows.Rows(0)
        Assert.Equal({"000001", "中央線", "新宿", "三鷹"}, {row("社員番号"), row("会社路線名"), row("乗車駅"), row("降車駅")})
        Assert.Equal(12000, row("金額"))
        Assert.Equal(#2024-04-01#, row("年月日"))
        ' The name is not typed on the screen; it comes from T社員マスター for the new route.
        Assert.Equal("山田太郎", f.Q通勤経路BindingSource.Current("氏名"))
        Assert.Equal("1", f.件数TextBox.Text)
    End Sub

    <Fact>
    Public Sub 鉄道の一覧と選んだ鉄道の駅の一覧が出る()
        Dim f = 開く()
        Assert.Equal(2, f.鉄道名ComboBox.Items.Count)

        f.鉄道名ComboBox.SelectedIndex = 0
        ' Each station list holds only the stations of the chosen railway.
        Assert.Equal({"東京", "品川"}, 開いた一覧(f.乗車駅ComboBox))
        f.鉄道名ComboBox.SelectedIndex = 1
        Assert.Equal({"新宿", "三鷹"}, 開いた一覧(f.降車駅ComboBox))

        ' Switches to the 鉄道 tab, whose station rows are those of the railway chosen last, R002.
        f.鉄道Button2.PerformClick()
        Assert.Same(f.鉄道, f.タブインデックス.SelectedTab)
        Assert.Equal(2, f.Q鉄道コンボボックスDataGridView.Rows.Count)
        Assert.Equal(2, f.Q駅名抽出BindingSource.Count)
        Assert.Equal({"新宿", "三鷹"}, {f.Q駅名抽出BindingSource(0)("駅名"), f.Q駅名抽出BindingSource(1)("駅名")})

        f.戻るButton2.PerformClick()
        Assert.Same(f.通勤経路タブ, f.タブインデックス.SelectedTab)
    End Sub

    <Fact>
    Public Sub 変更は一覧で選んだ経路をボックスの値に書き換える()
        経路を登録("000001", 10000)
        経路を登録("000002", 20000)
        Dim f = 開く()
        ' Position 1 is the second route, 000002's, and its amount fills the box.
        f.Q通勤経路BindingSource.Position = 1
        Assert.Equal("20000", f.金額TextBox.Text)

        f.金額TextBox.Text = "25000"
        f.変更Button.PerformClick()

        Dim rows = StandIn.Query("SELECT 社員番号, 金額, 乗車駅 FROM dbo.T通勤経路 ORDER BY 明細コード")
        ' Only the selected route changes; ordering by 明細コード puts the routes in the order they
        ' were inserted.
        Assert.Equal({10000, 25000}, {rows.Rows(0)("金額"), rows.Rows(1)("金額")})
        ' Fields that were not touched keep the selected route's values.
        Assert.Equal({"000002", "東京"}, {rows.Rows(1)("社員番号"), rows.Rows(1)("乗車駅")})
    End Sub

    <Fact>
    Public Sub 抽出は選んだ列の値で一覧を絞り抽出解除で戻す()
        経路を登録("000001", 10000)
        経路を登録("000002", 20000)
        Dim f = 開く()

        ' 抽出ComboBox names the column to filter on and 抽出TextBox gives the value.
        f.抽出ComboBox.Text = "氏名"
        f.抽出TextBox.Text = "鈴木花子"
        f.抽出Button2.PerformClick()
        Assert.Equal(1, f.Q通勤経路BindingSource.Count)
        Assert.Equal("000002", f.社員番号ComboBox.Text)

        f.抽出解除Button2.PerformClick()
        Assert.Equal(2, f.Q通勤経路BindingSource.Count)
        Assert.Equal("2", f.件数TextBox.Text)
    End Sub

    <Fact>
    Public Sub 削除は一覧で選んだ経路をデータベースから消す()
        経路を登録("000001", 10000)
        経路を登録("000002", 20000)
        Dim f = 開く()
        f.Q通勤経路BindingSource.Position = 1

        f.削除Button.PerformClick()

        Dim rows = StandIn.Query("SELECT 社員番号 FROM dbo.T通勤経路")
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("000001", rows.Rows(0)("社員番号"))
    End Sub

    <Fact>
    Public Sub ナビゲーターの削除と保存で経路がデータベースと一覧から消える()
        経路を登録("000001", 10000)
        経路を登録("000002", 20000)
        Dim f = 開く()
        f.Q通勤経路BindingSource.Position = 1

        ' The navigator's delete only removes the row from the form's data; the save item then
        ' writes the delete.
        f.BindingNavigatorDeleteItem.PerformClick()
        f.T通勤経路BindingNavigatorSaveItem.PerformClick()
        f.Close()

        Assert.Equal({"000001"}, StandIn.Query("SELECT 社員番号 FROM dbo.T通勤経路").Rows.Cast(Of Data.DataRow).Select(Function(r) r(0)))
        ' A newly opened form lists the one route that is left.
        Assert.Equal(1, 開く().Q通勤経路BindingSource.Count)
    End Sub

    <Fact>
    Public Sub カレンダーで選んだ日が年月日に入る()
        Dim f = 開く()
        f.年月日TextBox.Focus()
        Assert.True(f.MonthCalendar1.Visible)
        PickDate(f.MonthCalendar1, #2024-06-07#)
        ' The dates are compared as dates, so the text format of the box does not matter.
        Assert.Equal(#2024-06-07#, CDate(f.年月日TextBox.Text))
    End Sub

    <Fact>
    Public Sub 経路の無いときの変更は知らせるだけで何も書かない()
        Dim f = 開く()
        f.社員番号ComboBox.Text = "000001"

        ' Only a 社員番号 is typed; no route has been loaded.
        f.変更Button.PerformClick()

        Assert.Contains("変更するデータを呼び出してから押して下さい。", boxes.Texts)
        Assert.Equal(0, StandIn.Query("SELECT * FROM dbo.T通勤経路").Rows.Count)
    End Sub

End Class
