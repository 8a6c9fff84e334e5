<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above runs these tests one at a time, since they share the program's
''' default form instances and the StandIn module's single server and connection setting.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheStartCreatesMenuAsMainForm()
        Dim appType = GetType(VisualBasic人事システム.メニュー).Assembly.GetType("VisualBasic人事システム.My.MyApplication")
        ' The True argument allows the non-public constructor, so the application object is built
        ' without being run.
        Dim app = Activator.CreateInstance(appType, True)
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        ' OnCreateMainForm sets MainForm, so calling it directly shows which form the program
        ' starts with.
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Form = appType.GetProperty("MainForm", flags).GetValue(app)
        Assert.IsType(Of VisualBasic人事システム.メニュー)(main)
        main.Show()
        Assert.True(main.Visible)
        Assert.Equal("臨時メニュー", CType(main, VisualBasic人事システム.メニュー).臨時メニューButton.Text)
        main.Close()
    End Sub

    ' The connection string in the program's .exe.config (set here to another port) is the one the program uses. Mono's
    ' settings read the entry assembly's config, so the program runs from its own Main in a domain of its own, and
    ' reads the setting and exits once idle.
    <Fact>
    Public Sub TheConfigsConnectionStringIsTheOneUsed()
        Dim exe = GetType(VisualBasic人事システム.メニュー).Assembly.Location
        Dim text = IO.File.ReadAllText(exe & ".config")
        ' Only the port in the config's connection string changes; the Finally block restores the
        ' text even if an assertion fails.
        IO.File.WriteAllText(exe & ".config", text.Replace("localhost,14330", "localhost,14331"))
        Try
            Dim domain = AppDomain.CreateDomain("program", Nothing, AppDomain.CurrentDomain.SetupInformation)
            ' The Idle handler is added inside the new domain before its Main runs, so the
            ' program's message loop stores the setting and exits, and ExecuteAssembly returns.
            domain.DoCallBack(AddressOf ReadAndExitWhenIdle)
            domain.ExecuteAssembly(exe)
            ' The value crosses back from the other domain through its named data slot,
            ' connection.
            Assert.StartsWith("Data Source=localhost,14331;", CStr(domain.GetData("connection")))
            AppDomain.Unload(domain)
        Finally
            IO.File.WriteAllText(exe & ".config", text)
        End Try
    End Sub

    Private Shared Sub ReadAndExitWhenIdle()
        AddHandler Application.Idle, Sub()
                                         AppDomain.CurrentDomain.SetData("connection", VisualBasic人事システム.My.MySettings.Default._VisualBasic人事システム_SQLConnectionString)
                                         Application.Exit()
                                     End Sub
    End Sub

    ' Each メニュー button with a screen opens that screen.
    <Fact>
    Public Sub MenuButtonsOpenTheirScreens()
        StandIn.Start()
        Dim menu = VisualBasic人事システム.My.MyProject.Forms.メニュー
        menu.Show()
        Using boxes As New MessageBoxes()
            ' Each name is both the button name without its Button suffix and the type name of the
            ' form that button opens.
            For Each name In {"社員給与マスター", "会社情報", "銀行支店一覧", "駅名情報", "鉄道情報", "アクセス保護パスワード", "人事考課パスワード", "銀行データ削除", "プロダクトキー", "部署マスター", "給与台帳", "臨時メニュー", "社員給与情報マスター"}
                ' Controls(name) searches only the menu's direct children, whereas the 臨時メニュー test
                ' below searches nested containers with Find(..., True).
                CType(menu.Controls(name & "Button"), Button).PerformClick()
                Dim screen = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = name)
                Assert.True(screen IsNot Nothing AndAlso screen.Visible, name)
                ' Each screen is closed before the next click, so the search by type finds only
                ' the newly opened one.
                screen.Close()
            Next
        End Using
        menu.Close()
    End Sub

    ' Each 臨時メニュー button opens its screen (人事考課 is 人事考課入力).
    <Fact>
    Public Sub 臨時メニューButtonsOpenTheirScreens()
        StandIn.Start()
        Dim menu = VisualBasic人事システム.My.MyProject.Forms.臨時メニュー
        menu.Show()
        Using boxes As New MessageBoxes()
            For Each pair In {"家族個人情報:家族", "資格免許:資格免許", "社内履歴:社内履歴", "研修履歴:研修履歴", "賞罰履歴:賞罰履歴", "通勤経路:通勤経路",
                              "健康診断履歴:健康診断履歴", "覚え書き:覚え書き", "人事考課:人事考課入力", "人事関連書類:人事関連書類", "残業履歴:残業履歴",
                              "年次有給休暇:年次有給休暇", "車両履歴:車両履歴", "コンボボックス:コンボボックス"}
                ' The part before the colon names the button and the part after it names the form
                ' type; only for 人事考課 do they differ.
                Dim names = pair.Split(":"c)
                CType(menu.Controls.Find(names(0) & "Button", True)(0), Button).PerformClick()
                Dim screen = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = names(1))
                Assert.True(screen IsNot Nothing AndAlso screen.Visible, names(1))
                screen.Close()
            Next
        End Using
        menu.閉じるButton.PerformClick()
        ' 閉じる leaves the menu hidden.
        Assert.False(menu.Visible)
    End Sub
End Class
