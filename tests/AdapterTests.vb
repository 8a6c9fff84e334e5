' The TableAdapters against the SQL Server stand-in: a Fill loads the database's rows, and TableAdapterManager.UpdateAll
' (set up as 社員給与マスター's designer sets it) saves in one transaction, all or nothing.
Public Class AdapterTests

    <Fact>
    Public Sub T会社情報FillLoadsTheCompanyRow()
        StandIn.Start()
        Dim ds As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Dim adapter As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T会社情報TableAdapter()

        Assert.Equal(1, adapter.Fill(ds.T会社情報))
        Assert.Equal(StandIn.Query("SELECT 会社名 FROM dbo.T会社情報").Rows(0)(0), ds.T会社情報(0).会社名)
    End Sub

    <Fact>
    Public Sub UpdateAllCommitsAndAFailingUpdateAllSavesNothing()
        StandIn.Start()
        Dim adapter As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与マスターTableAdapter()
        Dim manager As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        manager.BackupDataSetBeforeUpdate = False
        manager.T社員給与マスターTableAdapter = adapter
        manager.UpdateOrder = VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete

        Dim ds As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        adapter.Fill(ds.T社員給与マスター)
        AddRow(ds, "役職手当")
        Assert.Equal(1, manager.UpdateAll(ds))
        Assert.Equal(1, Count("役職手当"))

        ' A new row, then one whose key is already stored: the second fails, so the first must not stay saved.
        Dim again As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        AddRow(again, "家族手当")
        AddRow(again, "役職手当")
        Assert.ThrowsAny(Of Exception)(Function() manager.UpdateAll(again))
        Assert.Equal(0, Count("家族手当"))
        Assert.Equal(1, Count("役職手当"))
    End Sub

    ' T車両履歴's delete matches its row by every original value, 返却日 among them: a row with a 返却日 is deleted.
    <Fact>
    Public Sub T車両履歴DeleteRemovesARowWithA返却日()
        StandIn.Start()
        StandIn.Execute("INSERT INTO dbo.T社員マスター (社員番号, 氏名) VALUES (@p0, @p1)", "000001", "山田太郎")
        StandIn.Execute("INSERT INTO dbo.T車両履歴 (社員番号, 貸出日, 返却日) VALUES (@p0, @p1, @p2)", "000001", #4/1/2026#, #4/30/2026#)
        Dim ds As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Dim adapter As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T車両履歴TableAdapter()
        adapter.Fill(ds.T車両履歴)

        ds.T車両履歴(0).Delete()
        Assert.Equal(1, adapter.Update(ds.T車両履歴))
        Assert.Equal(0, StandIn.Query("SELECT * FROM dbo.T車両履歴").Rows.Count)
    End Sub

    Private Shared Sub AddRow(ds As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet, 手当１ As String)
        Dim row = ds.T社員給与マスター.NewT社員給与マスターRow()
        row("手当１") = 手当１
        ds.T社員給与マスター.AddT社員給与マスターRow(row)
    End Sub

    Private Shared Function Count(手当１ As String) As Integer
        Return CInt(StandIn.Query("SELECT COUNT(*) FROM dbo.T社員給与マスター WHERE 手当１ = @p0", 手当１).Rows(0)(0))
    End Function

End Class
