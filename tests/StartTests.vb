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
End Class
