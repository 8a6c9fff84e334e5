Public Class 人事考課入力Tests

    ' Two employees and one review of the second, through the program's adapters.
    Private Sub EnterEmployeesAndAReview()
        Dim data As New __VisualBasic人事システム_SQLDataSet()
        For Each employee In {({"000010", "山田太郎"}), ({"000020", "鈴木花子"})}
            Dim row = data.T社員マスター.NewRow()
            row("社員番号") = employee(0)
            row("氏名") = employee(1)
            data.T社員マスター.Rows.Add(row)
        Next
        ' The employees are saved before the review that names 000020.
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.T社員マスターTableAdapter().Update(data.T社員マスター)
        Dim review = data.T人事考課.NewRow()
        review("社員番号") = "000020"
        review("年月日") = #1/10/2024#
        review("項目１") = "普通"
        data.T人事考課.Rows.Add(review)
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.T人事考課TableAdapter().Update(data.T人事考課)
    End Sub

    Private Function Reviews() As IEnumerable(Of String)
        ' Each row is printed as 社員番号, the date as yyyy-MM-dd, and 項目１, so the expected lists can
        ' be compared as plain strings.
        Return StandIn.Query("SELECT 社員番号, 年月日, 項目１ FROM dbo.T人事考課 ORDER BY 明細コード").Rows.Cast(Of Data.DataRow).
            Select(Function(r) $"{r(0)} {CDate(r(1)):yyyy-MM-dd} {r(2)}")
    End Function

    Private Sub Press(button As Button)
        ' Selecting the button first moves focus off the box being edited before the click, as a
        ' user's click would.
        button.Select()
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub クリアAnd新規登録AddAReviewOfTheEmployeePickedInTheComboDatedWithTheCalendar()
        StandIn.Start()
        EnterEmployeesAndAReview()
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.人事考課入力
        screen.Show()
        Using boxes As New MessageBoxes(DialogResult.Yes)
            screen.クリアButton.PerformClick()
            Assert.Equal("新規登録が出来ます。", screen.キャプションLabel.Text)
            screen.社員番号ComboBox.Select()
            screen.社員番号ComboBox.DroppedDown = True
            screen.社員番号ComboBox.SelectedIndex = 0
            ' Opening and closing the drop-down around the index change copies a user's pick;
            ' index 0 is 000010, so 氏名 shows 山田太郎.
            screen.社員番号ComboBox.DroppedDown = False
            Assert.Equal("山田太郎", screen.氏名TextBox.Text)
            screen.年月日TextBox.Select()
            ' Focusing the date box shows MonthCalendar1, and the picked date is what 新規登録 saves.
            Assert.True(screen.MonthCalendar1.Visible)
            PickDate(screen.MonthCalendar1, #4/1/2024#)
            screen.項目１TextBox.Select()
            screen.項目１TextBox.Text = "良好"
            Press(screen.新規登録Button)
            ' Yes answers the add question; 追加しました。 follows it.
            Assert.Equal({"このデータを追加しますか？", "追加しました。"}, boxes.Texts)
        End Using
        Assert.True(screen.IsDisposed)
        ' The new review comes after the seeded one in 明細コード order.
        Assert.Equal({"000020 2024-01-10 普通", "000010 2024-04-01 良好"}, Reviews())
    End Sub

    <Fact>
    Public Sub 検索FindsAReviewBy明細コードAnd変更SavesTheEdit()
        StandIn.Start()
        EnterEmployeesAndAReview()
        ' There is only the seeded review, so Rows(0) gives its 明細コード for the search.
        Dim code = StandIn.Query("SELECT 明細コード FROM dbo.T人事考課").Rows(0)(0).ToString()
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.人事考課入力
        screen.Show()
        Using boxes As New MessageBoxes()
            screen.明細コードTextBox.Select()
            screen.明細コードTextBox.Text = code
            Press(screen.検索Button)
            Assert.Equal("000020", screen.社員番号ComboBox.Text)
            screen.項目１TextBox.Select()
            screen.項目１TextBox.Text = "良好"
            ' The user reads 変更しました。 while the screen's clock ticks on.
            Using reading As New Timer() With {.Interval = 1}
                AddHandler reading.Tick, Sub()
                                             reading.Stop()
                                             ' Stop comes first so the handler runs only once; the
                                             ' loop keeps pumping events while 変更 is handled,
                                             ' until 入力日TextBox contains an underscore.
                                             Do : Application.DoEvents() : Loop Until screen.入力日TextBox.Text.Contains("_")
                                         End Sub
                reading.Start()
                Press(screen.変更Button)
            End Using
            Assert.Equal({"検索完了です。", "変更しました。"}, boxes.Texts)
        End Using
        Assert.True(screen.IsDisposed)
        Assert.Equal({"000020 2024-01-10 良好"}, Reviews())
        ' 入力日 is compared by date only, so the time of day written does not matter.
        Assert.Equal(Today, CDate(StandIn.Query("SELECT 入力日 FROM dbo.T人事考課").Rows(0)(0)).Date)
    End Sub

    <Fact>
    Public Sub 削除RemovesTheReviewOnlyAfterYes()
        StandIn.Start()
        EnterEmployeesAndAReview()
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.人事考課入力
        screen.Show()
        ' No refuses the first delete and Yes accepts the second.
        Using boxes As New MessageBoxes(DialogResult.No, DialogResult.Yes)
            Press(screen.削除Button)
            ' After the refused delete the review is still stored.
            Assert.Single(Reviews())
            Press(screen.削除Button)
            Assert.Equal({"このデータを削除しますか？", "このデータを削除しますか？", "削除しました。"}, boxes.Texts)
        End Using
        Assert.Empty(Reviews())
    End Sub

    <Fact>
    Public Sub OnAnEmptyTable新規登録WithoutAnEmployeeAnd検索ShowTheirMessagesAnd閉じるCloses()
        StandIn.Start()
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.人事考課入力
        screen.Show()
        ' OK answers the not-found message and Yes the add question, after which the empty 社員番号
        ' stops the add.
        Using boxes As New MessageBoxes(DialogResult.OK, DialogResult.Yes)
            screen.明細コードTextBox.Select()
            screen.明細コードTextBox.Text = "999"
            Press(screen.検索Button)
            screen.クリアButton.PerformClick()
            Press(screen.新規登録Button)
            Assert.Equal({"その検索値は存在しません。", "このデータを追加しますか？", "社員番号を入力して下さい。"}, boxes.Texts)
        End Using
        Press(screen.閉じるButton)
        Assert.True(screen.IsDisposed)
        ' The refused add wrote nothing.
        Assert.Empty(Reviews())
    End Sub

End Class
