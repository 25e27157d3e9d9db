' Manages customer follow-ups. ButtonX1 fills DataGridViewX1 with customer rows from HOUSE_KEHU.
' Clicking a customer row loads that customer's follow-up records from house_khgj into
' DataGridViewX2 and fills the four detail text boxes. A follow-up row can be opened in 详细跟进内容 or
' deleted, and a delete reloads DataGridViewX2 for the customer in DataGridViewX1's current row.
' Every handler builds its own connection from the four settings fields. The handlers also rely on
' fixed grid column positions: ID is cell 0 and 客户编号 is cell 1 of DataGridViewX1, and the
' follow-up id is cell 5 of DataGridViewX2.
Imports System.Data.SqlClient
Public Class 客户跟进管理

    ''' <summary>
    ''' The search mode is chosen in order. An empty keyword lists every customer unordered.
    ''' Otherwise CheckBoxX1 sorts matches by 客户编号 descending and wins when both boxes are checked,
    ''' and CheckBoxX3 sorts by id descending. If there is a keyword and neither box is checked, the
    ''' grid is left unchanged.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If TextBoxX1.Text = "" Then
            Dim conn As New SqlClient.SqlConnection
            conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            conn.Open()
            Dim da As New SqlClient.SqlDataAdapter("SELECT [ID],[客户编号] ,[来源],[状态],[物业名称],[物业用途] ,[物业类别],[装修程度],[所在区域],[需求状态]  FROM [HOUSE_KEHU]", conn)
            Dim table As New DataTable
            da.Fill(table)
            DataGridViewX1.DataSource = table
            ' Column 0 is the ID. It is hidden here but still read by DataGridViewX1_CellClick.
            DataGridViewX1.Columns(0).Visible = False
            conn.Close()
        ElseIf CheckBoxX1.Checked = True Then
            Dim conn As New SqlClient.SqlConnection
            conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            conn.Open()
            ' The keyword is matched against the nine columns joined into one string, so a match
            ' can span a column boundary: "AB" matches when one column ends in "A" and the next
            ' begins with "B". Under SQL Server's default null handling, a NULL in any of these
            ' columns makes the joined value NULL, and that row never matches.
            Dim da As New SqlClient.SqlDataAdapter("SELECT [ID],[客户编号] ,[来源],[状态],[物业名称],[物业用途] ,[物业类别],[装修程度],[所在区域],[需求状态]  FROM [HOUSE_KEHU] where [客户编号]+[来源]+[状态]+[物业名称]+[物业用途]+[物业类别]+[装修程度]+[所在区域]+[需求状态] like '%' + @keyword + '%'  order by [客户编号] desc ", conn)
            ' The keyword is bound as a parameter and the % wildcards are added in SQL. A % or _
            ' typed by the user still acts as a LIKE wildcard.
            da.SelectCommand.Parameters.AddWithValue("@keyword", TextBoxX1.Text)
            Dim table As New DataTable
            da.Fill(table)
            DataGridViewX1.DataSource = table
            DataGridViewX1.Columns(0).Visible = False
            conn.Close()
        ElseIf CheckBoxX3.Checked = True Then
            Dim conn As New SqlClient.SqlConnection
            conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            conn.Open()
            ' The filter is the same as in the CheckBoxX1 branch; only the sort order differs.
            Dim da As New SqlClient.SqlDataAdapter("SELECT [ID],[客户编号] ,[来源],[状态],[物业名称],[物业用途] ,[物业类别],[装修程度],[所在区域],[需求状态]  FROM [HOUSE_KEHU] where [客户编号]+[来源]+[状态]+[物业名称]+[物业用途]+[物业类别]+[装修程度]+[所在区域]+[需求状态] like '%' + @keyword + '%'  order by [id] desc ", conn)
            da.SelectCommand.Parameters.AddWithValue("@keyword", TextBoxX1.Text)
            Dim table As New DataTable
            da.Fill(table)
            DataGridViewX1.DataSource = table
            DataGridViewX1.Columns(0).Visible = False
            conn.Close()
        End If


    End Sub

    ''' <summary>
    ''' Opens the add form without blocking, prefilled with the 客户编号 set by the last row click in
    ''' DataGridViewX1.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim form As New 增加客户跟进记录
        form.客户编号.Text = 客户编号.Text
        form.Show()
    End Sub

    ''' <summary>
    ''' The steps run in order: 客户编号 is set from the clicked row, follow-ups are loaded by that
    ''' number, then the full customer record is read by the hidden ID.
    ''' </summary>
    Private Sub DataGridViewX1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick

        If DataGridViewX1.CurrentRow Is Nothing Then Exit Sub
        ' Cell 1 is 客户编号 because of the column order in ButtonX1's SELECT.
        Me.客户编号.Text = DataGridViewX1.CurrentRow.Cells(1).Value
        Dim ID = DataGridViewX1.CurrentRow.Cells(0).Value
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
        conn.Open()
        ' Follow-up notes are looked up by comparing 对应客户编号 with this customer's 客户编号.
        Dim da As New SqlClient.SqlDataAdapter("SELECT [跟进时间],[跟进人员] ,[跟进方式],[跟进内容],[跟进状态],[id] FROM [house_khgj] where  对应客户编号= @id", conn)
        ' The parameter comes from the text box set just above, so both lookups refer to the same
        ' clicked row.
        da.SelectCommand.Parameters.AddWithValue("@id", Me.客户编号.Text)
        Dim table As New DataTable
        da.Fill(table)
        DataGridViewX2.DataSource = table
        ' These indexes follow the SELECT order: 0 is 跟进时间, 3 is 跟进内容, and 5 is the id. The id is
        ' hidden but read by the open and delete handlers.
        Me.DataGridViewX2.Columns(0).Width = 200
        Me.DataGridViewX2.Columns(3).Width = 300
        Me.DataGridViewX2.Columns(5).Visible = False
        conn.Close()


        Dim conn1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn1.Open()
        Dim cmd As SqlCommand
        Dim dr As SqlDataReader

        ' SELECT * is used because the text boxes need columns the grid does not show, such as
        ' 具体地址, 客户姓名 and 联系电话.
        cmd = New SqlCommand("SELECT *  FROM house_KEHU where [id] = @id", conn1)
        ' The id is passed as text. Every id lookup and delete in this form uses the same pattern.
        cmd.Parameters.AddWithValue("@id", Convert.ToString(ID))

        dr = cmd.ExecuteReader
        If (dr.Read()) Then
            ' Each label and value pair ends with vbCr + vbLf, so the text box shows one field per
            ' line.
            Me.TextBoxX4.Text = _
            "客户编号：" + dr("客户编号") + vbCr + vbLf + _
            "客户来源：" + dr("来源") + vbCr + vbLf + _
            "客户状态：" + dr("状态") + vbCr + vbLf + _
            "物业名称：" + dr("物业名称") + vbCr + vbLf + _
            "物业用途：" + dr("物业用途") + vbCr + vbLf + _
            "物业类别：" + dr("物业类别") + vbCr + vbLf + _
            "装修程度：" + dr("装修程度") + vbCr + vbLf + _
            "具体地点：" + dr("具体地址") + vbCr + vbLf + _
            "所在区域：" + dr("所在区域") + vbCr + vbLf + _
            "房屋类型：" + dr("房屋类型")

            ' 需求状态 decides which fields appear. 租购 shows both rent and purchase fields plus 详细信息,
            ' 求租 shows rent fields only, and 求购 shows purchase fields and 详细信息. Any other value
            ' leaves TextBoxX2 holding the previous customer's text.
            If dr("需求状态") = "租购" Then
                Me.TextBoxX2.Text = _
                "房间数量：" + dr("房间数量") + vbCr + vbLf + _
                "建筑面积：" + dr("建筑面积") + vbCr + vbLf + _
                "建成年份：" + dr("建成年份") + vbCr + vbLf + _
                "求租价：" + dr("求租价") + vbCr + vbLf + _
                "求租说明：" + dr("求租说明") + vbCr + vbLf + _
                "求购价：" + dr("求购价") + vbCr + vbLf + _
                "求购说明：" + dr("求购说明") + vbCr + vbLf + _
                "详细信息：" + dr("详细信息")
            ElseIf dr("需求状态") = "求租" Then
                Me.TextBoxX2.Text = _
                "房间数量：" + dr("房间数量") + vbCr + vbLf + _
                "建筑面积：" + dr("建筑面积") + vbCr + vbLf + _
                "建成年份：" + dr("建成年份") + vbCr + vbLf + _
                "求租价：" + dr("求租价") + vbCr + vbLf + _
                "求租说明：" + dr("求租说明")
            ElseIf dr("需求状态") = "求购" Then
                Me.TextBoxX2.Text = _
                "房间数量：" + dr("房间数量") + vbCr + vbLf + _
                "建筑面积：" + dr("建筑面积") + vbCr + vbLf + _
                "建成年份：" + dr("建成年份") + vbCr + vbLf + _
                "求购价：" + dr("求购价") + vbCr + vbLf + _
                "求购说明：" + dr("求购说明") + vbCr + vbLf + _
                "详细信息：" + dr("详细信息")
            End If

            Me.TextBoxX3.Text = _
           "客户姓名：" + dr("客户姓名") + vbCr + vbLf + _
           "联系电话：" + dr("联系电话") + vbCr + vbLf + _
           "联系手机：" + dr("联系手机") + vbCr + vbLf + _
           "联系地址：" + dr("联系地址") + vbCr + vbLf + _
           "备注说明：" + dr("备注说明")

            ' TextBoxX5 shows 详细信息 on its own, whatever the 需求状态.
            Me.TextBoxX5.Text = dr("详细信息")
        Else

            ' When no row matches, three boxes are cleared, but TextBoxX5 keeps the last
            ' customer's detail text.
            Me.TextBoxX3.Text = ""
            Me.TextBoxX4.Text = ""
            Me.TextBoxX2.Text = ""
        End If
        ' The reader is never closed separately; closing the connection ends it.
        conn1.Close()
    End Sub

    ''' <summary>
    ''' Reads the follow-up id from hidden cell 5 and opens the full record in 详细跟进内容.
    ''' </summary>
    Private Sub DataGridViewX2_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX2.CellDoubleClick

        Dim ID = DataGridViewX2.CurrentRow.Cells(5).Value
        Dim conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()

        Dim cmd As SqlCommand
        Dim dr As SqlDataReader

        cmd = New SqlCommand("select * from [house_khgj] where [id] = @id", conn)
        cmd.Parameters.AddWithValue("@id", Convert.ToString(ID))

        dr = cmd.ExecuteReader
        If (dr.Read()) Then
            Dim form As New 详细跟进内容
            form.客户编号.Text = dr("对应客户编号")
            form.跟进方式.Text = dr("跟进方式")
            form.跟进时间.Text = dr("跟进时间")
            form.跟进内容.Text = dr("跟进内容")
            ' Command1 carries the record id into the detail form.
            form.Command1.Text = dr("id")
            ' The status maps onto two check boxes. A status other than 已处理 or 跟进中 leaves both at
            ' the form's defaults.
            If dr("跟进状态") = "已处理" Then
                form.CheckBoxX1.Checked = True
                form.CheckBoxX2.Checked = False
            ElseIf dr("跟进状态") = "跟进中" Then
                form.CheckBoxX1.Checked = False
                form.CheckBoxX2.Checked = True
            End If

            ' ShowDialog blocks, so the reader and connection stay open until the dialog closes.
            ' DataGridViewX2 is not reloaded afterwards.
            form.ShowDialog()
        End If
        conn.Close()
    End Sub

    Private Sub TabControlPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlPanel1.Click

    End Sub

    ''' <summary>
    ''' These fields are set from My.Settings when the form instance is created, and every handler
    ''' builds its connection string from them. The settings key datebase is used as it stands.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase

    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除ToolStripMenuItem.Click
        ' Both grids need a current row: the follow-up id comes from DataGridViewX2 and the
        ' customer number for the reload comes from DataGridViewX1.
        If DataGridViewX1.CurrentRow Is Nothing OrElse DataGridViewX2.CurrentRow Is Nothing Then MessageBox.Show("请先选择行") : Exit Sub
        Dim gjid = DataGridViewX2.CurrentRow.Cells(5).Value
        ' Answering No skips everything, including the reload.
        Dim result As DialogResult = MsgBox("请确认是否删除该行信息？", MsgBoxStyle.YesNo, "警告")
        Dim cid
        ' The reload uses DataGridViewX1's current row, not the 客户编号 text box. Moving the
        ' selection with the keyboard does not raise CellClick, so the two can differ.
        cid = DataGridViewX1.CurrentRow.Cells(1).Value
        If result = Windows.Forms.DialogResult.Yes Then
            Dim conn1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim cmd1 As New SqlCommand("delete from [house_khgj] where [id] = @id", conn1)
            cmd1.Parameters.AddWithValue("@id", Convert.ToString(gjid))

            Try
                conn1.Open()
                ' The success message appears whenever no exception is thrown, even if no row had
                ' that id.
                cmd1.ExecuteReader()
                MessageBox.Show("删除成功")
            Catch ex As Exception
                ' The error is only shown; the Finally block below still reloads the grid.
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                conn1.Close()

                ' Finally runs whether or not the delete threw, so the reload happens in both
                ' cases.
                Dim conn As New SqlClient.SqlConnection

                conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
                conn.Open()
                ' This is the same query and column layout as in DataGridViewX1_CellClick, so the
                ' reloaded grid looks the same as after a row click.
                Dim da As New SqlClient.SqlDataAdapter("SELECT [跟进时间],[跟进人员] ,[跟进方式],[跟进内容],[跟进状态],[id] FROM [house_khgj] where  对应客户编号= @cid", conn)
                da.SelectCommand.Parameters.AddWithValue("@cid", Convert.ToString(cid))
                Dim table As New DataTable
                da.Fill(table)
                DataGridViewX2.DataSource = table
                Me.DataGridViewX2.Columns(0).Width = 200
                Me.DataGridViewX2.Columns(3).Width = 300
                Me.DataGridViewX2.Columns(5).Visible = False
                conn.Close()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Behaves exactly like the 删除 menu item, including the confirmation and the reload of
    ''' DataGridViewX2 in Finally.
    ''' </summary>
    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        If DataGridViewX1.CurrentRow Is Nothing OrElse DataGridViewX2.CurrentRow Is Nothing Then MessageBox.Show("请先选择行") : Exit Sub
        Dim gjid = DataGridViewX2.CurrentRow.Cells(5).Value
        Dim result As DialogResult = MsgBox("请确认是否删除该行信息？", MsgBoxStyle.YesNo, "警告")
        Dim cid
        cid = DataGridViewX1.CurrentRow.Cells(1).Value
        If result = Windows.Forms.DialogResult.Yes Then
            Dim conn1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim cmd1 As New SqlCommand("delete from [house_khgj] where [id] = @id", conn1)
            cmd1.Parameters.AddWithValue("@id", Convert.ToString(gjid))

            Try
                conn1.Open()
                cmd1.ExecuteReader()
                MessageBox.Show("删除成功")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                conn1.Close()

                Dim conn As New SqlClient.SqlConnection

                conn.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
                conn.Open()
                Dim da As New SqlClient.SqlDataAdapter("SELECT [跟进时间],[跟进人员] ,[跟进方式],[跟进内容],[跟进状态],[id] FROM [house_khgj] where  对应客户编号= @cid", conn)
                da.SelectCommand.Parameters.AddWithValue("@cid", Convert.ToString(cid))
                Dim table As New DataTable
                da.Fill(table)
                DataGridViewX2.DataSource = table
                Me.DataGridViewX2.Columns(0).Width = 200
                Me.DataGridViewX2.Columns(3).Width = 300
                Me.DataGridViewX2.Columns(5).Visible = False
                conn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the current follow-up in 详细跟进内容, the same as a double-click, but shows a prompt
    ''' instead when DataGridViewX2 has no current row.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click

        If DataGridViewX2.CurrentRow Is Nothing Then MessageBox.Show("请先选择行") : Exit Sub
        Dim ID = DataGridViewX2.CurrentRow.Cells(5).Value
        Dim conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()

        Dim cmd As SqlCommand
        Dim dr As SqlDataReader

        cmd = New SqlCommand("select * from [house_khgj] where [id] = @id", conn)
        cmd.Parameters.AddWithValue("@id", Convert.ToString(ID))

        dr = cmd.ExecuteReader
        If (dr.Read()) Then
            Dim form As New 详细跟进内容
            form.客户编号.Text = dr("对应客户编号")
            form.跟进方式.Text = dr("跟进方式")
            form.跟进时间.Text = dr("跟进时间")
            form.跟进内容.Text = dr("跟进内容")
            form.Command1.Text = dr("id")
            If dr("跟进状态") = "已处理" Then
                form.CheckBoxX1.Checked = True
                form.CheckBoxX2.Checked = False
            ElseIf dr("跟进状态") = "跟进中" Then
                form.CheckBoxX1.Checked = False
                form.CheckBoxX2.Checked = True
            End If

            form.ShowDialog()
        End If
        conn.Close()
    End Sub
End Class
