''' <summary>
''' Checks the login form, then either accepts a fixed built-in account or matches the name and
''' hashed password against the users table. On a match it fills the shared 登陆用户记录 record with name,
''' time and local IPv4 address. It turns the comma-separated login_quanxian flags into visibility
''' of 父窗体 menu buttons, shows 父窗体, hides Form1, and opens 房源查询 maximised as an MDI child loaded
''' from the house table. An empty field or a failed match ends with a message box, and Form1 stays
''' showing.
''' </summary>
Module 登陆模块
    Public Sub 用户登陆进程()
        '首先需要判断用户名和密码是否为空
        If Form1.TextBoxX1.Text = "" Then
            ' The name is checked before the password, so each attempt shows at most one warning.
            MessageBox.Show("请填写用户名", "警告")
            Exit Sub
        Else
            If Form1.TextBoxX2.Text = "" Then
                MessageBox.Show("请填写密码", "警告")
                Exit Sub
            End If
        End If
        '判断过程略讨厌，但是安全性基本够了，
        'ok 现在来判断是否是万能超级用户
        If Form1.TextBoxX1.Text = "#*123@" And Form1.TextBoxX2.Text = "#*123@" Then
            父窗体.Show()
            MessageBox.Show("超级用户登陆成功")
            Form1.Hide()
            登陆用户记录.保密信息 = "1"

            登陆用户记录.真实姓名 = "超级系统用户"
            登陆用户记录.用户名 = "超级系统用户"
            登陆用户记录.用户登陆时间 = Format(Now(), "yyyy-MM-dd HH:mm:ss")
            登陆用户记录.登陆ip = Convert.ToString(Array.Find(System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName).AddressList, Function(a) a.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork))
            ' Leaving here means no connection is opened and no permission flags are read, so
            ' 父窗体's buttons keep whatever visibility they already had.
            Exit Sub
        End If
        '普通用户的登陆查询
        Dim 服务器 = My.Settings.server.ToString
        Dim 用户名 = My.Settings.id.ToString
        Dim 密码 = My.Settings.pwd.ToString
        Dim 数据库 = My.Settings.datebase.ToString
        ' The typed password goes through 索唐加密.mySHA before comparison, so login_password must be
        ' stored in that same form; the plain text is never sent in the query.
        Dim ypass As String = 索唐加密.mySHA(Form1.TextBoxX2.Text)
        ' The connection string is built from the server, id, pwd and datebase settings; the same
        ' string is rebuilt for the house query below.
        Dim _con As New SqlClient.SqlConnection("server=" & 服务器 & ";UID=" & 用户名 & ";PWD=" & 密码 & "; database=" & 数据库 & "")
        _con.Open()
        ' Name and hash go in as parameters, so quotes in the typed name become part of the value.
        Dim cmd As New SqlClient.SqlCommand("select * from [users] where [login_name] = @login_name and [login_password]=@login_password", _con)
        cmd.Parameters.AddWithValue("@login_name", Form1.TextBoxX1.Text)
        cmd.Parameters.AddWithValue("@login_password", ypass)
        Dim _rd As SqlClient.SqlDataReader
        _rd = cmd.ExecuteReader

        ' Only the first matching row is used. If the host has no IPv4 address, Array.Find returns
        ' Nothing and Convert.ToString turns that into an empty 登陆ip.
        If _rd.Read Then
            '获取登陆用户的用户名用户真实姓名,登陆时间,登陆IP,记录
            登陆用户记录.真实姓名 = _rd("login_username")
            登陆用户记录.用户名 = _rd("login_name")
            登陆用户记录.用户登陆时间 = Format(Now(), "yyyy-MM-dd HH:mm:ss")
            登陆用户记录.登陆ip = Convert.ToString(Array.Find(System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName).AddressList, Function(a) a.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork))


            '读取登陆用户的权限功能列表
            Dim 字符串 = _rd("login_quanxian")
            ' The list must hold at least 18 comma-separated entries, since index 17 is read; a
            ' shorter one throws IndexOutOfRangeException. Only entries equal to "Y" grant access:
            ' with "Y,N,Y,…", 保密信息 becomes "1", ButtonItem1 is hidden and ButtonItem2 is shown.
            Dim 权限分离
            '-----------------------------------
            权限分离 = Split(字符串, ",")
            ' Flag 0 sets the record's secrecy value rather than a button.
            If 权限分离(0) = "Y" Then
                登陆用户记录.保密信息 = "1"
            Else
                登陆用户记录.保密信息 = "0"
            End If
            If 权限分离(1) = "Y" Then
                父窗体.ButtonItem1.Visible = True
            Else
                父窗体.ButtonItem1.Visible = False
            End If
            If 权限分离(2) = "Y" Then
                父窗体.ButtonItem2.Visible = True
            Else
                父窗体.ButtonItem2.Visible = False
            End If
            If 权限分离(3) = "Y" Then
                父窗体.ButtonItem3.Visible = True
            Else
                父窗体.ButtonItem3.Visible = False
            End If
            ' Flags 4, 16 and 17 each switch a pair of buttons together.
            If 权限分离(4) = "Y" Then
                父窗体.ButtonItem20.Visible = True
                父窗体.ButtonItem21.Visible = True
            Else
                父窗体.ButtonItem20.Visible = False
                父窗体.ButtonItem21.Visible = False
            End If
            If 权限分离(5) = "Y" Then
                父窗体.ButtonItem4.Visible = True
            Else
                父窗体.ButtonItem4.Visible = False
            End If
            If 权限分离(6) = "Y" Then
                父窗体.ButtonItem5.Visible = True
            Else
                父窗体.ButtonItem5.Visible = False
            End If
            If 权限分离(7) = "Y" Then
                父窗体.ButtonItem6.Visible = True
            Else
                父窗体.ButtonItem6.Visible = False
            End If
            If 权限分离(8) = "Y" Then
                父窗体.ButtonItem17.Visible = True
            Else
                父窗体.ButtonItem17.Visible = False
            End If
            If 权限分离(9) = "Y" Then

            End If
            If 权限分离(10) = "Y" Then
                父窗体.ButtonItem9.Visible = True
            Else
                父窗体.ButtonItem9.Visible = False
            End If
            If 权限分离(14) = "Y" Then
                父窗体.ButtonItem13.Visible = True
            Else
                父窗体.ButtonItem13.Visible = False
            End If
            If 权限分离(16) = "Y" Then
                父窗体.ButtonItem7.Visible = True
                父窗体.ButtonItem8.Visible = True
            Else
                父窗体.ButtonItem7.Visible = False
                父窗体.ButtonItem8.Visible = False
            End If
            If 权限分离(17) = "Y" Then
                父窗体.ButtonItem16.Visible = True
                父窗体.ButtonItem15.Visible = True
            Else
                父窗体.ButtonItem16.Visible = False
                父窗体.ButtonItem15.Visible = False
            End If
            '======================================================================
            父窗体.Show()
            Form1.Hide()
            Dim ck As New 房源查询
            Dim _conck As New SqlClient.SqlConnection
            Dim objDs As DataTable
            _conck.ConnectionString = "server=" & 服务器 & ";UID=" & 用户名 & ";PWD=" & 密码 & "; database=" & 数据库 & ""
            _conck.Open()
            ' 房型结构 joins the room, hall and bath columns with labels; values 3, 2 and 1 give
            ' 3房2厅1卫.
            Dim _da As New SqlClient.SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house ", _conck)
            objDs = New DataTable()
            _da.Fill(objDs)
            ck.DataGridViewX1.DataSource = objDs
            ' Column 0 is [id], kept in the table but hidden from the grid.
            ck.DataGridViewX1.Columns(0).Visible = False
            _conck.Close()
            ' The MDI parent is set before Show, so the list opens inside 父窗体.
            ck.MdiParent = 父窗体
            ck.Show()
            '窗体最大化
            ck.WindowState = FormWindowState.Maximized
        Else
            ' Reached when no row matches the name and hashed password.
            MessageBox.Show("用户数据读取错误")
        End If
        ' This runs after both branches, so the connection closes whether or not the login
        ' matched.
        _con.Close()
    End Sub
End Module
