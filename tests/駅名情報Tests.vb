Public Class 駅名情報Tests

    <Fact>
    Public Sub OpenedFrom鉄道情報ItSavesAddedAndEditedStationsAndLinksBack()
        StandIn.Start()
        ' Seeds railway 0001, which the station row entered below names.
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.T鉄道TableAdapter().Insert("0001", "山手線", "ヤマノテセン")
        Dim forms = VisualBasic人事システム.My.MyProject.Forms
        forms.鉄道情報.Show()
        Click(forms.鉄道情報.駅名情報LinkLabel)
        Dim screen = Application.OpenForms.OfType(Of 駅名情報)().Single()
        Using boxes As New MessageBoxes()
            screen.BindingNavigatorAddNewItem.PerformClick()
            EnterRow(screen.T駅名DataGridView, "0001", "0101", "新宿", "シンジュク")
            screen.保存Button.PerformClick()
            ' Cell 2 holds the third entered value, the station name.
            screen.T駅名DataGridView.CurrentCell = screen.T駅名DataGridView.Rows(0).Cells(2)
            screen.T駅名DataGridView.CurrentCell.Value = "新宿駅"
            screen.T駅名BindingNavigatorSaveItem.PerformClick()
            ' One message per save, from the button and from the navigator item.
            Assert.Equal({"保存しました。", "保存しました。"}, boxes.Texts)
        End Using
        Assert.Equal("新宿駅", StandIn.Query("SELECT 駅名 FROM dbo.T駅名 WHERE 駅コード = N'0101' AND 鉄道コード = N'0001'").Rows(0)(0))

        ' Closing first means the Single check below only passes if the link reopens the railway
        ' screen.
        forms.鉄道情報.Close()
        Click(screen.鉄道情報LinkLabel)
        Assert.Single(Application.OpenForms.OfType(Of 鉄道情報)())
        forms.鉄道情報.Close()
        screen.Close()
    End Sub

    <Fact>
    Public Sub ARefusedSaveShowsItsMessageAndReloads()
        StandIn.Start()
        Dim screen = VisualBasic人事システム.My.MyProject.Forms.駅名情報
        screen.Show()
        Using boxes As New MessageBoxes()
            screen.BindingNavigatorAddNewItem.PerformClick()
            EnterRow(screen.T駅名DataGridView, "9999", "0101", "新宿", "シンジュク")
            screen.T駅名BindingNavigatorSaveItem.PerformClick()
            Assert.Equal({"他のテーブルにリレーションが設定されているため削除は出来ません。"}, boxes.Texts)
        End Using
        ' Both the grid's source and the table are empty, so the refused row was not kept.
        Assert.Equal(0, screen.T駅名BindingSource.Count)
        Assert.Equal(0, StandIn.Query("SELECT COUNT(*) FROM dbo.T駅名").Rows(0)(0))
        screen.Close()
    End Sub

End Class
