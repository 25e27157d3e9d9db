' Lists house listings from the house table in a grid, lets the user filter them by keyword, shows
' the selected listing's details, and opens dialogs to record or view a signed deal. Every handler
' builds its own SQL Server connection from the four settings fields, runs one parameterised
' query, and closes the connection before returning. The shared flag 登陆用户记录.保密信息 decides whether
' the owner and price box TextBoxX3 or the password prompt is shown. ButtonX4 sets the flag to "1"
' after a password check, and Timer1 or closing the form sets it back to "0". Clicking a row loads
' the details and, from the 成交时间 column, switches which deal actions are enabled.
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Public Class 楼盘成交
    ''' <summary>
    ''' Server, login and database names are read from application settings. Each handler joins them
    ''' into a new connection string, so a change here applies from the next query on.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase
    ''' <summary>
    ''' Tick counter for the unlocked period. It is Shared, so all open instances of this form share
    ''' one count. It is reset to zero only when it reaches the limit in Timer1_Tick.
    ''' </summary>
    Private Shared timeS As Integer = 0
    Private Sub 楼盘成交_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '关闭该窗口时删除密码，以自动退出
        登陆用户记录.保密信息 = "0"
    End Sub

    ''' <summary>
    ''' Fills the grid with all listings and sets the initial lock state. The 房型结构 column is built
    ''' in SQL by joining the text of 房, 厅 and 卫 with their unit words, so 3, 2 and 1 give 3房2厅1卫.
    ''' </summary>
    Private Sub 楼盘成交_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Dim con As New SqlConnection
        '查询数据库信息 
        con.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
        con.Open()
        Dim myAdapter As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house ", con)
        Dim myDataTable As New DataTable

        myAdapter.Fill(myDataTable)
        DataGridViewX1.DataSource = myDataTable
        ' Column 0 is the id. It stays in the table so CellClick can read it from Cells(0), but it
        ' is hidden from the user.
        DataGridViewX1.Columns(0).Visible = False
        con.Close()
        ' Only the exact values "1" and "0" change visibility; any other value leaves the controls
        ' as the designer set them.
        If 登陆用户记录.保密信息 = "1" Then
            LabelX1.Visible = False
            TextBoxX4.Visible = False
            ButtonX4.Visible = False
            TextBoxX3.Visible = True
        ElseIf 登陆用户记录.保密信息 = "0" Then
            LabelX1.Visible = True
            TextBoxX4.Visible = True
            ButtonX4.Visible = True
            TextBoxX3.Visible = False
        End If
    End Sub

    Private Sub ButtonX3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click
        '模糊查询
        Dim con As New SqlConnection
        '查询数据库信息 
        con.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
        con.Open()
        ' The filter joins many columns into one string and tests it with LIKE. The keyword may
        ' therefore match inside any column, or span the end of one column and the start of the
        ' next. Under SQL Server's default null handling, a row where any joined column is NULL
        ' yields NULL and never matches. An empty keyword becomes '%%' and matches every other
        ' row.
        Dim myAdapter As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house where  [房源编号] +[房源类型]+[所在城区]+[房屋面积]+[房屋价格]+[房屋类型]+[所在楼层]+[楼层总数]+[建房年代]+[装修标准]+[房型结构]+[户型]+[具体地址]+[配备设施]+[房源详情]+[产权]+[房屋状态]+[房屋来源]+[添加人员]+[添加分店]+[业主姓名]+[业主电话]+[业主手机]+[业主说明] like '%' + @keyword + '%'", con)
        ' The keyword travels as a parameter; % and _ typed by the user still act as LIKE
        ' wildcards.
        myAdapter.SelectCommand.Parameters.AddWithValue("@keyword", TextBoxX1.Text)
        Dim myDataTable As New DataTable

        myAdapter.Fill(myDataTable)
        DataGridViewX1.DataSource = myDataTable
        DataGridViewX1.Columns(0).Visible = False
        con.Close()
    End Sub
    ''' <summary>
    ''' Opens the deal dialog for the selected listing and is shared by the sign button and the menu
    ''' item. VB's string comparison treats a Nothing cell value as equal to "", so an empty house
    ''' number counts as no selection.
    ''' </summary>
    Sub 楼盘成交窗口()
        If DataGridViewX1.CurrentRow Is Nothing OrElse DataGridViewX1.CurrentRow.Cells(1).Value = "" Then
            MessageBox.Show("请先选择行")
        Else
            '转到签约成交窗口
            Dim houseNo = DataGridViewX1.CurrentRow.Cells(1).Value
            Dim con As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            con.Open()
            ' Only the first row returned for the house number is used.
            Dim cmd As New SqlCommand("select * from [house] where [房源编号] = @number ", con)
            cmd.Parameters.AddWithValue("@number", houseNo)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read = True Then
                Dim form = New 成交对话框
                If dr.Item("房源编号") Is DBNull.Value Then
                    form.TextBoxX1.Text = ""
                Else
                    form.TextBoxX1.Text = dr.Item("房源编号")
                End If
                If dr.Item("物业名称") Is DBNull.Value Then
                    form.TextBoxX2.Text = ""
                Else
                    form.TextBoxX2.Text = dr.Item("物业名称")
                End If
                ' Only 出租 and 出售 set the deal type. For any other 房源类型, such as 租售, the
                ' checkboxes, unit label and date input keep the dialog's defaults. For rentals
                ' the price unit is per month and the date input is shown.
                If dr.Item("房源类型") = "出租" Then
                    form.CheckBoxX1.Checked = True
                    form.CheckBoxX2.Checked = False
                    form.LabelX21.Text = "元/月"
                    form.DateTimeInput1.Visible = True
                    form.LabelX18.Visible = True
                ElseIf dr.Item("房源类型") = "出售" Then
                    form.CheckBoxX2.Checked = True
                    form.CheckBoxX1.Checked = False
                    form.LabelX21.Text = "万元"
                    form.DateTimeInput1.Visible = False
                    form.LabelX18.Visible = False
                End If
                If dr.Item("业主姓名") Is DBNull.Value Then
                    form.TextBoxX3.Text = ""
                Else
                    form.TextBoxX3.Text = dr.Item("业主姓名")
                End If

                form.ShowDialog()
            Else
                MessageBox.Show("读取房源信息出错")
            End If
            con.Close()

        End If
    End Sub
    ''' <summary>
    ''' Shows the clicked listing's full details. The row is fetched again by id rather than read
    ''' from the grid, because the grid query omits columns such as 房源详情, 配备设施 and the owner fields.
    ''' </summary>
    Private Sub DataGridViewX1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick
        'datagridview行点击单元格事件
        ' A click on the header of an empty grid has no current row and loads nothing.
        If DataGridViewX1.CurrentRow Is Nothing Then Exit Sub
        Dim id = DataGridViewX1.CurrentRow.Cells(0).Value
        '查找表
        Dim con As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        con.Open()
        Dim cmd As New SqlCommand("SELECT *  FROM house where [id] = @id", con)
        ' If() replaces a Nothing id with DBNull so the parameter still gets a value; no row then
        ' matches and the error branch runs.
        cmd.Parameters.AddWithValue("@id", If(id, DBNull.Value))
        Dim dr As SqlDataReader = cmd.ExecuteReader
        If dr.Read = True Then

            TextBoxX2.Text = "房源类型： " + dr.Item("房源类型") + vbCrLf + "房屋面积： " + dr.Item("房屋面积") + vbCrLf + "房屋价格： " + dr.Item("房屋价格") + vbCrLf + "房屋类型： " + dr.Item("房屋类型") + vbCrLf + "所在楼层： " + dr.Item("所在楼层") + vbCrLf + "楼层总数： " + dr.Item("楼层总数") + vbCrLf + "建房年代： " + dr.Item("建房年代") + vbCrLf + "装修标准： " + dr.Item("装修标准") + vbCrLf + "房型结构： " + dr.Item("房") + "房" + dr.Item("厅") + "厅" + dr.Item("卫") + "卫" + vbCrLf + "户型： " + dr.Item("户型") + vbCrLf + "房源详情：" + dr.Item("房源详情") + vbCrLf + "产权： " + dr.Item("产权") + vbCrLf + "房屋状态： " + dr.Item("房屋状态") + vbCrLf + "房屋来源： " + dr.Item("房屋来源")


            ' TextBoxX3 gets the address, prices and owner contact details. Its text is filled
            ' whatever the lock state, but the box is only visible while 保密信息 is "1". For a 房源类型
            ' other than the three handled here, the box keeps the previous listing's text.
            If dr.Item("房源类型") = "租售" Then
                TextBoxX3.Text = "具体地址： " + dr.Item("具体地址") + vbCrLf + "所在城区： " + dr.Item("所在城区") + vbCrLf + "配备设施： " + dr.Item("配备设施") + vbCrLf + "租 单 价： " + dr.Item("租单价") + vbCrLf + "租 总 价： " + dr.Item("租总价") + vbCrLf + "租 底 价： " + dr.Item("租底价") + vbCrLf + "售 单 价： " + dr.Item("售单价") + vbCrLf + "售 总 价： " + dr.Item("售总价") + vbCrLf + "售 底 价： " + dr.Item("售底价") + vbCrLf + "________________________________________________________" + vbCrLf + "业主姓名： " + dr.Item("业主姓名") + vbCrLf + "业主电话： " + dr.Item("业主电话") + vbCrLf + "业主手机： " + dr.Item("业主手机") + vbCrLf + "业主说明： " + dr.Item("业主说明")
            ElseIf dr.Item("房源类型") = "出租" Then
                TextBoxX3.Text = "具体地址： " + dr.Item("具体地址") + vbCrLf + "所在城区： " + dr.Item("所在城区") + vbCrLf + "配备设施： " + dr.Item("配备设施") + vbCrLf + "租 单 价： " + dr.Item("租单价") + vbCrLf + "租 总 价： " + dr.Item("租总价") + vbCrLf + "租 底 价： " + dr.Item("租底价") + vbCrLf + "_________________________________________________________" + vbCrLf + "业主姓名： " + dr.Item("业主姓名") + vbCrLf + "业主电话： " + dr.Item("业主电话") + vbCrLf + "业主手机： " + dr.Item("业主手机") + vbCrLf + "业主说明： " + dr.Item("业主说明")
            ElseIf dr.Item("房源类型") = "出售" Then
                TextBoxX3.Text = "具体地址： " + dr.Item("具体地址") + vbCrLf + "所在城区： " + dr.Item("所在城区") + vbCrLf + "配备设施： " + dr.Item("配备设施") + vbCrLf + "售 单 价： " + dr.Item("售单价") + vbCrLf + "售 总 价： " + dr.Item("售总价") + vbCrLf + "售 底 价： " + dr.Item("售底价") + vbCrLf + "_________________________________________________________" + vbCrLf + "业主姓名： " + dr.Item("业主姓名") + vbCrLf + "业主电话： " + dr.Item("业主电话") + vbCrLf + "业主手机： " + dr.Item("业主手机") + vbCrLf + "业主说明： " + dr.Item("业主说明")
            End If
            ' A NULL 成交时间 means no deal yet, so signing is enabled and modifying is disabled; a
            ' set time does the reverse.
            If dr.Item("成交时间") Is DBNull.Value Then
                LabelX4.Image = My.Resources.未成交
                ButtonX2.Enabled = False
                ButtonX1.Enabled = True
                签约ToolStripMenuItem.Enabled = True
                修改ToolStripMenuItem.Enabled = False
            Else
                LabelX4.Image = My.Resources.已成交
                ButtonX1.Enabled = False
                ButtonX2.Enabled = True
                签约ToolStripMenuItem.Enabled = False
                修改ToolStripMenuItem.Enabled = True
            End If

        Else
            MessageBox.Show("数据读取错误", "提示")
            TextBoxX2.Text = ""
            TextBoxX3.Text = ""
        End If

        con.Close()
    End Sub

    ''' <summary>
    ''' Checks the typed password against the logged-in user's record before revealing the
    ''' confidential box. The typed text is passed through 索唐加密.mySHA and compared with
    ''' login_password exactly as stored, so both must be produced the same way.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX4.Click
        '显示保密信息
        Dim password = 索唐加密.mySHA(TextBoxX4.Text)
        Dim con As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        con.Open()
        Dim cmd As New SqlCommand("select * from [users] where [login_name] = @name and [login_password]=@password", con)
        ' If() turns a Nothing user name or hash into an empty string, so each query parameter
        ' gets a value.
        cmd.Parameters.AddWithValue("@name", If(登陆用户记录.用户名, ""))
        cmd.Parameters.AddWithValue("@password", If(password, ""))
        Dim dr As SqlDataReader = cmd.ExecuteReader
        If dr.Read = True Then
            LabelX1.Visible = False
            TextBoxX4.Visible = False
            ButtonX4.Visible = False
            TextBoxX3.Visible = True
            登陆用户记录.保密信息 = "1"
            ' Starts the count that relocks the box in Timer1_Tick.
            Timer1.Start()
            Timer1.Enabled = True
        Else
            MessageBox.Show("密码输入错误。无法继续查看")
            登陆用户记录.保密信息 = "0"
        End If
        con.Close()
    End Sub


    ''' <summary>
    ''' Counts ticks while the box is unlocked. At 1800 ticks it restores the lock, stops the timer
    ''' and resets the count. The password box is cleared on every tick, and the current count is
    ''' shown in Command2.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        timeS = timeS + 1
        If timeS >= 1800 Then
            登陆用户记录.保密信息 = "0"
            LabelX1.Visible = True
            TextBoxX4.Visible = True
            ButtonX4.Visible = True
            TextBoxX3.Visible = False
            Timer1.Stop()
            Timer1.Enabled = False
            timeS = 0
        End If
        TextBoxX4.Text = ""
        Command2.Text = timeS
    End Sub

    Private Sub 签约ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 签约ToolStripMenuItem.Click
        楼盘成交窗口()
    End Sub

    Private Sub ButtonX1_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        楼盘成交窗口()
    End Sub

    ''' <summary>
    ''' Shows the stored deal for the selected listing from house_cj, using the first row found for
    ''' its house number.
    ''' </summary>
    Private Sub 查看签约情况ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 查看签约情况ToolStripMenuItem.Click
        If DataGridViewX1.CurrentRow Is Nothing OrElse DataGridViewX1.CurrentRow.Cells(1).Value = "" Then
            MessageBox.Show("请先选择行")
        Else
            Dim houseNo = DataGridViewX1.CurrentRow.Cells(1).Value
            Dim con As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            con.Open()
            Dim cmd As New SqlCommand("select * from [house_cj] where [房源编号] = @number ", con)
            cmd.Parameters.AddWithValue("@number", houseNo)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read = True Then
                Dim form = New 查看签约情况
                form.TextBoxX1.Text = dr.Item("房源编号")
                form.TextBoxX2.Text = dr.Item("物业名称")
                form.TextBoxX3.Text = dr.Item("业主名称")
                form.TextBoxX4.Text = dr.Item("客户编号")
                form.TextBoxX6.Text = dr.Item("客户姓名")
                form.TextBoxX7.Text = dr.Item("联系手机")
                form.TextBoxX8.Text = dr.Item("联系电话")
                form.DateTimeInput2.Value = dr.Item("成交时间")
                form.TextBoxX9.Text = dr.Item("联系地址")
                form.TextBoxX10.Text = dr.Item("合同编号")
                form.TextBoxX13.Text = dr.Item("交易价格")
                form.ComboBoxEx1.Text = dr.Item("付款方式")
                form.TextBoxX11.Text = dr.Item("客户佣金")
                form.TextBoxX12.Text = dr.Item("业主佣金")
                form.TextBoxX14.Text = dr.Item("佣金总额")
                ' 提成比例 is stored with a percent sign; splitting on % keeps the number before it,
                ' so "5%" gives "5".
                Dim ratio = Split(dr.Item("提成比例"), "%")
                form.TextBoxX15.Text = ratio(0)
                form.TextBoxX16.Text = dr.Item("提成总额")
                form.DateTimeInput1.Value = dr.Item("到期日期")
                form.TextBoxX17.Text = dr.Item("备注")
                form.ShowDialog()
            Else
                MessageBox.Show("读取成交信息出错，可能该房源并未成交")
            End If
            con.Close()

        End If
    End Sub
End Class
