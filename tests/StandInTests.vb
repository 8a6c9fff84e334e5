' The program's own adapters against the SQL Server stand-in: a stored procedure takes its parameter, the adapters'
' optimistic-concurrency checks read the row counts, and a violated key reaches the program as SqlException.
Public Class StandInTests

    ''' <summary>
    ''' Each test gets its own instance of this class, and so its own empty typed dataset, which the
    ''' adapters fill and update.
    ''' </summary>
    Private ReadOnly ds As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()

    Public Sub New()
        ' Each test starts on a fresh copy of the schema database, so rows inserted by one test
        ' never reach another.
        StandIn.Start()
    End Sub

    <Fact>
    Public Sub Q支店抽出ListsTheBranchesOfTheBankItIsGiven()
        StandIn.Execute("INSERT INTO dbo.GINKOU VALUES (@p0, @p1, @p2), (@p3, @p4, @p5)", "0001", "ミズホ", "みずほ銀行", "0005", "ミツビシ", "三菱銀行")
        ' @p0 and @p1 are reused: branch 001 exists under both banks, and the 0005 row must be
        ' left out when filling by bank 0001.
        StandIn.Execute("INSERT INTO dbo.SITEN VALUES (@p0, @p1, NULL, @p2), (@p0, @p3, NULL, @p4), (@p5, @p1, NULL, @p6)",
                        "0001", "001", "本店", "002", "新宿支店", "0005", "丸の内支店")
        Dim adapter As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q支店抽出TableAdapter()

        ' Only 001 and 002 of bank 0001 come back, so Fill returns 2.
        Assert.Equal(2, adapter.Fill(ds.Q支店抽出, "0001"))
        Assert.Equal({"本店", "新宿支店"}, ds.Q支店抽出.Select("", "支店コード").Select(Function(r) CStr(r("支店名"))))
        ' The combined column is the bank code followed by the branch code: 0001 and 002 give
        ' 0001002.
        Assert.Equal("0001002", ds.Q支店抽出.Select("支店コード = '002'")(0)("銀行コード_支店コード"))
    End Sub

    <Fact>
    Public Sub UpdateSavesAnEditAndRefusesOneMadeOnAStaleRow()
        StandIn.Execute("INSERT INTO dbo.T鉄道 VALUES (@p0, @p1, @p2), (@p3, @p4, @p5)", "0001", "山手線", "ヤマノテセン", "0002", "中央線", "チュウオウセン")
        Dim adapter As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T鉄道TableAdapter()
        adapter.Fill(ds.T鉄道)

        ds.T鉄道.Select("鉄道コード = '0001'")(0)("鉄道名") = "JR山手線"
        Assert.Equal(1, adapter.Update(ds.T鉄道))
        Assert.Equal("JR山手線", StandIn.Query("SELECT 鉄道名 FROM dbo.T鉄道 WHERE 鉄道コード = @p0", "0001").Rows(0)(0))

        ' Changed in the database after the Fill: the original values no longer match, so no row is updated.
        StandIn.Execute("UPDATE dbo.T鉄道 SET フリガナ = @p0 WHERE 鉄道コード = @p1", "チュウオウ", "0002")
        ds.T鉄道.Select("鉄道コード = '0002'")(0)("鉄道名") = "JR中央線"
        ' Row 0001 was accepted by the first Update, so only the edit to 0002 is pending here; its
        ' original フリガナ no longer matches, and the adapter throws.
        Assert.Throws(Of Data.DBConcurrencyException)(Function() adapter.Update(ds.T鉄道))
        ' The stored name is unchanged, so the refused update wrote nothing.
        Assert.Equal("中央線", StandIn.Query("SELECT 鉄道名 FROM dbo.T鉄道 WHERE 鉄道コード = @p0", "0002").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ADuplicateKeyOrARailwayWithStationsIsRefusedWithSqlException()
        Dim banks As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUTableAdapter()
        banks.Insert("0001", "ミズホ", "みずほ銀行")
        Dim duplicate = Assert.Throws(Of Data.SqlClient.SqlException)(Function() banks.Insert("0001", "ミズホ", "みずほ銀行"))
        ' 2627 is SQL Server's error number for a violated primary key or unique constraint.
        Assert.Equal(2627, duplicate.Number)

        StandIn.Execute("INSERT INTO dbo.T鉄道 VALUES (@p0, @p1, NULL)", "0001", "山手線")
        StandIn.Execute("INSERT INTO dbo.T駅名 VALUES (@p0, @p1, NULL, @p2)", "0001", "東京", "0001")
        Dim railways As New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T鉄道TableAdapter()
        railways.Fill(ds.T鉄道)
        ds.T鉄道(0).Delete()
        Dim stations = Assert.Throws(Of Data.SqlClient.SqlException)(Function() railways.Update(ds.T鉄道))
        ' 547 is SQL Server's error number for a statement that conflicts with a constraint, here
        ' the station that refers to railway 0001.
        Assert.Equal(547, stations.Number)
        Assert.Equal(1, StandIn.Query("SELECT * FROM dbo.T鉄道").Rows.Count)
    End Sub

End Class
