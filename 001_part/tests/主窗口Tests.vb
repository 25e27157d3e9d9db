Imports System.Reflection

''' <summary>
''' Main-window tests for the follow-up reminder button, status-bar quick search, system lock and
''' side-bar buttons; each starts with 超级用户登陆().
''' </summary>
Public Class 主窗口Tests
    <Fact>
    Sub 到期的跟进提醒显示新事务并打开该记录()
        超级用户登陆()
        Dim 编号 = "提醒" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The next line subtracts the tick remainder modulo TicksPerSecond, so a time like
        ' 10:00:03.456 becomes 10:00:03 and the stored reminder time is a whole second.
        Dim 时间 = Now.AddSeconds(2)
        时间 = 时间.AddTicks(-(时间.Ticks Mod TimeSpan.TicksPerSecond))
        '同一秒里已处理的和不提醒的记录在前，不应被选中
        For Each 行 In {({"已处理", True}), ({"跟进中", False}), ({"跟进中", True})}
            查询("insert into house_khgj(对应客户编号,跟进方式,跟进时间,跟进内容,跟进状态,是否提醒,提醒时间) values(@p0,@p1,@p2,@p3,@p4,@p5,@p6)",
               编号, "电话", "2024-01-02 03:04:05", "回访" & 行(0) & 行(1), 行(0), 行(1), 时间)
        Next
        ' The test expects this id to be the third inserted row, content "回访跟进中True", both in the
        ' main window's tx box and in the opened record's Command1.
        Dim id = 查询("select max(id) from house_khgj where 对应客户编号=@p0", 编号).Rows(0)(0).ToString()
        等待(Function() 取值(Function() 窗体.父窗体.ButtonItem22.Visible AndAlso 窗体.父窗体.tx.Text = id))
        '提醒的那一秒里计时器会再次显示按钮，过了这一秒再打开
        等待(Function() Now >= 时间.AddSeconds(1))

        ' Open-connection count before opening the record; the test requires the same count after
        ' the detail form closes and the button hides.
        Dim 连接数 = 开着的连接数(True)
        开始(Sub() 点击(窗体.父窗体, "新事务等待处理"))
        Dim 详细 As 详细跟进内容 = Nothing
        等待(Function() 取值(Function()
                              详细 = Application.OpenForms.OfType(Of 详细跟进内容)().FirstOrDefault(Function(f) f.Visible)
                              Return 详细 IsNot Nothing
                          End Function))
        执行(Sub()
               Assert.Equal({编号, "电话", "回访跟进中True", id}, {详细.客户编号.Text, 详细.跟进方式.Text, 详细.跟进内容.Text, 详细.Command1.Text})
               Assert.True(详细.CheckBoxX2.Checked)
               Assert.False(详细.CheckBoxX1.Checked)
               详细.Close()
           End Sub)
        等待(Function() 取值(Function() Not 窗体.父窗体.ButtonItem22.Visible))
        Assert.Equal(连接数, 开着的连接数())
    End Sub

    <Fact>
    Sub 状态栏快速查询空词列出全部关键词列出匹配()
        超级用户登陆()
        ' A GUID fragment makes the number unique per run, so rows left by earlier runs cannot
        ' match the exact-result assertion.
        Dim 编号 = "快查" & Guid.NewGuid().ToString("N").Substring(0, 8)
        查询("insert into house(房源编号,具体地址) values(@p0,@p1)", 编号, "路" & 编号 & "号")
        查询("insert into house(房源编号) values(@p0)", 编号 & "乙")
        ' The keyword "路" plus the number occurs only in the first row's address; the second row
        ' shares the number prefix but has no address, so only the empty word lists it.
        For Each 词 In {"", "路" & 编号}
            ' The empty-word result count must lie between the house counts taken before and after
            ' the search.
            Dim 前 = CInt(查询("select count(*) from house").Rows(0)(0))
            Dim 结果 = 取值(Function()
                              Dim 原有 = 窗体.父窗体.MdiChildren
                              窗体.父窗体.TextBoxX1.Text = 词
                              点击(窗体.父窗体, "ButtonItem19")
                              ' The opened form is the one MDI child absent before the click;
                              ' Single fails if none or several appear.
                              Dim f = CType(窗体.父窗体.MdiChildren.Except(原有).Single(), 房源查询)
                              Dim 表 = CType(f.DataGridViewX1.DataSource, DataTable)
                              ' The quick-search text must be copied into the opened form's own
                              ' search box.
                              Assert.Equal(词, f.TextBoxX1.Text)
                              f.Close()
                              Return 表.Rows.Cast(Of DataRow)().Select(Function(r) r("房源编号").ToString()).ToList()
                          End Function)
            Dim 后 = CInt(查询("select count(*) from house").Rows(0)(0))
            If 词 = "" Then
                Assert.InRange(结果.Count, 前, 后)
                Assert.Contains(编号 & "乙", 结果)
            Else
                Assert.Equal({编号}, 结果)
            End If
        Next
    End Sub

    <Fact>
    Sub 锁定系统只用登陆密码解锁()
        超级用户登陆()
        ' ProcessCmdKey is protected, so reflection calls it on the main window with Control+L as
        ' a pressed key would.
        Dim 按键 = GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Both lock routes, the &File item and Control+L, must show the same 锁定系统 form.
        For Each 锁定 As Action In {Sub() 点击(窗体.父窗体, "&File"), Sub() 按键.Invoke(窗体.父窗体, {New Message(), Keys.Control Or Keys.L})}
            开始(锁定)
            等待(Function() 取值(Function() 窗体.锁定系统.Visible))
            ' An empty and a wrong password each show their message, and the close attempt
            ' afterwards must leave the form visible and modal.
            For Each 试 In {({"", "请填写密码"}), ({"错的密码", "密码错误，系统仍处于锁定状态"})}
                Assert.Equal(试(1), 消息于(Sub()
                                            窗体.锁定系统.TextBoxX1.Text = 试(0)
                                            窗体.锁定系统.ButtonX1.PerformClick()
                                        End Sub))
                执行(Sub() 窗体.锁定系统.Close())
                Assert.True(取值(Function() 窗体.锁定系统.Visible AndAlso 窗体.锁定系统.Modal))
            Next
            ' The super user's password, the one used at login, unlocks without a message, and the
            ' form must then hide.
            Assert.Equal("", 消息于(Sub()
                                      窗体.锁定系统.TextBoxX1.Text = "#*123@"
                                      窗体.锁定系统.ButtonX1.PerformClick()
                                  End Sub))
            等待(Function() 取值(Function() Not 窗体.锁定系统.Visible))
        Next
    End Sub

    <Fact>
    Sub 侧栏每个按钮打开它的窗口()
        超级用户登陆()
        Dim 窗口 As New Dictionary(Of String, Type) From {
            {"新增房源", GetType(新增房源)}, {"编辑房源", GetType(编辑房源)}, {"房源查询", GetType(房源查询)},
            {"查看成交楼盘", GetType(查询成交楼盘)}, {"新增客源", GetType(新建客源)}, {"编辑客源", GetType(编辑客源)},
            {"客源查询", GetType(查询客户)}, {"进度查询管理", GetType(客户跟进管理)}, {"楼盘成交", GetType(楼盘成交)},
            {"房屋参数设定", GetType(系统设定)}, {"新增用户", GetType(添加用户)}, {"管理用户", GetType(管理用户)},
            {"备份数据", GetType(数据库备份)}, {"恢复数据", GetType(数据库恢复)}}
        '查看成交楼盘 在房源管理和签约成交两组里各有一个
        Dim 按钮 = 取值(Function() 窗体.父窗体.SideBar1.Controls.OfType(Of Button)().ToArray())
        Assert.Equal(15, 按钮.Length)
        For Each b In 按钮
            ' Every button text must be a key of 窗口; an unknown text throws KeyNotFoundException
            ' here.
            Dim 类型 = 窗口(取值(Function() b.Text))
            ' Backup and restore are clicked through 开始 and then found in Application.OpenForms,
            ' not by the MDI-children difference used for the other buttons.
            If 类型 Is GetType(数据库备份) OrElse 类型 Is GetType(数据库恢复) Then
                开始(AddressOf b.PerformClick)
                Dim 对话框 As Form = Nothing
                等待(Function() 取值(Function()
                                      对话框 = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType() Is 类型 AndAlso f.Visible)
                                      Return 对话框 IsNot Nothing
                                  End Function))
                执行(Sub() 对话框.Close())
            Else
                执行(Sub()
                       Dim 原有 = 窗体.父窗体.MdiChildren
                       b.PerformClick()
                       ' The new form is the single MDI child absent before the click; it must be
                       ' of the mapped type and visible.
                       Dim f = 窗体.父窗体.MdiChildren.Except(原有).Single()
                       Assert.IsType(类型, f)
                       Assert.True(f.Visible)
                       f.Close()
                   End Sub)
            End If
        Next
    End Sub
End Class
