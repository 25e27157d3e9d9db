Imports DevComponents.DotNetBar

'房屋参数设定（系统设定）：十个下拉列表的列出、添加、选择、改名、删除
Public Class 系统设定Tests
    '各列表所在的页、列表框、添加框、原名框、新名框和记下所选 id 的 Command
    Private Shared Function 控件(f As 系统设定, 列表 As String) As (页 As TabControlPanel, 列表框 As ListView, 添加框 As TextBox, 原名框 As TextBox, 新名框 As TextBox, 所选 As Command)
        ' Any name not listed falls through to Case Else. The theory's "用途" row reaches the 物业用途
        ' page that way.
        Select Case 列表
            Case "来源" : Return (f.TabControlPanel1, f.ListViewEx1, f.TextBoxX1, f.TextBoxX2, f.TextBoxX3, f.来源设定)
            Case "房屋状态" : Return (f.TabControlPanel2, f.ListViewEx2, f.TextBoxX4, f.TextBoxX5, f.TextBoxX6, f.状态设定)
            Case "区域" : Return (f.TabControlPanel3, f.ListViewEx3, f.TextBoxX7, f.TextBoxX8, f.TextBoxX9, f.房屋区域)
            Case "类型" : Return (f.TabControlPanel4, f.ListViewEx4, f.TextBoxX10, f.TextBoxX11, f.TextBoxX12, f.房屋类型)
            Case "装修" : Return (f.TabControlPanel6, f.ListViewEx5, f.TextBoxX13, f.TextBoxX14, f.TextBoxX15, f.装修标准)
            Case "户型" : Return (f.TabControlPanel5, f.ListViewEx6, f.TextBoxX16, f.TextBoxX17, f.TextBoxX18, f.户型)
            Case "产权" : Return (f.TabControlPanel7, f.ListViewEx7, f.TextBoxX19, f.TextBoxX20, f.TextBoxX21, f.Command1)
            ' On this page the add, original-name and new-name boxes run in descending TextBoxX
            ' numbers.
            Case "客户状态" : Return (f.TabControlPanel8, f.ListViewEx8, f.TextBoxX24, f.TextBoxX23, f.TextBoxX22, f.客户状态)
            Case "物业类别" : Return (f.TabControlPanel9, f.ListViewEx9, f.TextBoxX27, f.TextBoxX26, f.TextBoxX25, f.物业类别)
            Case Else : Return (f.TabControlPanel10, f.ListViewEx10, f.TextBoxX30, f.TextBoxX29, f.TextBoxX28, f.物业用途)
        End Select
    End Function

    '像用户点击那样选中列表中名为 名 的一行（有的列表响应 Click，有的响应 SelectedIndexChanged）
    Private Shared Sub 选中(表 As ListView, 名 As String)
        ' Matches on the second column's text and deselects every other item, so only the named
        ' row is selected.
        For Each 项 As ListViewItem In 表.Items
            项.Selected = 项.SubItems(1).Text = 名
        Next
        单击(表)
    End Sub

    Private Shared Function 列出(表 As ListView) As List(Of String)
        Return 表.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToList()
    End Function

    '列表名也是成功消息中应有的词
    <Theory>
    <InlineData("来源", "HOUSE_FROM", "FORMTITEL", "FORMID")>
    <InlineData("房屋状态", "house_zt", "zt_title", "zt_id")>
    <InlineData("区域", "house_qy", "qy_title", "qy_id")>
    <InlineData("类型", "house_lx", "house_lxt", "house_id")>
    <InlineData("装修", "house_zx", "zx_title", "zx_id")>
    <InlineData("户型", "house_hx", "hx_title", "hx_id")>
    <InlineData("产权", "house_cq", "cq_title", "id")>
    <InlineData("客户状态", "house_kh_zt", "zt_title", "id")>
    <InlineData("物业类别", "house_class", "class_name", "classid")>
    <InlineData("用途", "house_purpose", "purpose_title", "id")>
    Sub 列表添加改名删除并重新列出(列表 As String, 表名 As String, 名称列 As String, 键列 As String)
        超级用户登陆()
        ' An eight-character GUID suffix keeps each run's names unique. All three names share it,
        ' which lets the Finally block delete them together.
        Dim 后缀 = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim 已有 = "已有" & 后缀, 名 = "新" & 后缀, 新名 = "改" & 后缀
        ' The table and column names come from InlineData and are interpolated into the SQL, while
        ' the value is passed as a parameter.
        Dim 行数 = Function(值 As String) 查询($"select * from {表名} where {名称列}=@p0", 值).Rows.Count
        查询($"insert into {表名}({名称列}) values(@p0)", 已有)
        Dim f As 系统设定 = 打开("房屋参数设定")
        ' The baseline is taken after the form has opened and after garbage collection. Matching
        ' it at the end shows that add, rename and delete left no connection open.
        Dim 连接数 = 开着的连接数(True)
        Try
            Dim c = 取值(Function() 控件(f, 列表))
            执行(Sub() f.TabControl1.SelectedTab = c.页.TabItem)
            Assert.Contains(已有, 取值(Function() 列出(c.列表框)))
            Dim 添加 = Function(值 As String) 消息于(Sub()
                                                   c.添加框.Text = 值
                                                   点击(c.页, "添加")
                                               End Sub)

            ' The table may already hold empty names, so the check is that rejecting empty input
            ' leaves this count unchanged, not that it is zero.
            Dim 空行 = 行数("")
            Assert.Equal("不能添加空记录", 添加(""))
            Assert.Equal(空行, 行数(""))
            ' A duplicate name is rejected, and exactly one row for it remains.
            Assert.Contains("已被使用", 添加(已有))
            Assert.Equal(1, 行数(已有))
            Dim 添加消息 = 添加(名)
            Assert.StartsWith("成功添加", 添加消息)
            Assert.Contains(列表, 添加消息)
            Assert.Equal(1, 行数(名))
            Assert.Contains(名, 取值(Function() 列出(c.列表框)))
            '存不下的名称：报错而不报成功，输入框留着待改
            Dim 长名 = New String("长"c, 51)
            Assert.DoesNotContain("成功", 添加(长名))
            ' After the failed save, the add box keeps the rejected text.
            Assert.Equal(长名, 取值(Function() c.添加框.Text))

            ' The key is read as text so it can be compared with the Command's Text after
            ' selection.
            Dim id = 查询($"select {键列} from {表名} where {名称列}=@p0", 名).Rows(0)(0).ToString()
            执行(Sub() 选中(c.列表框, 名))
            ' Selecting a row fills the original-name box and stores the row's key in the Command.
            Assert.Equal((名, id), 取值(Function() (c.原名框.Text, c.所选.Text)))
            ' Clicking edit with an empty new-name box is rejected, and the row is left unchanged.
            Assert.Equal("请输入新名称", 消息于(Sub() 点击(c.页, "编辑")))
            Assert.Equal(1, 行数(名))
            Assert.StartsWith("成功编辑", 消息于(Sub()
                                                 c.新名框.Text = 新名
                                                 点击(c.页, "编辑")
                                             End Sub))
            ' Looking the row up by its key proves the rename changed the same row instead of
            ' inserting a new one.
            Assert.Equal(新名, 查询($"select {名称列} from {表名} where {键列}=@p0", CInt(id)).Rows(0)(0))
            ' After a successful edit the list is reloaded and the stored key is cleared.
            Assert.Equal((True, False, ""), 取值(Function() (列出(c.列表框).Contains(新名), 列出(c.列表框).Contains(名), c.所选.Text)))
            '没选条目只填了原名：不改
            Assert.StartsWith("请先选择要编辑的", 消息于(Sub()
                                                     c.原名框.Text = 新名
                                                     c.新名框.Text = 名
                                                     点击(c.页, "编辑")
                                                 End Sub))
            ' Typing only the original name, with no stored key, changes nothing in the database.
            Assert.Equal(1, 行数(新名))

            执行(Sub() 选中(c.列表框, 新名))
            Dim 删除消息 = 消息于(Sub() 点击(c.页, "删除"))
            Assert.StartsWith("成功删除", 删除消息)
            Assert.Contains(列表, 删除消息)
            Assert.Equal(0, 行数(新名))
            ' Deleting reloads the list and clears both the original-name box and the stored key.
            Assert.Equal((False, "", ""), 取值(Function() (列出(c.列表框).Contains(新名), c.原名框.Text, c.所选.Text)))
            ' Compared with the baseline taken earlier, an equal count means none of the steps
            ' left a connection open.
            Assert.Equal(连接数, 开着的连接数())
        Finally
            执行(Sub() f.Close())
            查询($"delete from {表名} where {名称列} in (@p0, @p1, @p2)", 已有, 名, 新名)
        End Try
    End Sub

    <Fact>
    Sub 三个默认房屋状态不能删除()
        超级用户登陆()
        Dim f As 系统设定 = 打开("房屋参数设定")
        Try
            执行(Sub() f.TabControl1.SelectedTab = f.TabItem2)
            ' For each default status the delete is refused, and its row is still present
            ' afterwards.
            For Each 状态 In {"委托中", "出售中", "出租中"}
                Assert.Equal("当前选择项为默认项不得删除", 消息于(Sub()
                                                            选中(f.ListViewEx2, 状态)
                                                            ' The delete button is clicked through its field
                                                            ' here, instead of being found by its text.
                                                            f.删除状态按钮.PerformClick()
                                                        End Sub))
                Assert.Equal(1, 查询("select * from house_zt where zt_title=@p0", 状态).Rows.Count)
            Next
        Finally
            执行(Sub() f.Close())
            '程序若删掉了默认状态，补回去，免得影响别的测试
            For Each 状态 In {"委托中", "出售中", "出租中"}
                查询("insert into house_zt(zt_title) select @p0 where not exists (select * from house_zt where zt_title=@p1)", 状态, 状态)
            Next
        End Try
    End Sub
End Class
