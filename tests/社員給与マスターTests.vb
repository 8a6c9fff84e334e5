''' <summary>
''' Drives the 社員給与マスター screen through its default instance and checks dbo.T社員給与マスター, which both
''' tests read back as a single row. The first test types item names, picks the 自 and 至 dates on the
''' calendars that appear as each box gets focus, passes through 至２ without typing and saves with
''' 保存. The second seeds the row by SQL, checks the year label, runs 全削除 with scripted dialog
''' answers and then saves through the navigator's save item.
''' </summary>
Public Class 社員給与マスターTests

    <Fact>
    Public Sub ItemsEnteredWithTheCalendarAreSaved()
        StandIn.Start()
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.社員給与マスター
        screen.Show()
        Using boxes As New MessageBoxes()
            screen.手当１TextBox.Text = "役職手当"
            screen.控除１TextBox.Text = "住民税"
            screen.項目１TextBox.Text = "協調性"
            screen.自TextBox.Select()
            Assert.True(screen.MonthCalendar1.Visible)
            PickDate(screen.MonthCalendar1, #4/1/2024#)
            screen.至TextBox.Select()
            ' Focus moving from 自 to 至 hides the first calendar and shows the second, so each date
            ' box has its own calendar.
            Assert.False(screen.MonthCalendar1.Visible)
            Assert.True(screen.MonthCalendar2.Visible)
            PickDate(screen.MonthCalendar2, #3/31/2025#)
            ' 至２ entered and left empty: stored as Null.
            screen.至２TextBox.Select()
            screen.保存Button.Select()
            screen.保存Button.PerformClick()
            Assert.Equal({"保存しました。"}, boxes.Texts)
        End Using
        screen.Close()

        Dim row = StandIn.Query("SELECT 手当１, 控除１, 項目１, 自, 至, 至２ FROM dbo.T社員給与マスター").Rows.Cast(Of Data.DataRow).Single()
        ' 至２ was entered and left without a value, so it comes back as DBNull rather than an empty
        ' string or a date.
        Assert.Equal({"役職手当", "住民税", "協調性", #4/1/2024#, #3/31/2025#, DBNull.Value}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub 全削除EmptiesTheBoxesAfterTwoOKsAndTheNavigatorSavesThroughUpdateAll()
        StandIn.Start()
        StandIn.Execute("UPDATE dbo.T社員給与マスター SET 手当１ = @p0, 控除１ = @p1, 自 = @p2", "役職手当", "住民税", #4/1/2024#)
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.社員給与マスター
        screen.Show()
        ' The year label shows the stored 自, its whole line (Mono draws no line taller than the label).
        Assert.Equal(screen.自TextBox.Text, screen.Label2.Text)
        Assert.True(screen.Label2.Height >= screen.Label2.PreferredHeight)
        ' Answers in order: the first 全削除 gets OK then Cancel and changes nothing; the second gets
        ' OK twice and empties the boxes. Five texts are expected, one more than the scripted
        ' answers.
        Using boxes As New MessageBoxes(DialogResult.OK, DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
            screen.全削除Button.PerformClick()
            Assert.Equal("住民税", screen.控除１TextBox.Text)
            screen.全削除Button.PerformClick()
            Assert.Equal("", screen.控除１TextBox.Text)
            Assert.Equal("", screen.手当１TextBox.Text)
            Assert.Equal(5, boxes.Texts.Count)
        End Using
        ' 全削除 only empties the boxes; the table keeps 住民税 until a save.
        Assert.Equal("住民税", StandIn.Query("SELECT 控除１ FROM dbo.T社員給与マスター").Rows(0)(0))

        screen.手当１TextBox.Text = "役職手当"
        screen.手当２TextBox.Text = "家族手当"
        Using boxes As New MessageBoxes()
            screen.T社員給与マスターBindingNavigatorSaveItem.PerformClick()
            Assert.Equal({"保存しました。"}, boxes.Texts)
        End Using
        screen.Close()
        Dim saved = StandIn.Query("SELECT 手当１, 手当２, 控除１ FROM dbo.T社員給与マスター").Rows.Cast(Of Data.DataRow).Single()
        ' Convert.ToString turns both DBNull and an empty string into "", so the emptied 控除１
        ' compares equal either way.
        Assert.Equal({"役職手当", "家族手当", ""}, saved.ItemArray.Select(Function(v) Convert.ToString(v)))
    End Sub

End Class
