Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

Public Class 用户Tests
    ''' <summary>
    ''' The thirteen permission boxes on the add and manage windows, in the order the tests compare
    ''' ticked sets.
    ''' </summary>
    Private Shared ReadOnly 权限框 As String() = {"CheckBoxX111", "CheckBoxX112", "CheckBoxX113", "CheckBoxX114", "CheckBoxX115", "CheckBoxX116",
        "CheckBoxX117", "CheckBoxX118", "CheckBoxX119", "CheckBoxX121", "CheckBoxX125", "CheckBoxX127", "CheckBoxX128"}

    Private Shared Function 新名() As String
        ' u plus 8 hex digits of a new Guid gives a user name that no other test uses.
        Return "u" & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function 散列(密码 As String) As String
        ' Base64 of the SHA-1 hash of the UTF-8 bytes; the tests expect the stored login_password
        ' to equal this.
        Return Convert.ToBase64String(SHA1.Create().ComputeHash(Encoding.UTF8.GetBytes(密码)))
    End Function

    Private Shared Function 用户(名 As String) As DataTable
        Return 查询("select * from users where login_name=@p0", 名)
    End Function

    '在 新增用户 窗口填写用户名、密码、真实姓名，勾选 勾选 中的权限并保存，返回弹出的消息
    Private Shared Function 添加(名 As String, 密码 As String, 姓名 As String, ParamArray 勾选() As String) As String
        ' A fresh window is opened for each call and is closed in Finally even if the save throws.
        Dim 窗口 = CType(打开("新增用户"), 添加用户)
        Try
            Return 消息于(Sub()
                           窗口.TextBoxX3.Text = 名
                           窗口.TextBoxX2.Text = 密码
                           窗口.TextBoxX1.Text = 姓名
                           For Each 框 In 权限框
                               ' Every box is set, and ticked only if it is named in 勾选, so no
                               ' tick carries over.
                               CType(窗口.Controls.Find(框, True)(0), CheckBox).Checked = 勾选.Contains(框)
                           Next
                           窗口.ButtonX1.PerformClick()
                       End Sub)
        Finally
            执行(Sub() 窗口.Close())
        End Try
    End Function

    <Fact>
    Sub 添加用户拒绝空项和超级用户名()
        超级用户登陆()
        Dim 名 = 新名()
        ' Each case is name, password, real name and expected message; the last message starts
        ' with a space.
        For Each 例 In {({名, "", "张三", "密码不能为空"}), ({"#*123@", "p1", "张三", "非法用户，用户名中不能含有符号"}),
                        ({名, "#*123@", "张三", "非法用户，密码中不能含有符号"}), ({"", "p1", "张三", "用户名不能为空"}), ({名, "p1", "", " 真实姓名不能为空"})}
            Dim 前 = 用户(例(0)).Rows.Count
            Assert.Equal(例(3), 添加(例(0), 例(1), 例(2)))
            ' The row count for that name is the same afterwards, so a rejected input writes
            ' nothing.
            Assert.Equal(前, 用户(例(0)).Rows.Count)
        Next
    End Sub

    '用 新增用户 建的用户登陆：主窗口只显示权限允许的按钮，房源查询最大化打开，姓名、时间和本机 IPv4 地址显示在主窗口
    <Fact>
    Sub 新用户按权限登陆()
        超级用户登陆()
        Dim 名 = 新名()
        Dim 勾选 = {"CheckBoxX111", "CheckBoxX112", "CheckBoxX114", "CheckBoxX116", "CheckBoxX118", "CheckBoxX125", "CheckBoxX127"}
        Assert.Equal("成功添加新用户", 添加(名, "pw" & 名, "李四" & 名, 勾选))
        Dim 行 = 用户(名).Rows(0)
        Assert.Equal(散列("pw" & 名), 行("login_password"))
        ' The string has 18 entries: positions 1 to 9 follow CheckBoxX111 to 119, 11 follows
        ' CheckBoxX121, 15 CheckBoxX125, 17 CheckBoxX127 and 18 CheckBoxX128. Position 10 is Y,
        ' and 12 to 14 and 16 are n, in both strings in this file whatever is ticked.
        Assert.Equal("Y,Y,N,Y,N,Y,N,Y,N,Y,N,n,n,n,Y,n,Y,N", 行("login_quanxian"))

        '主窗口是程序的默认实例；换一个新的，像重新启动后登陆那样
        执行(Sub() 窗体.父窗体 = Nothing)
        ' Counted before login so the grid's row count can be bounded by this value and by a count
        ' taken afterwards.
        Dim 房源数 = CInt(查询("select count(*) from house").Rows(0)(0))
        ' First throws if the host has no IPv4 address.
        Dim ip = Dns.GetHostAddresses(Dns.GetHostName()).First(Function(a) a.AddressFamily = Sockets.AddressFamily.InterNetwork).ToString()
        Try
            ' The wrong password gives 用户数据读取错误 before the right one logs in.
            Assert.Equal("用户数据读取错误", 登陆(名, "错的密码"))
            Assert.Equal("", 登陆(名, "pw" & 名))
            执行(Sub()
                   Dim 主 = 窗体.父窗体
                   ' Maps each permission box to the main-window buttons it controls; some boxes
                   ' control two buttons.
                   Dim 按钮 As New Dictionary(Of String, DevComponents.DotNetBar.ButtonItem()) From {
                       {"CheckBoxX112", {主.ButtonItem1}}, {"CheckBoxX113", {主.ButtonItem2}}, {"CheckBoxX114", {主.ButtonItem3}},
                       {"CheckBoxX115", {主.ButtonItem20, 主.ButtonItem21}}, {"CheckBoxX116", {主.ButtonItem4}}, {"CheckBoxX117", {主.ButtonItem5}},
                       {"CheckBoxX118", {主.ButtonItem6}}, {"CheckBoxX119", {主.ButtonItem17}}, {"CheckBoxX121", {主.ButtonItem9}},
                       {"CheckBoxX125", {主.ButtonItem13}}, {"CheckBoxX127", {主.ButtonItem7, 主.ButtonItem8}}, {"CheckBoxX128", {主.ButtonItem15, 主.ButtonItem16}}}
                   For Each 项 In 按钮
                       For Each b In 项.Value
                           ' A button must be visible exactly when its box was ticked; on failure
                           ' the message names the box and the button.
                           Assert.True(b.Visible = 勾选.Contains(项.Key), 项.Key & " → " & b.Text)
                       Next
                   Next
                   Assert.Equal("1", 登陆用户记录.保密信息)
                   ' Login opens exactly one 房源查询 MDI child, and it must be maximized.
                   Dim 查询窗 = 主.MdiChildren.OfType(Of 房源查询)().Single()
                   Assert.Equal(FormWindowState.Maximized, 查询窗.WindowState)
                   ' The range allows for houses inserted between the two counts.
                   Assert.InRange(CType(查询窗.DataGridViewX1.DataSource, DataTable).Rows.Count, 房源数, CInt(查询("select count(*) from house").Rows(0)(0)))
                   Assert.Equal("真实姓名:李四" & 名, 主.LabelItem15.Text)
                   Assert.Equal("用户IP:" & ip, 主.LabelItem16.Text)
                   ' The login time string is parsed back and must fall within the 30 seconds
                   ' before now.
                   Assert.InRange((Now - CDate(登陆用户记录.用户登陆时间)).TotalSeconds, 0, 30)
                   Assert.Equal("登陆时间:" & 登陆用户记录.用户登陆时间, 主.LabelItem13.Text)
               End Sub)
        Finally
            执行(Sub() 窗体.父窗体 = Nothing)
            超级用户登陆()
        End Try
        '超级用户那条路也取本机的 IPv4 地址
        Assert.Equal(ip, 登陆用户记录.登陆ip)
    End Sub

    <Fact>
    Sub 管理用户载入保存和删除()
        超级用户登陆()
        Dim 名 = 新名()
        Dim 勾选 = {"CheckBoxX112", "CheckBoxX114", "CheckBoxX117", "CheckBoxX119", "CheckBoxX125", "CheckBoxX128"}
        Assert.Equal("成功添加新用户", 添加(名, "旧密码", "王五", 勾选))
        Dim 窗口 = CType(打开("管理用户"), 管理用户)
        Try
            Dim 连接数 = 开着的连接数(True)
            执行(Sub() 窗口.ListViewEx1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = 名).Selected = True)
            Assert.Equal(连接数, 开着的连接数())
            执行(Sub()
                   Assert.Equal({名, "王五"}, {窗口.TextBoxX3.Text, 窗口.TextBoxX1.Text})
                   ' 勾选 is listed in 权限框 order, so the ticked boxes compare as an equal sequence.
                   Assert.Equal(勾选, 权限框.Where(Function(框) CType(窗口.Controls.Find(框, True)(0), CheckBox).Checked))
                   Assert.True(窗口.CheckBoxX120.Checked)
               End Sub)
            '姓名过长存不下：改不改密码都不报成功
            For Each 新密码 In {"又一个密码", ""}
                ' Run once with a new password and once without one.
                Assert.DoesNotContain("修改成功", 消息于(Sub()
                                                       窗口.TextBoxX1.Text = New String("长"c, 51)
                                                       窗口.TextBoxX2.Text = 新密码
                                                       窗口.ButtonX1.PerformClick()
                                                   End Sub))
            Next
            ' The old hash proves that the failed save with a new password did not change the
            ' password either.
            Assert.Equal(散列("旧密码"), 用户(名).Rows(0)("login_password"))
            '不填新密码：只改姓名和权限
            Assert.Equal("修改成功", 消息于(Sub()
                                          窗口.TextBoxX1.Text = "王六"
                                          窗口.CheckBoxX112.Checked = False
                                          窗口.CheckBoxX113.Checked = True
                                          窗口.ButtonX1.PerformClick()
                                      End Sub))
            Dim 行 = 用户(名).Rows(0)
            ' Skip(2) leaves the password hash, the real name and the permission string; the Cast
            ' needs all three to be strings, and the comparison expects exactly three.
            Assert.Equal({散列("旧密码"), "王六", "N,N,Y,Y,N,N,Y,N,Y,Y,N,n,n,n,Y,n,N,Y"}, 行.ItemArray.Skip(2).Cast(Of String)())
            '填了新密码：一并改密码
            Assert.Equal("修改成功", 消息于(Sub()
                                          窗口.TextBoxX2.Text = "新密码"
                                          窗口.ButtonX1.PerformClick()
                                      End Sub))
            ' A non-empty password box makes the save hash and store the new password.
            Assert.Equal(散列("新密码"), 用户(名).Rows(0)("login_password"))
            Assert.Equal("请输入真实姓名", 消息于(Sub()
                                             窗口.TextBoxX1.Text = ""
                                             窗口.ButtonX1.PerformClick()
                                         End Sub))
            ' The rejected empty name left 王六 in place.
            Assert.Equal("王六", 用户(名).Rows(0)("login_username"))

            '删除前确认：回答否不删，回答是删掉并刷新列表
            回答 = DialogResult.No
            Try
                ' Answering No shows only the confirmation; Finally sets the answer back to Yes.
                Assert.Equal("请确认是否删除该用户信息？", 消息于(Sub() 窗口.ButtonX2.PerformClick()))
            Finally
                回答 = DialogResult.Yes
            End Try
            Assert.Equal(1, 用户(名).Rows.Count)
            Assert.Equal("请确认是否删除该用户信息？|删除用户信息成功", 消息于(Sub() 窗口.ButtonX2.PerformClick()))
            Assert.Equal(0, 用户(名).Rows.Count)
            执行(Sub()
                   ' The list is refreshed and the name box on the form is cleared.
                   Assert.DoesNotContain(名, 窗口.ListViewEx1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
                   Assert.Equal("", 窗口.TextBoxX3.Text)
               End Sub)
            ' With the user gone, nothing is selected, so editing prompts.
            Assert.Equal("请选择要编辑的用户", 消息于(Sub() 窗口.ButtonX1.PerformClick()))
        Finally
            执行(Sub() 窗口.Close())
        End Try
    End Sub
End Class
