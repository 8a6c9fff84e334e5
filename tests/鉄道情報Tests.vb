''' <summary>
''' Tests 鉄道情報, the railway list. Rows are added and edited in its grid and saved through either 保存
''' or the navigator's save item, and the tests check what each save path does when the database
''' refuses. The first test also reopens the default instance to check the count after closing. The
''' refusal tests delete a railway that has a station and add a row with a code that already exists.
''' </summary>
Public Class 鉄道情報Tests

    <Fact>
    Public Sub RowsAddedAndEditedOnTheScreenAreSavedAndCounted()
        StandIn.Start()
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.鉄道情報
        screen.Show()
        ' With T鉄道 empty, the count box stays empty rather than showing 0.
        Assert.Equal("", screen.件数TextBox.Text)
        Using boxes As New MessageBoxes()
            screen.BindingNavigatorAddNewItem.PerformClick()
            EnterRow(screen.T鉄道DataGridView, "0001", "山手線", "ヤマノテセン")
            screen.BindingNavigatorAddNewItem.PerformClick()
            EnterRow(screen.T鉄道DataGridView, "0002", "中央線", "チュウオウセン")
            screen.保存Button.PerformClick()
            ' Cells(1) is the name column of the second row.
            screen.T鉄道DataGridView.CurrentCell = screen.T鉄道DataGridView.Rows(1).Cells(1)
            screen.T鉄道DataGridView.BeginEdit(True)
            screen.T鉄道DataGridView.EditingControl.Text = "中央本線"
            ' The edit is still open in the editing control when the save item is clicked, and it
            ' is still saved.
            screen.T鉄道BindingNavigatorSaveItem.PerformClick()
            Assert.Equal({"保存しました。", "保存しました。"}, boxes.Texts)
        End Using
        screen.閉じるButton.PerformClick()

        Dim names = StandIn.Query("SELECT 鉄道名 FROM dbo.T鉄道 ORDER BY 鉄道コード").Rows.Cast(Of Data.DataRow).Select(Function(r) r(0))
        Assert.Equal({"山手線", "中央本線"}, names)
        screen = VisualBasic人事システム.My.MyProject.Forms.鉄道情報
        screen.Show()
        Assert.Equal("2", screen.件数TextBox.Text)
        screen.Close()
    End Sub

    <Fact>
    Public Sub ARefusedDeleteShowsItsMessageAndReloads()
        StandIn.Start()
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.T鉄道TableAdapter().Insert("0001", "山手線", "ヤマノテセン")
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.T駅名TableAdapter().Insert("0101", "新宿", "シンジュク", "0001")
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.鉄道情報
        screen.Show()
        Using boxes As New MessageBoxes()
            ' The delete is held only in the form's data until a save.
            screen.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(0, screen.T鉄道BindingSource.Count)
            screen.T鉄道BindingNavigatorSaveItem.PerformClick()
            ' The navigator's save item shows the relation message and reloads, which brings the
            ' row back.
            Assert.Equal({"他のテーブルにリレーションが設定されているため削除は出来ません。"}, boxes.Texts)
            Assert.Equal(1, screen.T鉄道BindingSource.Count)
            screen.BindingNavigatorDeleteItem.PerformClick()
            screen.保存Button.PerformClick()
            ' 保存 meets the same refusal but shows the database's own message instead.
            Assert.StartsWith("The statement conflicted with a FOREIGN KEY constraint.", boxes.Texts(1))
        End Using
        Assert.Equal(1, StandIn.Query("SELECT COUNT(*) FROM dbo.T鉄道").Rows(0)(0))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AnotherRefusedSaveShowsTheErrorAndKeepsTheEdits()
        StandIn.Start()
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.T鉄道TableAdapter().Insert("0001", "山手線", "ヤマノテセン")
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.鉄道情報
        screen.Show()
        Using boxes As New MessageBoxes()
            screen.BindingNavigatorAddNewItem.PerformClick()
            EnterRow(screen.T鉄道DataGridView, "0001", "中央線", "チュウオウセン")
            screen.T鉄道BindingNavigatorSaveItem.PerformClick()
            Assert.StartsWith("Violation of PRIMARY KEY constraint", boxes.Texts.Single())
        End Using
        ' The refused new row stays in the list next to the stored one, so the edits are not lost.
        Assert.Equal(2, screen.T鉄道BindingSource.Count)
        screen.Close()
    End Sub

End Class
