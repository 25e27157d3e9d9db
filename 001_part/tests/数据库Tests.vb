'恢复会结束程序，所以 test.sh 在单独的进程里运行这个类
Public Class 数据库Tests
    ''' <summary>
    ''' Backs up, deletes a house, restores, and then checks that the house is back after the
    ''' program has shut down.
    ''' </summary>
    <Fact>
    Sub 备份后恢复找回之后删除的房源并结束程序()
        超级用户登陆()
        ' The unique name marks the house and also names the backup file in the temp folder.
        Dim 编号 = "备份" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim 文件 = IO.Path.Combine(IO.Path.GetTempPath(), 编号 & ".bak")
        查询("insert into house(房源编号) values(@p0)", 编号)

        开始(Sub() 点击(窗体.父窗体, "备份数据"))
        等待(Function() 取值(Function() 窗体.数据库备份.Visible))
        Assert.Equal("成功备份", 消息于(Sub()
                                       窗体.数据库备份.TextBoxX1.Text = 文件
                                       窗体.数据库备份.ButtonX2.PerformClick()
                                   End Sub))
        执行(Sub() 窗体.数据库备份.Close())
        Assert.True(IO.File.Exists(文件))

        查询("delete from house where 房源编号=@p0", 编号)
        开始(Sub() 点击(窗体.父窗体, "恢复数据"))
        等待(Function() 取值(Function() 窗体.数据库恢复.Visible))
        ' Saved so the Finally block can put the working directory back, whatever the restore
        ' does.
        Dim 目录 = Environment.CurrentDirectory
        '恢复后程序重新启动 房产中介管理系统.exe；在没有它的目录里测试，不留下新的进程
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            Dim 提示 = 消息于(Sub()
                              窗体.数据库恢复.TextBoxX1.Text = 文件
                              窗体.数据库恢复.ButtonX2.PerformClick()
                          End Sub)
            Assert.StartsWith("数据库恢复成功，请重新启动系统", 提示)
        Finally
            Environment.CurrentDirectory = 目录
        End Try
        等待(Function() Application.OpenForms.Count = 0)
        ' All forms are closed by now; finding the row that was deleted after the backup shows
        ' that the restore brought it back.
        Assert.Equal(1, 查询("select * from house where 房源编号=@p0", 编号).Rows.Count)
    End Sub
End Class
