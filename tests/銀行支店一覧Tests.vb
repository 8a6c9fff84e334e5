''' <summary>
''' Tests 銀行支店一覧 and the two editors opened from its links: 銀行編集 for GINKOU and 支店編集 for SITEN.
''' WhileShown is given the link click and the steps to run on the editor it opens, so each editor
''' is used and closed before the list is checked. The tests add banks and branches and check the
''' list's order and count after reopening. They also check that a bank is deleted only after Yes,
''' that a bank with branches is kept with the database's message, and that branches are deleted and
''' edited.
''' </summary>
Public Class 銀行支店一覧Tests

    <Fact>
    Public Sub BanksAndBranchesEnteredThroughItsLinksAreListedByBankCodeAndCounted()
        StandIn.Start()
        Dim forms = VisualBasic人事システム.My.MyProject.Forms
        Dim list = forms.銀行支店一覧
        list.Show()
        Using boxes As New MessageBoxes()
            WhileShown(Of 銀行編集)(Sub() Click(list.銀行編集LinkLabel),
                Sub(editor)
                    editor.新規登録Button.PerformClick()
                    ' The banks are entered in the order 0005, then 0001.
                    EnterRow(editor.GINKOUDataGridView, "0005", "みずほ銀行", "ミズホ")
                    editor.新規登録Button.PerformClick()
                    EnterRow(editor.GINKOUDataGridView, "0001", "第一銀行", "ダイイチ")
                    editor.保存Button.PerformClick()
                    editor.閉じるButton.PerformClick()
                End Sub)
            WhileShown(Of 支店編集)(Sub() Click(list.支店編集LinkLabel),
                Sub(editor)
                    editor.新規登録Button.PerformClick()
                    EnterRow(editor.SITENDataGridView, "0005", "001", "本店", "ホンテン")
                    editor.新規登録Button.PerformClick()
                    EnterRow(editor.SITENDataGridView, "0001", "002", "駅前", "エキマエ")
                    editor.保存Button.PerformClick()
                    editor.閉じるButton.PerformClick()
                End Sub)
            Assert.Equal({"保存しました。", "保存しました。"}, boxes.Texts)
        End Using
        list.Close()

        list = forms.銀行支店一覧
        list.Show()
        ' Two branches, one for each bank.
        Assert.Equal("2", list.件数TextBox.Text)
        Dim shown = list.QSITENコンボボックスDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("銀行名DataGridViewTextBoxColumn").Value)
        ' Bank names of the branches in bank code order: 0001's before 0005's, the reverse of the
        ' order they were entered.
        Assert.Equal({"第一銀行", "みずほ銀行"}, shown)
        list.Close()
    End Sub

    <Fact>
    Public Sub 銀行編集DeletesTheCurrentBankOnlyAfterYes()
        StandIn.Start()
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUTableAdapter().Insert("0001", "ダイイチ", "第一銀行")
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUTableAdapter().Insert("0005", "ミズホ", "みずほ銀行")
        Dim list = VisualBasic人事システム.My.MyProject.Forms.銀行支店一覧
        list.Show()
        ' No for the first 削除, Yes for the second.
        Using boxes As New MessageBoxes(DialogResult.No, DialogResult.Yes)
            WhileShown(Of 銀行編集)(Sub() Click(list.銀行編集LinkLabel),
                Sub(editor)
                    editor.削除Button.PerformClick()
                    ' After No both banks remain.
                    Assert.Equal(2, editor.GINKOUBindingSource.Count)
                    editor.削除Button.PerformClick()
                    ' After Yes the current bank, 0001, leaves the list; the save item writes the
                    ' delete.
                    Assert.Equal(1, editor.GINKOUBindingSource.Count)
                    editor.GINKOUBindingNavigatorSaveItem.PerformClick()
                    editor.閉じるButton.PerformClick()
                End Sub)
            Assert.Equal({"このデータを削除しますか？", "このデータを削除しますか？", "保存しました。"}, boxes.Texts)
        End Using
        list.Close()
        Assert.Equal({"0005"}, StandIn.Query("SELECT 銀行コード FROM dbo.GINKOU").Rows.Cast(Of Data.DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub 銀行編集KeepsABankWithBranchesAndSaysWhy()
        StandIn.Start()
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUTableAdapter().Insert("0001", "ダイイチ", "第一銀行")
        StandIn.Execute("INSERT INTO dbo.SITEN (銀行コード, 支店コード, 支店名) VALUES ('0001', '001', '本店')")
        Dim list = VisualBasic人事システム.My.MyProject.Forms.銀行支店一覧
        list.Show()
        Using boxes As New MessageBoxes(DialogResult.Yes)
            WhileShown(Of 銀行編集)(Sub() Click(list.銀行編集LinkLabel),
                Sub(editor)
                    editor.削除Button.PerformClick()
                    editor.保存Button.PerformClick()
                    editor.閉じるButton.PerformClick()
                End Sub)
            ' One confirmation and one error, and the error is the database's foreign key message.
            Assert.Equal(2, boxes.Texts.Count)
            Assert.StartsWith("The statement conflicted with a FOREIGN KEY constraint.", boxes.Texts(1))
        End Using
        list.Close()
        Assert.Equal(1, StandIn.Query("SELECT COUNT(*) FROM dbo.GINKOU").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub 支店編集DeletesAfterYesAndSavesAnEditedBranch()
        StandIn.Start()
        Call New __VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUTableAdapter().Insert("0001", "ダイイチ", "第一銀行")
        StandIn.Execute("INSERT INTO dbo.SITEN (銀行コード, 支店コード, 支店名) VALUES ('0001', '001', '本店'), ('0001', '002', '駅前')")
        Dim list = VisualBasic人事システム.My.MyProject.Forms.銀行支店一覧
        list.Show()
        Using boxes As New MessageBoxes(DialogResult.Yes)
            WhileShown(Of 支店編集)(Sub() Click(list.支店編集LinkLabel),
                Sub(editor)
                    editor.削除Button.PerformClick()
                    ' After branch 001 is deleted, row 0 is branch 002; Cells(2) is its name
                    ' column.
                    editor.SITENDataGridView.CurrentCell = editor.SITENDataGridView.Rows(0).Cells(2)
                    editor.SITENDataGridView.CurrentCell.Value = "駅前出張所"
                    editor.保存Button.PerformClick()
                    editor.閉じるButton.PerformClick()
                End Sub)
            Assert.Equal({"このデータを削除しますか？", "保存しました。"}, boxes.Texts)
        End Using
        list.Close()
        Dim rows = StandIn.Query("SELECT 支店コード, 支店名 FROM dbo.SITEN").Rows
        Assert.Equal(1, rows.Count)
        Assert.Equal({"002", "駅前出張所"}, {rows(0)(0), rows(0)(1)})
    End Sub

End Class
