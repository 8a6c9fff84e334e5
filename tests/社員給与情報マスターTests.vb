''' <summary>
''' Checks the 社員給与情報マスター screen against a small data set built by 準備: three employees, one bank
''' with two branches, item names on the salary master, and salary rows for 1001 and 1002 only. 画面で
''' builds that data, optionally runs one more SQL statement, opens the form's default instance,
''' runs the test body, and then closes and disposes the form, so each test starts from a fresh
''' form. The tests cover navigation, totals, adding, changing, deleting and searching records, and
''' adding the shown record to the ledger read by 給与台帳.
''' </summary>
Public Class 社員給与情報マスターTests
    ''' <summary>
    ''' Full-width numerals １ to ２０; their count decides how many 手当n金額 and 控除n金額 column pairs 給与
    ''' fills.
    ''' </summary>
    Private Shared ReadOnly 番号 As String() = {"１", "２", "３", "４", "５", "６", "７", "８", "９", "１０", "１１", "１２", "１３", "１４", "１５", "１６", "１７", "１８", "１９", "２０"}

    ' Three employees, a bank with two branches, the item names of 社員給与マスター and a salary record for 1001
    ' and 1002.
    Private Shared Sub 準備()
        StandIn.Start()
        For Each e In {({"1001", "山田太郎"}), ({"1002", "鈴木花子"}), ({"1003", "佐藤一郎"})}
            StandIn.Execute("INSERT INTO T社員マスター (社員番号, 氏名) VALUES (@p0, @p1)", e(0), e(1))
        Next
        StandIn.Execute("INSERT INTO GINKOU (銀行コード, 銀行名) VALUES (N'0001', N'みずほ銀行')")
        StandIn.Execute("INSERT INTO SITEN (銀行コード, 支店コード, 支店名) VALUES (N'0001', N'001', N'東京営業部'), (N'0001', N'002', N'丸の内')")
        StandIn.Execute("UPDATE T社員給与マスター SET 手当１ = N'住宅手当', 控除１ = N'健康保険'")
        給与("1001", 250000)
        給与("1002", 300000)
    End Sub

    Private Shared Sub 給与(社員番号 As String, 基本給 As Integer)
        Dim 列 = "社員番号, 年度, 月分, 基本給, 基本給金額, 手当１, 控除１, 銀行コード, 支店コード, 支店名代入用"
        Dim 値 = "@p0, 2024, N'4月', N'基本給', @p1, N'住宅手当', N'健康保険', N'0001', N'002', N'丸の内'"
        ' For each numeral two columns and two values are appended, so 列 and 値 stay in step. Only
        ' １ gets 20000 and 12000; every other pair is 0.
        For Each n In 番号
            列 &= ", 手当" & n & "金額, 控除" & n & "金額"
            値 &= If(n = "１", ", 20000, 12000", ", 0, 0")
        Next
        ' Only the employee number and basic pay vary, and they are passed as @p0 and @p1; the
        ' other values are literal SQL.
        StandIn.Execute("INSERT INTO T社員給与情報マスター (" & 列 & ") VALUES (" & 値 & ")", 社員番号, 基本給)
    End Sub

    ' Opens the screen as メニュー does (its default instance), after the data is changed by the SQL given, and runs the test on it.
    Private Shared Sub 画面で(test As Action(Of VisualBasic人事システム.社員給与情報マスター), Optional 準備の後 As String = "")
        準備()
        ' The extra statement runs after 準備 and before the form is shown, so the form loads the
        ' changed data.
        If 準備の後 <> "" Then StandIn.Execute(準備の後)
        Dim f = VisualBasic人事システム.My.MyProject.Forms.社員給与情報マスター
        f.Show()
        Try
            test(f)
        Finally
            f.Close()
            ' Under Mono the form is disposed only once its close message is handled; the next test needs a new one.
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OpensWithTheFirstEmployeesSalaryTotalsAndBranches()
        画面で(Sub(f)
                  Assert.Equal("1001", f.社員番号ComboBox.Text)
                  Assert.Equal("山田太郎", f.氏名TextBox.Text)
                  Assert.Equal("250,000", f.基本給TextBox.Text)
                  Assert.Equal("住宅手当", f.手当１TextBox.Text)
                  ' 270,000 is 250000 basic pay plus 20000 of 手当１; the transfer of 258,000
                  ' subtracts 12000 of 控除１.
                  Assert.Equal("270,000", f.総支給額TextBox.Text)
                  Assert.Equal("258,000", f.振込額TextBox.Text)
                  ' Both SITEN rows of bank 0001 are listed, while 支店名 shows the branch stored on
                  ' the record.
                  Assert.Equal(2, f.支店抽出DataGridView.Rows.Count)
                  Assert.Equal("丸の内", f.支店名TextBox.Text)
                  ' Position 1 of 2, because 1003 has no salary record.
                  Assert.Equal("1/2", f.社員番号件数TextBox.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub MovesFirstPreviousNextLast()
        画面で(Sub(f)
                  f.次へButton.PerformClick()
                  Assert.Equal("1002", f.社員番号ComboBox.Text)
                  Assert.Equal("300,000", f.基本給TextBox.Text)
                  f.前へButton.PerformClick()
                  Assert.Equal("1001", f.社員番号ComboBox.Text)
                  f.最後へButton.PerformClick()
                  Assert.Equal("2/2", f.社員番号件数TextBox.Text)
                  f.最初へButton.PerformClick()
                  Assert.Equal("250,000", f.基本給TextBox.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub ClicksThatStayOnTheShownRecordShowItsAmountsAndTotals()
        画面で(Sub(f)
                  f.最初へButton.PerformClick()
                  ' Clicking 最初へ while already on the first record still shows its amounts and
                  ' totals.
                  Assert.Equal({"250,000", "0", "270,000"}, {f.基本給TextBox.Text, f.手当２金額TextBox.Text, f.総支給額TextBox.Text})
                  f.最後へButton.PerformClick()
                  ' 次へ on the last record stays on 1002, whose total is 300000 + 20000 = 320000.
                  f.次へButton.PerformClick()
                  Assert.Equal({"300,000", "0", "320,000"}, {f.基本給TextBox.Text, f.控除２金額TextBox.Text, f.総支給額TextBox.Text})
                  f.社員番号ToolStripTextBox.Text = "1002"
                  f.検索Button.PerformClick()
                  ' Searching for the record already shown; the transfer is 320000 − 12000 =
                  ' 308000.
                  Assert.Equal({"300,000", "0", "308,000"}, {f.基本給TextBox.Text, f.手当２金額TextBox.Text, f.振込額TextBox.Text})
              End Sub)
    End Sub

    <Fact>
    Public Sub AddsARecordWithTheItemNamesOfTheSalaryMaster()
        画面で(Sub(f)
                  ' クリア empties the record but puts the item names from 社員給与マスター back in.
                  f.クリアButton.PerformClick()
                  Assert.Equal("住宅手当", f.手当１TextBox.Text)
                  f.社員番号ComboBox.Text = "1003"
                  f.基本給TextBox.Text = "200000"
                  ' Yes answers the add confirmation; the second text is the result message.
                  Using boxes As New MessageBoxes(DialogResult.Yes)
                      f.新規登録Button.PerformClick()
                      Assert.Equal({"このデータを追加しますか？", "追加しました。"}, boxes.Texts)
                  End Using
                  Dim row = StandIn.Query("SELECT 基本給金額, 手当１, 控除１, 手当２金額 FROM T社員給与情報マスター WHERE 社員番号 = N'1003'").Rows(0)
                  Assert.Equal(200000, row("基本給金額"))
                  Assert.Equal("住宅手当", row("手当１"))
                  Assert.Equal("健康保険", row("控除１"))
                  ' An amount that was never typed is stored as 0.
                  Assert.Equal(0, row("手当２金額"))
                  Assert.Equal("1003", f.社員番号ComboBox.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyAmountIsShownAsZero()
        画面で(Sub(f)
                  f.次へButton.PerformClick()
                  ' The NULL set by the extra SQL shows as 0, and the transfer stays at 308,000 as
                  ' if the value were 0.
                  Assert.Equal({"1002", "0", "308,000"}, {f.社員番号ComboBox.Text, f.手当２金額TextBox.Text, f.振込額TextBox.Text})
              End Sub, "UPDATE T社員給与情報マスター SET 手当２金額 = NULL WHERE 社員番号 = N'1002'")
    End Sub

    <Fact>
    Public Sub ChangesTheShownRecord()
        画面で(Sub(f)
                  f.次へButton.PerformClick()
                  f.基本給TextBox.Select()
                  ' The value is typed with a thousands separator, as the box shows it; it is
                  ' stored as the plain number 310000.
                  f.基本給TextBox.Text = "310,000"
                  Using boxes As New MessageBoxes()
                      f.変更Button.Select()
                      ' Focus moves to the button before the click, as it would with a real mouse
                      ' click.
                      Assert.True(f.変更Button.Focused)
                      f.変更Button.PerformClick()
                      Assert.Equal({"変更しました。"}, boxes.Texts)
                  End Using
                  Assert.Equal(310000, StandIn.Query("SELECT 基本給金額 FROM T社員給与情報マスター WHERE 社員番号 = N'1002'").Rows(0)(0))
                  ' Only the shown record is updated; 1001 keeps its basic pay.
                  Assert.Equal(250000, StandIn.Query("SELECT 基本給金額 FROM T社員給与情報マスター WHERE 社員番号 = N'1001'").Rows(0)(0))
                  ' 330,000 is the new 310000 plus 20000 of 手当１.
                  Assert.Equal("330,000", f.総支給額TextBox.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub DeletesTheShownRecord()
        画面で(Sub(f)
                  Using boxes As New MessageBoxes(DialogResult.Yes)
                      ' Deletes 1001, the record shown on opening, after the Yes answer.
                      f.削除Button.PerformClick()
                  End Using
                  Assert.Equal(0, StandIn.Query("SELECT * FROM T社員給与情報マスター WHERE 社員番号 = N'1001'").Rows.Count)
                  Assert.Equal(1, StandIn.Query("SELECT * FROM T社員給与情報マスター").Rows.Count)
                  ' After the delete the screen shows the remaining record.
                  Assert.Equal("1002", f.社員番号ComboBox.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub FindsAnEmployeesRecordOrSaysThereIsNone()
        画面で(Sub(f)
                  Assert.Equal(100, f.社員番号ToolStripTextBox.TextBox.Width)
                  f.社員番号ToolStripTextBox.Focus()
                  f.社員番号ToolStripTextBox.Text = "1002"
                  f.検索Button.PerformClick()
                  Assert.Equal("1002", f.社員番号ComboBox.Text)
                  Assert.Equal("300,000", f.基本給TextBox.Text)
                  f.社員番号ToolStripTextBox.Text = "1003"
                  Using boxes As New MessageBoxes()
                      f.検索Button.PerformClick()
                      Assert.Equal({"その検索値は存在しません。"}, boxes.Texts)
                  End Using
                  ' A failed search leaves the shown record as it was.
                  Assert.Equal("1002", f.社員番号ComboBox.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub AddsTheShownRecordToTheLedgerThat給与台帳Lists()
        画面で(Sub(f)
                  f.次へButton.PerformClick()
                  Using boxes As New MessageBoxes(DialogResult.Yes)
                      ' Adds 1002's record to the ledger after the Yes answer; the second text
                      ' confirms it.
                      f.台帳に追加Button.PerformClick()
                      Assert.Equal({"このデータを台帳に追加しますか？", "台帳に追加しました。"}, boxes.Texts)
                  End Using
                  ' 開く shows 給与台帳's default instance, which the test reads and then closes and
                  ' disposes itself.
                  f.開くButton.PerformClick()
                  Dim 台帳 = VisualBasic人事システム.My.MyProject.Forms.給与台帳
                  Try
                      Assert.True(台帳.Visible)
                      Dim 行 = 台帳.Q給与台帳DataGridView.Rows(0)
                      Assert.Equal(1, 台帳.Q給与台帳DataGridView.Rows.Count)
                      ' Each value is read from the row's bound DataRowView and converted to text,
                      ' so 2024 and 300000 are compared as strings.
                      Assert.Equal({"1002", "鈴木花子", "2024", "4月", "300000", "住宅手当", "20000"},
                                   {"社員番号", "氏名", "年度", "月分", "基本給金額", "手当１", "手当１金額"}.Select(Function(c) Convert.ToString(CType(行.DataBoundItem, Data.DataRowView)(c))).ToArray())
                  Finally
                      台帳.Close()
                      台帳.Dispose()
                  End Try
              End Sub)
    End Sub
End Class
