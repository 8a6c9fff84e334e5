<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub TheStartCreatesMenuAsMainForm()
        Dim appType = GetType(VisualBasic人事システム.メニュー).Assembly.GetType("VisualBasic人事システム.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Form = appType.GetProperty("MainForm", flags).GetValue(app)
        Assert.IsType(Of VisualBasic人事システム.メニュー)(main)
        main.Show()
        Assert.True(main.Visible)
        Assert.Equal("臨時メニュー", CType(main, VisualBasic人事システム.メニュー).臨時メニューButton.Text)
        main.Close()
    End Sub

    ' Each メニュー button with a screen opens that screen.
    <Fact>
    Public Sub MenuButtonsOpenTheirScreens()
        StandIn.Start()
        Dim menu = VisualBasic人事システム.My.MyProject.Forms.メニュー
        menu.Show()
        Using boxes As New MessageBoxes()
            For Each name In {"社員給与マスター", "会社情報", "銀行支店一覧", "駅名情報", "鉄道情報", "アクセス保護パスワード", "人事考課パスワード", "銀行データ削除", "プロダクトキー"}
                CType(menu.Controls(name & "Button"), Button).PerformClick()
                Dim screen = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = name)
                Assert.True(screen IsNot Nothing AndAlso screen.Visible, name)
                screen.Close()
            Next
        End Using
        menu.Close()
    End Sub
End Class
