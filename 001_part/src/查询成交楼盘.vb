' Lets the user find sold listings whose deal time falls between two dates and then inspect one of
' them in full. The query button fills the grid from the house table, keeping the hidden id
' column. A cell click takes that id and runs three lookups in a fixed order: first the house row,
' then the customer row keyed by the house's customer number, then the deal row keyed by both
' customer number and listing number. Each lookup opens its own connection, built from the four
' settings fields below.
Imports DevComponents.DotNetBar

Imports System.Data.SqlClient
Public Class 查询成交楼盘

    ''' <summary>
    ''' These four settings values are joined into every connection string in this class, so each
    ''' handler uses the same server, login and database.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server '获取
    Dim uid = My.Settings.id  '获取
    Dim pwd = My.Settings.pwd  '获取

    Dim database = My.Settings.datebase '获取

    Private Sub 查询成交楼盘_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' 查询按钮
        Dim conn As New SqlConnection
        conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""

        conn.Open()
        Dim da As SqlDataAdapter
        Dim dt As DataTable
        ' The room-layout column joins the room, hall and bath counts with their unit words;
        ' counts 3, 2 and 1 give 3房2厅1卫. Under SQL Server's default null handling, a null in any
        ' part makes the whole value null. Only rows whose status is sold are returned.
        da = New SqlDataAdapter("select [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]" & " " & " FROM house where (成交时间 BETWEEN @begin AND  @end ) and 房屋状态='已成交'", conn)
        ' BETWEEN includes both ends, so deals made exactly at either picked date and time are
        ' kept.
        da.SelectCommand.Parameters.AddWithValue("@begin", DateTimeInput1.Value)
        da.SelectCommand.Parameters.AddWithValue("@end", DateTimeInput2.Value)
        dt = New DataTable
        da.Fill(dt)
        DataGridViewX1.DataSource = dt
        ' The id column is hidden rather than left out, because the cell-click handler reads it
        ' from cell 0.
        DataGridViewX1.Columns(0).Visible = False

        conn.Close()
    End Sub

    Private Sub DataGridViewX1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick
        ' CurrentRow is Nothing when the grid has no rows, for example before the first search or
        ' after a search that finds nothing.
        If DataGridViewX1.CurrentRow Is Nothing Then Exit Sub
        Dim houseId = DataGridViewX1.CurrentRow.Cells.Item(0).Value '获取当前行第一列的值


        Dim conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()
        '房源信息
        Dim v_cmd As SqlCommand '定义命令行变量 
        v_cmd = New SqlCommand("SELECT *  FROM house where [id] = @id", conn)
        v_cmd.Parameters.AddWithValue("@id", houseId)
        Dim v_dr As SqlDataReader '定义查询语句变量
        '房源信息
        v_dr = v_cmd.ExecuteReader() ' 运行数据库查询语句


        ' If the id matches no row, every field keeps whatever the previous click put there.
        If v_dr.Read() Then ' true 时运行括号内的内容
            TextBoxX1.Text = v_dr.Item("房源编号")

            If v_dr.Item("物业名称") Is System.DBNull.Value Then
                TextBoxX2.Text = ""
            Else
                TextBoxX2.Text = v_dr.Item("物业名称")
            End If
            If v_dr.Item("业主姓名") Is System.DBNull.Value Then
                TextBoxX3.Text = ""
            Else
                TextBoxX3.Text = v_dr.Item("业主姓名")
            End If

            If v_dr.Item("客户编号") Is System.DBNull.Value Then
                TextBoxX4.Text = ""
            Else
                TextBoxX4.Text = v_dr.Item("客户编号")
            End If


            If v_dr.Item("成交时间") Is System.DBNull.Value Then
                DateTimeInput3.ValueObject = "1000-00-00 00:00:00"
            Else
                DateTimeInput3.ValueObject = v_dr.Item("成交时间")
            End If
            ' This customer number is the key that links the house row to both the customer lookup
            ' and the deal lookup below.
            Dim kehuID = v_dr.Item("客户编号")

            TextBoxX4.Text = v_dr.Item("客户编号") '获取客户编号
            TextBoxX10.Text = v_dr.Item("成交对应合同号")  '获取合同编号

            '相关客户信息
            Dim conn1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            conn1.Open()
            Dim v_cmd1 As SqlCommand '定义命令行变量 
            v_cmd1 = New SqlCommand("select * from house_kehu where 客户编号 =@kehu", conn1)
            v_cmd1.Parameters.AddWithValue("@kehu", kehuID)
            Dim v_dr1 As SqlDataReader '定义查询语句变量

            v_dr1 = v_cmd1.ExecuteReader() ' 运行数据库查询语句


            ' When no customer row matches, the four customer boxes keep their earlier values.
            If v_dr1.Read() Then ' true 时运行括号内的内容

                If v_dr1.Item("客户姓名") Is System.DBNull.Value Then
                    TextBoxX6.Text = ""
                Else
                    TextBoxX6.Text = v_dr1.Item("客户姓名")
                End If

                If v_dr1.Item("联系手机") Is System.DBNull.Value Then
                    TextBoxX7.Text = ""
                Else
                    TextBoxX7.Text = v_dr1.Item("联系手机")
                End If

                If v_dr1.Item("联系电话") Is System.DBNull.Value Then
                    TextBoxX8.Text = ""
                Else
                    TextBoxX8.Text = v_dr1.Item("联系电话")
                End If

                If v_dr1.Item("联系地址") Is System.DBNull.Value Then
                    TextBoxX9.Text = ""
                Else
                    TextBoxX9.Text = v_dr1.Item("联系地址")
                End If
            End If
            conn1.Close()

            '合同信息
            Dim conn2 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            conn2.Open()
            Dim v_cmd2 As SqlCommand '定义命令行变量 
            ' The contract of this deal: this customer's row for the clicked listing.
            v_cmd2 = New SqlCommand("select * from house_cj where 客户编号 =@kehu and 房源编号 =@fangyuan", conn2)
            v_cmd2.Parameters.AddWithValue("@kehu", kehuID)
            ' The listing number comes from TextBoxX1, which was filled from the house row above.
            ' This step must therefore run after that assignment.
            v_cmd2.Parameters.AddWithValue("@fangyuan", TextBoxX1.Text)
            Dim v_dr2 As SqlDataReader '定义查询语句变量

            v_dr2 = v_cmd2.ExecuteReader() ' 运行数据库查询语句


            ' With no matching deal row, the price, payment, commission, due date and note fields
            ' stay as they were.
            If v_dr2.Read() Then ' true 时运行括号内的内容
                If v_dr2.Item("交易价格") Is System.DBNull.Value Then
                    TextBoxX13.Text = ""
                Else
                    TextBoxX13.Text = v_dr2.Item("交易价格")
                End If

                If v_dr2.Item("付款方式") Is System.DBNull.Value Then
                    ComboBoxEx1.Text = ""
                Else
                    ComboBoxEx1.Text = v_dr2.Item("付款方式")
                End If

                If v_dr2.Item("客户佣金") Is System.DBNull.Value Then
                    TextBoxX11.Text = ""
                Else
                    TextBoxX11.Text = v_dr2.Item("客户佣金")
                End If

                If v_dr2.Item("业主佣金") Is System.DBNull.Value Then
                    TextBoxX12.Text = ""
                Else
                    TextBoxX12.Text = v_dr2.Item("业主佣金")
                End If

                If v_dr2.Item("佣金总额") Is System.DBNull.Value Then
                    TextBoxX14.Text = ""
                Else
                    TextBoxX14.Text = v_dr2.Item("佣金总额")
                End If

                If v_dr2.Item("提成比例") Is System.DBNull.Value Then
                    TextBoxX15.Text = ""
                Else
                    TextBoxX15.Text = v_dr2.Item("提成比例")
                End If

                If v_dr2.Item("提成总额") Is System.DBNull.Value Then
                    TextBoxX16.Text = ""
                Else
                    TextBoxX16.Text = v_dr2.Item("提成总额")
                End If

                If v_dr2.Item("到期日期") Is System.DBNull.Value Then
                    DateTimeInput4.ValueObject = "1000-00-00 00:00:00"
                Else
                    DateTimeInput4.ValueObject = v_dr2.Item("到期日期")
                End If

                If v_dr2.Item("备注") Is System.DBNull.Value Then
                    TextBoxX17.Text = ""
                Else
                    TextBoxX17.Text = v_dr2.Item("备注")
                End If
            End If
            conn2.Close()

        End If
        ' The outer connection is closed last, because its reader supplied the keys for both
        ' nested lookups.
        conn.Close()

    End Sub
End Class
