'新建客源、编辑客源、查询客户（客源查询）
Public Class 客源Tests
    ''' <summary>
    ''' Returns every row's cell text in column 列, in display order; column 1 holds 客户编号 in these
    ''' tests.
    ''' </summary>
    Private Shared Function 列值(表 As DataGridView, 列 As Integer) As String()
        Return 表.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(列).Value.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' SingleOrDefault gives Nothing when no row has the number and throws if several do.
    ''' </summary>
    Private Shared Function 客户(编号 As String) As DataRow
        Return 查询("select * from house_kehu where 客户编号=@p0", 编号).Rows.Cast(Of DataRow)().SingleOrDefault()
    End Function

    '插入一个客户：其余下拉项为新建客源未选时写入的 请选择
    Private Shared Sub 插入客户(编号 As String, 物业 As String, 房间 As String, 面积 As String, 年份 As String, 需求 As String, 租价 As String, 购价 As String, Optional 来源 As String = "请选择")
        查询("insert into house_kehu(客户编号,来源,状态,物业名称,物业用途,物业类别,装修程度,所在区域,房屋类型,房间数量,建筑面积,建成年份,需求状态,求租价,求租说明,求购价,求购说明,客户姓名,联系手机)" &
             " values(@p0,@p1,'请选择',@p2,'请选择','请选择','请选择','请选择','请选择',@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,'13900000000')",
             编号, 来源, 物业, 房间, 面积, 年份, 需求, 租价, If(租价 = "", "", "租说明"), 购价, If(购价 = "", "", "购说明"), "客户" & 编号)
    End Sub

    <Fact>
    Sub 新建客源保存的客源同编辑客源所写并可搜到()
        超级用户登陆()
        ' The source is inserted into HOUSE_FROM so the form's source list can offer it; Finally
        ' deletes it along with the customer.
        Dim 编号 = "新客" & Guid.NewGuid().ToString("N").Substring(0, 8), 来源 = "来源" & 编号
        查询("insert into HOUSE_FROM(FORMTITEL) values(@p0)", 来源)
        Try
            Dim f As 新建客源 = 打开("新增客源")
            Assert.Equal("成功添加客源信息", 消息于(Sub()
                                               f.TextBoxX2.Text = 编号
                                               f.ComboBoxEx1.SelectedValue = 来源
                                               f.TextBoxX11.Text = "物业"
                                               f.TextBoxX4.Text = "2"
                                               f.TextBoxX5.Text = "3"
                                               f.TextBoxX6.Text = "80"
                                               f.CheckBoxX1.Checked = True
                                               f.TextBoxX16.Text = "1000"
                                               f.TextBoxX18.Text = "2000"
                                               f.TextBoxX20.Text = "近地铁"
                                               f.TextBoxX28.Text = "张三"
                                               f.TextBoxX24.Text = "139"
                                               点击(f, "保存")
                                           End Sub))
            Dim 行 = 客户(编号)
            ' Expected storage: room boxes 2 and 3 become "2→3", rent boxes 1000 and 2000 become
            ' "1000→2000", the unfilled year stays "", CheckBoxX1 alone gives "求租" with empty
            ' purchase fields, and 添加人员 is the login's 真实姓名.
            Assert.Equal({来源, "请选择", "物业", "2→3", "80", "", "求租", "1000→2000", "近地铁", "", "", "张三", "139", "超级系统用户"},
                         {"来源", "状态", "物业名称", "房间数量", "建筑面积", "建成年份", "需求状态", "求租价", "求租说明", "求购价", "求购说明", "客户姓名", "联系手机", "添加人员"}.Select(Function(列) 行(列).ToString()))
            执行(Sub() f.Close())

            '编辑客源搜到它；原样保存（update_kehu）不改变这一行
            Dim g As 编辑客源 = 打开("编辑客源")
            执行(Sub()
                   g.TextBoxX1.Text = 编号
                   g.ButtonX1.PerformClick()
               End Sub)
            ' Searching by the number must return exactly this customer.
            Assert.Equal({编号}, 取值(Function() 列值(g.DataGridViewX1, 1)))
            Assert.Equal("成功编辑客源信息", 消息于(Sub()
                                               点行(g.DataGridViewX1, 1, 编号)
                                               g.ButtonX2.PerformClick()
                                           End Sub))
            ' Saving without changes must leave every column identical to the row written by 新建客源.
            Assert.Equal(行.ItemArray, 客户(编号).ItemArray)
            执行(Sub() g.Close())
        Finally
            查询("delete from HOUSE_FROM where FORMTITEL=@p0", 来源)
            查询("delete from house_kehu where 客户编号=@p0", 编号)
        End Try
    End Sub

    <Fact>
    Sub 新建客源拒绝空客户编号()
        超级用户登陆()
        ' The number is only a space and must be rejected like an empty one; the unique property
        ' name lets the test confirm nothing was inserted.
        Dim 物业 = "无编号" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim f As 新建客源 = 打开("新增客源")
        Assert.Equal("客户编号必须填写", 消息于(Sub()
                                           f.TextBoxX2.Text = " "
                                           f.TextBoxX11.Text = 物业
                                           点击(f, "保存")
                                       End Sub))
        Assert.Empty(查询("select * from house_kehu where 物业名称=@p0", 物业).Rows)
        执行(Sub() f.Close())
    End Sub

    <Fact>
    Sub 编辑客源载入客户区间和价位锁定后保存并清空()
        超级用户登陆()
        Dim 后缀 = Guid.NewGuid().ToString("N").Substring(0, 8), 甲 = "甲" & 后缀, 乙 = "乙" & 后缀, 丙 = "丙" & 后缀, 来源 = "来源" & 后缀
        查询("insert into HOUSE_FROM(FORMTITEL) values(@p0)", 来源)
        插入客户(甲, "物业" & 后缀, "2→3", "80→120", "2000→2010", "求购", "", "100→200", 来源)
        插入客户(乙, "物业" & 后缀, "→", "→", "", "求租", "1000→2000", "")
        插入客户(丙, "物业" & 后缀, "→", "→", "", "", "", "")
        Dim f As 编辑客源 = 打开("编辑客源")
        Try
            '下拉项来自参数表，首项为 请选择
            Dim 来源项 = 取值(Function() f.ComboBoxEx1.Items.Cast(Of Object)().Select(Function(i) f.ComboBoxEx1.GetItemText(i)).ToList())
            Assert.Equal("请选择", 来源项(0))
            Assert.Contains(来源, 来源项)
            执行(Sub()
                   f.TextBoxX1.Text = "物业" & 后缀
                   f.ButtonX1.PerformClick()
               End Sub)
            ' The results are expected in reverse insertion order, 丙 first.
            Assert.Equal({丙, 乙, 甲}, 取值(Function() 列值(f.DataGridViewX1, 1)))

            ' Six range boxes: rooms from and to, area from and to, year from and to; 甲's "2→3",
            ' "80→120" and "2000→2010" fill all six.
            Dim 区间 = Function() {f.TextBoxX4, f.TextBoxX5, f.TextBoxX6, f.TextBoxX7, f.TextBoxX8, f.TextBoxX9}.Select(Function(t) t.Text)
            ' Rent boxes (from, to, note) and purchase boxes (from, to, note).
            Dim 租 = Function() {f.TextBoxX16, f.TextBoxX18, f.TextBoxX20}
            Dim 购 = Function() {f.TextBoxX17, f.TextBoxX19, f.TextBoxX21}
            ' Counted before the row clicks; all loading and checkbox changes below must leave no
            ' extra connection open.
            Dim 连接数 = 开着的连接数(True)
            执行(Sub()
                   点行(f.DataGridViewX1, 1, 甲)
                   Assert.Equal((甲, 来源, False, True), (f.TextBoxX2.Text, f.ComboBoxEx1.Text, f.CheckBoxX1.Checked, f.CheckBoxX2.Checked))
                   Assert.Equal({"2", "3", "80", "120", "2000", "2010"}, 区间())
                   Assert.Equal({"100", "200", "购说明"}, 购().Select(Function(t) t.Text))
                   ' For a 求购 customer the rent boxes are locked and the purchase boxes editable.
                   Assert.True(租().All(Function(t) t.ReadOnly) And Not 购().Any(Function(t) t.ReadOnly))

                   '空区间、空需求状态不留上一个客户的值
                   点行(f.DataGridViewX1, 1, 丙)
                   ' 丙's "→" ranges and empty year must replace every value loaded for 甲 with "".
                   Assert.Equal({"", "", "", "", "", ""}, 区间())
                   Assert.True(Not f.CheckBoxX2.Checked And 购().All(Function(t) t.ReadOnly And t.Text = ""))

                   点行(f.DataGridViewX1, 1, 乙)
                   ' 乙's stored source "请选择" shows as the combo text.
                   Assert.Equal((乙, "请选择", True, False), (f.TextBoxX2.Text, f.ComboBoxEx1.Text, f.CheckBoxX1.Checked, f.CheckBoxX2.Checked))
                   Assert.Equal({"1000", "2000", "租说明"}, 租().Select(Function(t) t.Text))
                   Assert.True(购().All(Function(t) t.ReadOnly And t.Text = ""))

                   '勾选求购放开购价；取消求租清空并锁定租价
                   f.CheckBoxX2.Checked = True
                   ' Checking 求购 must unlock the purchase boxes, which 乙 loaded locked and empty.
                   Assert.False(购().Any(Function(t) t.ReadOnly))
                   f.TextBoxX17.Text = "300"
                   f.TextBoxX19.Text = "400"
                   f.TextBoxX21.Text = "改购"
                   f.CheckBoxX1.Checked = False
                   ' Unchecking 求租 must both empty and lock the rent boxes.
                   Assert.True(租().All(Function(t) t.ReadOnly And t.Text = ""))
                   f.TextBoxX4.Text = "4"
                   f.ComboBoxEx1.SelectedValue = 来源
                   '像按方向键那样移到甲那一行（不引发 CellClick）：保存仍写给载入的乙
                   f.DataGridViewX1.CurrentCell = f.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value.ToString() = 甲).Cells(1)
               End Sub)
            Assert.Equal(连接数, 开着的连接数())
            Assert.Equal("成功编辑客源信息", 消息于(Sub() 点击(f, "保存")))
            Dim 行 = 客户(乙)
            ' Room boxes "4" and "" store "4", while both area boxes empty store "→"; rent columns
            ' become empty, 求购 replaces 求租, and the purchase price is joined as "300→400".
            Assert.Equal({来源, "4", "→", "", "求购", "", "", "300→400", "改购"},
                         {"来源", "房间数量", "建筑面积", "建成年份", "需求状态", "求租价", "求租说明", "求购价", "求购说明"}.Select(Function(列) 行(列).ToString()))
            ' 甲, made current without CellClick, keeps its own 需求状态.
            Assert.Equal("求购", 客户(甲)("需求状态"))
            '保存后表单清空
            执行(Sub()
                   Assert.Equal({"", "", "", "", "", ""}, 区间())
                   ' After saving, the form is reset: source back to index 0, 求购 unchecked,
                   ' Command1 emptied.
                   Assert.Equal(("", 0, False, ""), (f.TextBoxX2.Text, f.ComboBoxEx1.SelectedIndex, f.CheckBoxX2.Checked, f.Command1.Text))
               End Sub)
        Finally
            执行(Sub() f.Close())
            查询("delete from HOUSE_FROM where FORMTITEL=@p0", 来源)
            查询("delete from house_kehu where 客户编号 in (@p0, @p1, @p2)", 甲, 乙, 丙)
        End Try
    End Sub

    <Fact>
    Sub 编辑客源确认后才删除客户()
        超级用户登陆()
        Dim 编号 = "删客" & Guid.NewGuid().ToString("N").Substring(0, 8)
        插入客户(编号, "物业", "→", "→", "", "求租", "1→2", "")
        Dim f As 编辑客源 = 打开("编辑客源")
        执行(Sub()
               f.TextBoxX1.Text = 编号
               f.ButtonX1.PerformClick()
               点行(f.DataGridViewX1, 1, 编号)
           End Sub)
        Try
            回答 = DialogResult.No
            ' Answering No shows only the confirmation, and the row must remain.
            Assert.Equal("请确认是否删除该客户信息", 消息于(Sub() 点击(f, "删除选择行")))
            Assert.NotNull(客户(编号))
        Finally
            回答 = DialogResult.Yes
        End Try
        ' Answering Yes shows both the confirmation and the success message, joined by "|" in the
        ' expected text, and deletes the row.
        Assert.Equal("请确认是否删除该客户信息|成功删除客户信息", 消息于(Sub() 点击(f, "删除选择行")))
        Assert.Null(客户(编号))
        '再搜这个客户已搜不到，表格为空
        Assert.Equal("请先选择行", 消息于(Sub()
                                        f.ButtonX1.PerformClick()
                                        点击(f, "删除选择行")
                                    End Sub))
        执行(Sub() f.Close())
    End Sub

    <Fact>
    Sub 查询客户三种查法详情和凭登陆密码查看联系方式()
        ' Prefixes run against insertion order, Z for the first customer and A for the second, so
        ' the two expected result orders tell a sort by number from a sort by insertion.
        Dim 后缀 = Guid.NewGuid().ToString("N").Substring(0, 8), 用户 = "查客" & 后缀, 先 = "Z" & 后缀, 后 = "A" & 后缀
        查询("insert into users(login_name,login_password,login_username,login_quanxian) values(@p0,@p1,'查客员',@p2)",
             用户, 索唐加密.mySHA("密码1"), "N,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,n,n,n,Y,n,Y,Y")
        插入客户(先, "物业" & 后缀, "2→3", "→", "", "求租", "1000→2000", "")
        插入客户(后, "物业" & 后缀, "→", "→", "", "求购", "", "5→6")
        Try
            ' This ordinary user, stored with a mySHA hash, is expected to log in with no message,
            ' unlike the super user's success message.
            Assert.Equal("", 登陆(用户, "密码1"))
            Dim f As 查询客户 = 打开("客源查询")
            Dim 查 = Function(关键字 As String, 按编号 As Boolean) 取值(Function()
                                                                   f.TextBoxX1.Text = 关键字
                                                                   f.CheckBoxX1.Checked = 按编号
                                                                   f.CheckBoxX3.Checked = Not 按编号
                                                                   f.ButtonX1.PerformClick()
                                                                   Return 列值(f.DataGridViewX1, 1)
                                                               End Function)
            ' An empty keyword must list at least both inserted customers.
            Assert.Superset(New HashSet(Of String)({先, 后}), New HashSet(Of String)(查("", True)))
            Assert.Equal({先, 后}, 查("物业" & 后缀, True))
            ' Searching the same keyword with CheckBoxX3 instead of CheckBoxX1 returns the two
            ' customers in the opposite order.
            Assert.Equal({后, 先}, 查("物业" & 后缀, False))

            执行(Sub()
                   点行(f.DataGridViewX1, 1, 先)
                   f.TabControl1.SelectedTab = f.TabItem2
               End Sub)
            ' The details tab shows the selected customer's number, demand prices and contact
            ' text, with the contact box hidden.
            Assert.Contains("客户编号：" & 先, 取值(Function() f.TextBoxX2.Text))
            Assert.Contains("求租价：1000→2000", 取值(Function() f.TextBoxX4.Text))
            Assert.Contains("客户姓名：客户" & 先, 取值(Function() f.TextBoxX3.Text))
            Assert.False(取值(Function() f.TextBoxX3.Visible))
            ' A wrong login password leaves the contact box hidden.
            Assert.Equal("密码输入错误。无法继续查看", 消息于(Sub()
                                                     f.TextBoxX6.Text = "密码2"
                                                     f.ButtonX2.PerformClick()
                                                 End Sub))
            Assert.False(取值(Function() f.TextBoxX3.Visible))
            ' The user's own login password reveals the contact box and hides the button, without
            ' any message.
            Assert.Equal("", 消息于(Sub()
                                    f.TextBoxX6.Text = "密码1"
                                    f.ButtonX2.PerformClick()
                                End Sub))
            Assert.Equal((True, False), 取值(Function() (f.TextBoxX3.Visible, f.ButtonX2.Visible)))
            执行(Sub() f.Close())
        Finally
            超级用户登陆()
            查询("delete from users where login_name=@p0", 用户)
            查询("delete from house_kehu where 客户编号 in (@p0, @p1)", 先, 后)
        End Try
    End Sub
End Class
