Imports System.Reflection

''' <summary>
''' Tests for adding, editing, deleting and searching houses. The two tables above map house columns
''' to same-named controls on both 新增房源 and 编辑房源, and map each combo to the lookup table and column
''' that supply its items.
''' </summary>
Public Class 房源Tests
    '房源的列 → 新增房源和编辑房源上同名的控件
    Private Shared ReadOnly 文字框 As New Dictionary(Of String, String) From {
        {"房源编号", "TextBoxX9"}, {"物业名称", "TextBoxX21"}, {"建房年代", "TextBoxX10"}, {"房屋面积", "TextBoxX13"},
        {"所在楼层", "TextBoxX16"}, {"楼层总数", "TextBoxX23"}, {"房屋价格", "TextBoxX22"}, {"具体地址", "TextBoxX11"},
        {"配备设施", "TextBoxX12"}, {"房源详情", "TextBoxX2"}, {"业主姓名", "TextBoxX25"}, {"业主电话", "TextBoxX26"},
        {"业主手机", "TextBoxX27"}, {"业主说明", "TextBoxX28"}}
    '房源的列 → 下拉框、它的查找表和表中的列
    Private Shared ReadOnly 下拉框 As String(,) = {
        {"房屋来源", "ComboBoxEx1", "HOUSE_FROM", "FORMTITEL"}, {"房屋状态", "ComboBoxEx2", "house_zt", "zt_title"},
        {"所在城区", "ComboBoxEx3", "house_qy", "qy_title"}, {"户型", "ComboBoxEx4", "house_hx", "hx_title"},
        {"房屋类型", "ComboBoxEx5", "house_lx", "house_lxt"}, {"装修标准", "ComboBoxEx6", "house_zx", "zx_title"},
        {"产权", "ComboBoxEx7", "house_cq", "cq_title"}}

    ''' <summary>
    ''' 房 plus the first 8 of the 32 hex digits of a new Guid gives a house number that no other
    ''' test uses; it is Friend so 成交Tests can import it.
    ''' </summary>
    Friend Shared Function 新编号() As String
        Return "房" & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' Find also searches nested containers, and Single throws if the name is missing or found
    ''' twice. Returning Object makes callers use late binding for Text, SelectedValue and ReadOnly.
    ''' </summary>
    Private Shared Function 控件(窗口 As Form, 名称 As String) As Object
        Return 窗口.Controls.Find(名称, True).Single()
    End Function

    ''' <summary>
    ''' SingleOrDefault gives Nothing once the house is deleted, which the delete test relies on,
    ''' and it throws on duplicate numbers.
    ''' </summary>
    Private Shared Function 房源(编号 As String) As DataRow
        Return 查询("select * from house where 房源编号=@p0", 编号).Rows.Cast(Of DataRow)().SingleOrDefault()
    End Function

    <Fact>
    Sub 新增房源保存的房源在编辑房源中查到并载入每一项()
        超级用户登陆()
        Dim 编号 = 新编号()
        ' 房源编号 gets the bare number and every other text column gets its own name plus the number,
        ' so each saved value can be traced back to its column.
        Dim 值 = 文字框.Keys.ToDictionary(Function(k) k, Function(k) If(k = "房源编号", 编号, k & 编号))
        ' Each combo value is first inserted into its lookup table, otherwise SelectedValue would
        ' have no item to pick; the Finally block removes these rows again.
        For i = 0 To 下拉框.GetLength(0) - 1
            值(下拉框(i, 0)) = 下拉框(i, 0) & 编号
            查询("insert into " & 下拉框(i, 2) & "(" & 下拉框(i, 3) & ") values(@p0)", 值(下拉框(i, 0)))
        Next
        ' Same order as the price boxes filled below: rent unit, total and floor price, then the
        ' three sale prices.
        Dim 价格 = {"租单价", "租总价", "租底价", "售单价", "售总价", "售底价"}
        Try
            ' Everything after the lookup inserts is inside Try, so the lookup rows are removed
            ' even when an assertion fails.
            Dim f As 新增房源 = 打开("新增房源")
            Assert.Equal("成功添加房源信息", 消息于(Sub()
                                               For Each k In 文字框.Keys : 控件(f, 文字框(k)).Text = 值(k) : Next
                                               For i = 0 To 下拉框.GetLength(0) - 1 : 控件(f, 下拉框(i, 1)).SelectedValue = 值(下拉框(i, 0)) : Next
                                               f.f1.Text = "3" : f.f2.Text = "2" : f.f3.Text = "1"
                                               单击(f.CheckBoxX3)
                                               ' CheckBoxX3 (租售) was just ticked, which leaves all
                                               ' six price boxes writable; Zip pairs TextBoxX17, 18
                                               ' and 14 with the rent columns and 19, 20 and 15
                                               ' with the sale columns.
                                               For Each t In {f.TextBoxX17, f.TextBoxX18, f.TextBoxX14, f.TextBoxX19, f.TextBoxX20, f.TextBoxX15}.Zip(价格, Function(x, p) (x, p))
                                                   t.x.Text = t.p & 编号
                                               Next
                                               f.ButtonX2.PerformClick()
                                           End Sub))
            Dim 行 = 房源(编号)
            ' The price names are not keys of 值, so for them the expected value is rebuilt as the
            ' name plus the number.
            For Each k In 值.Keys.Concat(价格)
                Assert.Equal(If(值.ContainsKey(k), 值(k), k & 编号), 行(k))
            Next
            ' 房型结构 combines the three counts as 3房2厅1卫, and ticking 租售 stores that type.
            Assert.Equal({"3", "2", "1", "3房2厅1卫", "租售"}, {行("房"), 行("厅"), 行("卫"), 行("房型结构"), 行("房源类型")})
            ' The adder column takes the logged-in user's real name.
            Assert.Equal(取值(Function() 登陆用户记录.真实姓名), 行("添加人员"))

            ' 编辑房源 shows the loaded prices in other boxes (TextBoxX8, 7 and 4 for rent, 6, 5 and 3
            ' for sale) and marks 租售 with CheckBoxX4.
            Dim e As 编辑房源 = 打开("编辑房源")
            执行(Sub()
                   e.TextBoxX1.Text = 编号
                   e.ButtonX1.PerformClick()
                   Assert.Equal(1, e.DataGridViewX1.Rows.Count)
                   点行(e.DataGridViewX1, "房源编号", 编号)
                   For Each k In 文字框.Keys : Assert.Equal(值(k), 控件(e, 文字框(k)).Text) : Next
                   For i = 0 To 下拉框.GetLength(0) - 1 : Assert.Equal(值(下拉框(i, 0)), 控件(e, 下拉框(i, 1)).SelectedValue) : Next
                   Assert.Equal({"3", "2", "1"}, {e.f1.Text, e.f2.Text, e.f3.Text})
                   Assert.True(e.CheckBoxX4.Checked)
                   Assert.Equal(价格.Select(Function(p) p & 编号), {e.TextBoxX8.Text, e.TextBoxX7.Text, e.TextBoxX4.Text, e.TextBoxX6.Text, e.TextBoxX5.Text, e.TextBoxX3.Text})
               End Sub)
        Finally
            ' Only the lookup rows are removed; the house row stays, since its number is unique.
            For i = 0 To 下拉框.GetLength(0) - 1
                查询("delete from " & 下拉框(i, 2) & " where " & 下拉框(i, 3) & "=@p0", 值(下拉框(i, 0)))
            Next
        End Try
    End Sub

    <Fact>
    Sub 新增房源拒绝空房源编号()
        超级用户登陆()
        Dim 名称 = 新编号()
        Dim f As 新增房源 = 打开("新增房源")
        Assert.Equal("房源编号必须填写", 消息于(Sub()
                                           ' A number made only of spaces counts as empty.
                                           f.TextBoxX9.Text = "  "
                                           f.TextBoxX21.Text = 名称
                                           f.ButtonX2.PerformClick()
                                       End Sub))
        ' The property name is a fresh value, so finding no row with it means nothing was saved.
        Assert.Equal(0, 查询("select * from house where 物业名称=@p0", 名称).Rows.Count)
    End Sub

    '单击房源类型后价格框的锁定：出租 锁售价，出售 锁租价，租售 全开，不修改（编辑房源）全锁；锁定的价格被清空
    <Theory>
    <InlineData("新增房源", "CheckBoxX1", False, True)>
    <InlineData("新增房源", "CheckBoxX2", True, False)>
    <InlineData("新增房源", "CheckBoxX3", False, False)>
    <InlineData("编辑房源", "CheckBoxX1", False, True)>
    <InlineData("编辑房源", "CheckBoxX2", True, False)>
    <InlineData("编辑房源", "CheckBoxX3", False, False)>
    <InlineData("编辑房源", "CheckBoxX7", True, True)>
    Sub 价格框按房源类型锁定(窗口 As String, 类型 As String, 租锁定 As Boolean, 售锁定 As Boolean)
        超级用户登陆()
        ' Each case opens its own window by name and only reads the lock state, so no rows are
        ' needed.
        Dim f = 打开(窗口)
        执行(Sub()
               Dim 租 = {"TextBoxX17", "TextBoxX18", "TextBoxX14"}.Select(Function(n) 控件(f, n)).ToArray()
               Dim 售 = {"TextBoxX19", "TextBoxX20", "TextBoxX15"}.Select(Function(n) 控件(f, n)).ToArray()
               单击(控件(f, If(类型 = "CheckBoxX1", "CheckBoxX3", "CheckBoxX1")))
               ' The click just before selects a different type (CheckBoxX3 before CheckBoxX1,
               ' CheckBoxX1 otherwise), so the click on 类型 is a real change. Setting Text works
               ' even on read-only boxes, so all six get 9 and any clearing shows.
               For Each t In 租.Concat(售) : t.Text = "9" : Next
               单击(控件(f, 类型))
               For Each t In 租 : Assert.Equal(租锁定, t.ReadOnly) : Next
               For Each t In 售 : Assert.Equal(售锁定, t.ReadOnly) : Next
               ' For CheckBoxX7 only the locking is checked, not the contents.
               If 类型 <> "CheckBoxX7" Then
                   For Each t In 租.Concat(售).Where(Function(x) x.ReadOnly) : Assert.Equal("", t.Text) : Next
               End If
           End Sub)
    End Sub

    '点行载入当前价格：出租 锁住售价框，之后点 出售 或 租售 的房源，售价框又可改；点行不留下开着的连接
    <Fact>
    Sub 编辑房源点行后售价框随房源类型解锁()
        超级用户登陆()
        ' Three houses share one prefix, one for each type, and each has the sale unit price 8.
        Dim 编号 = 新编号()
        For Each 类型 In {"出租", "出售", "租售"}
            查询("insert into house(房源编号,房源类型,售单价) values(@p0,@p1,'8')", 编号 & 类型, 类型)
        Next
        Dim e As 编辑房源 = 打开("编辑房源")
        Dim 连接数 = 开着的连接数(True)
        执行(Sub()
               e.TextBoxX1.Text = 编号
               e.ButtonX1.PerformClick()
               ' Each pass clicks the rental row first so the sale boxes start locked, then checks
               ' that the other type unlocks them.
               For Each 类型 In {"出售", "租售"}
                   点行(e.DataGridViewX1, "房源编号", 编号 & "出租")
                   Assert.True(e.TextBoxX6.ReadOnly)
                   点行(e.DataGridViewX1, "房源编号", 编号 & 类型)
                   ' TextBoxX3, 5 and 6 are the sale boxes, and TextBoxX6 shows the unit price 8.
                   Assert.Equal({False, False, False, "8"}, {e.TextBoxX3.ReadOnly, e.TextBoxX5.ReadOnly, e.TextBoxX6.ReadOnly, e.TextBoxX6.Text})
               Next
           End Sub)
        Assert.Equal(连接数, 开着的连接数())
    End Sub

    <Fact>
    Sub 编辑房源保存保留类型或改为新类型和价格()
        超级用户登陆()
        Dim 编号 = 新编号()
        查询("insert into house(房源编号,房源类型,租单价,租总价,租底价,房,厅,卫) values(@p0,'出租','10','1000','900','1','1','1')", 编号)
        Dim e As 编辑房源 = 打开("编辑房源")
        Assert.Equal("成功保存房源信息", 消息于(Sub()
                                           e.TextBoxX1.Text = 编号
                                           e.ButtonX1.PerformClick()
                                           点行(e.DataGridViewX1, "房源编号", 编号)
                                           ' A loaded house starts with CheckBoxX7 ticked, which
                                           ' keeps its stored type.
                                           Assert.True(e.CheckBoxX7.Checked)
                                           e.f1.Text = "3" : e.f2.Text = "2" : e.f3.Text = "1" : e.TextBoxX16.Text = "7"
                                           e.ButtonX2.PerformClick()
                                       End Sub))
        Dim 行 = 房源(编号)
        Assert.Equal({"3", "2", "1", "3房2厅1卫", "7"}, {行("房"), 行("厅"), 行("卫"), 行("房型结构"), 行("所在楼层")})
        ' The type and the rent prices are unchanged because the kept type is not rewritten.
        Assert.Equal({"出租", "10", "1000", "900"}, {行("房源类型"), 行("租单价"), 行("租总价"), 行("租底价")})

        Assert.Equal("成功保存房源信息", 消息于(Sub()
                                           点行(e.DataGridViewX1, "房源编号", 编号)
                                           ' The second click reloads the values written by the
                                           ' first save.
                                           Assert.Equal({"3", "2", "1"}, {e.f1.Text, e.f2.Text, e.f3.Text})
                                           单击(e.CheckBoxX2)
                                           e.TextBoxX19.Text = "500" : e.TextBoxX20.Text = "60" : e.TextBoxX15.Text = "55"
                                           e.ButtonX2.PerformClick()
                                       End Sub))
        行 = 房源(编号)
        ' Switching to 出售 (CheckBoxX2) stores the new sale prices and empties the three rent
        ' columns.
        Assert.Equal({"出售", "500", "60", "55", "", "", ""}, {行("房源类型"), 行("售单价"), 行("售总价"), 行("售底价"), 行("租单价"), 行("租总价"), 行("租底价")})
        ' Fields that were not retyped keep the values loaded from the row.
        Assert.Equal("2", 行("厅"))
    End Sub

    <Fact>
    Sub 编辑房源删除前须确认()
        超级用户登陆()
        Dim 编号 = 新编号()
        查询("insert into house(房源编号,房源类型) values(@p0,'出售')", 编号)
        Dim e As 编辑房源 = 打开("编辑房源")
        ' With no row selected, the delete button only prompts.
        Assert.Equal("请选择要删除的条目", 消息于(Sub() e.ButtonX3.PerformClick()))
        执行(Sub()
               e.TextBoxX1.Text = 编号
               e.ButtonX1.PerformClick()
               点行(e.DataGridViewX1, "房源编号", 编号)
           End Sub)
        回答 = DialogResult.No
        Try
            ' Answering No shows just the confirmation; Finally sets the answer back to Yes for
            ' the steps that follow.
            Assert.Equal("请确认是否删除该房源信息", 消息于(Sub() e.ButtonX3.PerformClick()))
        Finally
            回答 = DialogResult.Yes
        End Try
        Assert.NotNull(房源(编号))
        ' Both messages appear in order, joined with |.
        Assert.Equal("请确认是否删除该房源信息|成功删除房源", 消息于(Sub() e.ButtonX3.PerformClick()))
        Assert.Null(房源(编号))
        ' The grid is reloaded after the deletion and no longer lists the house.
        Assert.Equal(0, 取值(Function() e.DataGridViewX1.Rows.Count))
    End Sub

    <Fact>
    Sub 房源查询列出全部或按三种顺序查关键字()
        超级用户登陆()
        ' The keyword goes into both 房源编号 and 房源详情, so only these three rows match it.
        Dim 词 = 新编号()
        '录入顺序 C、A、B；楼层 2、3、1
        For Each r In {({"C", "2"}), ({"A", "3"}), ({"B", "1"})}
            查询("insert into house(房源编号,所在楼层,房源详情) values(@p0,@p1,@p2)", 词 & r(0), r(1), "详情" & 词)
        Next
        Dim f As 房源查询 = 打开("房源查询")
        ' Clicks the search mode, searches for the keyword and returns each 房源编号 with the keyword
        ' removed, so 词 & "C" gives "C".
        Dim 列表 = Function(方式 As String, 关键字 As String) 取值(Function()
                                                               单击(控件(f, 方式))
                                                               f.TextBoxX1.Text = 关键字
                                                               f.ButtonX1.PerformClick()
                                                               Return f.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("房源编号").Value.ToString().Replace(词, "")).ToArray()
                                                           End Function)
        ' The inserts give three distinct orders: CheckBoxX1 sorts by number descending (C, B, A),
        ' CheckBoxX2 by floor descending (3, 2, 1 gives A, C, B), and CheckBoxX3 newest first (B,
        ' A, C).
        Assert.Equal({"C", "B", "A"}, 列表("CheckBoxX1", 词))
        Assert.Equal({"A", "C", "B"}, 列表("CheckBoxX2", 词))
        Assert.Equal({"B", "A", "C"}, 列表("CheckBoxX3", 词))
        ' An empty keyword in the first mode lists every house.
        Assert.Equal(查询("select id from house").Rows.Count, 列表("CheckBoxX1", "").Length)
    End Sub

    <Fact>
    Sub 房源查询的业主信息输入登陆密码后才显示()
        ' The permission string is N followed by seventeen Y, eighteen entries in all, and the
        ' password is stored in the hashed form that the program's login checks.
        Dim 用户 = 新编号(), 密码 = "密" & 用户
        查询("insert into users(login_name,login_password,login_username,login_quanxian) values(@p0,@p1,@p0,@p2)",
             用户, 取值(Function() 索唐加密.mySHA(密码)), "N" & String.Concat(Enumerable.Repeat(",Y", 17)))
        查询("insert into house(房源编号,房源类型,租单价,业主姓名) values(@p0,'出租','35',@p1)", 用户, "业主" & 用户)
        Try
            ' 登陆 returns an empty string on success and the error text otherwise.
            Assert.Equal("", 登陆(用户, 密码))
            Dim f As 房源查询 = 打开("房源查询")
            执行(Sub()
                   f.TextBoxX1.Text = 用户
                   f.ButtonX1.PerformClick()
                   点行(f.DataGridViewX1, "房源编号", 用户)
                   Assert.StartsWith("房源类型： 出租", f.TextBoxX2.Text)
                   点击(f, "房源保密信息")
                   ' After the menu click only the password box is visible, and the owner details
                   ' stay hidden.
                   Assert.Equal({True, False}, {f.TextBoxX4.Visible, f.TextBoxX3.Visible})
               End Sub)
            Dim 连接数 = 开着的连接数(True)
            Assert.Equal("密码输入错误。无法继续查看", 消息于(Sub()
                                                      f.TextBoxX4.Text = "错" & 密码
                                                      f.ButtonX2.PerformClick()
                                                  End Sub))
            ' A wrong password leaves the details hidden.
            Assert.False(取值(Function() f.TextBoxX3.Visible))
            执行(Sub()
                   f.TextBoxX4.Text = 密码
                   f.ButtonX2.PerformClick()
                   Assert.Equal({False, True}, {f.TextBoxX4.Visible, f.TextBoxX3.Visible})
                   Assert.Contains("业主姓名： 业主" & 用户, f.TextBoxX3.Text)
                   ' The details include the owner name and the rent price inserted above.
                   Assert.Contains("租 单 价： 35", f.TextBoxX3.Text)
                   Assert.Equal(连接数, 开着的连接数())
                   '第 1800 次计时后重新隐藏
                   Assert.True(f.Timer1.Enabled)
                   ' Setting the private static counter to 1799 makes the next tick the 1800th;
                   ' calling the protected OnTick raises Tick once without waiting for the timer.
                   GetType(房源查询).GetField("timeS", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, 1799)
                   GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Timer1, {EventArgs.Empty})
                   ' On that tick the details are hidden, the password box comes back and the
                   ' timer stops.
                   Assert.Equal({True, False, False}, {f.TextBoxX4.Visible, f.TextBoxX3.Visible, f.Timer1.Enabled})
                   ' The flag for showing secret details is set back to 0.
                   Assert.Equal("0", 登陆用户记录.保密信息)
               End Sub)
        Finally
            超级用户登陆()
            查询("delete from users where login_name=@p0", 用户)
        End Try
    End Sub
End Class
