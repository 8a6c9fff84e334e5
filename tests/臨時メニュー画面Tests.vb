' 臨時メニュー's nine record screens, each opened as 臨時メニュー opens it (its default instance's Show): it lists
' the row put in through the program's adapter, and 保存 writes a row changed in its grid and one added with 新規追加.
Public Class 臨時メニュー画面Tests

    ''' <summary>
    ''' Employees 000001 to 000003 are used by the screens below; 999999 in the refusal test has no
    ''' employee row.
    ''' </summary>
    Public Sub New()
        StandIn.Start()
        For Each 番号 In {"000001", "000002", "000003"}
            StandIn.Execute("INSERT INTO dbo.T社員マスター (社員番号) VALUES (@p0)", 番号)
        Next
    End Sub

    ''' <summary>
    ''' Returns the program's form collection, whose properties give each form's default instance.
    ''' </summary>
    Private Shared Function 画面一覧() As VisualBasic人事システム.My.MyProject.MyForms
        Return VisualBasic人事システム.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' Works for any 明細画面: the table name comes from the BindingSource's DataMember, and アダプター is
    ''' late bound, so any table adapter with an Update method fits.
    ''' </summary>
    Private Shared Sub 一覧して保存する(画面 As 明細画面, アダプター As Object)
        Dim 表名 = 画面.明細BindingSource.DataMember
        ' Clone copies only the schema, giving an empty table of the right shape so one row can be
        ' inserted before the form loads.
        Dim 表 As Data.DataTable = 画面.__VisualBasic人事システム_SQLDataSet.Tables(表名).Clone()
        Dim 行 = 表.NewRow()
        行("社員番号") = "000001"
        表.Rows.Add(行)
        アダプター.Update(表)

        画面.Show()
        Dim 一覧 = 画面.明細DataGridView
        ' The form loads after the insert, so its grid holds exactly that row.
        Assert.Equal(1, 一覧.Rows.Count)
        Assert.Equal("000001", 一覧.Rows(0).Cells("社員番号").Value)

        Using boxes As New MessageBoxes()
            一覧.Rows(0).Cells("社員番号").Value = "000002"
            画面.明細BindingNavigator.AddNewItem.PerformClick()
            一覧.CurrentCell = 一覧.Rows(1).Cells("社員番号")
            一覧.BeginEdit(True)
            一覧.EditingControl.Text = "000003"
            画面.保存Button.PerformClick()
            Assert.Equal({"保存しました。"}, boxes.Texts)
        End Using

        Dim 保存後 = StandIn.Query("SELECT 社員番号 FROM dbo." & 表名 & " ORDER BY 社員番号")
        ' The database holds both the changed row and the new row, and nothing else.
        Assert.Equal({"000002", "000003"}, 保存後.Rows.Cast(Of Data.DataRow).Select(Function(r) CStr(r(0))))
        画面.閉じるButton.PerformClick()
    End Sub

    <Fact>
    Public Sub 資格免許()
        一覧して保存する(画面一覧.資格免許, New __VisualBasic人事システム_SQLDataSetTableAdapters.T資格免許明細マスターTableAdapter())
    End Sub

    <Fact>
    Public Sub 研修履歴()
        一覧して保存する(画面一覧.研修履歴, New __VisualBasic人事システム_SQLDataSetTableAdapters.T研修履歴マスターTableAdapter())
    End Sub

    <Fact>
    Public Sub 賞罰履歴()
        一覧して保存する(画面一覧.賞罰履歴, New __VisualBasic人事システム_SQLDataSetTableAdapters.T賞罰履歴マスターTableAdapter())
    End Sub

    <Fact>
    Public Sub 健康診断履歴()
        一覧して保存する(画面一覧.健康診断履歴, New __VisualBasic人事システム_SQLDataSetTableAdapters.T健康診断履歴マスターTableAdapter())
    End Sub

    <Fact>
    Public Sub 覚え書き()
        一覧して保存する(画面一覧.覚え書き, New __VisualBasic人事システム_SQLDataSetTableAdapters.T覚え書きTableAdapter())
    End Sub

    <Fact>
    Public Sub 人事関連書類()
        一覧して保存する(画面一覧.人事関連書類, New __VisualBasic人事システム_SQLDataSetTableAdapters.T人事関連書類TableAdapter())
    End Sub

    <Fact>
    Public Sub 残業履歴()
        一覧して保存する(画面一覧.残業履歴, New __VisualBasic人事システム_SQLDataSetTableAdapters.T残業集計マスターTableAdapter())
    End Sub

    <Fact>
    Public Sub 年次有給休暇()
        一覧して保存する(画面一覧.年次有給休暇, New __VisualBasic人事システム_SQLDataSetTableAdapters.T年次有給休暇TableAdapter())
    End Sub

    <Fact>
    Public Sub 車両履歴()
        一覧して保存する(画面一覧.車両履歴, New __VisualBasic人事システム_SQLDataSetTableAdapters.T車両履歴TableAdapter())
    End Sub

    ' The shared 保存 when the database refuses (here a 社員番号 with no employee): 鉄道情報's message, and the grid
    ' reloaded from the database.
    <Fact>
    Public Sub 保存が断られると知らせて読み直す()
        Dim 画面 = 画面一覧.覚え書き
        画面.Show()
        Using boxes As New MessageBoxes()
            画面.明細BindingNavigator.AddNewItem.PerformClick()
            画面.明細DataGridView.CurrentCell = 画面.明細DataGridView.Rows(0).Cells("社員番号")
            画面.明細DataGridView.CurrentCell.Value = "999999"
            画面.保存Button.PerformClick()
            Assert.Equal({"他のテーブルにリレーションが設定されているため削除は出来ません。"}, boxes.Texts)
        End Using
        ' After the refusal the grid matches the database, which here holds nothing.
        Assert.Equal(0, 画面.明細DataGridView.Rows.Count)
        Assert.Equal(0, StandIn.Query("SELECT COUNT(*) FROM dbo.T覚え書き").Rows(0)(0))
        画面.閉じるButton.PerformClick()
    End Sub
End Class
