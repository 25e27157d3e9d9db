' Loads house listings from SQL Server into the form's grid, either every row or only rows whose
' joined text fields contain the search box text.
Imports System.Data.SqlClient
Partial Public Class 编辑房源
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Public Sub 搜索房源()

        If TextBoxX1.Text = "" Then '在文本一检测到没有输入显示全部信息。
            Dim conn As New SqlConnection

            conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""

            conn.Open()
            ' Room, hall and bath counts are joined with their labels into one display column;
            ' this query applies no ordering, unlike the filtered one.
            Dim da As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house ", conn)
            Dim table As New DataTable
            da.Fill(table)
            Me.DataGridViewX1.DataSource = table
            ' Column 0 is the id, kept in the table but hidden from view.
            DataGridViewX1.Columns.Item(0).Visible = False
            conn.Close()
        Else
            Dim conn As New SqlConnection

            conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""

            conn.Open()
            ' The fields are searched as one joined string, so a keyword can match across two
            ' adjacent fields; under default SQL Server settings a NULL field makes the string
            ' NULL and drops the row.
            Dim da As New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house where [房源编号] +[房源类型]+[所在城区]+[房屋面积]+[房屋价格]+[房屋类型]+[所在楼层]+[楼层总数]+[建房年代]+[装修标准]+[户型]+[房]+[厅]+[卫]+[具体地址]+[配备设施]+[房源详情]+[产权]+[房屋状态]+[房屋来源]+[添加人员]+[添加分店]+[业主姓名]+[业主电话]+[业主手机]+[业主说明] like '%' + @keyword + '%'  order by [id] desc ", conn)
            da.SelectCommand.Parameters.AddWithValue("@keyword", Me.TextBoxX1.Text)
            Dim table As New DataTable
            da.Fill(table)
            Me.DataGridViewX1.DataSource = table
            DataGridViewX1.Columns.Item(0).Visible = False
            conn.Close()
        End If

    End Sub

    ''' <summary>
    ''' The button reruns the search with whatever the box currently holds.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        搜索房源()
    End Sub

End Class
