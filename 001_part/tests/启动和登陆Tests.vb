''' <summary>
''' Checks startup and login: with a reachable database the splash screen reports success and gives
''' way to the login form, while an unreachable server leaves it showing a red error and a button.
''' Clicking the splash link must not dispose the login form. Login rejects an empty name or
''' password and accepts the super user, after which the main window and four menu items are
''' visible.
''' </summary>
Public Class 启动和登陆Tests
    <Fact>
    Sub 启动画面连接数据库后打开登陆窗口()
        启动()
        Assert.True(取值(Function() 窗体.Form1.IsHandleCreated))
        Assert.Contains("数据库连接成功", 取值(Function() 窗体.SplashScreen1.LabelX1.Text))
        Assert.False(取值(Function() 窗体.SplashScreen1.Visible))
    End Sub

    <Fact>
    Sub 连不上数据库时启动画面停在红字和按钮()
        Dim 画面 As 房产中介管理系统.SplashScreen1 = Nothing
        执行(Sub()
               ' The server setting is changed only while the splash screen is constructed and
               ' restored at once, so the unreachable address with a 2-second timeout affects just
               ' this instance.
               Dim 原服务器 = 房产中介管理系统.My.Settings.server
               房产中介管理系统.My.Settings.server = "127.0.0.1,1;Connect Timeout=2"
               画面 = New 房产中介管理系统.SplashScreen1
               房产中介管理系统.My.Settings.server = 原服务器
               画面.Show()
           End Sub)
        '连上时约 1.7 秒后就换成登陆窗口
        Threading.Thread.Sleep(2500)
        执行(Sub()
               Assert.StartsWith("数据库连接错误", 画面.LabelX1.Text)
               Assert.Equal(Drawing.ColorTranslator.FromHtml("#ED1C24"), 画面.LabelX1.ForeColor)
               Assert.True(画面.ButtonX1.Visible AndAlso 画面.Visible)
               画面.Dispose()
           End Sub)
    End Sub

    <Fact>
    Sub 点击网址后程序继续运行()
        启动()
        执行(Sub() 单击(窗体.SplashScreen1.LabelX2))
        Assert.False(取值(Function() 窗体.Form1.IsDisposed))
    End Sub

    <Fact>
    Sub 登陆检查用户名和密码并接受超级用户()
        Assert.Equal("请填写用户名", 登陆("", "x"))
        Assert.Equal("请填写密码", 登陆("someone", ""))
        Assert.Equal("超级用户登陆成功", 登陆("#*123@", "#*123@"))
        执行(Sub()
               Assert.True(窗体.父窗体.Visible)
               Assert.False(窗体.Form1.Visible)
               Assert.Equal("超级系统用户", 登陆用户记录.真实姓名)
               For Each 按钮 In {窗体.父窗体.ButtonItem1, 窗体.父窗体.ButtonItem8, 窗体.父窗体.ButtonItem13, 窗体.父窗体.ButtonItem17}
                   Assert.True(按钮.Visible)
               Next
           End Sub)
    End Sub
End Class
