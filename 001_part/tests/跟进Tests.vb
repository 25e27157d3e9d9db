'客户跟进管理（进度查询管理）、增加客户跟进记录、详细跟进内容
Public Class 跟进Tests
    ''' <summary>
    ''' Column 3 of the follow-up grid, sorted so the assertions do not depend on the grid's order.
    ''' </summary>
    Private Shared Function 跟进内容(f As 客户跟进管理) As String()
        Return 取值(Function() f.DataGridViewX2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(3).Value.ToString()).OrderBy(Function(s) s).ToArray())
    End Function

    Private Shared Function 跟进(编号 As String) As DataRow()
        Return 查询("select * from house_khgj where 对应客户编号=@p0 order by 跟进内容", 编号).Rows.Cast(Of DataRow)().ToArray()
    End Function

    '准备一个客户和它的跟进记录（另有一条别的客户的），打开跟进管理，搜出并点这个客户
    Private Shared Function 打开客户(编号 As String, ParamArray 内容() As String) As 客户跟进管理
        查询("insert into house_kehu(客户编号,物业名称,需求状态,求租价,客户姓名) values(@p0,'跟进物业','求租','1→2',@p1)", 编号, "客户" & 编号)
        ' Adds one extra row under the number "别人" & 编号. The tests can then show that only this
        ' customer's follow-ups are listed. The fixed timestamp lets a later test check that the
        ' time is unchanged.
        For Each 项 In 内容.Concat({"别人的"})
            查询("insert into house_khgj(对应客户编号,跟进时间,跟进人员,跟进方式,跟进内容,跟进状态,是否提醒) values(@p0,'2024-05-06 07:08:09','某人','电话',@p1,'跟进中','False')",
                 If(项 = "别人的", "别人" & 编号, 编号), 项)
        Next
        ' Searches by number and clicks the customer's row; that click is what fills the follow-up
        ' grid.
        Dim f As 客户跟进管理 = 打开("进度查询管理")
        执行(Sub()
               f.TextBoxX1.Text = 编号
               f.ButtonX1.PerformClick()
               点行(f.DataGridViewX1, 1, 编号)
           End Sub)
        Return f
    End Function

    ''' <summary>
    ''' Deletes both numbers' follow-ups, so the extra "别人的" row is removed as well.
    ''' </summary>
    Private Shared Sub 清除(编号 As String)
        查询("delete from house_khgj where 对应客户编号 in (@p0, @p1)", 编号, "别人" & 编号)
        查询("delete from house_kehu where 客户编号=@p0", 编号)
    End Sub

    <Fact>
    Sub 搜出客户列出它的跟进记录()
        超级用户登陆()
        Dim 编号 = "跟客" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' Here the baseline is taken before the form opens, so opening it and searching must not
        ' leave a connection open either.
        Dim 连接数 = 开着的连接数(True)
        Try
            Dim f = 打开客户(编号, "第一次", "第二次")
            Assert.Equal({编号}, 取值(Function() f.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value.ToString()).ToArray()))
            Assert.Equal({"第一次", "第二次"}, 跟进内容(f))
            Assert.Contains("客户编号：" & 编号, 取值(Function() f.TextBoxX4.Text))
            Assert.Contains("客户姓名：客户" & 编号, 取值(Function() f.TextBoxX3.Text))
            Assert.Equal(连接数, 开着的连接数())
            执行(Sub() f.Close())
        Finally
            清除(编号)
        End Try
    End Sub

    <Fact>
    Sub 增加跟进记录拒绝空方式和空内容()
        超级用户登陆()
        Dim 编号 = "增跟" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Try
            ' This customer has no follow-ups of its own; only the other number's row exists.
            Dim f = 打开客户(编号)
            '还没有跟进记录：删除和修改提示先选择行
            Assert.Equal("请先选择行|请先选择行", 消息于(Sub()
                                                    点击(f, "删除")
                                                    点击(f, "修改")
                                                End Sub))
            ' 取值 waits for PerformClick to return, so the new window must be shown without
            ' blocking. It is told apart from earlier windows by comparing snapshots.
            Dim 增加 = 取值(Function()
                              Dim 原有 = Application.OpenForms.OfType(Of 增加客户跟进记录)().ToList()
                              f.ButtonX2.PerformClick()
                              Return Application.OpenForms.OfType(Of 增加客户跟进记录)().Except(原有).Single()
                          End Function)
            ' The new window comes with the customer number already filled in.
            Assert.Equal(编号, 取值(Function() 增加.客户编号.Text))
            Dim 保存 = Function(方式 As String, 内容 As String) 消息于(Sub()
                                                                  增加.跟进方式.Text = 方式
                                                                  增加.跟进内容.Text = 内容
                                                                  增加.ButtonX1.PerformClick()
                                                              End Sub)
            Assert.Equal("跟进方式必须填写", 保存("", "约看房"))
            Assert.Equal("跟进内容必须填写", 保存("电话", ""))
            ' Neither validation failure wrote a row.
            Assert.Empty(跟进(编号))
            '提醒时间不是日期：存不下，不报成功，窗口留着待改
            执行(Sub() 增加.提醒时间.Text = "20241345100000")
            Assert.DoesNotContain("添加成功", 保存("电话", "约看房"))
            Assert.Empty(跟进(编号))
            Assert.True(取值(Function() 增加.Visible))
            执行(Sub() 增加.提醒时间.Text = "20090101000000")
            Assert.Equal("添加成功", 保存("电话", "约看房"))
            Dim 行 = 跟进(编号).Single()
            ' The staff field is filled with the logged-in user's name, and the status defaults to
            ' 跟进中.
            Assert.Equal({"超级系统用户", "电话", "约看房", "跟进中"}, {行("跟进人员"), 行("跟进方式"), 行("跟进内容"), 行("跟进状态")})
            ' After a successful save the window is hidden rather than closed, so it is still
            ' closed explicitly at the end.
            Assert.False(取值(Function() 增加.Visible))
            '再点这个客户，新记录在列
            执行(Sub() 点行(f.DataGridViewX1, 1, 编号))
            Assert.Equal({"约看房"}, 跟进内容(f))
            执行(Sub()
                   增加.Close()
                   f.Close()
               End Sub)
        Finally
            清除(编号)
        End Try
    End Sub

    <Fact>
    Sub 打开跟进记录设为已处理()
        超级用户登陆()
        Dim 编号 = "处理" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Try
            ' 开始 is used because the click opens a modal dialog that the message box timer does
            ' not close. 执行 would block until it closed, so the test polls for the dialog instead.
            Dim f = 打开客户(编号, "要处理的")
            开始(Sub()
                   点行(f.DataGridViewX2, 3, "要处理的")
                   点击(f, "修改")
               End Sub)
            等待(Function() 取值(Function() Application.OpenForms.OfType(Of 详细跟进内容)().Any(Function(d) d.Visible)))
            Dim 详细 = 取值(Function() Application.OpenForms.OfType(Of 详细跟进内容)().Single(Function(d) d.Visible))
            Try
                ' These expected values follow from the seeded row: method 电话, the given content,
                ' and the two checkbox states.
                Assert.Equal((编号, "电话", "要处理的", False, True), 取值(Function() (详细.客户编号.Text, 详细.跟进方式.Text, 详细.跟进内容.Text, 详细.CheckBoxX1.Checked, 详细.CheckBoxX2.Checked)))
                Assert.Equal("操作成功", 消息于(Sub()
                                               详细.CheckBoxX1.Checked = True
                                               详细.OK_Button.PerformClick()
                                           End Sub))
            Finally
                执行(Sub() 详细.Close())
            End Try
            Dim 行 = 跟进(编号).Single()
            ' The status changes to 已处理, while the seeded follow-up time stays the same.
            Assert.Equal({"已处理", "2024-05-06 07:08:09"}, {行("跟进状态"), 行("跟进时间")})
            执行(Sub() f.Close())
        Finally
            清除(编号)
        End Try
    End Sub

    <Fact>
    Sub 确认后才删除跟进记录()
        超级用户登陆()
        Dim 编号 = "删跟" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Try
            Dim f = 打开客户(编号, "留下的", "删掉的")
            执行(Sub() 点行(f.DataGridViewX2, 3, "删掉的"))
            Try
                回答 = DialogResult.No
                Assert.Equal("请确认是否删除该行信息？", 消息于(Sub() 点击(f, "删除")))
            Finally
                回答 = DialogResult.Yes
            End Try
            ' Both rows are still there after the declined confirmation.
            Assert.Equal(2, 跟进(编号).Length)
            ' The second attempt is confirmed, so both messages appear and the row is deleted.
            Assert.Equal("请确认是否删除该行信息？|删除成功", 消息于(Sub() 点击(f, "删除")))
            Assert.Equal({"留下的"}, 跟进(编号).Select(Function(r) r("跟进内容")))
            Assert.Equal({"留下的"}, 跟进内容(f))
            执行(Sub() f.Close())
        Finally
            清除(编号)
        End Try
    End Sub
End Class
