' Lets the user search the house table and view one listing's details. The search button fills the
' grid with every row, or with rows whose joined text columns contain the typed keyword, sorted by
' the checked option. Clicking a grid row reloads that record by its hidden id and fills TextBoxX2
' with general fields and TextBoxX3 with address, price and owner fields. TextBoxX3 is shown only
' while 登陆用户记录.保密信息 is "1". That flag is set by re-entering the logged-in user's password, and
' cleared when the form closes or when Timer1 reaches 1800 ticks. Each handler builds its own
' connection string from the settings fields and opens and closes its own connection.
Imports System.Data
Imports System.Data.SqlClient
Public Class 房源查询
    ''' <summary>
    ''' These are read from My.Settings when the form is created, and every handler joins them into
    ''' the same server/UID/PWD/database string.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase
    ''' <summary>
    ''' This is Shared, so the tick count is common to every instance of this form. It goes back to
    ''' 0 only when it reaches 1800; a successful password entry does not reset it.
    ''' </summary>
    Private Shared timeS As Integer = 0
    ''' <summary>
    ''' An empty keyword loads all rows with no filter. Otherwise the three checkbox branches differ
    ''' only in their ORDER BY. If no checkbox is checked, nothing is queried and the grid keeps its
    ''' previous rows.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If TextBoxX1.Text = "" Then
            Dim servername As String
            servername = "server=" + sqlserverurl + ";UID=" + uid + ";PWD=" + pwd + "; database=" + database + ""
            Dim Conn As New SqlConnection()
            Conn.ConnectionString = servername
            Conn.Open()
            ' The 房型结构 column is built by joining 房, 厅 and 卫 with their unit characters, e.g.
            ' values '3', '2', '1' give 3房2厅1卫.
            Dim da As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house ", Conn)
            Dim dt As New DataTable
            da.Fill(dt)
            DataGridViewX1.DataSource = dt
            ' Column 0 is id. It is hidden but kept, because CellClick reads it to load the full
            ' record.
            DataGridViewX1.Columns(0).Visible = False
            Conn.Close()
        Else
            If CheckBoxX1.Checked Then '按编号搜索
                Dim servername As String
                servername = "server=" + sqlserverurl + ";UID=" + uid + ";PWD=" + pwd + "; database=" + database + ""
                Dim Conn As New SqlConnection()
                Conn.ConnectionString = servername
                Conn.Open()
                ' The listed columns are joined into one string, and the keyword is matched
                ' anywhere in it, so a keyword can also match across the joint of two adjacent
                ' columns. Under SQL Server's default NULL concatenation, a NULL in any joined
                ' column makes the whole expression NULL, and that row never matches. The keyword
                ' is a parameter, but % and _ typed into it still act as LIKE wildcards.
                Dim da As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house where " & "[房源编号] +[房源类型]+[所在城区]+[房屋面积]+[房屋价格]+[房屋类型]+[所在楼层]+[楼层总数]+[建房年代]+[装修标准]+[房型结构]+[户型]+[具体地址]+[配备设施]+[房源详情]+[产权]+[房屋状态]+[房屋来源]+[添加人员]+[添加分店]+[业主姓名]+[业主电话]+[业主手机]+[业主说明] like '%' + @kw + '%' " & " order by " & "[房源编号] " & "desc ", Conn)
                da.SelectCommand.Parameters.AddWithValue("@kw", TextBoxX1.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                DataGridViewX1.DataSource = dt
                DataGridViewX1.Columns(0).Visible = False
                Conn.Close()
            ElseIf CheckBoxX2.Checked Then '按楼层搜索
                Dim servername As String
                servername = "server=" + sqlserverurl + ";UID=" + uid + ";PWD=" + pwd + "; database=" + database + ""
                Dim Conn As New SqlConnection()
                Conn.ConnectionString = servername
                Conn.Open()
                ' This uses the same filter as the number search, ordered by 所在楼层 descending,
                ' which follows that column's own type.
                Dim da As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house where " & "[房源编号] +[房源类型]+[所在城区]+[房屋面积]+[房屋价格]+[房屋类型]+[所在楼层]+[楼层总数]+[建房年代]+[装修标准]+[房型结构]+[户型]+[具体地址]+[配备设施]+[房源详情]+[产权]+[房屋状态]+[房屋来源]+[添加人员]+[添加分店]+[业主姓名]+[业主电话]+[业主手机]+[业主说明] like '%' + @kw + '%' " & " order by " & "[所在楼层] " & "desc ", Conn)
                da.SelectCommand.Parameters.AddWithValue("@kw", TextBoxX1.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                DataGridViewX1.DataSource = dt
                DataGridViewX1.Columns(0).Visible = False
                Conn.Close()
            ElseIf CheckBoxX3.Checked Then '按最后录入顺序搜索
                Dim servername As String
                servername = "server=" + sqlserverurl + ";UID=" + uid + ";PWD=" + pwd + "; database=" + database + ""
                Dim Conn As New SqlConnection()
                Conn.ConnectionString = servername
                Conn.Open()
                ' This uses the same filter, with the highest id first.
                Dim da As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house where " & "[房源编号] +[房源类型]+[所在城区]+[房屋面积]+[房屋价格]+[房屋类型]+[所在楼层]+[楼层总数]+[建房年代]+[装修标准]+[房型结构]+[户型]+[具体地址]+[配备设施]+[房源详情]+[产权]+[房屋状态]+[房屋来源]+[添加人员]+[添加分店]+[业主姓名]+[业主电话]+[业主手机]+[业主说明] like '%' + @kw + '%' " & " order by " & "[id] " & "desc ", Conn)
                da.SelectCommand.Parameters.AddWithValue("@kw", TextBoxX1.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                DataGridViewX1.DataSource = dt
                DataGridViewX1.Columns(0).Visible = False
                Conn.Close()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Loads the full record for the clicked row, including columns not shown in the grid, and
    ''' writes two text summaries.
    ''' </summary>
    Private Sub DataGridViewX1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick
        If DataGridViewX1.CurrentRow Is Nothing Then Exit Sub
        ' The id comes from hidden column 0. If the cell holds Nothing, DBNull is sent instead; no
        ' row then matches and the error branch runs.
        Dim fid = DataGridViewX1.CurrentRow.Cells(0).Value
        Dim servername As String
        servername = "server=" + sqlserverurl + ";UID=" + uid + ";PWD=" + pwd + "; database=" + database + ""
        Dim Conn1 As New SqlConnection(servername)
        Conn1.Open()
        Dim CMD1 As New SqlCommand("SELECT *  FROM house where [id] = @id", Conn1)
        CMD1.Parameters.AddWithValue("@id", If(fid, DBNull.Value))
        Dim dr1 As SqlDataReader = CMD1.ExecuteReader
        If dr1.Read Then
            ' The general fields go to TextBoxX2 whatever the listing type; 房型结构 is rebuilt here
            ' from 房, 厅 and 卫.
            TextBoxX2.Text = "房源类型： " + dr1.Item("房源类型") + vbCrLf + "房屋面积： " + dr1.Item("房屋面积") + vbCrLf + "房屋价格： " + dr1.Item("房屋价格") + vbCrLf + "房屋类型： " + dr1.Item("房屋类型") + vbCrLf + "所在楼层： " + dr1.Item("所在楼层") + vbCrLf + "楼层总数： " + dr1.Item("楼层总数") + vbCrLf + "建房年代： " + dr1.Item("建房年代") + vbCrLf + "装修标准： " + dr1.Item("装修标准") + vbCrLf + "房型结构： " + dr1.Item("房") + "房" + dr1.Item("厅") + "厅" + dr1.Item("卫") + "卫" + vbCrLf + "户型： " + dr1.Item("户型") + vbCrLf + "房源详情：" + dr1.Item("房源详情") + vbCrLf + "产权： " + dr1.Item("产权") + vbCrLf + "房屋状态： " + dr1.Item("房屋状态") + vbCrLf + "房屋来源： " + dr1.Item("房屋来源")
            ' 房源类型 decides which price lines appear: 租售 shows both rent and sale prices, 出租 only
            ' rent, and 出售 only sale. Any other value leaves TextBoxX3 holding the previous
            ' listing's text.
            If dr1.Item("房源类型") = "租售" Then
                TextBoxX3.Text = "具体地址： " + dr1.Item("具体地址") + vbCrLf + "所在城区： " + dr1.Item("所在城区") + vbCrLf + "配备设施： " + dr1.Item("配备设施") + vbCrLf + "租 单 价： " + dr1.Item("租单价") + vbCrLf + "租 总 价： " + dr1.Item("租总价") + vbCrLf + "租 底 价： " + dr1.Item("租底价") + vbCrLf + "售 单 价： " + dr1.Item("售单价") + vbCrLf + "售 总 价： " + dr1.Item("售总价") + vbCrLf + "售 底 价： " + dr1.Item("售底价") + vbCrLf + "________________________________________________________" + vbCrLf + "业主姓名： " + dr1.Item("业主姓名") + vbCrLf + "业主电话： " + dr1.Item("业主电话") + vbCrLf + "业主手机： " + dr1.Item("业主手机") + vbCrLf + "业主说明： " + dr1.Item("业主说明")
            ElseIf dr1.Item("房源类型") = "出租" Then
                TextBoxX3.Text = "具体地址： " + dr1.Item("具体地址") + vbCrLf + "所在城区： " + dr1.Item("所在城区") + vbCrLf + "配备设施： " + dr1.Item("配备设施") + vbCrLf + "租 单 价： " + dr1.Item("租单价") + vbCrLf + "租 总 价： " + dr1.Item("租总价") + vbCrLf + "租 底 价： " + dr1.Item("租底价") + vbCrLf + "_________________________________________________________" + vbCrLf + "业主姓名： " + dr1.Item("业主姓名") + vbCrLf + "业主电话： " + dr1.Item("业主电话") + vbCrLf + "业主手机： " + dr1.Item("业主手机") + vbCrLf + "业主说明： " + dr1.Item("业主说明")
            ElseIf dr1.Item("房源类型") = "出售" Then
                TextBoxX3.Text = "具体地址： " + dr1.Item("具体地址") + vbCrLf + "所在城区： " + dr1.Item("所在城区") + vbCrLf + "配备设施： " + dr1.Item("配备设施") + vbCrLf + "售 单 价： " + dr1.Item("售单价") + vbCrLf + "售 总 价： " + dr1.Item("售总价") + vbCrLf + "售 底 价： " + dr1.Item("售底价") + vbCrLf + "_________________________________________________________" + vbCrLf + "业主姓名： " + dr1.Item("业主姓名") + vbCrLf + "业主电话： " + dr1.Item("业主电话") + vbCrLf + "业主手机： " + dr1.Item("业主手机") + vbCrLf + "业主说明： " + dr1.Item("业主说明")
            End If
        Else
            ' No row for this id, so both detail boxes are emptied to avoid showing stale data.
            MessageBox.Show("数据读取错误", "提示")
            TextBoxX2.Text = ""
            TextBoxX3.Text = ""
        End If
        Conn1.Close()

    End Sub

    Private Sub TextBoxX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX1.Click
        ' The tip lists the fields that the keyword search joins together.
        BalloonTip1.SetBalloonText(TextBoxX1, "该项可按编号,类型,所在城区,面积,价格,楼层" + vbCrLf + "装修标准,结构,户型,地址,产权,状态,来源" + vbCrLf + "等信息进行查询")
        BalloonTip1.ShowBalloon(TextBoxX1)
    End Sub

    ''' <summary>
    ''' Resetting the flag means the next opening of the form starts with the owner details hidden.
    ''' </summary>
    Private Sub 房源查询_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        登陆用户记录.保密信息 = "0"
    End Sub

    ''' <summary>
    ''' A "1" flag shows TextBoxX3 and hides the password prompt, and "0" does the reverse. Any
    ''' other value leaves the designer's visibility unchanged.
    ''' </summary>
    Private Sub 房源查询_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If 登陆用户记录.保密信息 = "1" Then
            LabelX2.Visible = False
            TextBoxX4.Visible = False
            ButtonX2.Visible = False
            TextBoxX3.Visible = True
        ElseIf 登陆用户记录.保密信息 = "0" Then
            LabelX2.Visible = True
            TextBoxX4.Visible = True
            ButtonX2.Visible = True
            TextBoxX3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Re-checks the current user's password. The text from TextBoxX4 is passed through 索唐加密.mySHA
    ''' and compared with login_password for the stored 用户名, with Nothing replaced by an empty
    ''' string. A matching row unlocks TextBoxX3.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim 加密密码 = 索唐加密.mySHA(TextBoxX4.Text)
        Dim 查询 As SqlCommand
        Dim 数据连接 As SqlConnection
        Dim 数据读取器 As SqlDataReader
        Dim servername As String
        servername = "server=" + sqlserverurl + ";UID=" + uid + ";PWD=" + pwd + "; database=" + database + ""
        数据连接 = New SqlConnection(servername)
        数据连接.Open()
        查询 = New SqlCommand("select * from [users]" + " where [login_name] = @name " + "and [login_password]=@password", 数据连接)
        查询.Parameters.AddWithValue("@name", If(登陆用户记录.用户名, ""))
        查询.Parameters.AddWithValue("@password", If(加密密码, ""))
        数据读取器 = 查询.ExecuteReader()
        ' Any returned row counts as a match, and no columns are read.
        If 数据读取器.Read Then
            LabelX2.Visible = False
            TextBoxX4.Visible = False
            ButtonX2.Visible = False
            TextBoxX3.Visible = True
            登陆用户记录.保密信息 = "1"
            ' This starts the relock countdown. timeS is not reset here, so the count carries on
            ' from wherever it stopped.
            Timer1.Start()
            Timer1.Enabled = True
        Else
            MessageBox.Show("密码输入错误。无法继续查看")
            登陆用户记录.保密信息 = "0"
        End If
        数据连接.Close()
    End Sub

    ''' <summary>
    ''' Each tick adds one to timeS. At 1800 the form relocks: the flag returns to "0", the prompt
    ''' reappears, TextBoxX3 is hidden, the timer stops and the count resets.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        timeS += 1
        If timeS >= 1800 Then
            登陆用户记录.保密信息 = "0"
            LabelX2.Visible = True
            TextBoxX4.Visible = True
            ButtonX2.Visible = True
            TextBoxX3.Visible = False
            Timer1.Stop()
            Timer1.Enabled = False
            timeS = 0
        End If
        ' The password box is cleared on every tick, so an entered password does not stay visible.
        ' Label1 shows the current tick count.
        TextBoxX4.Text = ""
        Label1.Text = timeS
    End Sub

End Class
