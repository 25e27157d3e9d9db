Imports PartTests.房源Tests

''' <summary>
''' Tests for the deal-signing window and the deal search window; each test inserts its own rows
''' keyed by 新编号, imported from 房源Tests, so it does not collide with rows left by other tests.
''' </summary>
Public Class 成交Tests
    ''' <summary>
    ''' Every dialog returned by 对话框 is added here so the Finally block of the signing test can
    ''' close whatever is still visible and then dispose all of them.
    ''' </summary>
    Private ReadOnly 打开的 As New List(Of Form)

    '程序用 ShowDialog 打开的对话框
    Private Function 对话框(Of T As Form)(打开它 As Action) As T
        开始(打开它)
        等待(Function() 取值(Function() Application.OpenForms.OfType(Of T)().Any(Function(d) d.Visible)))
        打开的.Add(取值(Function() Application.OpenForms.OfType(Of T)().Single()))
        ' The button opens the dialog modally, so the test can only go on if 开始 returns before the
        ' dialog closes; once a visible one of type T appears it is taken from
        ' Application.OpenForms, where Single throws if two are open.
        Return 打开的.Last()
    End Function

    <Fact>
    Sub 签约成交记下合同并标记房源已成交()
        超级用户登陆()
        ' The deal time carries seconds so the later comparisons against the house and deal rows
        ' check the whole value, not just the day.
        Dim 编号 = 新编号(), 客户 = "客" & 编号, 合同 = "合同" & 编号, 成交时间 = New Date(2010, 5, 6, 7, 8, 9)
        Try
            签约(编号, 客户, 合同, 成交时间)
        Finally
            '关上（失败时）留下的对话框，免得挡住之后的测试；再释放它们，因为 Mono 在退出时终结未释放的对话框会出错
            执行(Sub() 打开的.Where(Function(x) x.Visible).ToList().ForEach(Sub(x) x.Close()))
            等待(Function() 取值(Function() 打开的.All(Function(x) Not x.Visible)))
            执行(Sub() 打开的.ForEach(Sub(x) x.Dispose()))
        End Try
    End Sub

    ''' <summary>
    ''' Seeds a rental house and a customer, then signs a deal through the dialog. The failure paths
    ''' are checked first, then the stored deal row, the updated house row and the contract view.
    ''' </summary>
    Private Sub 签约(编号 As String, 客户 As String, 合同 As String, 成交时间 As Date)
        查询("insert into house(房源编号,物业名称,房源类型,业主姓名) values(@p0,@p1,'出租',@p2)", 编号, "物业" & 编号, "业主" & 编号)
        查询("insert into house_kehu(客户编号,客户姓名,联系手机,联系电话,联系地址) values(@p0,@p1,'13900000000','02100000000',@p2)", 客户, "姓名" & 编号, "地址" & 编号)
        Dim f As 楼盘成交 = 打开("楼盘成交")
        ' Searching by the unique number and clicking its row is needed both before and after
        ' signing, because the buttons' enabled state follows the selected row.
        Dim 选中 = Sub()
                     f.TextBoxX1.Text = 编号
                     f.ButtonX3.PerformClick()
                     Assert.Equal(1, f.DataGridViewX1.Rows.Count)
                     点行(f.DataGridViewX1, "房源编号", 编号)
                 End Sub
        执行(Sub()
               选中()
               Assert.StartsWith("房源类型： 出租", f.TextBoxX2.Text)
               Assert.Equal({True, False}, {f.ButtonX1.Enabled, f.ButtonX2.Enabled})  '未成交
           End Sub)

        Dim d = 对话框(Of 成交对话框)(Sub() f.ButtonX1.PerformClick())
        ' The dialog is filled from the selected house, and the rental type shows the price unit
        ' 元/月.
        Assert.Equal({编号, "物业" & 编号, "业主" & 编号, "元/月"}, 取值(Function() {d.TextBoxX1.Text, d.TextBoxX2.Text, d.TextBoxX3.Text, d.LabelX21.Text}))
        Assert.Equal("检索不到该数据", 消息于(Sub()
                                         d.ComboBoxEx2.Text = "无" & 客户
                                         d.ButtonX2.PerformClick()
                                     End Sub))
        执行(Sub()
               d.ComboBoxEx2.Text = 客户
               d.ButtonX2.PerformClick()
               Assert.Equal({"姓名" & 编号, "13900000000", "02100000000", "地址" & 编号}, {d.TextBoxX6.Text, d.TextBoxX7.Text, d.TextBoxX8.Text, d.TextBoxX9.Text})
               d.TextBoxX10.Text = 合同
               d.TextBoxX13.Text = "5000"
               ' Index 2 is the payment method that is later stored as 现金.
               d.ComboBoxEx1.SelectedIndex = 2
               d.DateTimeInput2.Value = 成交时间
               d.DateTimeInput1.Value = New Date(2011, 5, 6)
               '佣金总额 = 客户佣金 + 业主佣金，提成总额 = 佣金总额 × 提成比例 %
               d.TextBoxX15.Text = "10"
               d.TextBoxX11.Text = "300"
               d.TextBoxX12.Text = "200"
               ' 300 + 200 gives 500, and 500 × 10 / 100 gives 50.
               Assert.Equal({"500", "50"}, {d.TextBoxX14.Text, d.TextBoxX16.Text})
           End Sub)
        '未选付款方式，或成交记录存不下（交易价格过长）：不报成功，房源也不标为已成交
        Assert.Equal("请选择付款方式", 消息于(Sub()
                                          ' Index -1 clears the payment method, so the save stops
                                          ' at that check.
                                          d.ComboBoxEx1.SelectedIndex = -1
                                          d.ButtonX1.PerformClick()
                                      End Sub))
        Assert.DoesNotContain("成功", 消息于(Sub()
                                           d.ComboBoxEx1.SelectedIndex = 2
                                           ' Sixty digits, plus the unit that the save appends to
                                           ' the price (5000 is stored as 5000元/月).
                                           d.TextBoxX13.Text = New String("5"c, 60)
                                           d.ButtonX1.PerformClick()
                                       End Sub))
        ' The status still holds the value inserted at the start, so neither failed save touched
        ' the house.
        Assert.Equal("", 查询("select 房屋状态 from house where 房源编号=@p0", 编号).Rows(0)(0))
        执行(Sub() d.TextBoxX13.Text = "5000")
        ' Putting back a normal price lets the same dialog save on the third try.
        Assert.Equal("成功添加成交记录", 消息于(Sub() d.ButtonX1.PerformClick()))

        ' Single also proves the two failed attempts left no deal row behind.
        Dim 成交 = 查询("select * from house_cj where 房源编号=@p0", 编号).Rows.Cast(Of DataRow)().Single()
        For Each 列值 In {"成交类型=出租", "物业名称=物业" & 编号, "业主名称=业主" & 编号, "客户编号=" & 客户, "客户姓名=姓名" & 编号, "联系手机=13900000000",
                         "合同编号=" & 合同, "交易价格=5000元/月", "付款方式=现金", "客户佣金=300", "业主佣金=200", "佣金总额=500", "提成比例=10%", "提成总额=50", "成交员工=超级系统用户"}
            ' Each entry is split at its only = into a column name and the expected text; 提成比例 is
            ' stored with a percent sign and 交易价格 with its unit.
            Dim kv = 列值.Split("="c)
            Assert.Equal(kv(1), 成交(kv(0)))
        Next
        ' The dates are checked apart from the strings because these columns hold Date values.
        Assert.Equal({成交时间, New Date(2011, 5, 6)}, {成交("成交时间"), 成交("到期日期")})
        Dim 房 = 查询("select * from house where 房源编号=@p0", 编号).Rows(0)
        Assert.Equal({"已成交", 合同, 客户, "姓名" & 编号, 成交时间}, {房("房屋状态"), 房("成交对应合同号"), 房("客户编号"), 房("客户名称"), 房("成交时间")})

        执行(Sub()
               选中()
               Assert.Equal({False, True}, {f.ButtonX1.Enabled, f.ButtonX2.Enabled})  '已成交
           End Sub)
        ' The contract view opens modally from the grid's menu for the selected house.
        Dim 合同窗 = 对话框(Of 查看签约情况)(Sub() f.查看签约情况ToolStripMenuItem.PerformClick())
        执行(Sub()
               ' The view shows 提成比例 as 10, without the percent sign that is stored in the deal
               ' row.
               Assert.Equal({编号, 客户, "姓名" & 编号, 合同, "5000元/月", "现金", "300", "200", "500", "10", "50"},
                            {合同窗.TextBoxX1.Text, 合同窗.TextBoxX4.Text, 合同窗.TextBoxX6.Text, 合同窗.TextBoxX10.Text, 合同窗.TextBoxX13.Text, 合同窗.ComboBoxEx1.Text,
                             合同窗.TextBoxX11.Text, 合同窗.TextBoxX12.Text, 合同窗.TextBoxX14.Text, 合同窗.TextBoxX15.Text, 合同窗.TextBoxX16.Text})
               Assert.Equal(成交时间, 合同窗.DateTimeInput2.Value)
               合同窗.ButtonX1.PerformClick()
           End Sub)
    End Sub

    '搜索不到房源、表格为空时：签约和查看签约情况提示先选择行，点表头不出错
    <Fact>
    Sub 楼盘成交表格为空时提示先选择行()
        超级用户登陆()
        Dim f As 楼盘成交 = 打开("楼盘成交")
        执行(Sub()
               ' The 无 prefix on a fresh number matches no house, which leaves the grid empty.
               f.TextBoxX1.Text = "无" & 新编号()
               f.ButtonX3.PerformClick()
               Assert.Equal(0, f.DataGridViewX1.Rows.Count)
           End Sub)
        ' Messages from one block are joined with |; only two prompts are expected, so the header
        ' click below must add none and raise nothing.
        Assert.Equal("请先选择行|请先选择行", 消息于(Sub()
                                                f.ButtonX1.PerformClick()
                                                f.查看签约情况ToolStripMenuItem.PerformClick()
                                                '点表头：Windows 以行号 -1 引发 CellClick（Mono 的 OnCellClick 不接受 -1，故直接调用处理程序）
                                                GetType(楼盘成交).GetMethod("DataGridViewX1_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.DataGridViewX1, New DataGridViewCellEventArgs(1, -1)})
                                            End Sub))
    End Sub

    <Fact>
    Sub 查询成交楼盘列出日期范围内的成交并显示详情()
        超级用户登陆()
        ' The three deals share one customer, so the details shown must follow the clicked house
        ' number and not the customer.
        Dim 编号 = 新编号(), 客户 = "客" & 编号
        '同一客户的三笔成交：点哪一笔就显示哪一笔的合同
        For Each r In {({"内1", "2003-03-10 10:00:00"}), ({"内2", "2003-03-15 10:00:00"}), ({"外", "2003-04-02 10:00:00"})}
            查询("insert into house(房源编号,物业名称,业主姓名,房屋状态,成交时间,客户编号,成交对应合同号) values(@p0,@p1,@p2,'已成交',@p3,@p4,@p5)",
                 编号 & r(0), "物业" & r(0), "业主" & 编号, Date.Parse(r(1)), 客户, "合同" & r(0))
            查询("insert into house_cj(房源编号,客户编号,合同编号,交易价格,付款方式,佣金总额,提成比例,提成总额,到期日期,备注) values(@p0,@p1,@p2,@p3,'支票','900','5%','45',@p4,@p5)",
                 编号 & r(0), 客户, "合同" & r(0), r(0) & "万元", New Date(2004, 1, 2), "备注" & r(0))
        Next
        查询("insert into house_kehu(客户编号,客户姓名,联系手机,联系电话,联系地址) values(@p0,@p1,'13900000000','02100000000',@p2)", 客户, "姓名" & 编号, "地址" & 编号)
        ' The form is opened by the name 查看成交楼盘 and is of type 查询成交楼盘.
        Dim f As 查询成交楼盘 = 打开("查看成交楼盘")
        执行(Sub()
               ' The range from 1 to 31 March 2003 takes in the deals of the 10th and the 15th and
               ' leaves out the one on 2 April.
               f.DateTimeInput1.Value = New Date(2003, 3, 1)
               f.DateTimeInput2.Value = New Date(2003, 3, 31)
               f.ButtonX1.PerformClick()
               ' Deals from other tests may fall in the same range, so only membership is checked,
               ' not the full list.
               Dim 列表 = f.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("房源编号").Value.ToString()).ToList()
               Assert.Contains(编号 & "内1", 列表)
               Assert.Contains(编号 & "内2", 列表)
               Assert.DoesNotContain(编号 & "外", 列表)
               点行(f.DataGridViewX1, "房源编号", 编号 & "内2")
               ' 物业 and 业主 can only come from the house row, and the name, phones and address only
               ' from house_kehu, so all three tables are joined for the clicked deal.
               Assert.Equal({编号 & "内2", "物业内2", "业主" & 编号, 客户, "合同内2", "姓名" & 编号, "13900000000", "02100000000", "地址" & 编号},
                            {f.TextBoxX1.Text, f.TextBoxX2.Text, f.TextBoxX3.Text, f.TextBoxX4.Text, f.TextBoxX10.Text, f.TextBoxX6.Text, f.TextBoxX7.Text, f.TextBoxX8.Text, f.TextBoxX9.Text})
               Assert.Equal({"内2万元", "支票", "900", "5%", "45", "备注内2"},
                            {f.TextBoxX13.Text, f.ComboBoxEx1.Text, f.TextBoxX14.Text, f.TextBoxX15.Text, f.TextBoxX16.Text, f.TextBoxX17.Text})
               ' DateTimeInput3 holds the house's deal time with its 10:00 hour, and
               ' DateTimeInput4 holds the deal's expiry date.
               Assert.Equal({New Date(2003, 3, 15, 10, 0, 0), New Date(2004, 1, 2)}, {f.DateTimeInput3.Value, f.DateTimeInput4.Value})
           End Sub)
    End Sub
End Class
