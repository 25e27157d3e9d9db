' Main MDI window of the program: its menu buttons each open a child or modal form, and its status
' labels show the logged-in user. The fields below hold connection settings, and every database
' handler builds a fresh connection string from them, then opens and closes its own connection. On
' load, Timer1 starts, and each tick polls house_khgj for a due follow-up reminder. A match stores
' the reminder's id in tx and shows ButtonItem22. Clicking that button reads tx and opens the
' reminder's details. ButtonItem19 runs a house search and hands the resulting table to a new 房源查询
' window.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class 父窗体


    ''' <summary>
    ''' These settings are read once, when the form is constructed, so a change to My.Settings takes
    ''' effect in queries only after the form is recreated.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase


    ''' <summary>
    ''' Closes each open MDI child in turn; each child's own FormClosing logic may still run.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '关闭所有 MDI 子窗体
        Dim frmChild As Form

        For Each frmChild In Me.MdiChildren
            frmChild.Close()
        Next
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Dim Form2 As New 新增房源
        Form2.MdiParent = Me
        Form2.Show()
    End Sub


    Private Sub 父窗体_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' ExitThread ends the message loop on this thread, which closes every other form on it,
        ' not only this window.
        System.Windows.Forms.Application.ExitThread()

    End Sub

    Private Sub 父窗体_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        System.Windows.Forms.Application.ExitThread()

    End Sub


    Private Sub 父窗体_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Dim frm As New help
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub 父窗体_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These labels are filled once at load from 登陆用户记录, so they keep the values present at
        ' that moment.
        LabelItem15.Text = "真实姓名:" & 登陆用户记录.真实姓名
        LabelItem13.Text = "登陆时间:" & 登陆用户记录.用户登陆时间
        LabelItem16.Text = "用户IP:" & 登陆用户记录.登陆ip


        ' Starting the timer here begins the clock display and reminder polling described in
        ' Timer1_Tick.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Each tick refreshes the clock label and looks for a reminder that is enabled, still in
    ''' follow-up, and due at this exact second.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        LabelItem1.Text = "当前时间：" & Format(Now, "yyyy-MM-dd HH:mm:ss")
        Dim nowtime As Object

        Dim Dr1 As SqlDataReader
        Dim Cmd1 As SqlCommand
        ' The reminder time must equal this string to the second, so a tick at 10:00:01 misses a
        ' reminder stored for 10:00:00; only a tick landing inside the due second finds it.
        nowtime = Format(Now, "yyyy-MM-dd HH:mm:ss")
        Dim sqlconnection3 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        sqlconnection3.Open()
        Cmd1 = New SqlCommand("select * from [house_khgj] where 是否提醒='True' and 跟进状态='跟进中' and 提醒时间=@nowtime", sqlconnection3)
        Cmd1.Parameters.AddWithValue("@nowtime", nowtime)
        Dr1 = Cmd1.ExecuteReader

        ' Only the first matching row is used; if several reminders fall due in the same second,
        ' only one id reaches tx.
        If Dr1.Read Then
            tx.Text = Dr1.Item("id")
            ButtonItem22.Visible = True

        End If
        Dr1.Close()
        sqlconnection3.Close()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        Dim form2 As New 系统设定
        form2.MdiParent = Me
        form2.Show()
        form2.WindowState = FormWindowState.Normal


    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Dim form As New 房源查询
        form.MdiParent = Me
        form.Show()


    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Dim form As New 编辑房源
        form.MdiParent = Me
        form.Show()

    End Sub

    Private Sub LabelItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelItem11.Click

    End Sub

    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click
        ' An empty search box loads every house row in no set order, while a keyword filters the
        ' rows and sorts them by 房源编号, descending.
        If TextBoxX1.Text = "" Then
            Dim cn As New SqlConnection
            cn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            cn.Open()
            Dim da1 As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房型结构],[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house ", cn)

            Dim dt1 As New DataTable
            da1.Fill(dt1)

            Dim form As New 房源查询
            form.MdiParent = Me
            form.TextBoxX1.Text = TextBoxX1.Text
            form.DataGridViewX1.DataSource = dt1
            ' Column 0 is [id], the first column selected, and it is hidden from the grid.
            form.DataGridViewX1.Columns(0).Visible = False
            form.Show()
            cn.Close()
        Else

            Dim cn5 As New SqlConnection
            cn5.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            cn5.Open()
            ' The keyword is matched against all the listed columns joined into one string,
            ' wrapped in % on both sides. Under SQL Server's default setting, joining with + gives
            ' NULL if any column is NULL, so such rows never match.
            Dim da2 As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房型结构],[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house where [房源编号] +[房源类型]+[所在城区]+[房屋面积]+[房屋价格]+[房屋类型]+[所在楼层]+[楼层总数]+[建房年代]+[装修标准]+[房型结构]+[户型]+[具体地址]+[配备设施]+[房源详情]+[产权]+[房屋状态]+[房屋来源]+[添加人员]+[添加分店]+[业主姓名]+[业主电话]+[业主手机]+[业主说明] like '%' + @keyword + '%'  order by [房源编号] desc ", cn5)
            ' The keyword goes in as a parameter, but % or _ typed by the user still act as LIKE
            ' wildcards inside the pattern.
            da2.SelectCommand.Parameters.AddWithValue("@keyword", TextBoxX1.Text)
            Dim dt3 As New DataTable
            da2.Fill(dt3)
            房源查询.DataGridViewX1.DataSource = dt3
            房源查询.DataGridViewX1.Columns(0).Visible = False
            cn5.Close()


            ' The new search window gets the same filtered table and the typed keyword, so it
            ' opens already showing the results.
            Dim form As New 房源查询
            form.MdiParent = Me
            form.TextBoxX1.Text = TextBoxX1.Text
            form.DataGridViewX1.DataSource = dt3
            form.DataGridViewX1.Columns(0).Visible = False
            form.Show()
        End If

    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim form As New 新建客源
        form.MdiParent = Me
        form.Show()

    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        Dim form As New 查询客户
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Dim form As New 添加用户
        form.MdiParent = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' Shows the lock form modally, which blocks this window until the dialog is closed.
    ''' </summary>
    Private Sub Office2007StartButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Office2007StartButton1.Click

        锁定系统.ShowDialog()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick


    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        Dim form As New 客户跟进管理
        form.MdiParent = Me
        form.Show()

    End Sub

    ''' <summary>
    ''' Loads the follow-up record whose id Timer1_Tick last put in tx and shows it in a modal
    ''' detail window.
    ''' </summary>
    Private Sub ButtonItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem22.Click
        Dim Dr As SqlDataReader
        Dim Cmd As SqlCommand
        Dim orderid = tx.Text
        Dim sqlconnection5 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        sqlconnection5.Open()
        Cmd = New SqlCommand("select * from [house_khgj] where [id] = @id", sqlconnection5)
        Cmd.Parameters.AddWithValue("@id", orderid)
        Dr = Cmd.ExecuteReader
        If Dr.Read Then
            Dim form As New 详细跟进内容
            form.客户编号.Text = Dr.Item("对应客户编号")
            form.跟进方式.Text = Dr.Item("跟进方式")
            form.跟进时间.Text = Dr.Item("跟进时间")
            form.跟进内容.Text = Dr.Item("跟进内容")
            form.Command1.Text = Dr.Item("id")

            ' 已处理 ticks CheckBoxX1 and 跟进中 ticks CheckBoxX2; any other status leaves both boxes at
            ' their defaults.
            If Dr.Item("跟进状态") = "已处理" Then
                form.CheckBoxX1.Checked = True
                form.CheckBoxX2.Checked = False
            ElseIf Dr.Item("跟进状态") = "跟进中" Then
                form.CheckBoxX1.Checked = False
                form.CheckBoxX2.Checked = True

            End If
            form.ShowDialog()
            ' The reminder button is hidden only after the dialog closes; if no row matches the
            ' id, it stays visible.
            ButtonItem22.Visible = False
        End If
        sqlconnection5.Close()
    End Sub

    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        Dim form As New 编辑客源
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub LabelItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelItem4.Click
        ' Shell launches explorer.exe with a fixed web address and returns without waiting for it.
        Shell("explorer.exe http://www.bluesea-dev.example ")
    End Sub

    Private Sub ButtonItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem17.Click
        Dim frm As New 楼盘成交
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ''' <summary>
    ''' ButtonItem21 and ButtonItem20 both open a new 查询成交楼盘 window.
    ''' </summary>
    Private Sub ButtonItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem21.Click
        Dim frm As New 查询成交楼盘
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub ButtonItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem20.Click
        Dim frm As New 查询成交楼盘
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The backup and restore forms are shown modally, so the rest of this window waits until they
    ''' close.
    ''' </summary>
    Private Sub ButtonItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click
        数据库备份.ShowDialog()
    End Sub

    Private Sub ButtonItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem16.Click
        数据库恢复.ShowDialog()
    End Sub

    Private Sub ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        Dim form As New 管理用户
        form.MdiParent = Me
        form.Show()
    End Sub
End Class
