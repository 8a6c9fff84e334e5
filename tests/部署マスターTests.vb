''' <summary>
''' Tests 部署マスター, which is reached by clicking its link on 社内履歴; the constructor then finds it among
''' the open forms after 社内履歴 is closed. Each test starts with one department, B01. 保存する clicks 保存
''' and returns the messages seen, and 部署 reads the table back as code:name pairs in code order. The
''' tests add, rename and delete departments, and check that a department named in T社内履歴マスター is
''' kept.
''' </summary>
Public Class 部署マスターTests
    Implements IDisposable

    Private ReadOnly 部署マスター As VisualBasic人事システム.部署マスター

    ' 部署マスター is opened as its link on 社内履歴 opens it (the link is a Label: its Click).
    Public Sub New()
        StandIn.Start()
        StandIn.Execute("INSERT INTO dbo.T部署マスター (部署コード, 部署名) VALUES (@p0, @p1)", "B01", "総務部")
        Dim 社内履歴 = Global.VisualBasic人事システム.My.MyProject.Forms.社内履歴
        社内履歴.Show()
        Click(社内履歴.部署マスターLinkLabel3)
        社内履歴.Close()
        部署マスター = Application.OpenForms.OfType(Of VisualBasic人事システム.部署マスター)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        部署マスター.Close()
    End Sub

    Private Function 保存する() As List(Of String)
        Using 応答 As New MessageBoxes()
            部署マスター.保存Button.PerformClick()
            Return 応答.Texts
        End Using
    End Function

    Private Function 部署() As IEnumerable(Of String)
        Return StandIn.Query("SELECT 部署コード, 部署名 FROM dbo.T部署マスター ORDER BY 部署コード").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0)) & ":" & CStr(r(1)))
    End Function

    <Fact>
    Public Sub 部署を追加し変更して削除する()
        Assert.Equal("1", 部署マスター.件数TextBox.Text)

        部署マスター.BindingNavigatorAddNewItem.PerformClick()
        EnterRow(部署マスター.T部署マスターDataGridView, "B02", "営業部")
        Assert.Contains("保存しました。", 保存する())
        Assert.Equal({"B01:総務部", "B02:営業部"}, 部署())

        部署マスター.T部署マスターBindingSource.Position = 0
        部署マスター.T部署マスターBindingSource.Current("部署名") = "人事部"
        保存する()
        Assert.Equal({"B01:人事部", "B02:営業部"}, 部署())

        部署マスター.BindingNavigatorDeleteItem.PerformClick()
        保存する()
        Assert.Equal({"B02:営業部"}, 部署())
    End Sub

    <Fact>
    Public Sub 履歴のある部署は削除しない()
        StandIn.Execute("INSERT INTO dbo.T社員マスター (社員番号, 氏名) VALUES (@p0, @p1)", "1001", "山田太郎")
        StandIn.Execute("INSERT INTO dbo.T社内履歴マスター (社員番号, 部署コード) VALUES (@p0, @p1)", "1001", "B01")

        部署マスター.BindingNavigatorDeleteItem.PerformClick()
        Assert.Contains("他のテーブルにリレーションが設定されているため削除は出来ません。", 保存する())
        Assert.Equal({"B01:総務部"}, 部署())
        ' After the refusal the list is reloaded and holds B01 again.
        Assert.Equal(1, 部署マスター.T部署マスターBindingSource.Count)
    End Sub

End Class
