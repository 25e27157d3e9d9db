'关闭主窗口会结束程序，所以 test.sh 在单独的进程里运行这个类
Public Class 关闭Tests
    <Fact>
    Sub 关闭主窗口后数据库设置仍在()
        超级用户登陆()
        Dim 已结束 As New Threading.ManualResetEventSlim
        执行(Sub()
               AddHandler 房产中介管理系统.My.Application.Shutdown, Sub() 已结束.Set()
               窗体.父窗体.Close()
           End Sub)
        ' Waits up to 10 seconds for Shutdown; Reload then reads the saved settings back, so the
        ' check sees persisted values, not in-memory ones.
        Assert.True(已结束.Wait(10000))
        房产中介管理系统.My.Settings.Reload()
        Assert.Equal({"localhost\SQLEXPRESS", "sa", "house"}, {房产中介管理系统.My.Settings.server, 房产中介管理系统.My.Settings.id, 房产中介管理系统.My.Settings.datebase})
    End Sub
End Class
